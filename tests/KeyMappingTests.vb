''' <summary>
''' The key mapping page, through the real form.
''' </summary>
Public Class KeyMappingTests

    <Fact>
    Public Sub AKeyIsAssignedSavedAndADuplicateRefused()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 3
                   ' Clicking the picture starts waiting for a key: the prompt shows, and the list
                   ' and the other pictures are disabled until a key is pressed.
                   Ui.Click(form.leftpic)
                   Assert.True(form.presskeytoset.Visible)
                   Assert.False(form.LeftKeyMap.Enabled)
                   Assert.False(form.rightpic.Enabled)
                   Ui.Press(form, Keys.A)
                   ' The list index equals the Keys value, so A selects index 65.
                   Assert.Equal(CInt(Keys.A), form.LeftKeyMap.SelectedIndex)
                   Assert.True(form.rightpic.Enabled)
                   Assert.False(form.presskeytoset.Visible)
                   Ui.Click(form.homepic)
                   ' A key already held by another action is refused with a message, and Home
                   ' keeps its old mapping.
                   Ui.Answering(Sub() Ui.Press(form, Keys.A), "OK")
                   Assert.Equal({"Sorry this key is already mapped to the Left Key"}, Ui.Messages)
                   Assert.NotEqual(CInt(Keys.A), form.HomeKeyMap.SelectedIndex)
                   ' A fresh form reads the mapping back from the saved settings, which shows the
                   ' key was stored.
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal(CInt(Keys.A), form.LeftKeyMap.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub DisableMappingsClearsThemAll()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 3
                   form.StartKeyMap.SelectedIndex = Keys.S
                   form.RightKeyMap.SelectedIndex = Keys.D
                   form.ForwardKeyMap.SelectedIndex = Keys.F
                   ' Button13 is expected to clear all eight mappings, including the ones not set
                   ' here, and a fresh form shows Not Used for each of them.
                   form.Button13.PerformClick()
                   form = Ui.NewForm(restart:=True)
                   For Each list In {form.StartKeyMap, form.StopKeyMap, form.PauseKeyMap, form.HomeKeyMap, form.ReverseKeyMap, form.ForwardKeyMap, form.LeftKeyMap, form.RightKeyMap}
                       Assert.Equal("Not Used", list.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AMappedKeyHeldDownOnTheDisplayRunsItsAction()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.RightKeyMap.SelectedIndex = Keys.F8
                   form.TextBox39.Text = "2"
                   form.Activate()
                   form.Button21.Focus()
                   Dim start = HIDDLLInterface.FeederPosition
                   ' The key is pressed on the X display itself. F8 is code 119, which the
                   ' GetAsyncKeyState replacement in the user32 module maps to keysym &HFFBE + 7.
                   Process.Start("xdotool", "keydown F8").WaitForExit()
                   Try
                       Ui.WaitFor(Function() HIDDLLInterface.FeederPosition > start)
                   Finally
                       ' Releasing the key in Finally keeps it from staying down on the display if
                       ' the wait fails.
                       Process.Start("xdotool", "keyup F8").WaitForExit()
                   End Try
                   ' The key repeats while it is held, a jog each time.
                   Ui.WaitFor(Function() form.Button25.Enabled)
                   Ui.Pump(200)
                   ' However many times the key repeated, the feeder has moved a whole number of 2
                   ' mm jogs.
                   Assert.Equal(0, (HIDDLLInterface.FeederPosition - start) Mod (2 / Val(form.stepmm.Text)))
               End Sub)
    End Sub

End Class
