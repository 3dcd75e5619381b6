''' <summary>
''' The Standard Script Engine tab, through the real form and the winder's stand-in.
''' </summary>
Public Class ScriptTests

    ''' <summary>A standard line of the given turns and wire size, with or without the end pause.</summary>
    Private Shared Sub AddStandardLine(ByVal form As frmUSB, ByVal turns As String, ByVal wire As String, ByVal pause As Boolean)
        ' Fills every field the standard command reads, then clicks ADButton7, so each call
        ' appends one complete G1 line; only turns, wire size and end pause vary between calls.
        form.ADWinds2.Text = turns
        form.ADwiresize2.Text = wire
        form.ADstartrampT.Checked = True
        form.ADDIRCW.Checked = True
        form.ADWireRight.Checked = True
        If pause Then form.ADPauseCo.Checked = True Else form.ADRadioButton7.Checked = True
        form.ADRadioButton10.Checked = True
        form.ADButton7.PerformClick()
    End Sub

    <Fact>
    Public Sub ComposingAScriptWithBothCommandsTheDegreeButtonsAndTheMenu()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   form.ADSpeedco.Text = "1500"
                   AddStandardLine(form, "120", "0.25", False)
                   ' Fields are zero-padded to fixed widths, 0.25 to 000.2500 and 120 to 000120,
                   ' giving a 49-character line; the typed speed of 1500 is written as 1200, both
                   ' here and in the speed box.
                   Assert.Equal("G1-SR1-WS000.2500-WI000120-BD1-WD1-PA0-SP1200-FR0", form.ScriptWindow.Lines(0))
                   Assert.Equal("1200", form.ADSpeedco.Text)
                   ' From 45, one Button16 press and two Button17 presses leave 44.10 as the angle
                   ' Button7 writes.
                   form.ASBobbindegree.Text = "45"
                   form.Button16.PerformClick()
                   form.Button17.PerformClick()
                   form.Button17.PerformClick()
                   form.Button7.PerformClick()
                   Dim advanced = form.ScriptWindow.Lines(1)
                   Assert.StartsWith("G2-", advanced)
                   ' Mid counts from 1; characters 19 to 26 hold the WI field in both command
                   ' kinds.
                   Assert.Equal("WI044.10", Mid(advanced, 19, 8))
                   Assert.Equal(49, advanced.Length)
                   form.ASBobbindegree.Text = "1"
                   form.Button17.PerformClick()
                   Assert.Equal("0.9", form.ASBobbindegree.Text)
                   ' Both lines are 49 characters, so this takes exactly the first line;
                   ' ToolStripMenuItem2, then ToolStripMenuItem3 with the caret at the very end,
                   ' leave a copy of it as the third line.
                   form.ScriptWindow.Select(0, 49)
                   form.ToolStripMenuItem2.PerformClick()
                   form.ScriptWindow.Select(form.ScriptWindow.TextLength, 0)
                   form.ToolStripMenuItem3.PerformClick()
                   Assert.Equal(form.ScriptWindow.Lines(0), form.ScriptWindow.Lines(2))
                   ' 51 characters are the first line plus its two-character break, so
                   ' ToolStripMenuItem1 removes the whole line and the advanced one moves up.
                   form.ScriptWindow.Select(0, 51)
                   form.ToolStripMenuItem1.PerformClick()
                   Assert.Equal(advanced, form.ScriptWindow.Lines(0))
                   form.ADclearwindow.PerformClick()
                   Assert.Equal("", form.ScriptWindow.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AScriptIsSavedAndLoadedBack()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   AddStandardLine(form, "10", "0.5", False)
                   AddStandardLine(form, "20", "0.5", True)
                   Dim script = form.ScriptWindow.Text
                   Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "script-test.txt")
                   ' Deleting first means the comparison can only pass on what this run saved;
                   ' File.Delete does not fail on a missing file.
                   IO.File.Delete(file)
                   ' Ui.Answering types the path into the dialog's text box and accepts it.
                   Ui.Answering(Sub() form.ADSaveScript.PerformClick(), file)
                   Assert.Equal(script, IO.File.ReadAllText(file))
                   form.ADclearwindow.PerformClick()
                   Ui.Answering(Sub() form.ADLoadScript.PerformClick(), file)
                   Assert.Equal(script, form.ScriptWindow.Text)
                   ' Only the file name, without its folder, is shown.
                   Assert.Equal("script-test.txt", form.scriptloaded.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnalysingAScriptReportsEachLineAndTheTotals()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   AddStandardLine(form, "100", "0.5", True)
                   AddStandardLine(form, "0", "2", False)
                   form.ASADwiresize2.Text = "0.1"
                   form.ASBobbindegree.Text = "90"
                   form.Button7.PerformClick()
                   form.analyse.PerformClick()
                   ' The report lands in the default analyseit form, which is closed at the end so
                   ' no later test reads it.
                   Dim report = DALVOLIX.My.MyProject.Forms.analyseit.TextBox1.Text
                   Assert.Contains("Line 1: 100 full turns, wire movement 0.5 mm a turn, bobbin forward, wire right, end pause yes, speed", report)
                   Assert.Contains("Line 2: 0 full turns", report)
                   ' 90 / 360 = 0.250 of a turn, printed to three decimals.
                   Assert.Contains("Line 3: 90 degrees (0.250 of a turn), wire movement 0.1 mm", report)
                   ' Turns: 100 + 0 + 0.250 = 100.250. Travel: 100 × 0.5 + 2 + 0.1 = 52.1 mm, so
                   ' the zero-turn and advanced lines each add their whole wire movement once.
                   Assert.Contains("Total: 3 lines, 100.250 turns, feeder travel 52.1000 mm", report)
                   DALVOLIX.My.MyProject.Forms.analyseit.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RunningAScriptFollowsEachLinePausesWhereAskedAndStops()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   Ui.Answering(Sub() form.ADButton18.PerformClick(), "OK")
                   Assert.Equal({"Please load script or add command first"}, Ui.Messages)
                   AddStandardLine(form, "10", "0.5", True)
                   AddStandardLine(form, "6", "0.5", False)
                   form.ASBobbindegree.Text = "360"
                   form.ASADwiresize2.Text = "0.5"
                   form.Button7.PerformClick()
                   ' With return to zero checked the feeder ends where it began, which the
                   ' comparison with start checks.
                   form.ADreturntozero.Checked = True
                   Dim start = HIDDLLInterface.FeederPosition
                   Dim held As String = ""
                   Dim release As Action = Nothing
                   ' ADButton19 is enabled only while the run is held at a pause; until then this
                   ' check reschedules itself. Once held, it pumps 200 ms so the displays update,
                   ' records them, then clicks ADButton19 to go on.
                   release = Sub()
                                 If Not form.ADButton19.Enabled Then Ui.Later(release) : Return
                                 Ui.Pump(200)
                                 held = form.ADLabel8.Text & " " & form.ADwindingsscript.Text & " " & form.ADFpos.Text
                                 form.ADButton19.PerformClick()
                             End Sub
                   ' ADButton18 returns only when the script has finished, so the pause must be
                   ' released by a timer callback firing while the run pumps messages.
                   Ui.Later(release)
                   ' Lines selected at the start are run, not cut.
                   form.ScriptWindow.SelectAll()
                   form.ADButton18.PerformClick()
                   Assert.Equal("000001 00010.000 005.0000", held)
                   Assert.Equal("000003", form.ADLabel8.Text)
                   ' 10 + 6 + 1 turns, the third line being 360 degrees.
                   Assert.Equal("00017.000", form.ADwindingsscript.Text)
                   Assert.Equal("000.0000", form.ADFpos.Text)
                   Assert.Equal(start, HIDDLLInterface.FeederPosition)
                   form.ADclearwindow.PerformClick()
                   AddStandardLine(form, "300", "0.1", False)
                   AddStandardLine(form, "300", "0.1", False)
                   ' Two 300-turn lines last long enough that ADButton12, clicked 300 ms in, stops
                   ' the run within the first line.
                   Ui.Later(Sub() form.ADButton12.PerformClick(), 300)
                   form.ADButton18.PerformClick()
                   Assert.Equal("000001", form.ADLabel8.Text)
                   Assert.True(Val(form.ADwindingsscript.Text) < 316)
                   Assert.True(form.ADButton18.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScriptPresetsAreSavedSelectedAndRemoved()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   Ui.Answering(Sub() form.ADButton11.PerformClick(), "OK")
                   Assert.Equal({"There are no saved items to remove"}, Ui.Messages)
                   form.ADWinds2.Text = "333"
                   form.ASBobbindegree.Text = "30"
                   ' The input box takes the preset's name; the preset keeps the current turns and
                   ' angle.
                   Ui.Answering(Sub() form.ADButton9.PerformClick(), "Fine")
                   form.ADWinds2.Text = "444"
                   form.ASBobbindegree.Text = "60"
                   Ui.Answering(Sub() form.ADButton9.PerformClick(), "Coarse")
                   ' Names are compared in lower case, so only the letters of the stored name are
                   ' checked.
                   Assert.Equal("coarse", LCase(form.ADComboBox1.Text))
                   form.ADComboBox1.SelectedIndex = form.ADComboBox1.FindStringExact("Fine")
                   Assert.Equal("333", form.ADWinds2.Text)
                   Assert.Equal("30", form.ASBobbindegree.Text)
                   ' Yes removes the selected preset, Fine; the remaining one is then selected and
                   ' its 444 turns loaded.
                   Ui.Answering(Sub() form.ADButton11.PerformClick(), "Yes")
                   Assert.Equal({"coarse"}, form.ADComboBox1.Items.Cast(Of String)().Select(Function(n) n.ToLower()))
                   Assert.Equal("444", form.ADWinds2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OnTheScriptTabTheFeederJogsHomesGoesToZeroAndResets()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   form.TabControl2.SelectedIndex = 1
                   Ui.Answering(Sub() form.ADhomeit.PerformClick(), "OK")
                   Assert.Equal({"Sorry there are no Limit switches installed so homing cannot be used."}, Ui.Messages)
                   form.limitinstalled.Checked = True
                   form.ADOffsetMM.Text = "5"
                   HIDDLLInterface.FeederPosition = 9000
                   form.ADhomeit.PerformClick()
                   ' Home is the 5 mm offset in steps, 5 / stepmm; at 0.003125 mm a step that is
                   ' 1600.
                   Dim home = 5 / Val(form.stepmm.Text)
                   Assert.Equal(home, HIDDLLInterface.FeederPosition)
                   form.ADTextBox39.Text = "2"
                   ' Two 2 mm jogs one way and one the other leave a net 2 mm, shown from home,
                   ' while FeederPosition is in steps.
                   form.ADButton25.PerformClick()
                   form.ADButton25.PerformClick()
                   form.ADButton24.PerformClick()
                   Assert.Equal("002.000", form.ADFpos.Text)
                   Assert.Equal(home + 2 / Val(form.stepmm.Text), HIDDLLInterface.FeederPosition)
                   form.Button8.PerformClick()
                   Assert.Equal("000.0000", form.ADFpos.Text)
                   Assert.Equal(home, HIDDLLInterface.FeederPosition)
                   form.ADButton25.PerformClick()
                   form.Button14.PerformClick()
                   Assert.Equal("000.0000", form.ADFpos.Text)
                   form.ADTextBox39.Text = "50"
                   ' ADButton12 is clicked as soon as the feeder leaves its starting step, so the
                   ' 50 mm jog is cut short and the display stays at zero.
                   Ui.StopOnTheWay(form.ADButton12)
                   form.ADButton25.PerformClick()
                   Assert.Equal("000.0000", form.ADFpos.Text)
               End Sub)
    End Sub

End Class
