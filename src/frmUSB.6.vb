' Drives a USB HID coil winder from one form, and drop1 loads a saved winding profile from the
' registry into its fields. Each command is an eight-bit pattern built from the bitNvalue fields
' and sent in byte 1 of BufferOut. After sending, a run spins in a DoEvents loop while OnRead
' turns the device's replies into shared flags. OK sets commanddone, which ends the wait; RV
' counts a turn and moves the feeder display; ES sets stopit, which breaks every wait. The start
' button picks startcoilwinding or windsinglelayers, and both end in finishcoilwinding, which
' gives the controls back.
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ' VendorID and ProductID may have to be changed to match your hardware
    Const VendorID As Integer = &H1781
    Const ProductID As Integer = &H85B

    ''' <summary>
    ''' The USB library calls OnPlugged and OnUnplugged when a device comes or goes; only this
    ''' VendorID and ProductID change the status shown.
    ''' </summary>
    Public Sub OnPlugged(ByVal pHandle As Integer)
        ' Both IDs are read even when the first one differs, because VB's And does not
        ' short-circuit. A device of any other make leaves the status boxes alone, and TextBox40
        ' is the box the start routines test before running.
        If HIDDLLInterface.hidGetVendorID(pHandle) = VendorID And HIDDLLInterface.hidGetProductID(pHandle) = ProductID Then
            TextBox40.Text = "Plugged In"
            TextBox11.Text = "Plugged In"
        End If
    End Sub

    ''' <summary>
    ''' This mirrors OnPlugged. Once this text is shown, the start button and both run routines
    ''' refuse to begin, because they test TextBox40 for exactly "Un-Plugged".
    ''' </summary>
    Public Sub OnUnplugged(ByVal pHandle As Integer)
        If HIDDLLInterface.hidGetVendorID(pHandle) = VendorID And HIDDLLInterface.hidGetProductID(pHandle) = ProductID Then
            TextBox40.Text = "Un-Plugged"
            TextBox11.Text = "Un-Plugged"
        End If
    End Sub

    ''' <summary>
    ''' A report from the winder. Bytes 1-2 hold its code: OK (the command is finished), RV (one
    ''' more bobbin revolution), LH (the feeder is at its limit switch) or ES (emergency stop).
    ''' </summary>
    Public Sub OnRead(ByVal pHandle As Integer)
        ' The report is read into BufferIn from index 0. Byte 0 is not used here, and the
        ' two-letter reply code sits in bytes 1 and 2.
        HIDDLLInterface.hidRead(pHandle, BufferIn(0))
        Dim code As String = Chr(BufferIn(1)) & Chr(BufferIn(2))
        replyback.Text = code
        oklabel.Text = code
        If code = "OK" Then
            ' Every OK raises okayish, jog or not. commanddone, which the run loops poll, is left
            ' alone during a jog.
            okayish = 1
            ' A jog waits on okayish alone, so its answer does not end the run it was made in.
            If jogit <> 1 Then commanddone = 1
            ' Any OK clears the limit warnings that an LH report raised on both tabs.
            Limitwarning.Visible = False
            ADLimitwarning.Visible = False
            ' The answer to 255 carries the firmware version as text from byte 3.
            If replytype = 3 Then Label77.Text = System.Text.Encoding.ASCII.GetString(BufferIn, 3, 62).TrimEnd(Chr(0))
        ElseIf code = "RV" Then
            ' The time since the previous RV gives the speed: one turn in 0.5 s shows 60 / 0.5 =
            ' 120 rpm. Restarting the stopwatch at once makes each reading span a single turn.
            elapsed = myStopwatch.Elapsed
            myStopwatch.Restart()
            rawrpm.Text = 60 / elapsed.TotalSeconds
            ' The feeder moves one wire size a turn: down when bit0 is 1, up when it is 0. A degree
            ' line of the script is counted by startroutine when it ends.
            If whattab = 1 Then
                ' On the basic tab each turn adds one to the count, shown as seven digits. It also
                ' adds one to counterGB, which startcoilwinding compares with windsperlayerori to
                ' turn the wire direction.
                GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) + 1, "0000000")
                counterGB = counterGB + 1
                ' With bit0value 1, Fpos falls by one wire size, so 012.5000 with 0.2 mm wire
                ' becomes 012.3000; with 0 it rises by the same amount.
                If bit0value = 1 Then
                    Fpos.Text = Format(Val(Fpos.Text) - Val(calculatedwiresize.Text), "000.0000")
                Else
                    Fpos.Text = Format(Val(Fpos.Text) + Val(calculatedwiresize.Text), "000.0000")
                End If
                GBRPM.Text = Format(Val(rawrpm.Text), "0000")
            ElseIf whattab = 2 And fullrev = 1 Then
                ' The script tab counts only while fullrev is 1, and it moves ADFpos by
                ' tempwirecalc instead of reading a text box.
                ADwindingsscript.Text = Format(Val(ADwindingsscript.Text) + 1, "00000.000")
                If bit0value = 1 Then
                    ADFpos.Text = Format(Val(ADFpos.Text) - tempwirecalc, "000.0000")
                Else
                    ADFpos.Text = Format(Val(ADFpos.Text) + tempwirecalc, "000.0000")
                End If
                ADRPMBOX.Text = Format(Val(rawrpm.Text), "0000")
            End If
        ElseIf code = "LH" Then
            ' Homing waits for LH itself, so the warning is for any other move.
            If homeoption <> 1 Then
                Limitwarning.Visible = True
                ADLimitwarning.Visible = True
            End If
        ElseIf code = "ES" Then
            ' An emergency stop shows the notices and reset buttons on both tabs and disables
            ' their control groups. Setting stopit to 1 breaks the wait loop of whichever run is
            ' active, and finishcoilwinding then skips the return to zero.
            espanelwords.Visible = True
            ADespanelwords.Visible = True
            Reset1.Visible = True
            Reset2.Visible = True
            GroupBox13.Enabled = False
            GroupBox4.Enabled = False
            ADGroupBox13.Enabled = False
            ADGroupBox17.Enabled = False
            stopit = 1
        End If
    End Sub

    ''' <summary>
    ''' These are the shared state between the event handlers and the run routines: late-bound
    ''' Objects, mostly holding 0/1 flags. replytype tells OnRead what the next OK answers, and both
    ''' runs set it to 1.
    ''' </summary>
    Dim replytype As Object
    Dim regcount As Object
    Dim regcount1 As Object
    Dim regcount2 As Object
    ''' <summary>
    ''' stopit is set by an ES report or by a refused start, and every wait loop polls it.
    ''' finishcoilwinding returns to zero only while it is 0.
    ''' </summary>
    Dim stopit As Object
    Dim databits As Object
    Dim manualmode As Object
    ''' <summary>
    ''' counterGB counts RV turns on the basic tab; startcoilwinding resets it each time it reaches
    ''' windsperlayerori.
    ''' </summary>
    Dim counterGB As Object
    ''' <summary>
    ''' When homeoption is 1, an LH report does not show the limit warning; the start button sets it
    ''' to 0.
    ''' </summary>
    Dim homeoption As Object
    Dim itisrunning As Object
    ''' <summary>
    ''' whattab picks which tab's fields OnRead moves on each RV: 1 for the basic tab, 2 for the
    ''' script tab, which also needs fullrev at 1.
    ''' </summary>
    Dim whattab As Object
    ''' <summary>
    ''' mannotice is Public; the start button spins until it is set to 1 while the manual-winding
    ''' notice is shown.
    ''' </summary>
    Public mannotice As Object
    Dim layerpausecheck As Object
    Dim readone As Object
    ''' <summary>
    ''' commanddone goes to 1 on an OK outside a jog, and that ends each run's wait loop.
    ''' </summary>
    Dim commanddone As Object
    Dim countercalc As Object
    ''' <summary>
    ''' tempwirecalc holds the wire size as a number, used for the pulse sums and for OnRead's
    ''' ADFpos steps.
    ''' </summary>
    Dim tempwirecalc As Object
    ''' <summary>
    ''' drop1 loads a profile only while pickup is 1.
    ''' </summary>
    Dim pickup As Object
    Dim fullrev As Object

    ''' <summary>
    ''' Reads the profile named by ComboBox1 from its own key under basic in HKEY_CURRENT_USER into
    ''' the winding fields, then records the name as LastSelected. Nothing happens unless pickup is
    ''' 1 and regcount is above 0. A value that is missing comes back as Nothing.
    ''' </summary>
    Private Sub drop1()
        If pickup = 1 Then
            If regcount > 0 Then
                Dim tempreg As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "notes", Nothing)
                notes.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "WireSize", Nothing)
                Bwire.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "ACWireSize", Nothing)
                calculatedwiresize.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "Winds", Nothing)
                GBTotalWinds.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "Bobbinheight", Nothing)
                GBBobbinHeight.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "ramppause", Nothing)
                ramppause.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "steps", Nothing)
                increments.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "BobbinDirection", Nothing)
                ' A BobbinDirection of 0 ticks counterclockwise, and any other value ticks
                ' clockwise. WireDirection, Homing, RampEachLayer and PauseEachLayer below each
                ' need exactly 1 to tick their option.
                If tempreg = 0 Then
                    DIRCCW.Checked = True
                Else
                    DIRCW.Checked = True
                End If
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "WireDirection", Nothing)
                If tempreg = 1 Then
                    WireRight.Checked = True
                Else
                    RadioButton5.Checked = True
                End If
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "Speed", Nothing)
                SpeedGB.Text = tempreg
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "Homing", Nothing)
                If tempreg = 1 Then
                    UseHoming.Checked = True
                Else
                    UseHoming.Checked = False
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "RampEachLayer", Nothing)
                If tempreg = 1 Then
                    rampeachlayer.Checked = True
                Else
                    rampeachlayer.Checked = False
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "PauseEachLayer", Nothing)
                If tempreg = 1 Then
                    pauseatendofeachlayer.Checked = True
                Else
                    pauseatendofeachlayer.Checked = False
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\" & ComboBox1.SelectedItem, "HomeOffset", Nothing)
                OffsetMM.Text = tempreg
                If pickup = 1 Then
                    ptype.Text = ComboBox1.SelectedItem
                End If
                ' LastSelected is written on the basic key itself, one level above the profile
                ' keys.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "LastSelected", ComboBox1.SelectedItem)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends one move-right command. bit0 is 1 for right, inverted when ReverseFeeder is ticked,
    ''' and bit2 is raised for this send only. The other bits keep whatever the last run or jog left
    ''' in them.
    ''' </summary>
    Private Sub goright()
        If ReverseFeeder.Checked = True Then
            bit0value = "0"
        Else
            bit0value = "1"
        End If

        bit2value = "1"
        ' datacalc shows the pattern as text, bit7 first. The same eight digits, each run through
        ' Val so it reads 0 or 1, go to BinToDec for the command byte. For example, bits 6, 5, 2,
        ' 1 and 0 on give 01100111.
        datacalc.Text = bit7value & bit6value & bit5value & bit4value & bit3value & bit2value & bit1value & bit0value
        databits = BinToDec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value))
        TextBox1.Text = Me.databits
        ' Byte 0 is sent as 0 and the command goes in byte 1. hidWriteEx reaches the device by
        ' VendorID and ProductID, not by a handle.
        BufferOut(0) = &H0
        BufferOut(1) = databits
        HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
        ' bit2value is cleared after sending so the next command built from these fields does not
        ' carry it.
        bit2value = "0"
    End Sub


    ''' <summary>
    ''' This mirrors goright: bit0 is 0 for left unless ReverseFeeder is ticked, and the command is
    ''' built and sent the same way.
    ''' </summary>
    Private Sub goleft()
        If ReverseFeeder.Checked = True Then
            bit0value = "1"
        Else
            bit0value = "0"
        End If

        bit2value = "1"
        datacalc.Text = bit7value & bit6value & bit5value & bit4value & bit3value & bit2value & bit1value & bit0value
        databits = BinToDec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value))
        TextBox1.Text = Me.databits
        BufferOut(0) = &H0
        BufferOut(1) = databits
        HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
        bit2value = "0"
    End Sub


    ''' <summary>
    ''' This is the start button. It checks the sizes and the connection, shows the manual-winding
    ''' notice if needed, optionally homes, and then runs a winding inside this handler. The handler
    ''' returns only when the run ends, with DoEvents keeping the form live, so Button21 is disabled
    ''' to stop a second start.
    ''' </summary>
    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' These first refusals come before anything is disabled, yet they still pass through
        ' exitme, which only enables controls.
        If Val(GBBobbinHeight.Text) > 200 Then
            MsgBox("Sorry max Bobbin Width is 200mm")
            GoTo exitme
        End If

        homeoption = 0
        layerpausecheck = 0
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo exitme
        End If
        If Val(Bwire.Text) > 200 Then
            MsgBox("Sorry max Coil Width is 200mm")
            GoTo exitme
        End If

        If msover.Checked = True Then
            ' A showmanual of 1 skips the notice. Anything else shows Manualwinding and waits,
            ' pumping events, until mannotice is set to 1.
            Dim showmanual As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "showmanual", Nothing)
            If showmanual = 1 Then
                Manualwinding.CheckBox1.Checked = True
            Else
                Manualwinding.CheckBox1.Checked = False
                Manualwinding.Show()
                mannotice = 0
                Do
                    System.Windows.Forms.Application.DoEvents()
                Loop Until mannotice = 1
            End If
        End If

        ' Controls are disabled here so they stay off through homing. Each refusal below enables
        ' them again by hand before leaving.
        returntozero.Enabled = False
        zerofeederonstart.Enabled = False
        zerowindingsonstart.Enabled = False
        Button28play.Enabled = False
        Button12.Enabled = False
        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False
        GroupBox2.Enabled = False
        homeit.Enabled = False
        reversebobbinjog.Enabled = False
        forwardbobbinjog.Enabled = False
        readone = 0
        Button4.Enabled = False
        Button6.Enabled = False
        GroupBox3.Enabled = False
        ' Homing is refused in manual mode and when no limit switches are installed.
        If UseHoming.Checked = True Then
            If msover.Checked = True Then
                MsgBox("Sorry Homing Offset on start cannot be used in Manual Mode.")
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
                Button4.Enabled = True
                Button6.Enabled = True
                GroupBox3.Enabled = True

                GoTo exitme
            End If

            If limitinstalled.Checked = False Then
                MsgBox("Sorry there are no Limit switches installed so homing cannot be used.")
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
                Button4.Enabled = True
                Button6.Enabled = True
                GroupBox3.Enabled = True

                GoTo exitme
            End If


            ' Button12 is live only while homeitnow runs.
            Button12.Enabled = True
            homeitnow()
            Button12.Enabled = False

        End If
        ' Either layer option sends the coil one layer per command through windsinglelayers. With
        ' neither ticked, startcoilwinding sends the whole coil as one command.
        If pauseatendofeachlayer.Checked = False And rampeachlayer.Checked = False Then
            startcoilwinding()
        Else
            windsinglelayers()
        End If

' Every path ends here. These five controls are the ones finishcoilwinding does not enable again.
exitme:
        returntozero.Enabled = True
        zerofeederonstart.Enabled = True
        zerowindingsonstart.Enabled = True
        reversebobbinjog.Enabled = True
        forwardbobbinjog.Enabled = True
    End Sub


    ''' <summary>
    ''' Winds the whole coil with one command that ramps at both ends, and follows it through
    ''' OnRead's RV and OK reports. The flags are reset before the checks, so a refusal still leaves
    ''' stopit at 1 for finishcoilwinding.
    ''' </summary>
    Private Sub startcoilwinding()
        fullrev = 1
        counttest.Text = "0"
        whattab = 1
        SpeedGB.Text = Int(Val(SpeedGB.Text))
        manualmode = 0
        counterGB = 0
        stopit = 0
        itisrunning = 1
        countercalc = 0
        commanddone = 0
        Dim previouswinds As Object = 0
        replytype = 1
        If Val(GBTotalWinds.Text) < 1 Then
            MsgBox("Total Windings must be 1 or greater")
            GBTotalWinds.Text = "1"
            stopit = 1
            GoTo exitme
        End If

        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            stopit = 1
            GoTo exitme
        End If

        ' When windings are not zeroed, previouswinds is the count expected at the end: 150
        ' already done plus 100 to wind gives 250. The zeroed case compares with the total
        ' instead.
        If zerowindingsonstart.Checked = True Then

        Else
            previouswinds = Val(GBwindscomplete.Text) + Val(GBTotalWinds.Text)
        End If

        pulseresultback.Text = 0
        TextBox7.Text = 0
        TextBox8.Text = 0
        Button21.BackColor = System.Drawing.Color.White
        Button28play.Enabled = False

        Button12.Enabled = True
        Button19.Enabled = True

        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False
        GroupBox2.Enabled = False
        homeit.Enabled = False
        readone = 0
        Button4.Enabled = False
        Button6.Enabled = False
        GroupBox3.Enabled = False

        If zerofeederonstart.Checked = True Then
            Fpos.Text = "000.0000"
        End If
        If zerowindingsonstart.Checked = True Then
            GBwindscomplete.Text = "0000000"
        End If

        ' bit0 sets the first wire direction: 1 when WireRight and ReverseFeeder agree, 0 when
        ' they differ. windsinglelayers uses the same rule.
        If WireRight.Checked = True Then
            If ReverseFeeder.Checked = True Then
                bit0value = "1"
            Else
                bit0value = "0"
            End If

        Else
            If ReverseFeeder.Checked = True Then
                bit0value = "0"
            Else
                bit0value = "1"
            End If
        End If

        ' bit1 sets the bobbin direction: 1 when DIRCW and Reversebobbin differ, 0 when they
        ' agree.
        If DIRCW.Checked = True Then
            If Reversebobbin.Checked = True Then
                bit1value = "0"
            Else
                bit1value = "1"
            End If

        Else
            If Reversebobbin.Checked = True Then
                bit1value = "1"
            Else
                bit1value = "0"
            End If

        End If

        ' With bits 5 and 6 both on, this single command ramps at its start and at its end.
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "1"
        bit6value = "1"
        bit7value = "0"

        ' Feeder pulses are the wire size over stepmm per turn, times the turns: 0.2 / 0.01 × 100
        ' = 2000. Bobbin pulses are turns times stepsrev: 100 × 200 = 20000.
        tempwirecalc = Val(calculatedwiresize.Text)
        xpulses.Text = tempwirecalc / Val(stepmm.Text)
        If Val(GBTotalWinds.Text) > 0 Then
            If xpulses.Text > 0 Then
                xpulses.Text = xpulses.Text * Val(GBTotalWinds.Text)
            End If

            ypulses.Text = Val(GBTotalWinds.Text) * Val(stepsrev.Text)
        Else
            ypulses.Text = "0"
        End If

        countercalc = Val(GBTotalWinds.Text)

        ' basespeed is the chosen speed times speedmultiplier. All the fields above are filled
        ' before calcit and sendit are called.
        basespeed.Text = Val(SpeedGB.Text) * Val(speedmultiplier.Text)

        fullrev = 1
        calcit()
        sendit()

        ' Waits for OK while DoEvents lets OnRead run. An ES sets stopit, and the loop leaves at
        ' once.
        Do
            System.Windows.Forms.Application.DoEvents()
            If stopit = 1 Then
                GoTo exitme
            End If

            ' After windsperlayerori turns the direction bit flips and counterGB restarts, so
            ' OnRead moves Fpos the other way on the next layer; at 50 per layer the flip comes on
            ' the 50th RV. Because the counter is reset first, the second test does not undo the
            ' flip.
            If counterGB >= Val(windsperlayerori.Text) And bit0value = "1" Then
                counterGB = 0
                bit0value = "0"
            End If
            If counterGB >= Val(windsperlayerori.Text) And bit0value = "0" Then
                counterGB = 0
                bit0value = "1"
            End If
        Loop Until commanddone = 1

        ' If OK arrived with the count one turn short of the target, that last turn is added here
        ' along with its feeder step. For example, a total of 100 with 99 shown becomes 100.
        If zerowindingsonstart.Checked = True Then
            If Val(GBwindscomplete.Text) = Val(GBTotalWinds.Text) - 1 Then
                GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) + 1, "0000000")
                If bit0value = 1 Then
                    Fpos.Text = Format(Val(Fpos.Text) - Val(calculatedwiresize.Text), "000.0000")
                End If
                If bit0value = 0 Then
                    Fpos.Text = Format(Val(Fpos.Text) + Val(calculatedwiresize.Text), "000.0000")
                End If
            End If
        Else
            If Val(GBwindscomplete.Text) = previouswinds - 1 Then
                GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) + 1, "0000000")
                If bit0value = 1 Then
                    Fpos.Text = Format(Val(Fpos.Text) - Val(calculatedwiresize.Text), "000.0000")
                End If
                If bit0value = 0 Then
                    Fpos.Text = Format(Val(Fpos.Text) + Val(calculatedwiresize.Text), "000.0000")
                End If
            End If
        End If

