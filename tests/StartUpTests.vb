''' <summary>
''' Start-up: what the program saved comes back in a new main form on the same registry.
''' </summary>
Public Class StartUpTests

    <Fact>
    Public Sub MachineSettingsSavedOnTheSettingsPageComeBack()
        Ui.Run(Sub()
                   ' Without restart NewForm clears the saved settings, so this test starts from
                   ' defaults; restart:=True keeps them for the new form to read.
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 2
                   ' Button23 picks the configuration that comes back below as Dual Servo with
                   ' 4000 steps a revolution.
                   form.Button23.PerformClick()
                   form.ballscrewpitch.Text = "5"
                   form.Jogs.Text = "300"
                   form.limitinstalled.Checked = True
                   form.ReverseFeeder.Checked = True
                   form.piccontroller.Checked = False
                   ' Button27 saves the settings; its confirmation is answered with OK.
                   Ui.Answering(Sub() form.Button27.PerformClick(), "OK")
                   ' The new form reads the same registry, so each value checked here survived the
                   ' save.
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal("4000", form.stepsrev.Text)
                   Assert.Equal("Dual Servo", form.MotorConfig.Text)
                   Assert.Equal("5", form.ballscrewpitch.Text)
                   Assert.Equal("300", form.Jogs.Text)
                   Assert.True(form.limitinstalled.Checked)
                   Assert.True(form.ReverseFeeder.Checked)
                   Assert.False(form.piccontroller.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColoursChosenAndResetToDefaultComeBack()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 2
                   ' Each ChooseColour answers the dialog the next button opens: Button30 sets
                   ' GroupBox26's background, Button29 GroupBox3's text colour and Button31 the
                   ' Settings page's background.
                   Ui.ChooseColour(Color.FromArgb(10, 20, 30))
                   form.Button30.PerformClick()
                   Ui.ChooseColour(Color.FromArgb(40, 50, 60))
                   form.Button29.PerformClick()
                   Ui.ChooseColour(Color.FromArgb(70, 80, 90))
                   form.Button31.PerformClick()
                   form = Ui.NewForm(restart:=True)
                   ' Colours are compared by ARGB value, because a Color built from numbers does
                   ' not equal a named one even when the components are the same.
                   Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), form.GroupBox26.BackColor.ToArgb())
                   Assert.Equal(Color.FromArgb(40, 50, 60).ToArgb(), form.GroupBox3.ForeColor.ToArgb())
                   Assert.Equal(Color.FromArgb(70, 80, 90).ToArgb(), form.Settings.BackColor.ToArgb())
                   form.TabControl2.SelectedIndex = 2
                   ' Button3 restores the defaults, which also persist across a restart.
                   form.Button3.PerformClick()
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal(Color.White.ToArgb(), form.GroupBox26.BackColor.ToArgb())
                   Assert.Equal(Color.Black.ToArgb(), form.GroupBox3.ForeColor.ToArgb())
                   Assert.Equal(Color.Black.ToArgb(), form.Settings.BackColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub ABobbinProfileSavedEarlierIsListedSelectedAndLoaded()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.GBTotalWinds.Text = "1234"
                   form.Bwire.Text = "0.25"
                   ' Button9 is clicked through Ui.Click, and the input box takes the profile's
                   ' name, Coil or Other.
                   Ui.Answering(Sub() Ui.Click(form.Button9), "Coil")
                   form.GBTotalWinds.Text = "50"
                   Ui.Answering(Sub() Ui.Click(form.Button9), "Other")
                   ' The selection made last, before restarting, is what the new form shows and
                   ' loads.
                   form.ComboBox1.SelectedIndex = form.ComboBox1.FindStringExact("Coil")
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal(2, form.ComboBox1.Items.Count)
                   ' Compared in lower case, so only the letters of the saved name matter.
                   Assert.Equal("coil", LCase(form.ComboBox1.Text))
                   Assert.Equal("1234", form.GBTotalWinds.Text)
                   ' The saved wire size appears as the calculated one after loading.
                   Assert.Equal("0.25", form.calculatedwiresize.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheStartupChoiceOpensItsPageAndMode()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 2
                   ' Start-up choice 2 opens the script tab, index 1.
                   form.ComboBox2.SelectedIndex = 2
                   Ui.Answering(Sub() form.Button27.PerformClick(), "OK")
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal(1, form.TabControl2.SelectedIndex)
                   form.TabControl2.SelectedIndex = 2
                   ' Choice 1 opens the first tab with ComboBox3 shown and Button32 offering the
                   ' switch to bobbins.
                   form.ComboBox2.SelectedIndex = 1
                   Ui.Answering(Sub() form.Button27.PerformClick(), "OK")
                   form = Ui.NewForm(restart:=True)
                   Assert.Equal(0, form.TabControl2.SelectedIndex)
                   Assert.True(form.ComboBox3.Visible)
                   Assert.Equal("Switch to Bobbins", form.Button32.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HoverHelpTurnedOffStaysOff()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' The two boxes are saved as soon as they are checked; no save button is
                   ' clicked before the restart.
                   form.CheckBox2.Checked = True
                   form.CheckBox1.Checked = True
                   form = Ui.NewForm(restart:=True)
                   Assert.False(form.ToolTip2.Active)
                   Assert.False(form.ToolTip1.Active)
               End Sub)
    End Sub

End Class
