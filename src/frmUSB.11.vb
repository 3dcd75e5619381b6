' Drives a USB coil winder from form event handlers and stores the operator's settings and colour
' theme in the registry. Motion commands are built by loading shared bit flags and pulse, speed
' and frequency fields, splitting each 32-bit value into four byte fields through LongToBytes and
' btByte, and then calling calcit and sendit. The flag itisrunning keeps the run sequence and the
' all-bits command from overlapping. Multi-stage runs clear commanddone, send a stage, and pump
' Application.DoEvents until another handler sets it back to 1. Theme colours go to many controls
' at once and are saved as ARGB integers.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a five-stage bobbin sequence. First it sends a short positioning move, then asks for
    ''' confirmation, then sends one command per speed box f1 to f5, waiting for each stage to be
    ''' acknowledged before building the next.
    ''' </summary>
    Private Sub Button28play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28play.Click
        Dim result As Object
        ' The status box text is the only connection check, so nothing is sent while it reads
        ' "Un-Plugged".
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else
            ' Setting itisrunning to 1 makes Button28 refuse to send its command until this
            ' handler clears the flag at the end.
            itisrunning = 1
            replytype = 1
            pauseit = 1
            whattab = 3
            countup = 0
            Button12.Enabled = True
            ' In this first move a ticked ReverseFeeder gives bit0 "0", while the run stages below
            ' give "1". Reversebobbin maps the same way in both places.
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
            bit4value = "0"
            bit5value = "0"
            bit6value = "0"
            bit7value = "0"

            ' Clears the counters and the Y pulse count so the first move carries only X pulses.
            ypulses.Text = "0"
            tempwirecalc = 0.0125
            windings = 0
            fullrev = 0

            ' Format rounds the quotient to five digits. For example, with stepmm "0.0025", 0.0125
            ' / 0.0025 gives "00005".
            xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
            basespeed.Text = "5000"


            calcit()
            sendit()
            ' basespeed is set to 5000 only for the first send, then lowered to 10 for the rest of
            ' the handler.
            basespeed.Text = 10
            GroupBox13.Enabled = False

            result = MessageBox.Show("This will only really work if you have a stepper on the bobbin motor. Please make sure that there is no wire in the feeder and no bobbin on the mount. Are you sure you want to proceed ?", "***** Warning *****", MessageBoxButtons.YesNo)

            ' Answering No skips every stage and falls through to the clean-up lines.
            If result = DialogResult.No Then
            Else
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
                bit4value = "0"
                ' Unlike the first move, bit5 and bit6 are set for all five run stages.
                bit5value = "1"
                bit6value = "1"
                bit7value = "0"


                ' X pulses and X speed are zeroed, so each stage carries only a Y move of TextBox3
                ' pulses at a speed taken from one of the f boxes.
                xpulses.Text = "0"
                X_Speed.Text = "0"
                ypulses.Text = Val(TextBox3.Text)
                ' The Y speed is the stage's f value multiplied by TextBox5.
                Y_speed.Text = Val(f1.Text) * Val(TextBox5.Text)

                ' The result is stored as text and read back with Val. For example, a Y_speed of
                ' 100 gives 225,180,000, and dividing by 65536 leaves about 3435.97.
                f1RAW.Text = Val(Y_speed.Text) * 2251800

                f1RAW.Text = Val(f1RAW.Text) / 65536

                ' LongToBytes fills the shared btByte array, so each group of four must be copied
                ' out before the next call overwrites it.
                LongToBytes(Val(xpulses.Text))
                XstepByte1 = btByte(0)
                XstepByte2 = btByte(1)
                XstepByte3 = btByte(2)
                XstepByte4 = btByte(3)

                LongToBytes(Val(ypulses.Text))
                YstepByte1 = btByte(0)
                YstepByte2 = btByte(1)
                YstepByte3 = btByte(2)
                YstepByte4 = btByte(3)

                LongToBytes(Val(X_Speed.Text))
                XFreqByte1 = btByte(0)
                XFreqByte2 = btByte(1)
                XFreqByte3 = btByte(2)
                XFreqByte4 = btByte(3)

                LongToBytes(Val(f1RAW.Text))
                YFreqByte1 = btByte(0)
                YFreqByte2 = btByte(1)
                YFreqByte3 = btByte(2)
                YFreqByte4 = btByte(3)
                ' commanddone is cleared before sending so that a leftover 1 from an earlier
                ' command cannot end the wait early.
                commanddone = 0

                sendit()
                GBRPM.Text = "0000"
                ' This method never sets commanddone to 1. The loop ends only when other code, run
                ' through DoEvents, sets it, and the UI stays responsive while it waits.
                Do
                    Application.DoEvents()
                Loop Until commanddone = 1
                commanddone = 0

                ' Stages two to five repeat the first stage with f2 to f5. Each stage rebuilds all
                ' sixteen byte fields from the text boxes.
                Y_speed.Text = Val(f2.Text) * Val(TextBox5.Text)

                f2RAW.Text = Val(Y_speed.Text) * 2251800
                f2RAW.Text = Val(f2RAW.Text) / 65536
                LongToBytes(Val(xpulses.Text))
                XstepByte1 = btByte(0)
                XstepByte2 = btByte(1)
                XstepByte3 = btByte(2)
                XstepByte4 = btByte(3)

                LongToBytes(Val(ypulses.Text))
                YstepByte1 = btByte(0)
                YstepByte2 = btByte(1)
                YstepByte3 = btByte(2)
                YstepByte4 = btByte(3)

                LongToBytes(Val(X_Speed.Text))
                XFreqByte1 = btByte(0)
                XFreqByte2 = btByte(1)
                XFreqByte3 = btByte(2)
                XFreqByte4 = btByte(3)

                LongToBytes(Val(f2RAW.Text))
                YFreqByte1 = btByte(0)
                YFreqByte2 = btByte(1)
                YFreqByte3 = btByte(2)
                YFreqByte4 = btByte(3)
                sendit()

                GBRPM.Text = "0000"
                Do
                    Application.DoEvents()
                Loop Until commanddone = 1
                commanddone = 0

                Y_speed.Text = Val(f3.Text) * Val(TextBox5.Text)

                f3RAW.Text = Val(Y_speed.Text) * 2251800
                f3RAW.Text = Val(f3RAW.Text) / 65536
                LongToBytes(Val(xpulses.Text))
                XstepByte1 = btByte(0)
                XstepByte2 = btByte(1)
                XstepByte3 = btByte(2)
                XstepByte4 = btByte(3)

                LongToBytes(Val(ypulses.Text))
                YstepByte1 = btByte(0)
                YstepByte2 = btByte(1)
                YstepByte3 = btByte(2)
                YstepByte4 = btByte(3)

                LongToBytes(Val(X_Speed.Text))
                XFreqByte1 = btByte(0)
                XFreqByte2 = btByte(1)
                XFreqByte3 = btByte(2)
                XFreqByte4 = btByte(3)

                LongToBytes(Val(f3RAW.Text))
                YFreqByte1 = btByte(0)
                YFreqByte2 = btByte(1)
                YFreqByte3 = btByte(2)
                YFreqByte4 = btByte(3)
                sendit()

                GBRPM.Text = "0000"
                Do
                    Application.DoEvents()
                Loop Until commanddone = 1
                commanddone = 0

                Y_speed.Text = Val(f4.Text) * Val(TextBox5.Text)

                f4RAW.Text = Val(Y_speed.Text) * 2251800
                f4RAW.Text = Val(f4RAW.Text) / 65536
                LongToBytes(Val(xpulses.Text))
                XstepByte1 = btByte(0)
                XstepByte2 = btByte(1)
                XstepByte3 = btByte(2)
                XstepByte4 = btByte(3)

                ' With Option Strict Off the text is converted to a number before the subtraction,
                ' so a ypulses of "2000" sends 1900. Only this fourth stage is shortened.
                LongToBytes(Val(ypulses.Text - 100))
                YstepByte1 = btByte(0)
                YstepByte2 = btByte(1)
                YstepByte3 = btByte(2)
                YstepByte4 = btByte(3)

                LongToBytes(Val(X_Speed.Text))
                XFreqByte1 = btByte(0)
                XFreqByte2 = btByte(1)
                XFreqByte3 = btByte(2)
                XFreqByte4 = btByte(3)

                LongToBytes(Val(f4RAW.Text))
                YFreqByte1 = btByte(0)
                YFreqByte2 = btByte(1)
                YFreqByte3 = btByte(2)
                YFreqByte4 = btByte(3)
                sendit()

                GBRPM.Text = "0000"
                Do
                    Application.DoEvents()
                Loop Until commanddone = 1
                commanddone = 0

                Y_speed.Text = Val(f5.Text) * Val(TextBox5.Text)

                f5RAW.Text = Val(Y_speed.Text) * 2251800
                f5RAW.Text = Val(f5RAW.Text) / 65536
                LongToBytes(Val(xpulses.Text))
                XstepByte1 = btByte(0)
                XstepByte2 = btByte(1)
                XstepByte3 = btByte(2)
                XstepByte4 = btByte(3)

                LongToBytes(Val(ypulses.Text))
                YstepByte1 = btByte(0)
                YstepByte2 = btByte(1)
                YstepByte3 = btByte(2)
                YstepByte4 = btByte(3)

                LongToBytes(Val(X_Speed.Text))
                XFreqByte1 = btByte(0)
                XFreqByte2 = btByte(1)
                XFreqByte3 = btByte(2)
                XFreqByte4 = btByte(3)

                LongToBytes(Val(f5RAW.Text))
                YFreqByte1 = btByte(0)
                YFreqByte2 = btByte(1)
                YFreqByte3 = btByte(2)
                YFreqByte4 = btByte(3)
                sendit()

                ' After the fifth send the method goes straight to clean-up and does not poll
                ' commanddone.
                GBRPM.Text = "0000"

            End If
            GroupBox13.Enabled = True
        End If
        ' These resets run on both paths, including the unplugged one where nothing was started.
        Button12.Enabled = False
        pauseit = 0
        itisrunning = 0
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Hands the address to the shell, which opens the product web page in the default browser.
        System.Diagnostics.Process.Start("http://www.coilwinder.example")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' The picture opens the same web page as LinkLabel2.
        System.Diagnostics.Process.Start("http://www.coilwinder.example")
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Every setting is written under one key in HKEY_CURRENT_USER. Val turns the text into a
        ' number, so "12abc" is stored as 12 and non-numeric text as 0.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "SPBR", (Val(stepsrev.Text)))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "SPFR3", (Val(FeederStepsPerRev.Text)))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "BSP", (Val(ballscrewpitch.Text)))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "JOGS", (Val(Jogs.Text)))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Motorconfig", (MotorConfig.Text))
        ' Each check box is stored as the integer 1 when ticked and 0 otherwise.
        If limitinstalled.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "limitsinstalled", (1))
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "limitsinstalled", (0))
        End If
        If esinstalled.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "esinstalled", (1))
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "esinstalled", (0))
        End If
        If Reversebobbin.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Reversebobbin", (1))
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Reversebobbin", (0))
        End If
        If ReverseFeeder.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Reversefeeder", (1))
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Reversefeeder", (0))
        End If
        If keepalive.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Keepalive", (1))
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "Keepalive", (0))
        End If

        ' The selected ComboBox2 index is written as "tab". Indices 0 and 1 also set
        ' "defaultbobbintype", and with no selection (index -1) neither value is written.
        If ComboBox2.SelectedIndex = 0 Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "tab", (0))
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "defaultbobbintype", (0))
        End If
        If ComboBox2.SelectedIndex = 1 Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "tab", (1))
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "defaultbobbintype", (1))
        End If
        If ComboBox2.SelectedIndex = 2 Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "tab", (2))

        End If
        If ComboBox2.SelectedIndex = 3 Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "tab", (3))

        End If
        ' The message tells the user to restart after saving, because the new limit-switch setting
        ' is not applied to the connected machine here.
        MsgBox("Settings Saved. If you have just enabled limit switches. Then please close application and also remove USB lead to reset machine. Then restart.")
    End Sub

    ''' <summary>
    ''' Nothing happens on change. Ticking the box only alters its Checked state.
    ''' </summary>
    Private Sub ADzerowindingsonstart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADzerowindingsonstart.CheckedChanged

    End Sub

    Private Sub ADzerofeederonstart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADzerofeederonstart.CheckedChanged

    End Sub

    Private Sub ADreturntozero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADreturntozero.CheckedChanged

    End Sub

    ''' <summary>
    ''' Sends two commands back to back. The first has all eight bits set and is written straight to
    ''' the HID device, and the second has only bit7 set and goes through sendit. Both are sent only
    ''' when no run is active.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            Exit Sub
        End If
        If itisrunning = 0 Then
            replytype = 3
            ' Zero pulse counts mean neither command carries a move.
            xpulses.Text = 0
            ypulses.Text = 0
            itisrunning = 1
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
            ' Byte 0 of the output buffer is left as 0, and the packed bits that calcit left in
            ' databits go in byte 1.
            BufferOut(0) = 0
            BufferOut(1) = databits
            HIDDLLInterface.hidWriteEx(VendorID, ProductID, BufferOut(0))
            ' The pause keeps the direct write apart from the following sendit command.
            Call Delay(500)
            replytype = 1
            xpulses.Text = 0
            ypulses.Text = 0
            ' stopit is raised before the bit7-only command is packed and sent.
            stopit = 1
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
            TextBox1.Text = databits
            ' bit7 is cleared after sending so that commands built later by other handlers do not
            ' carry it.
            bit7value = "0"
            itisrunning = 0
            Exit Sub
        End If
        ' This line is reached only when itisrunning is non-zero.
        MsgBox("Sorry Machine is Running. Try after it has stopped")
    End Sub

    Private Sub Reset1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset1.Click
        resetafteres()
    End Sub

    ''' <summary>
    ''' Restores the panels, hides the emergency-stop notices and both reset buttons, then calls
    ''' stopbutton. Reset1 and Reset2 share this method.
    ''' </summary>
    Private Sub resetafteres()
        GroupBox13.Enabled = True
        GroupBox4.Enabled = True
        ADGroupBox13.Enabled = True
        ADGroupBox17.Enabled = True
        espanelwords.Visible = False
        ADespanelwords.Visible = False
        Reset1.Visible = False
        Reset2.Visible = False
        stopbutton()

    End Sub

    Private Sub Reset2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset2.Click
        resetafteres()
    End Sub
    Private Sub changB()
        ' The dialog opens on the current GroupBox3 colour, so cancelling leaves the theme and the
        ' registry unchanged.
        Dim Bbackdlg As New ColorDialog
        Bbackdlg.AllowFullOpen = True
        Bbackdlg.ShowHelp = True
        Bbackdlg.Color = GroupBox3.BackColor
        If Bbackdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            colourB(Bbackdlg)
            ' The colour is saved as its signed ARGB integer in text, so white is stored as "-1".
            temp = Bbackdlg.Color.ToArgb.ToString
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "background", temp)
        End If
    End Sub

    ''' <summary>
    ''' Colours the background of every themed panel, as chosen in changB or saved before.
    ''' </summary>
    Private Sub colourB(ByVal Bbackdlg As ColorDialog)
        ' Only the dialog's Color is read here, so callers may pass a dialog that was never shown,
        ' as Button3_Click_1 does.
        GroupBox3.BackColor = Bbackdlg.Color
        GroupBox19.BackColor = Bbackdlg.Color
        GroupBox13.BackColor = Bbackdlg.Color
        GroupBox2.BackColor = Bbackdlg.Color
        GroupBox4.BackColor = Bbackdlg.Color
        GroupBox28.BackColor = Bbackdlg.Color
        GroupBox31.BackColor = Bbackdlg.Color
        GroupBox7.BackColor = Bbackdlg.Color
        GroupBox6.BackColor = Bbackdlg.Color
        GroupBox4.BackColor = Bbackdlg.Color
        GroupBox8.BackColor = Bbackdlg.Color
        PictureBox5.BackColor = Bbackdlg.Color
        ADGroupBox17.BackColor = Bbackdlg.Color
        ADGroupBox13.BackColor = Bbackdlg.Color
        GroupBox5.BackColor = Bbackdlg.Color
        GroupBox9.BackColor = Bbackdlg.Color
        GroupBox1.BackColor = Bbackdlg.Color
        GroupBox10.BackColor = Bbackdlg.Color
        GroupBox12.BackColor = Bbackdlg.Color
        GroupBox15.BackColor = Bbackdlg.Color
        GroupBox16.BackColor = Bbackdlg.Color
        GroupBox17.BackColor = Bbackdlg.Color
        GroupBox14.BackColor = Bbackdlg.Color
        GroupBox18.BackColor = Bbackdlg.Color
        GroupBox11.BackColor = Bbackdlg.Color
        ADGroupBox24.BackColor = Bbackdlg.Color
        ADGroupBox25.BackColor = Bbackdlg.Color
        ADGroupBox26.BackColor = Bbackdlg.Color
        ADGroupBox28.BackColor = Bbackdlg.Color
        ADGroupBox27.BackColor = Bbackdlg.Color
        ADGroupBox29.BackColor = Bbackdlg.Color
        ADGroupBox30.BackColor = Bbackdlg.Color
        ADGroupBox31.BackColor = Bbackdlg.Color
        PictureBox6.BackColor = Bbackdlg.Color
        PictureBox3.BackColor = Bbackdlg.Color
        PictureBox2.BackColor = Bbackdlg.Color
        PictureBox7.BackColor = Bbackdlg.Color
        Label32.BackColor = Bbackdlg.Color
        Label109.BackColor = Bbackdlg.Color
        Label44.BackColor = Bbackdlg.Color
        Label46.BackColor = Bbackdlg.Color
        replyback.BackColor = Bbackdlg.Color
        Label119.BackColor = Bbackdlg.Color
        Label123.BackColor = Bbackdlg.Color
        Label63.BackColor = Bbackdlg.Color
        CheckBox1.BackColor = Bbackdlg.Color
        GroupBox20.BackColor = Bbackdlg.Color
        GroupBox21.BackColor = Bbackdlg.Color
        GroupBox22.BackColor = Bbackdlg.Color
        GroupBox23.BackColor = Bbackdlg.Color
        GroupBox24.BackColor = Bbackdlg.Color
        GroupBox25.BackColor = Bbackdlg.Color
        GroupBox26.BackColor = Bbackdlg.Color
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        changB()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Restores the default theme: a white background with black foreground and border. One
        ' unshown dialog object carries each colour in turn.
        Dim Bbackdlg As New ColorDialog
        Bbackdlg.Color = Color.White
        ' temp is taken before the next colour is assigned, so each registry value matches the
        ' colour just applied: "-1" for white and "-16777216" for black.
        temp = Bbackdlg.Color.ToArgb.ToString
        colourB(Bbackdlg)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "background", temp)
        Bbackdlg.Color = Color.Black
        temp = Bbackdlg.Color.ToArgb.ToString
        colourF(Bbackdlg)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "foreground", temp)

        Bbackdlg.Color = Color.Black
        temp = Bbackdlg.Color.ToArgb.ToString
        ' The same black is handed to colourBo and saved as the border colour.
        colourBo(Bbackdlg)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\" & "CyvaLor\" & "CNC 200mm Coil Winder", "border", temp)

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Foreground colour selection is delegated to changF.
        changF()

    End Sub
End Class
