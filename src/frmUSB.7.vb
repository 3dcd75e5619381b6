' Runs a loaded winding script on the coil winder, one script line at a time. ADButton18_Click
' checks the connection and options, locks the form's controls, then calls startroutine.
' startroutine reads fixed character positions in each line to set the pulse counts, direction
' bits, speed and pause flag, sends them with calcit and sendit, and waits for commanddone before
' moving on. The stop and pause buttons work through the shared flags stopit and pauseit, which
' the waiting loops check while Application.DoEvents lets those clicks run.
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 1 while the machine is paused. The wait loops in startroutine hold while it is 1, and
    ''' stopbutton clears it.
    ''' </summary>
    Dim pauseit
    ''' <summary>
    ''' Holds GBBobbinHeight_click in its wait loop until something else sets it back to 0.
    ''' </summary>
    Dim editinginprogress
    ''' <summary>
    ''' tempstep and adtempstep are copied back into increments and ADincrements when a stop happens
    ''' with homeoption set to 1.
    ''' </summary>
    Dim tempstep
    Dim adtempstep
    ''' <summary>
    ''' Fraction of a revolution for the current degree-mode line, added to the windings display
    ''' after that line completes.
    ''' </summary>
    Dim bufferdegree
    Dim controlbits
    Dim countup
    Dim steptype

    ''' <summary>
    ''' Running total of revolutions across the script, stored per line in counterwind3.
    ''' </summary>
    Dim counterwind
    Dim DCcount
    Dim windings
    Dim pauseforthis
    ''' <summary>
    ''' Set to 1 during an end-of-line pause so ADButton19 calls pausethething2 instead of
    ''' pausethething.
    ''' </summary>
    Dim layerpauserunning
    ''' <summary>
    ''' Set to 1 or 2 from the feeder direction character. It is set to 1 in the bobbin branch only
    ''' when that character is 1.
    ''' </summary>
    Dim direction
    Dim onlycommanddone

    Dim stepup1
    ''' <summary>
    ''' Set to 1 only in manual mode when the windings display is above zero, and cleared when the
    ''' routine ends.
    ''' </summary>
    Dim rampmanual
    Dim jogit
    Dim hood

    ''' <summary>
    ''' Start button: checks setup, locks the form, runs the script and then unlocks it again.
    ''' </summary>
    Private Sub ADButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton18.Click
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            Exit Sub
        End If
        homeoption = 0
        analyseit.Close()
        layerpausecheck = 0
        ' In manual mode a notice form is shown unless the registry value showmanual is 1. The
        ' loop keeps the UI responsive until the notice sets mannotice to 1.
        If ADmsover.Checked = True Then 'Manual mode
            Dim showmanual
            showmanual = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "showmanual", Nothing)
            If showmanual = 1 Then
                Manualwinding.CheckBox1.Checked = True
            Else
                Manualwinding.CheckBox1.Checked = False
                Manualwinding.Show()
                mannotice = 0
                Do
                    Application.DoEvents()
                Loop Until mannotice = 1
            End If
        End If
        ' Controls are disabled so settings cannot change during a run. Every exit path reaches
        ' jump1, which enables them again.
        ADhomeit.Enabled = False
        ADreturntozero.Enabled = False
        ADzerofeederonstart.Enabled = False
        ADzerowindingsonstart.Enabled = False
        Button8.Enabled = False
        Button14.Enabled = False
        Button20.Enabled = False
        ADmsover.Enabled = False
        GroupBox5.Enabled = False
        GroupBox9.Enabled = False
        GroupBox1.Enabled = False
        ADButton18.Enabled = False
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
        ADButton25.Enabled = False
        ADButton24.Enabled = False
        ' An empty script goes straight to jump1, so nothing runs and the controls are still
        ' restored.
        If ScriptWindow.Text = vbNullString Then
            MsgBox("Please load script or add command first")
            GoTo jump1
        End If
        ' Homing runs before the script only outside manual mode and only with limit switches
        ' fitted. Otherwise the run is cancelled.
        If ADUseHoming.Checked = True Then
            If ADmsover.Checked = True Then
                MsgBox("Sorry Homing Offset on start cannot be used in Manual Mode.")
                GoTo jump1
            End If
            If limitinstalled.Checked = False Then
                MsgBox("Sorry there are no Limit switches installed so homing cannot be used.")
                GoTo jump1
            End If

            homeitnow()
        End If
        startroutine()
jump1:
        ADButton25.Enabled = True
        ADButton24.Enabled = True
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
        ' The stop button stays disabled when no script is running.
        ADButton12.Enabled = False
        ADButton18.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs every script line in order and leaves the windings and feeder displays at the values
    ''' reached.
    ''' </summary>
    Private Sub startroutine()
        whattab = 2
        layerpauserunning = 0
        itisrunning = 1
        pauseit = 0
        pulseresultback.Text = 0
        TextBox7.Text = 0
        TextBox8.Text = 0
        Dim revs
        Dim scriptline
        Dim linesinscript As String
        Dim lineindex
        Dim linecount = 0
        pauseforthis = 0
        steptype = 1
        counterwind = 0
        stepup1 = 1
        DCcount = 1
        countercalc = 0
        Dim totalwindings = 0
        ' CheckBox8 decides controlbits for the whole run.
        If CheckBox8.Checked = True Then
            controlbits = 1
        Else
            controlbits = 0
        End If
        onlycommanddone = 0
        stopit = 0
        countup = 2
        ADLabel8.Text = "000000"
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo finish
        End If
        ADLoadScript.Enabled = False
        analyse.Enabled = False
        ADSaveScript.Enabled = False
        ADclearwindow.Enabled = False
        ADButton7.Enabled = False
        ADButton18.Enabled = False
        ADButton12.Enabled = True
        ADButton24.Enabled = False
        ADButton25.Enabled = False
        ' replytype 1 is set before any command is sent.
        replytype = 1
        If ScriptWindow.Text = vbNullString Then
            MsgBox("Please load script or add command first")
            GoTo jump
        End If
        ScriptWindow.Focus()
        linesinscript = ScriptWindow.Lines.Length
        ' With zeroing on, the windings and feeder displays start from zero. Otherwise they keep
        ' counting from their current values.
        If ADzerowindingsonstart.Checked = True Then
            ADwindingsscript.Text = "00000.000"
        End If
        If ADzerofeederonstart.Checked = True Then
            ADFpos.Text = "000.0000"
        End If
        ' linesinscript holds the line count as a string and is converted for the bound. The next
        ' line is not read until the current one completes, stops or finishes its pause.
        For lineindex = 0 To Val(linesinscript - 1)
            ' Each line is a fixed-width record that is read by character position. A line shorter
            ' than a field gives an empty string and a Val result of 0.
            scriptline = ScriptWindow.Lines(lineindex)

            ScriptWindow.HideSelection = False
            ScriptWindow.SelectionLength = Len(Mid(ScriptWindow.SelectedText, 1, 49))
            ' linecount advances once per pass, including empty lines, so it stays equal to
            ' lineindex and the highlight follows the line being run.
            ScriptWindow.Select(ScriptWindow.GetFirstCharIndexFromLine(linecount), 49) '49 is size of layer/line
            ' An empty line sends nothing. It skips to stopping, where pauseforthis is already 0,
            ' so only linecount advances.
            If scriptline = "" Then
                GoTo stopping
            End If
            ' Counts non-empty lines run, shown as six digits.
            ADLabel8.Text = Format(Val(ADLabel8.Text) + 1, "000000")
            If Val(Microsoft.VisualBasic.Mid(scriptline, 6, 1)) = "1" Then
                bit5value = "1"
            Else
                bit5value = "0"
            End If

            ' Character 2 selects full-revolution mode (1) or degree mode. Example with stepmm
            ' 0.01 and stepsrev 200: a feed of 0.5 gives 50 feeder pulses per rev, and 10 revs
            ' gives xpulses 500 and ypulses 2000.
            If Microsoft.VisualBasic.Mid(scriptline, 2, 1) = "1" Then
                fullrev = 1
                tempwirecalc = Val(Microsoft.VisualBasic.Mid(scriptline, 10, 8)) 'calculates rev for wire movement
                If tempwirecalc > 0 Then
                    xpulses.Text = tempwirecalc / Val(stepmm.Text)
                Else
                    xpulses.Text = "0"
                End If
                revs = Val(Microsoft.VisualBasic.Mid(scriptline, 21, 6)) 'calculates revs for total rev calculation as well as windings
                ' With zeroing off, totalwindings is the display value plus this line's revs. It
                ' is the target checked after the line completes.
                If ADzerowindingsonstart.Checked = True Then 'checks for "zeroing windings"

                Else
                    totalwindings = Val(ADwindingsscript.Text) + revs 'this will be for total if zeroing windings is off
                End If

                counterwind = counterwind + revs
                counterwind3(lineindex) = counterwind
                If revs > 0 Then
                    ' The feed field is per revolution, so the feeder pulses are scaled by the
                    ' number of revs.
                    If xpulses.Text > 0 Then
                        xpulses.Text = xpulses.Text * revs
                    End If
                    ypulses.Text = revs * Val(stepsrev.Text)

                Else
                    ypulses.Text = "0"
                End If
                windings = revs
                countercalc = countercalc + revs
            Else
                fullrev = 0
                tempwirecalc = Val(Microsoft.VisualBasic.Mid(scriptline, 10, 8))
                If tempwirecalc > 0 Then
                    xpulses.Text = tempwirecalc / Val(stepmm.Text)
                Else
                    xpulses.Text = "0"
                End If

                revs = Val(Microsoft.VisualBasic.Mid(scriptline, 21, 6)) 'calculates revs for total rev calculation as well as windings
                ' In degree mode the field holds degrees. Example: 90 gives 360/90 = 4, then 1/4 =
                ' 0.25 rev, or 50 pulses at 200 steps per rev.
                revs = 360 / revs 'gives degrees/full rev
                revs = 1 / revs ' gives qty of full revs in a degree
                bufferdegree = revs
                counterwind = counterwind + revs
                counterwind3(lineindex) = counterwind
                If revs > 0 Then
                    ypulses.Text = revs * Val(stepsrev.Text)
                Else
                    ypulses.Text = "0"
                End If
                windings = revs
                countercalc = countercalc + revs
            End If
            ' Character 30 sets the bobbin direction in bit1. Reversebobbin inverts it.
            If Val(Microsoft.VisualBasic.Mid(scriptline, 30, 1)) = "1" Then
                If Reversebobbin.Checked = True Then
                    bit1value = "0"
                Else
                    bit1value = "1"
                End If

                bit2value = "0"
                direction = 1
            Else
                If Reversebobbin.Checked = True Then
                    bit1value = "1"
                Else
                    bit1value = "0"
                End If

                bit2value = "0"
            End If
            ' Character 34 sets the feeder direction in bit0, and ReverseFeeder inverts it. bit0
            ' later decides whether the feeder position display goes up or down.
            If Val(Microsoft.VisualBasic.Mid(scriptline, 34, 1)) = "1" Then
                If ReverseFeeder.Checked = True Then
                    bit0value = "1"
                Else
                    bit0value = "0"
                End If

                direction = 2
            Else
                If ReverseFeeder.Checked = True Then
                    bit0value = "0"
                Else
                    bit0value = "1"
                End If

                direction = 1
            End If

            ' Character 38 asks for a pause after this line completes.
            If Val(Microsoft.VisualBasic.Mid(scriptline, 38, 1)) = "1" Then

                pauseforthis = 1
            Else
                pauseforthis = 0
            End If
            ' Characters 42 to 45 hold the speed, scaled by speedmultiplier. For example, 0150
            ' with a multiplier of 2 gives 300.
            basespeed.Text = Val(Microsoft.VisualBasic.Mid(scriptline, 42, 4)) * Val(speedmultiplier.Text)
            If Val(Microsoft.VisualBasic.Mid(scriptline, 49, 1)) = "1" Then
                bit6value = "1"
            Else
                bit6value = "0"
            End If

            ' commanddone is cleared before sending so the wait below can only end when the winder
            ' reports this line complete.
            commanddone = 0
            If fullrev = 0 Then
                Delay(50)
            End If

            ' rampmanual is cleared whenever the windings display is zero, but it is set only in
            ' manual mode.
            If Val(ADwindingsscript.Text) > 0 Then
                If ADmsover.Checked = True Then
                    rampmanual = 1
                End If
            Else
                rampmanual = 0
            End If


stepit7:
            ' calcit comes before sendit, the same order stopbutton uses.
            calcit()
            sendit()

stepit6:
            ' The wait loop checks stop first, then holds here while paused, and moves on only
            ' when commanddone is 1.
            If stopit = 1 Then
                GoTo jump
            End If

            If pauseit = 1 Then
                Application.DoEvents()
                GoTo stepit6
            End If

            If commanddone = 1 Then
                GoTo nextlayer
            End If
            Application.DoEvents()
            GoTo stepit6
nextlayer:


            ' For a full-revolution line with no bobbin pulses (a feeder-only move), the feeder
            ' display changes by the feed distance. It is added when bit0 is 0 and subtracted when
            ' bit0 is 1.
            If fullrev = 1 Then
                If ypulses.Text = "0" Then
                    If bit0value = 0 Then
                        ADFpos.Text = Format(Val(ADFpos.Text) + tempwirecalc, "000.0000")
                    End If
                    If bit0value = 1 Then
                        ADFpos.Text = Format(Val(ADFpos.Text) - tempwirecalc, "000.0000")
                    End If
                End If
            End If

            If fullrev = 1 Then
                If ADzerowindingsonstart.Checked = True Then ' check for zeroing windings
                    ' The display is corrected only when it is exactly one below the expected
                    ' total. Example: countercalc 10 with a display of 9 is set to 00010.000, the
                    ' RPM box is cleared and the feeder display is updated.
                    If Val(ADwindingsscript.Text) = countercalc - 1 Then
                        ADwindingsscript.Text = Format(countercalc, "00000.000")
                        ADRPMBOX.Text = "0000"
                        If bit0value = 0 Then
                            ADFpos.Text = Format(Val(ADFpos.Text) + tempwirecalc, "000.0000")
                        End If
                        If bit0value = 1 Then
                            ADFpos.Text = Format(Val(ADFpos.Text) - tempwirecalc, "000.0000")
                        End If
                    End If
                Else
                    If Val(ADwindingsscript.Text) = totalwindings - 1 Then
                        ADwindingsscript.Text = Format(totalwindings, "00000.000")
                        ADRPMBOX.Text = "0000"
                        If bit0value = 0 Then
                            ADFpos.Text = Format(Val(ADFpos.Text) + tempwirecalc, "000.0000")
                        End If
                        If bit0value = 1 Then
                            ADFpos.Text = Format(Val(ADFpos.Text) - tempwirecalc, "000.0000")
                        End If
                    End If
                End If
            Else
                ' In degree mode the fraction is always added. Example: 0.25 moves 00000.000 to
                ' 00000.250.
                ADwindingsscript.Text = Format(Val(ADwindingsscript.Text) + bufferdegree, "00000.000")
                If bit0value = 0 Then
                    ADFpos.Text = Format(Val(ADFpos.Text) + tempwirecalc, "000.0000")
                End If
                If bit0value = 1 Then
                    ADFpos.Text = Format(Val(ADFpos.Text) - tempwirecalc, "000.0000")
                End If
            End If
stopping:
            ' pausethething2 starts the end-of-line pause. The loop keeps ADButton19 enabled while
            ' pauseit is 1 and leaves as soon as it is cleared. A stop during the pause then ends
            ' the run.
            If pauseforthis = 1 Then
                layerpauserunning = 1
                layerpausecheck = 1
                pausethething2()
                Do
                    Application.DoEvents()
                    If pauseit = 1 Then

                        ADButton19.Enabled = True
                        Continue Do
                    End If
                    Exit Do
                Loop
                ADButton19.Enabled = False
                layerpausecheck = 0
                pauseforthis = 0
                layerpauserunning = 0
                If stopit = 1 Then
                    GoTo jump
                End If
            End If
            ' linecount is advanced only after the line and its pause are finished, so the next
            ' highlight starts at the next line.
            linecount = linecount + 1
            Application.DoEvents()
        Next
        ' Return-to-zero happens only after every line has finished. A stop goes to jump and skips
        ' it.
        itisrunning = 0
        DCcount = 0
        If ADreturntozero.Checked = True Then
            Delay(500)
            ADjumptozero()
        End If
' jump also clears itisrunning. finish is used before any run starts, and both paths restore the
' buttons.
jump:       itisrunning = 0
finish:
        rampmanual = 0
        ADButton18.Enabled = True
        Button12.Enabled = False
        ADButton19.Enabled = False
        ADLoadScript.Enabled = True
        ADSaveScript.Enabled = True
        ADclearwindow.Enabled = True
        ADButton7.Enabled = True
        ADButton24.Enabled = True
        ADButton25.Enabled = True
        analyse.Enabled = True
        ADRPMBOX.Text = "0000"
    End Sub

    ''' <summary>
    ''' Stop handler for both stop buttons. If stopped during a homing option, the saved increment
    ''' values are put back first.
    ''' </summary>
    Private Sub ADButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton12.Click, Button12.Click
        If homeoption = 1 Then
            increments.Text = tempstep
            ADincrements.Text = adtempstep
        End If
        homeoption = 0
        stopbutton()
    End Sub

    ''' <summary>
    ''' Stops the machine: the running routines see stopit, any pause is cleared and the winder
    ''' gets the stop command (bit7) with no pulses.
    ''' </summary>
    Private Sub stopbutton()
        ' stopit is seen by the wait loops in startroutine. Clearing pauseit releases any pause
        ' loop so it can see the stop.
        stopit = 1
        pauseit = 0
        xpulses.Text = 0
        ypulses.Text = 0
        ' All motion and direction bits are zeroed so the stop frame carries no movement.
        bit0value = "0"
        bit1value = "0"
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "0"
        bit6value = "0"
        bit7value = "1"
        calcit()
        sendit()
        ' bit7 is cleared after sending so later commands are not sent as stops.
        bit7value = "0"
    End Sub

    ''' <summary>
    ''' Pause/resume button. It needs the winder connected and picks the pause routine by whether an
    ''' end-of-line pause is running.
    ''' </summary>
    Private Sub ADButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton19.Click
        homeoption = 0
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            Exit Sub
        End If

        If layerpauserunning = 0 Then
            pausethething()
        Else
            pausethething2()
        End If
    End Sub

    ''' <summary>
    ''' The cut, copy and paste menu items act on the script text box.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ScriptWindow.Cut()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ScriptWindow.Copy()

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ScriptWindow.Paste()
    End Sub
    ''' <summary>
    ''' Clicking the bobbin height box makes it editable and shows the editing indicator until the
    ''' edit ends.
    ''' </summary>
    Private Sub GBBobbinHeight_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GBBobbinHeight.Click
        GBBobbinHeight.ReadOnly = False
        editinginprogress = 1
        editing.Visible = True
        ' This handler does not return until editinginprogress is set back to 0 outside this
        ' loop. Only then does the box go read-only and calcbobbinwire run.
        Do
            If editinginprogress = 0 Then
                Exit Do
            End If


            Application.DoEvents()
        Loop
        editing.Visible = False
        GBBobbinHeight.ReadOnly = True
        ' The bobbin wire values are recalculated only after editing has finished.
        calcbobbinwire()
    End Sub
    ''' <summary>
    ''' Any change to ADSpeedco, including each keystroke, recalculates through calculateitnow2.
    ''' </summary>
    Private Sub ADSpeedco_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADSpeedco.TextChanged
        calculateitnow2()
    End Sub


End Class
