' Builds and sends the USB HID output report that drives the coil winder, and handles the feeder
' jog buttons and the pause button. Each jog handler sets the direction and pause bit flags and
' computes a pulse count. It then calls calcit and sendit, and keeps pumping the message loop
' until okayish or stopit is set. sendit packs form fields and shared fields into BufferOut and
' writes it with hidWriteEx. Pausing toggles pauseit in pausethething2, and pausethething also
' sends a short report with the flag byte and zeroed step counts. Shared fields tie these
' together: whattab picks which tab's fields are read, itisrunning and jogit mark a move in
' progress, and bit0value to bit7value hold the flag bits.
Imports System.IO.Ports
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    Private Sub sendit()
        ' Clears the completion and reply fields and blanks the reply labels before each report is
        ' built.
        commanddone = 0
        readone = 0
        replytype = 1
        replyback.Text = "----"
        oklabel.Text = "--"
        ' Byte 0 is always 0 and byte 1 is the flag byte databits. Four-byte groups for the X and
        ' Y step counts follow.
        BufferOut(0) = 0
        BufferOut(1) = databits
        BufferOut(2) = XstepByte1
        BufferOut(3) = XstepByte2
        BufferOut(4) = XstepByte3
        BufferOut(5) = XstepByte4
        'Y Stepper (4 bytes, Bytes 6-9)
        BufferOut(6) = YstepByte1
        BufferOut(7) = YstepByte2
        BufferOut(8) = YstepByte3
        BufferOut(9) = YstepByte4
        'Yslope
        BufferOut(10) = YstepByte1
        BufferOut(11) = YstepByte2
        BufferOut(12) = YstepByte3
        BufferOut(13) = YstepByte4
        ' With piccontroller ticked, the frequency groups come from the XFreqByte and YFreqByte
        ' fields, and bytes 22-25 repeat the Y frequency. Otherwise each value is split from a
        ' text box into a low byte and a high byte.
        If piccontroller.Checked = True Then
            'XFREQ
            BufferOut(14) = XFreqByte1
            BufferOut(15) = XFreqByte2
            BufferOut(16) = XFreqByte3
            BufferOut(17) = XFreqByte4
            'YFREQ
            BufferOut(18) = YFreqByte1
            BufferOut(19) = YFreqByte2
            BufferOut(20) = YFreqByte3
            BufferOut(21) = YFreqByte4

            'YSLOPEFREQ
            BufferOut(22) = YFreqByte1
            BufferOut(23) = YFreqByte2
            BufferOut(24) = YFreqByte3
            BufferOut(25) = YFreqByte4
        Else
            'XFREQ
            BufferOut(14) = Int(Val(xddscalc.Text)) Mod 256
            BufferOut(15) = Int(Val(xddscalc.Text)) \ 256
            BufferOut(16) = Int(Val(xddscalcMSB.Text)) Mod 256
            BufferOut(17) = Int(Val(xddscalcMSB.Text)) \ 256
            'YFREQ
            BufferOut(18) = Int(Val(yddscalc.Text)) Mod 256
            BufferOut(19) = Int(Val(yddscalc.Text)) \ 256
            BufferOut(20) = Int(Val(yddscalcMSB.Text)) Mod 256
            BufferOut(21) = Int(Val(yddscalcMSB.Text)) \ 256

            'YSLOPEFREQ
            BufferOut(22) = Val(XssFreqRAWMSB.Text) Mod 256
            BufferOut(23) = Val(XssFreqRAWMSB.Text) \ 256
            BufferOut(24) = Val(YssFreqRAWMSB.Text) Mod 256
            BufferOut(25) = Val(YssFreqRAWMSB.Text) \ 256

        End If
        ' Tab 1 reads ramppause and windsperlayerori. Any other tab, tab 3 included, reads
        ' ADramppause and takes the winds per layer from countercalc.
        If whattab = 1 Then
            'RAMP PAUSE
            BufferOut(26) = Val(ramppause.Text) Mod 256
            BufferOut(27) = Val(ramppause.Text) \ 256

            'OTHER STUFF
            XssFreqRAW.Text = Int(Val(XssFreqRAW.Text))
            BufferOut(28) = Int(Val(XssFreqRAW.Text)) Mod 256
            BufferOut(29) = Int(Val(XssFreqRAW.Text)) \ 256
            BufferOut(30) = Val(ramppause.Text) Mod 256
            BufferOut(31) = Val(ramppause.Text) \ 256
            YssFreqRAW.Text = Int(Val(YssFreqRAW.Text))
            BufferOut(32) = Int(Val(YssFreqRAW.Text)) Mod 256
            BufferOut(33) = Int(Val(YssFreqRAW.Text)) \ 256
            BufferOut(34) = Val(ramppause.Text) Mod 256
            BufferOut(35) = Val(ramppause.Text) \ 256
            BufferOut(36) = Int(Val(YssFreqRAW.Text)) Mod 256
            BufferOut(37) = Int(Val(YssFreqRAW.Text)) \ 256

            'WINDS PER LAYER
            BufferOut(39) = Val(windsperlayerori.Text) Mod 256
            BufferOut(40) = Val(windsperlayerori.Text) \ 256
        Else
            'RAMP PAUSE
            BufferOut(26) = Val(ADramppause.Text) Mod 256
            BufferOut(27) = Val(ADramppause.Text) \ 256

            'OTHER STUFF
            XssFreqRAW.Text = Int(Val(XssFreqRAW.Text))
            BufferOut(28) = Int(Val(XssFreqRAW.Text)) Mod 256
            BufferOut(29) = Int(Val(XssFreqRAW.Text)) \ 256
            BufferOut(30) = Val(ADramppause.Text) Mod 256
            BufferOut(31) = Val(ADramppause.Text) \ 256
            YssFreqRAW.Text = Int(Val(YssFreqRAW.Text))
            BufferOut(32) = Int(Val(YssFreqRAW.Text)) Mod 256
            BufferOut(33) = Int(Val(YssFreqRAW.Text)) \ 256
            BufferOut(34) = Val(ADramppause.Text) Mod 256
            BufferOut(35) = Val(ADramppause.Text) \ 256
            BufferOut(36) = Int(Val(YssFreqRAW.Text)) Mod 256
            BufferOut(37) = Int(Val(YssFreqRAW.Text)) \ 256

            'winds per layer
            BufferOut(39) = countercalc Mod 256
            BufferOut(40) = countercalc \ 256
        End If
        'hood
        If Val(Y_speed.Text) > 50000 Then
            hood = 3
        ElseIf Val(Y_speed.Text) < 10000 Then
            hood = 1
        Else
            hood = 0
        End If

        BufferOut(38) = hood

        BufferOut(41) = fullrev
        'steps per rev 
        BufferOut(42) = Val(stepsrev.Text) Mod 256
        BufferOut(43) = Val(stepsrev.Text) \ 256
        ' Byte 44 is 1 only while a run is active and the current tab's checkbox is ticked: msover
        ' on tab 1 or ADmsover on tab 2. The jogit test after it forces the byte to 0 during any
        ' jog.
        If ((msover.Checked = True) And (whattab = 1)) And (itisrunning = 1) Then
            BufferOut(44) = 1
        Else
            BufferOut(44) = 0
            If ((ADmsover.Checked = True) And (whattab = 2)) And (itisrunning = 1) Then
                BufferOut(44) = 1
            Else
                BufferOut(44) = 0
            End If
        End If
        If jogit = 1 Then BufferOut(44) = 0
        BufferOut(45) = rampmanual
        BufferOut(46) = homeoption
        ' Unticking limitinstalled clears the shared limitsenable field, not just this byte, so it
        ' stays 0 for later reports until it is set again. Each jog from Button25 sets it back to
        ' 1.
        If limitinstalled.Checked = False Then
            limitsenable = 0
        End If
        BufferOut(47) = limitsenable
        If esinstalled.Checked = True Then
            BufferOut(48) = 1
        Else
            BufferOut(48) = 0
        End If
        ' Byte 49 is 1 only on tab 3. After this byte the whole buffer is written with hidWriteEx.
        If whattab = 3 Then
            BufferOut(49) = 1
        Else
            BufferOut(49) = 0
        End If
        'Output data bytes
        HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
    End Sub
    ''' <summary>
    ''' Left-pads tempbinarycalc.Text with zeros to 28 characters. Each test rereads the length, and
    ''' once the text is 28 characters long no later test matches, so only one pad is applied. Empty
    ''' text, and text of 28 or more characters, is left unchanged. For example, "101" (length 3)
    ''' gets 25 zeros.
    ''' </summary>
    Private Sub checklen14()
        Dim addit As String
        If Len(tempbinarycalc.Text) = 1 Then
            addit = "000000000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If

        If Len(tempbinarycalc.Text) = 2 Then
            addit = "00000000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 3 Then
            addit = "0000000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 4 Then
            addit = "000000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 5 Then
            addit = "00000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 6 Then
            addit = "0000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 7 Then
            addit = "000000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 8 Then
            addit = "00000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 9 Then
            addit = "0000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 10 Then
            addit = "000000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 11 Then
            addit = "00000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 12 Then
            addit = "0000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 13 Then
            addit = "000000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 14 Then
            addit = "00000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 15 Then
            addit = "0000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 16 Then
            addit = "000000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 17 Then
            addit = "00000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 18 Then
            addit = "0000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 19 Then
            addit = "000000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 20 Then
            addit = "00000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 21 Then
            addit = "0000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 22 Then
            addit = "000000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 23 Then
            addit = "00000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 24 Then
            addit = "0000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 25 Then
            addit = "000" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 26 Then
            addit = "00" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
        If Len(tempbinarycalc.Text) = 27 Then
            addit = "0" & tempbinarycalc.Text
            tempbinarycalc.Text = addit
        End If
    End Sub
    ''' <summary>
    ''' Jogs the feeder by the distance in TextBox39, with bit0 set when ReverseFeeder is ticked;
    ''' Button24 uses the opposite value. whattab 1 makes sendit read the tab-1 fields, and jogit
    ''' makes it send byte 44 as 0.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        jogit = 1
        itisrunning = 1
        stopit = 0
        homeoption = 0
        limitsenable = 1
        tempstep = Val(increments.Text)
        whattab = 1
        okayish = 0
        ' bit0value is saved so a jog made during a pause can restore the direction of the paused
        ' run.
        Dim tempbitvalue As Object
        tempbitvalue = bit0value
        ' When TextBox40 shows "Un-Plugged" no report is sent, but the flags set above are still
        ' cleared at the end.
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else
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
            readone = 0
            Button12.Enabled = True
            Button4.Enabled = False
            Button6.Enabled = False
            GroupBox3.Enabled = False
            itisrunning = 1
            Button25.Enabled = False
            Button24.Enabled = False
            reversebobbinjog.Enabled = False
            forwardbobbinjog.Enabled = False
            countup = 0
            replytype = 1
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
            ' During a pause, bit3 stays set in the flag bits and Button19 is disabled until the
            ' jog finishes.
            If pauseit = 1 Then
                bit3value = "1"
                Button19.Enabled = False
                basespeed.Text = Val(Jogs.Text)
            Else
                bit3value = "0"
                basespeed.Text = Val(Jogs.Text)
            End If
            bit4value = "0"
            bit5value = "0"
            bit6value = "0"
            bit7value = "0"
            ypulses.Text = "0"
            tempwirecalc = Val(TextBox39.Text)
            windings = 0
            ' xpulses is the distance divided by stepmm, formatted as five digits. For example,
            ' TextBox39 2.5 with stepmm 0.01 gives 250, shown as "00250". ypulses is 0, so only
            ' the feeder axis gets pulses.
            xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
            tempstep = Val(increments.Text)
            ' increments is forced to 20 for calcit, and the saved value in tempstep is put back
            ' at the end.
            increments.Text = "20"
            calcit()
            sendit()
            ' basespeed takes the Jogs value only while calcit and sendit run, and is then set to
            ' 10.
            basespeed.Text = 10
            ' In this handler the paused run's bit0 is restored right after sending, before the
            ' wait.
            If pauseit <> 0 Then bit0value = tempbitvalue
            ' DoEvents keeps the form processing messages, which lets okayish or stopit change
            ' while this handler waits. The handler does not return until one of them is set.
            Do
                If okayish = 1 Then Exit Do
                Application.DoEvents()
            Loop Until stopit = 1
            ' Fpos is advanced only once okayish confirms the move, when not paused and CheckBox3
            ' is ticked.
            If okayish = 1 And pauseit = 0 And CheckBox3.Checked = True Then
                Fpos.Text = Format(Val(Fpos.Text) + Val(TextBox39.Text), "000.0000")
            End If
        End If
        ' After a jog made during a pause, only Button19 and Button12 are re-enabled. The other
        ' controls stay disabled as they were for the paused run.
        If pauseit = 1 Then
            Button19.Enabled = True
            Button12.Enabled = True
            itisrunning = 1
        Else

            itisrunning = 0
            reversebobbinjog.Enabled = True
            forwardbobbinjog.Enabled = True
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
        End If
        ' These lines run on every path, including the unplugged one, so jogit and itisrunning
        ' always end at 0 and both jog buttons end enabled. After a jog made during a pause,
        ' pausethething2 sets itisrunning back to 1.
        increments.Text = tempstep
        Button25.Enabled = True
        Button24.Enabled = True
        itisrunning = 0
        jogit = 0
    End Sub
    ''' <summary>
    ''' Jogs the feeder in the direction opposite to Button25 and subtracts the distance from Fpos.
    ''' Here the paused bit0 and the other controls are restored inside the wait loop, only once
    ''' okayish is 1. If stopit ends the wait instead, only the two jog buttons are re-enabled
    ''' below.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        jogit = 1
        itisrunning = 1
        homeoption = 0
        stopit = 0
        tempstep = Val(increments.Text)
        okayish = 0
        whattab = 1
        Dim tempbitvalue As Object
        tempbitvalue = bit0value
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else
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
            readone = 0
            Button12.Enabled = True
            Button4.Enabled = False
            Button6.Enabled = False
            GroupBox3.Enabled = False
            itisrunning = 1
            Button25.Enabled = False
            Button24.Enabled = False
            reversebobbinjog.Enabled = False
            forwardbobbinjog.Enabled = False
            countup = 0
            replytype = 1
            ' bit0 is the inverse of the value Button25 uses for the same ReverseFeeder setting.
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
            If pauseit = 1 Then
                Button19.Enabled = False
                bit3value = "1"
                basespeed.Text = Val(Jogs.Text)
            Else
                bit3value = "0"
                basespeed.Text = Val(Jogs.Text)
            End If
            bit4value = "0"
            bit5value = "0"
            bit6value = "0"
            bit7value = "0"
            ypulses.Text = "0"
            windings = 0
            tempwirecalc = Val(TextBox39.Text)
            xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
            tempstep = Val(increments.Text)
            increments.Text = "20"
            calcit()
            sendit()
            basespeed.Text = 10
            ' On okayish the state is restored once and the loop exits. On stopit it ends without
            ' restoring anything.
            Do
                If okayish = 1 Then
                    If pauseit = 1 Then
                        Button19.Enabled = True
                        bit0value = tempbitvalue
                        Button12.Enabled = True
                        itisrunning = 1
                    Else
                        If CheckBox3.Checked = True Then
                            Fpos.Text = Format(Val(Fpos.Text) - Val(TextBox39.Text), "000.0000")
                        End If
                        reversebobbinjog.Enabled = True
                        forwardbobbinjog.Enabled = True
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
                        itisrunning = 0
                    End If
                    Exit Do
                End If
                Application.DoEvents()
            Loop Until stopit = 1
        End If
        increments.Text = tempstep
        Button25.Enabled = True
        Button24.Enabled = True
        itisrunning = 0
        jogit = 0
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Toggles a pause. When layerpausecheck is 0, pausethething also sends the hold or resume
    ''' report. Otherwise pausethething2 only flips the flag and the jog buttons.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        homeoption = 0
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else


            If layerpausecheck = 0 Then
                Call pausethething()
            Else
                Call pausethething2()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the move in progress (bit3 with no pulses); the next call resumes it (no bit3, no
    ''' pulses). The winder does not answer either.
    ''' </summary>
    Private Sub pausethething()
        ' pausethething2 runs first to toggle pauseit, so bit3 takes the new state: 1 holds and 0
        ' resumes.
        pausethething2()
        bit3value = pauseit
        BufferOut(0) = 0
        ' The flag byte is built from the eight bit flags in order from bit7 down to bit0. Val
        ' turns each "0" or "1" into a single digit of the string passed to BinToDec.
        BufferOut(1) = BinToDec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value))
        ' Zeroes bytes 2-9, the X and Y step counts, so this report carries no pulses. Bytes from
        ' 10 onward keep what the last sendit wrote.
        Array.Clear(BufferOut, 2, 8)
        HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
        ' bit3 is cleared so later flag bytes are not built with the pause bit still set.
        bit3value = "0"
    End Sub

    ''' <summary>
    ''' The pause between layers or script lines, where the machine already stands still: the first
    ''' call holds, the next releases. While held, the feeder and bobbin jogs of the running tab
    ''' may be used.
    ''' </summary>
    Private Sub pausethething2()
        ' A jog at the pause leaves itisrunning at 0; the run goes on, so keep-alive must not start.
        itisrunning = 1
        ' Each call flips pauseit between 0 and 1, so consecutive calls alternate between hold and
        ' release.
        If pauseit = 1 Then
            pauseit = 0
        Else
            pauseit = 1
        End If
        ' While paused, only the jog buttons of the active tab are enabled: ADButton24 and
        ' ADButton25 on tab 2, or otherwise Button24, Button25 and the two bobbin jogs. On release
        ' the same buttons are disabled again.
        If whattab = 2 Then
            ADButton24.Enabled = (pauseit = 1)
            ADButton25.Enabled = (pauseit = 1)
        Else
            Button24.Enabled = (pauseit = 1)
            Button25.Enabled = (pauseit = 1)
            reversebobbinjog.Enabled = (pauseit = 1)
            forwardbobbinjog.Enabled = (pauseit = 1)
        End If
    End Sub


End Class