exitme:
        finishcoilwinding()
    End Sub

    ''' <summary>
    ''' The end of a run, finished, stopped or refused (a refusal sets stopit too): return to zero
    ''' unless stopped, then the controls back.
    ''' </summary>
    Private Sub finishcoilwinding()
        If stopit = 0 Then
            If returntozero.Checked = True Then
                Delay(500)
                jumptozero()
            End If
        End If

        ' itisrunning goes back to 0. Button12 and Button19 are enabled only while a run is
        ' active, so they go off here.
        itisrunning = 0
        GBRPM.Text = "0000"

        Button21.BackColor = System.Drawing.Color.LawnGreen
        Button28play.Enabled = True

        Button12.Enabled = False
        Button19.Enabled = False
        Button24.Enabled = True
        Button25.Enabled = True
        Button21.Enabled = True
        GroupBox2.Enabled = True
        Button4.Enabled = True
        Button6.Enabled = True
        GroupBox3.Enabled = True
        homeit.Enabled = True
    End Sub

    ''' <summary>
    ''' Winds the coil a layer at a time: one command per layer of windsperlayerori turns (the last
    ''' layer the rest), the wire direction turning at each layer. Every layer ramps up and down
    ''' when rampeachlayer is ticked, otherwise only the start and the end of the coil do. With
    ''' pauseatendofeachlayer ticked the run holds after each layer but the last until Button19.
    ''' </summary>
    Private Sub windsinglelayers()
        ' The setup and checks match startcoilwinding except that there is no previouswinds. The
        ' layer loop ends on the count of turns sent, not on the displayed count.
        fullrev = 1
        counttest.Text = "0"
        whattab = 1
        SpeedGB.Text = Int(Val(SpeedGB.Text))
        manualmode = 0
        counterGB = 0
        stopit = 0
        itisrunning = 1
        countercalc = 0
        commanddone = 0
        replytype = 1
        ' Int drops any fraction, so 250.7 becomes 250 turns, while the check below still uses the
        ' untruncated value.
        Dim windsleft As Object = Int(Val(GBTotalWinds.Text))
        Dim layerwinds As Object
        If Val(GBTotalWinds.Text) < 1 Then
            MsgBox("Total Windings must be 1 or greater")
            GBTotalWinds.Text = "1"
            stopit = 1
            GoTo exitme
        End If

        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            stopit = 1
            GoTo exitme
        End If

        Button21.BackColor = System.Drawing.Color.White
        Button28play.Enabled = False
        Button12.Enabled = True
        Button19.Enabled = True
        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False
        GroupBox2.Enabled = False
        homeit.Enabled = False
        Button4.Enabled = False
        Button6.Enabled = False
        GroupBox3.Enabled = False

        If zerofeederonstart.Checked = True Then
            Fpos.Text = "000.0000"
        End If
        If zerowindingsonstart.Checked = True Then
            GBwindscomplete.Text = "0000000"
        End If

        Dim layerdirection As Object
        ' This is the same rule as startcoilwinding's bit0: 1 when WireRight and ReverseFeeder
        ' agree.
        If WireRight.Checked = ReverseFeeder.Checked Then
            layerdirection = "1"
        Else
            layerdirection = "0"
        End If

        Do
            ' Set for every layer, because a jog at a layer pause sends its own bits, travel and
            ' speed through the same fields.
            bit0value = layerdirection
            If DIRCW.Checked = Reversebobbin.Checked Then
                bit1value = "0"
            Else
                bit1value = "1"
            End If
            bit2value = "0"
            bit3value = "0"
            bit4value = "0"
            bit7value = "0"
            tempwirecalc = Val(calculatedwiresize.Text)
            basespeed.Text = Val(SpeedGB.Text) * Val(speedmultiplier.Text)
            ' A layer is windsperlayerori turns while more than that remain, and otherwise
            ' everything left. 250 turns at 100 a layer gives 100, 100 and 50, and a value below 1
            ' winds everything in one layer.
            layerwinds = windsleft
            If Val(windsperlayerori.Text) >= 1 And Val(windsperlayerori.Text) < windsleft Then layerwinds = Int(Val(windsperlayerori.Text))
            ' The start ramp on the first layer and the finish ramp on the last, or both on every
            ' layer.
            bit5value = IIf(rampeachlayer.Checked Or windsleft = Int(Val(GBTotalWinds.Text)), "1", "0")
            ' bit5 is worked out before this subtraction, while windsleft still equals the total
            ' on the first layer; bit6 is worked out after it, when 0 marks the last layer. With
            ' 250 turns at 100 a layer, only layer one ramps up and only layer three ramps down.
            windsleft = windsleft - layerwinds
            bit6value = IIf(rampeachlayer.Checked Or windsleft = 0, "1", "0")
            ' These are the pulses for one layer, for example 0.2 / 0.01 × 100 = 2000 feeder and
            ' 100 × 200 = 20000 bobbin. counterGB restarts so OnRead counts per layer.
            xpulses.Text = tempwirecalc / Val(stepmm.Text) * layerwinds
            ypulses.Text = layerwinds * Val(stepsrev.Text)
            countercalc = layerwinds
            counterGB = 0
            calcit()
            sendit()
            ' An ES breaks out mid-layer through stopit.
            Do
                System.Windows.Forms.Application.DoEvents()
                If stopit = 1 Then GoTo exitme
            Loop Until commanddone = 1
            ' The next layer goes back the other way.
            If layerdirection = "1" Then
                layerdirection = "0"
            Else
                layerdirection = "1"
            End If
            ' There is no pause after the last layer, since windsleft is then 0. layerpausecheck
            ' is 1 only while pausethething2 holds the run. The wait ends when pauseit goes back
            ' to 0, and a stop during the pause ends the run.
            If windsleft > 0 And pauseatendofeachlayer.Checked = True Then
                layerpausecheck = 1
                pausethething2()
                Do While pauseit = 1
                    System.Windows.Forms.Application.DoEvents()
                Loop
                layerpausecheck = 0
                If stopit = 1 Then GoTo exitme
            End If
        Loop While windsleft > 0

exitme:
        finishcoilwinding()
    End Sub

End Class
