''' <summary>
''' The USB link: what the form makes of the winder's replies, through the winder's stand-in.
''' </summary>
Public Class UsbLinkTests

    ''' <summary>
    ''' The message every refused action in the first test shows.
    ''' </summary>
    Private Const NotConnected As String = "The Coil Winder does not seem to be connected to the USB Port"

    <Fact>
    Public Sub PullingTheLeadShowsUnpluggedAndRefusesStartsAndJogs()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   Assert.Equal("Plugged In", form.TextBox11.Text)
                   ' Everything after unplugging sits in Try so that Finally plugs the link back
                   ' in even when an assertion fails; later tests share the same HIDDLLInterface
                   ' state.
                   HIDDLLInterface.Unplug()
                   Try
                       ' Both status boxes switch to Un-Plugged.
                       Assert.Equal("Un-Plugged", form.TextBox40.Text)
                       Assert.Equal("Un-Plugged", form.TextBox11.Text)
                       ' Button21, Button25 and, on the script tab, ADButton24 are each refused
                       ' with the same message.
                       Ui.Answering(Sub() form.Button21.PerformClick(), "OK")
                       Assert.Equal({NotConnected}, Ui.Messages)
                       Ui.Answering(Sub() form.Button25.PerformClick(), "OK")
                       Assert.Equal({NotConnected}, Ui.Messages)
                       ' A refused start leaves its button enabled.
                       Assert.True(form.Button21.Enabled)
                       form.TabControl2.SelectedIndex = 1
                       Ui.Answering(Sub() form.ADButton24.PerformClick(), "OK")
                       Assert.Equal({NotConnected}, Ui.Messages)
                   Finally
                       HIDDLLInterface.PlugIn()
                   End Try
                   Assert.Equal("Plugged In", form.TextBox40.Text)
                   ' The refused jogs left nothing marked as running.
                   form.TabControl2.SelectedIndex = 2
                   Ui.Answering(Sub() form.Button28.PerformClick(), "OK")
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub KeepAliveIsAnsweredWhileIdleAndFirmwareShowsTheVersion()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' NewForm turns keep-alive off, so it is switched back on here, with a 100 ms
                   ' timer so replies come quickly.
                   form.keepalive.Checked = True
                   form.Timer1.Interval = 100
                   ' The wait runs inside Ui.Answering so that any message box raised by the
                   ' exchange would be answered and recorded; the next check requires that none
                   ' appeared.
                   Ui.Answering(Sub() Ui.WaitFor(Function() form.TextBox1.Text = "128" And form.replyback.Text = "OK"), "OK")
                   Assert.Empty(Ui.Messages)
                   Assert.True(form.Timer1.Enabled)
                   form.keepalive.Checked = False
                   Ui.Pump(1500)
                   form.TabControl2.SelectedIndex = 2
                   form.Button28.PerformClick()
                   Assert.Equal("Stand-in winder 1.0", form.Label77.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlaySendsTheFiveSpeedsAfterYesAndOnlyTheFirstAfterNo()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 2
                   Dim before = form.f1RAW.Text
                   ' With No, f1RAW keeps its previous value.
                   Ui.Answering(Sub() form.Button28play.PerformClick(), "No")
                   Assert.Equal(before, form.f1RAW.Text)
                   Ui.Answering(Sub() form.Button28play.PerformClick(), "Yes")
                   For Each speed In {form.f1, form.f2, form.f3, form.f4, form.f5}
                       ' The RAW box is found by name in the form's own Controls, which holds
                       ' direct children only.
                       Dim raw = form.Controls(speed.Name & "RAW")
                       ' Each raw value is speed × TextBox5 × 2251800 / 65536, checked to six
                       ' decimals.
                       Assert.Equal(Val(speed.Text) * Val(form.TextBox5.Text) * 2251800 / 65536, Val(raw.Text), 6)
                   Next
                   Assert.True(form.GroupBox13.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmergencyStopEndsTheRunAndResetClearsIt()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.esinstalled.Checked = True
                   form.GBTotalWinds.Text = "300"
                   ' The emergency stop comes 300 ms into a 300-turn run, and Button21 returns
                   ' when the run ends, so fewer than 300 turns are complete.
                   Ui.Later(Sub() HIDDLLInterface.PressEmergencyStop(), 300)
                   form.Button21.PerformClick()
                   Assert.True(Val(form.GBwindscomplete.Text) < 300)
                   Assert.True(form.espanelwords.Visible)
                   Assert.True(form.Reset1.Visible)
                   Assert.False(form.GroupBox13.Enabled)
                   ' Reset1 clears the emergency panels on both tabs and enables their group boxes
                   ' again.
                   form.Reset1.PerformClick()
                   Assert.False(form.espanelwords.Visible)
                   Assert.False(form.ADespanelwords.Visible)
                   Assert.True(form.GroupBox13.Enabled)
                   Assert.True(form.ADGroupBox17.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AJogThatReachesTheLimitSwitchStopsThereUntilStop()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.limitinstalled.Checked = True
                   ' Starting at step 8000, a 100 mm jog reaches the limit, and the feeder ends at
                   ' step 0.
                   HIDDLLInterface.FeederPosition = 8000
                   form.TabControl2.SelectedIndex = 1
                   form.ADTextBox39.Text = "100"
                   Dim warned As Boolean
                   ' ADButton24 returns only when the jog ends, so a timer callback watches for
                   ' the warning and clicks stop in the meantime.
                   Ui.Later(Sub()
                                Ui.WaitFor(Function() form.ADLimitwarning.Visible)
                                warned = True
                                form.ADButton12.PerformClick()
                            End Sub)
                   form.ADButton24.PerformClick()
                   Assert.True(warned)
                   Assert.Equal(0, HIDDLLInterface.FeederPosition)
                   ' The warning clears some time after the stop, so the test waits for it.
                   Ui.WaitFor(Function() Not form.ADLimitwarning.Visible)
                   Assert.True(form.ADButton24.Enabled)
               End Sub)
    End Sub

End Class
