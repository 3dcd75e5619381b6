''' <summary>
''' The Automated Coil Winding tab, through the real form and the winder's stand-in.
''' </summary>
Public Class CoilWindingTests

    <Fact>
    Public Sub EditingWidthTurnsAndWireUpdatesTheCalculations()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' A winding width of 20 with wire of 0.5 fits 20 / 0.5 = 40 winds per layer,
                   ' and 1000 winds / 40 = 25 layers.
                   Ui.Edit(form, form.GBBobbinHeight, "20")
                   Ui.Edit(form, form.GBTotalWinds, "1000")
                   Ui.Edit(form, form.Bwire, "0.5")
                   Assert.Equal("40", form.windsperlayerori.Text)
                   Assert.Equal("25", form.calctotllayers.Text)
                   Assert.Equal("0.5", form.calculatedwiresize.Text)
                   Ui.Edit(form, form.SpeedGB, "300")
                   ' The third argument makes the comparison precise to three decimal places, so
                   ' small rounding in the speed calculation still passes.
                   Assert.Equal(300, Val(form.calculatedspeed.Text), 3)
                   Assert.True(form.Bwire.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACoilIsWoundInOneRun()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   Ui.Answering(Sub() form.Button21.PerformClick(), "OK")
                   form.GBTotalWinds.Text = "0"
                   ' With 0 winds, the run is expected to show exactly one message and to set the
                   ' field to 1.
                   Ui.Answering(Sub() form.Button21.PerformClick(), "OK")
                   Assert.Equal({"Total Windings must be 1 or greater"}, Ui.Messages)
                   Assert.Equal("1", form.GBTotalWinds.Text)
                   form.GBTotalWinds.Text = "20"
                   form.Bwire.Text = "0.5"
                   form.calculatedwiresize.Text = "0.5"
                   ' 20 winds of 0.5 wire move the feeder 20 × 0.5 = 10 mm, which Fpos shows as
                   ' 010.0000. The wind counter is padded to seven digits.
                   form.Button21.PerformClick()
                   Assert.Equal("0000020", form.GBwindscomplete.Text)
                   Assert.Equal("010.0000", form.Fpos.Text)
                   Assert.True(Val(form.rawrpm.Text) > 0)
                   form.returntozero.Checked = True
                   ' Return to zero winds out the 10 mm and then comes back, so the feeder ends at
                   ' the pulse count it started from and Fpos reads zero.
                   Dim before = HIDDLLInterface.FeederPosition
                   form.Button21.PerformClick()
                   Assert.Equal("0000020", form.GBwindscomplete.Text)
                   Assert.Equal("000.0000", form.Fpos.Text)
                   Assert.Equal(before, HIDDLLInterface.FeederPosition)
                   Assert.True(form.Button21.Enabled)
                   ' A stop during the return to zero leaves the position shown where it was.
                   Dim stopper As Action = Nothing
                   stopper = Sub()
                                 ' The callback checks every 10 ms. It presses stop only once two
                                 ' things are true together: the counter reads 20 and the feeder
                                 ' position is below the wound-out position, which is before plus
                                 ' 10 mm worth of pulses. Otherwise it checks again.
                                 If HIDDLLInterface.FeederPosition < before + 10 / Val(form.stepmm.Text) And form.GBwindscomplete.Text = "0000020" Then form.Button12.PerformClick() Else Ui.Later(stopper, 10)
                             End Sub
                   Ui.Later(stopper)
                   form.Button21.PerformClick()
                   ' Because the stop cuts the return short, Fpos keeps the wound-out 10 mm and
                   ' the feeder never gets back to its start.
                   Assert.Equal("010.0000", form.Fpos.Text)
                   Assert.NotEqual(before, HIDDLLInterface.FeederPosition)
               End Sub)
    End Sub

    <Fact>
    Public Sub ManualSpeedOverrideExplainsItselfBeforeTheStart()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.GBTotalWinds.Text = "3"
                   ' With Manual Speed Override ticked, the callback 300 ms later checks that the
                   ' explanation window is open while no wind has been counted yet.
                   form.msover.Checked = True
                   Dim shown As Boolean
                   Ui.Later(Sub()
                                shown = DALVOLIX.My.MyProject.Forms.Manualwinding.Visible And form.GBwindscomplete.Text = "0000000"
                                ' Ticking the box stores showmanual = 1, so the second run below
                                ' winds its 3 turns without the window appearing.
                                DALVOLIX.My.MyProject.Forms.Manualwinding.CheckBox1.Checked = True
                                DALVOLIX.My.MyProject.Forms.Manualwinding.Close()
                            End Sub, 300)
                   form.Button21.PerformClick()
                   Assert.True(shown)
                   Assert.Equal("0000003", form.GBwindscomplete.Text)
                   form.Button21.PerformClick()
                   Assert.False(DALVOLIX.My.MyProject.Forms.Manualwinding.Visible)
                   Assert.Equal("0000003", form.GBwindscomplete.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LayerByLayerTheRunWaitsForPauseAfterEachLayer()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' A width of 2 with wire of 0.5 gives 4 winds per layer, so 10 winds make
                   ' layers of 4, 4 and 2, and the run pauses after winds 4 and 8.
                   form.Bwire.Text = "0.5"
                   form.GBBobbinHeight.Text = "2"
                   form.GBTotalWinds.Text = "10"
                   form.TextBox39.Text = "2"
                   form.bobbinjogrev.Text = "1"
                   form.pauseatendofeachlayer.Checked = True
                   Dim held As New List(Of String)
                   Dim sent As New List(Of String)
                   Dim release As Action = Nothing
                   release = Sub()
                                 ' An enabled jog button is taken as the sign that the run is
                                 ' paused. Until then, the callback puts itself back to try again.
                                 If Not form.Button24.Enabled Then Ui.Later(release) : Return
                                 held.Add(form.GBwindscomplete.Text)
                                 ' The counter is read before and after 200 ms, and the same value
                                 ' both times shows the run stays held while paused.
                                 Ui.Pump(200)
                                 held.Add(form.GBwindscomplete.Text)
                                 ' A jog at each pause; the layers after it go out as without it.
                                 If held.Count = 2 Then
                                     form.Button25.PerformClick()
                                 Else
                                     ' At the second pause, the values shown for the layer just
                                     ' sent are recorded; the final run's values are added after
                                     ' it ends.
                                     sent.Add(form.TextBox1.Text & " " & form.xpulses.Text)
                                     form.forwardbobbinjog.PerformClick()
                                 End If
                                 form.Button19.PerformClick()
                                 ' After two pauses the callback stops putting itself back, so the
                                 ' run finishes the last 2-wind layer by itself.
                                 If held.Count < 4 Then Ui.Later(release)
                             End Sub
                   Ui.Later(release)
                   form.Button21.PerformClick()
                   sent.Add(form.TextBox1.Text & " " & form.xpulses.Text)
                   Assert.Equal({"0000004", "0000004", "0000008", "0000008"}, held)
                   ' The last layer has 2 winds against 4 and its pulse figure is half as large,
                   ' 400 against 800.
                   Assert.Equal({"3 800", "66 400"}, sent)
                   Assert.Equal("0000010", form.GBwindscomplete.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsARunAndPauseHoldsItForAJog()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.GBTotalWinds.Text = "200"
                   form.TextBox39.Text = "1"
                   form.keepalive.Checked = True
                   ' With keepalive on and Timer1 at 200 ms, the run is paused 300 ms in. The
                   ' counter is read twice, 300 ms apart, to show it does not move.
                   form.Timer1.Interval = 200
                   Dim held As String = ""
                   Ui.Later(Sub()
                                form.Button19.PerformClick()
                                held = form.GBwindscomplete.Text
                                Ui.Pump(300)
                                held = held & " " & form.GBwindscomplete.Text
                                ' A jog made during the pause is answered by the machine while the
                                ' held move stays held, so resuming afterwards still completes all
                                ' 200 winds.
                                form.Button25.PerformClick()
                                form.Button19.PerformClick()
                            End Sub, 300)
                   form.Button21.PerformClick()
                   Dim parts = held.Split(" "c)
                   Assert.Equal(parts(0), parts(1))
                   Assert.Equal("0000200", form.GBwindscomplete.Text)
                   form.keepalive.Checked = False
                   ' Without keepalive, a stop pressed 300 ms in ends the run short of 200, and
                   ' the stop button is left disabled.
                   Ui.Later(Sub() form.Button12.PerformClick(), 300)
                   form.Button21.PerformClick()
                   Assert.True(Val(form.GBwindscomplete.Text) < 200)
                   Assert.False(form.Button12.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub JogsMoveTheFeederAndBobbinAndTheCountersFollow()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TextBox39.Text = "2"
                   form.bobbinjogrev.Text = "3"
                   form.BobJogSpeed.Text = "100"
                   form.CheckBox3.Checked = True
                   Dim start = HIDDLLInterface.FeederPosition
                   ' Each feeder jog is 2 mm; two forward and one back leave 2 mm, which is 2 /
                   ' stepmm pulses above the start.
                   form.Button25.PerformClick()
                   form.Button25.PerformClick()
                   form.Button24.PerformClick()
                   Assert.Equal("002.0000", form.Fpos.Text)
                   Assert.Equal(start + 2 / Val(form.stepmm.Text), HIDDLLInterface.FeederPosition)
                   form.forwardbobbinjog.PerformClick()
                   form.forwardbobbinjog.PerformClick()
                   ' Each bobbin jog is 3 revolutions: 3 + 3 − 3 = 3 counted winds while CheckBox3
                   ' is ticked. With it unticked, a forward jog leaves the counter at 3.
                   form.reversebobbinjog.PerformClick()
                   Assert.Equal("0000003", form.GBwindscomplete.Text)
                   form.CheckBox3.Checked = False
                   form.forwardbobbinjog.PerformClick()
                   Assert.Equal("0000003", form.GBwindscomplete.Text)
                   ' A jog stopped on its way leaves the position shown where it was.
                   form.CheckBox3.Checked = True
                   form.TextBox39.Text = "50"
                   ' A 50 mm jog stopped on its way must not change Fpos, which keeps the 2 mm
                   ' from before.
                   Ui.StopOnTheWay(form.Button12)
                   form.Button25.PerformClick()
                   Assert.Equal("002.0000", form.Fpos.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HomingNeedsLimitSwitchesThenGotoZeroAndReset()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' Homing is refused with a message while limitinstalled is unticked.
                   Ui.Answering(Sub() form.homeit.PerformClick(), "OK")
                   Assert.Equal({"Sorry there are no Limit switches installed so homing cannot be used."}, Ui.Messages)
                   form.limitinstalled.Checked = True
                   form.CheckBox3.Checked = True
                   form.OffsetMM.Text = "10"
                   ' Homing from 9000 pulses drives the feeder down to the switch at 0, and the
                   ' position then ends at the 10 mm offset, 10 / stepmm pulses.
                   HIDDLLInterface.FeederPosition = 9000
                   form.homeit.PerformClick()
                   Assert.Equal(10 / Val(form.stepmm.Text), HIDDLLInterface.FeederPosition)
                   form.TextBox39.Text = "3"
                   form.Button25.PerformClick()
                   ' After a 3 mm jog, Button6 brings the feeder back to the offset position,
                   ' which Fpos now shows as zero.
                   form.Button6.PerformClick()
                   Assert.Equal(10 / Val(form.stepmm.Text), HIDDLLInterface.FeederPosition)
                   Assert.Equal("000.0000", form.Fpos.Text)
                   form.Button25.PerformClick()
                   ' Only the shown position is checked after Button4; the feeder's pulse count is
                   ' not asserted.
                   form.Button4.PerformClick()
                   Assert.Equal("000.0000", form.Fpos.Text)
               End Sub)
    End Sub

End Class
