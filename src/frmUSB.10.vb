' Builds fixed-column winding script lines from the form's standard (G1) and angle (G2) settings,
' then saves, loads and analyses them, and stores named presets in the registry. It also moves the
' feeder back to zero, homes it against the limit switch, and runs a keep-alive check over the USB
' HID link. All machine commands follow one pattern: set the shared bitNvalue fields, xpulses,
' ypulses and basespeed, call calcit and then sendit, then pump messages with Application.DoEvents
' until a flag such as okayish, stopit, commanddone or replyback changes. Callers set whattab and
' itisrunning around these moves so the shared helpers know which tab's textboxes to read and that
' the machine is busy.
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds each formatted string in Button7_Click_1 between Format and its writes to the textbox
    ''' and the script.
    ''' </summary>
    Dim temp1 As Object

    ''' <summary>
    ''' Cleared before a command is sent; the wait loops in this class end when it reads 1.
    ''' </summary>
    Dim okayish
    ''' <summary>
    ''' Tick counter for the keep-alive waits: Timer1_Tick zeroes it and Timer2_Tick adds one per
    ''' tick.
    ''' </summary>
    Dim timerout
    ''' <summary>
    ''' Starts at 1 and is cleared only in homeitnow, while the offset move after the home switch is
    ''' built and sent.
    ''' </summary>
    Dim limitsenable = 1

    ''' <summary>
    ''' Appends one G2 line, whose amount is a bobbin angle in degrees, not whole turns. The fields
    ''' are normalised in their own textboxes too, so the form shows what was written. Every field
    ''' must keep its width, because analyse_Click reads them by column.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ScriptWindow.Text = ScriptWindow.Text & "G2" & "-"
        If ASADstartrampT.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "SR1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "SR0" & "-"
        End If

        Dim fraction
        ' The wire size is built from two parts: three whole digits, then a dot and four decimals.
        ' For 2.5 the whole part gives "002", and the fraction text "0.5000" gives ".5000" from
        ' its second character, so the field is WS002.5000. A whole part of four or more digits
        ' keeps only its first three characters.
        Dim wiresizevalue = Val(ASADwiresize2.Text)
        Dim wholepart = Math.Truncate(wiresizevalue)
        fraction = wiresizevalue - wholepart
        temptext.Text = wholepart
        If Len(temptext.Text) > 3 Then ASADwiresize2.Text = Mid(temptext.Text, 1, 3)
        If Len(temptext.Text) = 3 Then ASADwiresize2.Text = temptext.Text
        If Len(temptext.Text) = 2 Then ASADwiresize2.Text = "0" & temptext.Text
        If Len(temptext.Text) = 1 Then ASADwiresize2.Text = "00" & temptext.Text
        ' Mid from the second character drops the leading zero, so only the dot and four decimals
        ' are appended.
        temptext.Text = Format(fraction, "0.0000")
        ASADwiresize2.Text = ASADwiresize2.Text & Mid(temptext.Text, 2, 5)
        ScriptWindow.Text = ScriptWindow.Text & "WS" & ASADwiresize2.Text & "-"

        ' Clamps the angle to 0.9–360. Format "000.00" then pads it to six characters, so 45
        ' becomes "045.00" and the WI field stays at columns 21–26.
        If Val(ASBobbindegree.Text) > 360 Then
            ASBobbindegree.Text = "360.00"
        End If

        If Val(ASBobbindegree.Text) < 0.9 Then
            ASBobbindegree.Text = "0.9"
        End If

        temp1 = Format(Val(ASBobbindegree.Text), "000.00")
        ASBobbindegree.Text = temp1
        ScriptWindow.Text = ScriptWindow.Text & "WI" & temp1 & "-"

        If ASADDIRCW.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "BD1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "BD0" & "-"
        End If

        If ASADWireRight.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "WD1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "WD0" & "-"
        End If

        If ASADPauseCo.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "PA1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "PA0" & "-"
        End If

        ' The speed is capped at 1200, with no lower bound, and padded to four digits, so 600 is
        ' written as SP0600. Writing the text back raises ASADSpeedco_TextChanged.
        If Val(ASADSpeedco.Text) > 1200 Then
            ASADSpeedco.Text = "1200"
        End If

        temp1 = Format(Val(ASADSpeedco.Text), "0000")
        ASADSpeedco.Text = temp1
        ScriptWindow.Text = ScriptWindow.Text & "SP" & temp1 & "-"

        ' The finish-ramp field is the last one and has no trailing dash. The vbCrLf that follows
        ' ends the line, so ScriptWindow.Lines sees each click as one line.
        If ASADFinishRampT.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "FR1"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "FR0"
        End If

        ScriptWindow.Text = ScriptWindow.Text & vbCrLf
    End Sub


    ''' <summary>
    ''' Adds the standard winding line, the twin of Button7's advanced line, in the same 49 columns
    ''' that startroutine reads: wire size WS000.0000 and whole turns WI000000.
    ''' </summary>
    Private Sub ADButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton7.Click
        ScriptWindow.Text = ScriptWindow.Text & "G1" & "-"
        If ADstartrampT.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "SR1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "SR0" & "-"
        End If
        ' Format rounds to four decimals. Unlike the G2 line, the normalised value is not written
        ' back to ADwiresize2.
        ScriptWindow.Text = ScriptWindow.Text & "WS" & Format(Val(ADwiresize2.Text), "000.0000") & "-"
        ' Int floors the winding count before padding, so 150.7 gives "000150".
        ScriptWindow.Text = ScriptWindow.Text & "WI" & Format(Int(Val(ADWinds2.Text)), "000000") & "-"
        If ADDIRCW.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "BD1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "BD0" & "-"
        End If
        If ADWireRight.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "WD1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "WD0" & "-"
        End If
        If ADPauseCo.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "PA1" & "-"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "PA0" & "-"
        End If
        ' Only this cap is written back to the textbox; the padded "0000" form goes straight into
        ' the script.
        If Val(ADSpeedco.Text) > 1200 Then
            ADSpeedco.Text = "1200"
        End If
        ScriptWindow.Text = ScriptWindow.Text & "SP" & Format(Val(ADSpeedco.Text), "0000") & "-"
        If ADFinishRampT.Checked = True Then
            ScriptWindow.Text = ScriptWindow.Text & "FR1"
        Else
            ScriptWindow.Text = ScriptWindow.Text & "FR0"
        End If
        ScriptWindow.Text = ScriptWindow.Text & vbCrLf
    End Sub

    Private Sub ADclearwindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADclearwindow.Click
        ScriptWindow.Clear()
    End Sub

    ''' <summary>
    ''' WriteAllText replaces any existing file with the window's text. scriptloaded shows only the
    ''' file name, without its folder.
    ''' </summary>
    Private Sub ADSaveScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADSaveScript.Click
        Dim SaveFD As New SaveFileDialog()
        SaveFD.Filter = "Script files (*.txt)|*.txt|All files|*.*"
        If SaveFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            System.IO.File.WriteAllText(SaveFD.FileName, ScriptWindow.Text)
            scriptloaded.Text = System.IO.Path.GetFileName(SaveFD.FileName)
        End If
    End Sub

    Private Sub ADLoadScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADLoadScript.Click
        Dim OpenFD As New OpenFileDialog()
        OpenFD.Filter = "Script files (*.txt)|*.txt|All files|*.*"
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The whole window is replaced by the file's text, with no check of the line format.
            ' analyse_Click reads the lines by column as they stand.
            ScriptWindow.Text = System.IO.File.ReadAllText(OpenFD.FileName)
            scriptloaded.Text = System.IO.Path.GetFileName(OpenFD.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Shows in analyseit what startroutine will do with each line, read by the same columns, and
    ''' the totals.
    ''' </summary>
    Private Sub analyse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles analyse.Click
        Dim report As String = ""
        Dim lines As Integer = 0
        Dim turns As Double = 0
        Dim travel As Double = 0
        ' Blank lines are skipped, so the line numbers in the report count only non-empty lines.
        For Each scriptline As String In ScriptWindow.Lines
            If scriptline = "" Then Continue For
            lines = lines + 1
            ' The wire field is columns 10–17 and the amount field is columns 21–26. Val reads
            ' "000.2500" as 0.25 and "090.00" as 90.
            Dim wire As Double = Val(Mid(scriptline, 10, 8))
            Dim amount As Double = Val(Mid(scriptline, 21, 6))
            ' Column 2 is the digit after G. A G1 line counts its amount as whole turns, so
            ' WS000.2500 with WI000100 adds 100 turns and 25 mm of travel.
            If Mid(scriptline, 2, 1) = "1" Then
                ' With no turns the line moves the feeder alone, by one wire movement.
                If amount = 0 Then travel = travel + wire Else travel = travel + wire * amount
                turns = turns + amount
                report = report & "Line " & lines & ": " & amount & " full turns, wire movement " & wire & " mm a turn"
            Else
                ' Any other line counts its amount as degrees, with the wire movement taken once.
                ' WI090.00 adds 0.25 of a turn.
                travel = travel + wire
                turns = turns + amount / 360
                report = report & "Line " & lines & ": " & amount & " degrees (" & Format(amount / 360, "0.000") & " of a turn), wire movement " & wire & " mm"
            End If
            ' Flag digits sit at fixed columns: 30 for BD, 34 for WD, 38 for PA, 42–45 for SP, 6
            ' for SR and 49 for FR. This matches the layout of both button handlers.
            report = report & ", bobbin " & IIf(Val(Mid(scriptline, 30, 1)) = 1, "forward", "reverse") & ", wire " & IIf(Val(Mid(scriptline, 34, 1)) = 1, "right", "left") & _
                ", end pause " & IIf(Val(Mid(scriptline, 38, 1)) = 1, "yes", "no") & ", speed " & Val(Mid(scriptline, 42, 4)) & " RPM" & _
                ", start ramp " & IIf(Val(Mid(scriptline, 6, 1)) = 1, "yes", "no") & ", finish ramp " & IIf(Val(Mid(scriptline, 49, 1)) = 1, "yes", "no") & vbCrLf
        Next
        report = report & vbCrLf & "Total: " & lines & " lines, " & Format(turns, "0.000") & " turns, feeder travel " & Format(travel, "0.0000") & " mm"
        ' The report replaces whatever analyseit showed before.
        analyseit.TextBox1.Text = report
        analyseit.Show()
    End Sub

    ''' <summary>
    ''' Save: asks for a name and keeps the preset under StandardScriptSettings\name with every
    ''' value that ADComboBox1_SelectedIndexChanged reads back. An empty name saves nothing.
    ''' </summary>
    Private Sub ADButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton9.Click
        ' InputBox also returns an empty string when Cancel is pressed, so a cancelled prompt
        ' saves nothing.
        Dim name As String = InputBox("Enter a name to save these settings under", "Save")
        If name = "" Then Exit Sub
        ' The name becomes a subkey. Registry.SetValue creates the key if it is absent and
        ' overwrites values that already exist under an earlier preset of the same name.
        Dim key As String = "HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & name
        My.Computer.Registry.SetValue(key, "ramppause", ADramppause.Text)
        My.Computer.Registry.SetValue(key, "steps", ADincrements.Text)
        My.Computer.Registry.SetValue(key, "ADwiresize", ADwiresize2.Text)
        My.Computer.Registry.SetValue(key, "ADWinds2", ADWinds2.Text)
        ' Checkbox states are stored as 1 or 0 rather than as Booleans.
        My.Computer.Registry.SetValue(key, "BobbinDirection", IIf(ADDIRCW.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "WireDirection", IIf(ADWireRight.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "Pauselayer", IIf(ADPauseCo.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "startramp", IIf(ADstartrampT.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "finishramp", IIf(ADFinishRampT.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ADSpeed", ADSpeedco.Text)
        My.Computer.Registry.SetValue(key, "ASADwiresize", ASADwiresize2.Text)
        My.Computer.Registry.SetValue(key, "ASBobbindegree", ASBobbindegree.Text)
        My.Computer.Registry.SetValue(key, "ASBobbinDirection", IIf(ASADDIRCW.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ASWireDirection", IIf(ASADWireRight.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ASPauselayer", IIf(ASADPauseCo.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ASstartramp", IIf(ASADstartrampT.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ASfinishramp", IIf(ASADFinishRampT.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "ASADSpeed", ASADSpeedco.Text)
        My.Computer.Registry.SetValue(key, "Homing", IIf(ADUseHoming.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "HomeOffset", ADOffsetMM.Text)
        enreg2()
        ' FindStringExact returns -1 when no item matches, and that leaves the combo box with no
        ' selection.
        ADComboBox1.SelectedIndex = ADComboBox1.FindStringExact(name)
    End Sub

    ''' <summary>
    ''' One handler serves both textboxes; sender tells editbox which one was clicked.
    ''' </summary>
    Private Sub ADOffsetMM_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ADOffsetMM.Click, ADincrements.Click
        editbox(sender, editing2)
    End Sub

    ''' <summary>
    ''' This runs on every edit, and also when Button7_Click_1 rewrites the speed in padded form.
    ''' </summary>
    Private Sub ASADSpeedco_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASADSpeedco.TextChanged
        calculateitnow2()
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' This only resets the shown position; no command is sent to the machine.
        ADFpos.Text = "000.0000"

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' itisrunning is raised only while the move runs, and is cleared again in both branches.
        homeoption = 0
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else
            itisrunning = 1
            ADjumptozero()
        End If

        itisrunning = 0
    End Sub

    Private Sub jumptozero()
        ' whattab tells the shared helpers which tab's controls are in use: 1 for this pair, 2 for
        ' the AD pair.
        whattab = 1
        feedertozero(Fpos, increments)
    End Sub

    Private Sub ADjumptozero()
        whattab = 2
        feedertozero(ADFpos, ADincrements)
    End Sub

    ''' <summary>
    ''' Moves the feeder from the position shown back to 0 at the jog speed, toward the home switch
    ''' when the position is above 0, waits for the move to end and shows 000.0000 unless it was
    ''' stopped.
    ''' </summary>
    Private Sub feedertozero(ByVal position As Control, ByVal steps As TextBox)
        homeoption = 0
        stopit = 0
        okayish = 0
        ' Xor turns the sign of the position into a direction, flipped when ReverseFeeder is
        ' checked. For 12.5 with ReverseFeeder unchecked, bit0 is "1"; for -12.5 it is "0".
        If (Val(position.Text) > 0) Xor (ReverseFeeder.Checked = True) Then
            bit0value = "1"
        Else
            bit0value = "0"
        End If
        bit1value = "0"
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "0"
        bit6value = "0"
        bit7value = "0"
        ypulses.Text = "0"
        ' The pulse count is the distance divided by mm per step, rounded. With stepmm 0.003125,
        ' 12.5 mm gives 4000, sent as "04000".
        xpulses.Text = Format(Math.Abs(Val(position.Text)) / Val(stepmm.Text), "00000")
        basespeed.Text = Val(Jogs.Text)
        ' The step textbox is set to 20 only while calcit and sendit build the command, and is put
        ' back once the wait ends.
        tempstep = Val(steps.Text)
        steps.Text = "20"
        calcit()
        sendit()
        ' basespeed is lowered right after sending, while the jog speed applies only to the
        ' command being built.
        basespeed.Text = 10
        ' DoEvents lets other handlers, timer ticks included, run and set okayish or stopit;
        ' nothing else ends this loop.
        Do Until okayish = 1 Or stopit = 1
            Application.DoEvents()
        Loop
        steps.Text = tempstep
        ' If the move was stopped, the shown position is left as it was, since the feeder did not
        ' reach zero.
        If stopit = 0 Then position.Text = "000.0000"
    End Sub

    Private Sub pauseatendofeachlayer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pauseatendofeachlayer.CheckedChanged
        ' The two boxes exclude each other: checking this one while msover is checked unchecks it
        ' again at once.
        If msover.Checked = True Then
            pauseatendofeachlayer.Checked = False
        End If

    End Sub

    Private Sub ADmsover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADmsover.CheckedChanged
        If ADmsover.Checked = True Then
            ' The AD tab keeps its manual-mode flag under StandardScriptSettings, while msover
            ' keeps its flag under the basic key.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "manualmode", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "manualmode", 0)
        End If

    End Sub

    Private Sub msover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msover.CheckedChanged
        If msover.Checked = True Then
            pauseatendofeachlayer.Checked = False
        End If

        If msover.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "manualmode", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "manualmode", 0)
        End If

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Steps by 0.9 degrees, the same lower bound Button7_Click_1 uses. The result is unpadded,
        ' so "045.00" becomes "45.9" until Button7 formats it again.
        ASBobbindegree.Text = Val(ASBobbindegree.Text) + 0.9

        If Val(ASBobbindegree.Text) > 360 Then
            ASBobbindegree.Text = "360"
        End If


    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ASBobbindegree.Text = Val(ASBobbindegree.Text) - 0.9

        If Val(ASBobbindegree.Text) < 0.9 Then
            ASBobbindegree.Text = "0.9"
        End If

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Manualwinding.Show()

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Manualwinding.Show()

    End Sub

    Private Sub ADhomeit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADhomeit.Click

        ' Homing needs the limit switch, so it stops here when limitinstalled is not checked.
        If limitinstalled.Checked = False Then

            MsgBox("Sorry there are no Limit switches installed so homing cannot be used.")
            Exit Sub
        End If

        ' whattab is set before the USB check so that homeitnow takes the offset from ADOffsetMM.
        whattab = 2
        If TextBox40.Text = "Un-Plugged" Then

            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            Exit Sub
        End If

        ' Controls are disabled because homeitnow pumps messages while it waits, and clicks could
        ' otherwise start other machine actions. ADButton12 is the only control enabled for the
        ' duration.
        ADhomeit.Enabled = False
        ADButton18.Enabled = False
        ADreturntozero.Enabled = False
        ADzerofeederonstart.Enabled = False
        ADzerowindingsonstart.Enabled = False

        Button8.Enabled = False
        Button14.Enabled = False

        ADButton24.Enabled = False
        ADButton25.Enabled = False

        Button20.Enabled = False
        ADmsover.Enabled = False
        GroupBox5.Enabled = False
        GroupBox9.Enabled = False
        GroupBox1.Enabled = False
        Button7.Enabled = False

        ADGroupBox27.Enabled = False

        ADGroupBox30.Enabled = False
        ADGroupBox29.Enabled = False
        ADGroupBox31.Enabled = False
        ADGroupBox28.Enabled = False
        ADGroupBox26.Enabled = False
        ADGroupBox25.Enabled = False
        ADGroupBox24.Enabled = False


        GroupBox11.Enabled = False

        GroupBox18.Enabled = False
        GroupBox14.Enabled = False
        GroupBox17.Enabled = False
        GroupBox16.Enabled = False
        GroupBox15.Enabled = False
        GroupBox12.Enabled = False
        GroupBox10.Enabled = False

        ADhomeit.Enabled = False
        ADButton12.Enabled = True

        ' This blocks until both homing moves have finished; the controls are then re-enabled and
        ' ADButton12 is disabled again.
        homeitnow()

        ADreturntozero.Enabled = True
        ADzerofeederonstart.Enabled = True
        ADzerowindingsonstart.Enabled = True

        Button8.Enabled = True
        Button14.Enabled = True

        Button20.Enabled = True
        ADmsover.Enabled = True
        GroupBox5.Enabled = True
        GroupBox9.Enabled = True
        GroupBox1.Enabled = True
        Button7.Enabled = True

        ADhomeit.Enabled = True

        ADGroupBox27.Enabled = True

        ADGroupBox30.Enabled = True
        ADGroupBox29.Enabled = True
        ADGroupBox31.Enabled = True
        ADGroupBox28.Enabled = True
        ADGroupBox26.Enabled = True
        ADGroupBox25.Enabled = True
        ADGroupBox24.Enabled = True


        GroupBox11.Enabled = True

        GroupBox18.Enabled = True
        GroupBox14.Enabled = True
        GroupBox17.Enabled = True
        GroupBox16.Enabled = True
        GroupBox15.Enabled = True
        GroupBox12.Enabled = True
        GroupBox10.Enabled = True

        ADButton12.Enabled = False

        ADhomeit.Enabled = True
        ADButton18.Enabled = True
        ADButton24.Enabled = True
        ADButton25.Enabled = True

    End Sub

    Private Sub homeit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles homeit.Click

        If limitinstalled.Checked = False Then

            MsgBox("Sorry there are no Limit switches installed so homing cannot be used.")
            Exit Sub
        End If
        whattab = 1
        If TextBox40.Text = "Un-Plugged" Then

            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            Exit Sub
        End If

        homeit.Enabled = False
        returntozero.Enabled = False
        zerofeederonstart.Enabled = False
        zerowindingsonstart.Enabled = False

        Button28play.Enabled = False

        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False

        GroupBox2.Enabled = False

        homeit.Enabled = False

        ' readone is cleared both before and after homing.
        readone = 0
        Button12.Enabled = True

        Button4.Enabled = False
        Button6.Enabled = False

        GroupBox3.Enabled = False

        ' Unlike ADhomeit_Click, this sets itisrunning itself, which also keeps Timer1_Tick from
        ' sending keep-alive commands during homing.
        itisrunning = 1

        reversebobbinjog.Enabled = False
        forwardbobbinjog.Enabled = False

        homeitnow()

        homeit.Enabled = True
        returntozero.Enabled = True
        zerofeederonstart.Enabled = True
        zerowindingsonstart.Enabled = True

        Button28play.Enabled = True

        Button12.Enabled = False

        Button24.Enabled = True
        Button25.Enabled = True
        Button21.Enabled = True

        GroupBox2.Enabled = True

        homeit.Enabled = True

        readone = 0

        Button4.Enabled = True
        Button6.Enabled = True

        GroupBox3.Enabled = True
        reversebobbinjog.Enabled = True
        forwardbobbinjog.Enabled = True
        itisrunning = 0

    End Sub

    ''' <summary>
    ''' Homes in two phases. First it drives the feeder until replyback reads "LH". Then it moves
    ''' the other way by the tab's offset and waits for commanddone. Both step textboxes are forced
    ''' to 20 and are restored at the end.
    ''' </summary>
    Private Sub homeitnow()
        'homes it 

        okayish = 0
        itisrunning = 1
        ' Both tabs' step values are saved, because both textboxes are overwritten below.
        tempstep = Val(increments.Text)
        adtempstep = Val(ADincrements.Text)
        homeoption = 1
        ' The phase-one direction is the opposite of the phase-two direction: with ReverseFeeder
        ' unchecked, bit0 is "1" here and "0" later.
        If ReverseFeeder.Checked = True Then
            bit0value = "0"
        Else
            bit0value = "1"
        End If

        If Reversebobbin.Checked = True Then
            bit1value = "1"
        Else
            bit1value = "0"
        End If

        bit2value = "0"
        bit3value = "0"
        basespeed.Text = Val(Jogs.Text)
        bit4value = "0"

        bit5value = "1"
        bit6value = "1"
        bit7value = "0"
        ypulses.Text = "0"
        windings = 0
        tempwirecalc = 1500
        ' The phase-one distance is fixed. With stepmm 0.005, 1500 / 0.005 = 300000, and Format
        ' pads but never cuts, so all six digits are sent.
        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")

        increments.Text = "20"
        ADincrements.Text = "20"
        calcit()
        sendit()
        ' Cleared before the wait, so an "LH" left over from an earlier homing cannot end the
        ' loop.
        replyback.Text = "--"

        ' The loop ends only when replyback reads "LH".
        Do
            Application.DoEvents()

        Loop Until replyback.Text = "LH"
        Application.DoEvents()
        ' stopit and the 600 delay come after "LH" and before the offset move is built.
        stopit = 1
        Delay(600)
        homeoption = 0

        limitsenable = 0
        okayish = 0
        ' Reversed direction for the move away from the switch.
        If ReverseFeeder.Checked = True Then
            bit0value = "1"
        Else
            bit0value = "0"
        End If

        If Reversebobbin.Checked = True Then
            bit1value = "1"
        Else
            bit1value = "0"
        End If
        bit2value = "0"
        bit3value = "0"
        basespeed.Text = Val(Jogs.Text)
        bit4value = "0"

        bit5value = "1"
        bit6value = "1"
        bit7value = "0"
        ypulses.Text = "0"
        windings = 0
        ' For any whattab other than 1 or 2, tempwirecalc keeps the 1500 from phase one.
        If whattab = 1 Then tempwirecalc = Val(OffsetMM.Text)
        If whattab = 2 Then tempwirecalc = Val(ADOffsetMM.Text)

        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")

        increments.Text = "20"
        ADincrements.Text = "20"
        calcit()
        sendit()
        ' limitsenable is cleared only between building and sending this offset move.
        limitsenable = 1

        ' commanddone is zeroed here so only a completion after this send ends the wait.
        commanddone = 0
        Do Until commanddone = 1
            Application.DoEvents()
        Loop

        homeoption = 0
        itisrunning = 0
        ' Restores both tabs' step values saved at the start.
        increments.Text = tempstep
        ADincrements.Text = adtempstep


    End Sub

    Private Sub jogspeed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Resets the Timer2 counter for the first wait of this tick.
        timerout = 0
        If keepalive.Checked = True Then
            ' The keep-alive is sent only when idle, plugged in and not paused, so it never
            ' interleaves with a running move.
            If itisrunning = 0 And TextBox40.Text = "Plugged In" And pauseit = 0 Then
                okayish = 0
                replytype = 3
                xpulses.Text = 0
                ypulses.Text = 0

                ' increments is saved here and put back only after both replies arrive.
                Dim tempsteppertemp = Val(increments.Text)
                ' An all-ones bit pattern with zero pulses forms the probe command.
                bit0value = "1"
                bit1value = "1"
                bit2value = "1"
                bit3value = "1"
                bit4value = "1"
                bit5value = "1"
                bit6value = "1"
                bit7value = "1"
                calcit()
                TextBox1.Text = databits
                BufferOut(0) = 0
                BufferOut(1) = databits
                ' The probe is written straight to the HID device with BufferOut rather than
                ' through sendit.
                HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
                ' Timer2 adds 1 to timerout per tick, and the wait gives up at 10, so the timeout
                ' is ten Timer2 intervals.
                Timer2.Enabled = True
                okayish = 0
                Do
                    If okayish = 1 Then GoTo 1
                    Application.DoEvents()


                Loop Until timerout = 10
                ' Timer1 is stopped while the modal message box is open, so no further tick starts
                ' another probe. GoTo 3 enables it again afterwards.
                Timer1.Enabled = False
                MsgBox("Sorry machine has gone to sleep. Please press the Reset Button. Or disconnect USB lead and re-connect. Then press ok")
                GoTo 3
1:

                ' Reached once okayish is set within ten Timer2 ticks.
                Delay(1000)
                Timer2.Enabled = False

                replytype = 1
                xpulses.Text = 0
                ypulses.Text = 0
                stopit = 1

                bit0value = "0"
                bit1value = "0"
                bit2value = "0"
                bit3value = "0"
                bit4value = "0"
                bit5value = "0"
                bit6value = "0"
                ' The second command has only bit7 set and is sent through sendit, with stopit
                ' raised first.
                bit7value = "1"
                calcit()
                sendit()

                TextBox1.Text = databits
                ' Clears bit7 so later commands built from the shared bits do not carry it.
                bit7value = "0"

                ' timerout is reset by hand here, because the zeroing at the top of the tick ran
                ' before the first wait.
                timerout = 0
                Timer2.Enabled = True
                okayish = 0
                Do
                    If okayish = 1 Then GoTo 2
                    Application.DoEvents()

                Loop Until timerout = 10
                Timer1.Enabled = False
                MsgBox("Sorry machine has gone to sleep. Please press the Reset Button. Or disconnect USB lead and re-connect. Then press ok")
                GoTo 3
2:
                Timer2.Enabled = False

                increments.Text = tempsteppertemp
            End If
3:
            ' Every path through an idle probe ends here, so Timer1 runs again after a success or
            ' after the timeout message.
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Counts ticks for the ten-tick timeouts in Timer1_Tick.
        timerout = timerout + 1

    End Sub

    Private Sub stepsrev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stepsrev.TextChanged
        ' The multiplier scales with steps per revolution: 1600 gives about 26.667 and 4000 about
        ' 66.667.
        speedmultiplier.Text = Val(stepsrev.Text) * 0.01666666666

        ' The labels match exact text only, so "1600.0" or 1600 bobbin steps with 4000 feeder
        ' steps is shown as Custom. The same test is repeated in FeederStepsPerRev_TextChanged,
        ' and both copies must change together.
        If stepsrev.Text = "1600" And FeederStepsPerRev.Text = "1600" Then
            MotorConfig.Text = "Dual Stepper"
        ElseIf stepsrev.Text = "4000" And FeederStepsPerRev.Text = "4000" Then
            MotorConfig.Text = "Dual Servo"
        ElseIf stepsrev.Text = "4000" And FeederStepsPerRev.Text = "1600" Then
            MotorConfig.Text = "Mixed Motors"
        Else
            MotorConfig.Text = "Custom"
        End If
    End Sub

    Private Sub ballscrewpitch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ballscrewpitch.TextChanged
        ' mm per step is pitch over steps per revolution, so 5 / 1600 = 0.003125. An empty or zero
        ' step count makes the Double division give infinity, and later pulse counts then come out
        ' as 0.
        stepmm.Text = Val(ballscrewpitch.Text) / Val(FeederStepsPerRev.Text)

    End Sub

    Private Sub FeederStepsPerRev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeederStepsPerRev.TextChanged
        stepmm.Text = Val(ballscrewpitch.Text) / Val(FeederStepsPerRev.Text)

        If stepsrev.Text = "1600" And FeederStepsPerRev.Text = "1600" Then
            MotorConfig.Text = "Dual Stepper"
        ElseIf stepsrev.Text = "4000" And FeederStepsPerRev.Text = "4000" Then
            MotorConfig.Text = "Dual Servo"
        ElseIf stepsrev.Text = "4000" And FeederStepsPerRev.Text = "1600" Then
            MotorConfig.Text = "Mixed Motors"
        Else
            MotorConfig.Text = "Custom"
        End If


    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Setting the texts raises both TextChanged handlers, which recompute stepmm,
        ' speedmultiplier and the label. TextChanged does not fire when a text is already equal,
        ' so the explicit label assignment settles the final value.
        stepsrev.Text = "1600"
        FeederStepsPerRev.Text = "1600"
        MotorConfig.Text = "Dual Stepper"
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        stepsrev.Text = "4000"
        FeederStepsPerRev.Text = "4000"
        MotorConfig.Text = "Dual Servo"
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        stepsrev.Text = "4000"
        FeederStepsPerRev.Text = "1600"
        MotorConfig.Text = "Mixed Motors"
    End Sub


End Class
