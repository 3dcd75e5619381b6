''' <summary>
''' Start-up and the calculations behind every run.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndShowsItsMainWindow()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   Assert.True(form.Visible)
                   Assert.Equal("Automated Coil Winding", form.TabControl2.SelectedTab.Text)
                   ' The link status is filled in some time after start-up, so the test pumps
                   ' until it appears.
                   Ui.WaitFor(Function() form.TextBox40.Text = "Plugged In")
               End Sub)
    End Sub

    <Fact>
    Public Sub JustCalculateFillsTheFrequenciesFromThePulsesAndSpeed()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.xpulses.Text = "1000"
                   form.ypulses.Text = "500"
                   form.basespeed.Text = "1000"
                   form.Button5.PerformClick()
                   ' With a base speed of 1000 the speeds equal the pulse counts; xddscalc and
                   ' yddscalc scale with them, 17179 being half of 34359 rounded down.
                   Assert.Equal("1000", form.X_Speed.Text)
                   Assert.Equal("500", form.Y_speed.Text)
                   Assert.Equal("34359", form.xddscalc.Text)
                   Assert.Equal("17179", form.yddscalc.Text)
                   ' The other controller splits each rate into two 14-bit halves.
                   form.piccontroller.Checked = False
                   ' The rate here comes to 20000, which splits as 1 × 16384 + 3616: the upper
                   ' half is 1 and the lower half 3616.
                   form.basespeed.Text = 20000 / 10.7374184
                   form.xpulses.Text = "1000"
                   form.ypulses.Text = "1000"
                   form.Button5.PerformClick()
                   Assert.Equal("1", form.xddscalcMSB.Text)
                   Assert.Equal("3616", form.xddscalc.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditingTheBobbinLaysOutTheLayers()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.Bwire.Text = "0.3"
                   form.GBTotalWinds.Text = "100"
                   Ui.Edit(form, form.GBBobbinHeight, "10")
                   Assert.Equal("0.3", form.calculatedwiresize.Text)
                   ' 10 mm / 0.3 mm = 33.3, so 33 winds a layer; 100 / 33 needs 4 layers, rounded
                   ' up; and 33 × 0.3 = 9.9 mm of width.
                   Assert.Equal("33", form.windsperlayerori.Text)
                   Assert.Equal("4", form.calctotllayers.Text)
                   Assert.Equal("9.9000", form.calculatebobbinwidth.Text)
                   ' After Enter the height box is read-only again.
                   Assert.True(form.GBBobbinHeight.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub AwgIsConvertedToMillimetres()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.awgin.Text = "42"
                   form.converttomm.PerformClick()
                   ' This matches the standard AWG diameter, 0.127 × 92^((36 − 42) / 39) ≈ 0.0633
                   ' mm, which is also copied into the calculated wire size.
                   Assert.Equal("0.0633", form.Bwire.Text)
                   Assert.Equal("0.0633", form.calculatedwiresize.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheAdvancedCommandIsTheLineTheScriptEngineReads()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   form.ASADwiresize2.Text = "1.25"
                   form.ASBobbindegree.Text = "45"
                   form.ASADSpeedco.Text = "1500"
                   form.ASADstartrampT.Checked = True
                   form.Button7.PerformClick()
                   Dim line = form.ScriptWindow.Lines(0)
                   ' Both command kinds keep each field at a fixed offset in a 49-character line;
                   ' with Mid counting from 1, wire size sits at 10–17, angle at 21–26 and speed
                   ' at 42–45, and 1500 is again written as 1200.
                   Assert.Equal(49, line.Length)
                   Assert.Equal("G2-SR1-WS001.2500-WI045.00-BD1-WD1-PA0-SP1200-FR0", line)
                   Assert.Equal("001.2500", Mid(line, 10, 8))
                   Assert.Equal("045.00", Mid(line, 21, 6))
                   Assert.Equal("1200", Mid(line, 42, 4))
               End Sub)
    End Sub

    <Fact>
    Public Sub AMotorConfigurationSetsTheResolutionAndSpeedMultiplier()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 2
                   form.ballscrewpitch.Text = "5"
                   form.Button26.PerformClick()
                   Assert.Equal("Mixed Motors", form.MotorConfig.Text)
                   ' 4000 × 0.01666666666 is 4000 / 60, compared to six decimals.
                   Assert.Equal(4000 * 0.01666666666, Val(form.speedmultiplier.Text), 6)
                   ' 0.003125 × 1600 = 5, the pitch entered above.
                   Assert.Equal("0.003125", form.stepmm.Text)
                   form.FeederStepsPerRev.Text = "2000"
                   ' Editing a value by hand marks the configuration as Custom.
                   Assert.Equal("Custom", form.MotorConfig.Text)
               End Sub)
    End Sub

End Class
