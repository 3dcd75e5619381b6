' Backs the coil winder's settings window: loads and saves named bobbin and pickup profiles in the
' current user's registry, jogs the bobbin by a set number of turns, converts wire gauge to
' millimetres and lets the user map keyboard keys to the machine's buttons. Picking a profile in
' ComboBox1 or ComboBox3 fills the form fields and then calls calcbobbinwire and calculateitnow1,
' so derived values follow the loaded ones. Editing a field and the key mapping both hinge on
' Frmusb_KeyDown: click handlers set editinginprogress or setkeypress and spin on
' Application.DoEvents until a key press clears that state. Jogs share module fields (bit0value to
' bit7value, basespeed, increments, okayish) with calcit and sendit, and they wait until okayish
' becomes 1. The pickup field chooses which profile tree and list apply: 2 means Guitar Pickups
' and ComboBox3, anything else means basic and ComboBox1.
Imports System.Runtime.InteropServices ' for key mapping
Imports System.ComponentModel

Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key slot waiting to be set, typed Object because it has no As clause: 0 means none, 1 to 8
    ''' are Start, Stop, Pause, Home, Reverse, Forward, Left and Right, set by startpic_Click and
    ''' read and cleared by Frmusb_KeyDown.
    ''' </summary>
    Dim setkeypress

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

        ' Load first, then recalculate, so calcbobbinwire and calculateitnow1 work on the profile
        ' just read rather than on the previous one.
        drop2()
        calcbobbinwire()
        calculateitnow1()

    End Sub

    ''' <summary>
    ''' Fills every profile field from the registry subkey named by ComboBox3's selected item, and
    ''' only in pickup mode (pickup = 2) with at least one saved pickup (regcount2 &gt; 0);
    ''' otherwise the form keeps its current values.
    ''' </summary>
    Private Sub drop2()
        ' Used to load the registry settings for the bobbin selected

        If pickup = 2 Then
            If regcount2 > 0 Then
                ' have they just changed to it
                Dim tempreg As String
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "notes", Nothing)
                notes.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "WireSize", Nothing)
                Bwire.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "ACWireSize", Nothing)
                calculatedwiresize.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "Winds", Nothing)
                GBTotalWinds.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "Bobbinheight", Nothing)
                GBBobbinHeight.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "BobbinWidth", Nothing)
                width.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "BobbinLength", Nothing)
                Blength.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "resistance", Nothing)
                Resistance.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "ramppause", Nothing)
                ramppause.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "steps", Nothing)
                increments.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "BobbinDirection", Nothing)
                ' A stored 0 selects counter-clockwise and any other value selects clockwise,
                ' matching saveprofile, which writes 1 when DIRCW is checked.
                If tempreg = 0 Then
                    DIRCCW.Checked = True
                Else
                    DIRCW.Checked = True
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "WireDirection", Nothing)
                ' Only a stored 1 gives WireRight; every other value, a missing one included,
                ' falls back to RadioButton5.
                If tempreg = 1 Then
                    WireRight.Checked = True
                Else
                    RadioButton5.Checked = True
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "Speed", Nothing)
                SpeedGB.Text = tempreg

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "Homing", Nothing)
                If tempreg = 1 Then
                    UseHoming.Checked = True
                Else
                    UseHoming.Checked = False
                End If


                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "RampEachLayer", Nothing)
                If tempreg = 1 Then
                    rampeachlayer.Checked = True
                Else
                    rampeachlayer.Checked = False
                End If

                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "PauseEachLayer", Nothing)
                If tempreg = 1 Then
                    pauseatendofeachlayer.Checked = True
                Else
                    pauseatendofeachlayer.Checked = False

                End If
                tempreg = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups\" & ComboBox3.SelectedItem, "HomeOffset", Nothing)
                OffsetMM.Text = tempreg
                If pickup = 2 Then
                    ptype.Text = ComboBox3.SelectedItem
                End If
                ' Remembers the choice in the Guitar Pickups key itself, beside the profile
                ' subkeys, so the same pickup can be selected again later.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\Guitar Pickups", "LastSelected", ComboBox3.SelectedItem)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same sequence as ComboBox3 but for the basic bobbin list, with drop1 doing the loading.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        drop1()
        calcbobbinwire()
        calculateitnow1()
    End Sub

    ''' <summary>
    ''' Save: asks for a name and keeps the settings under basic\name (Guitar Pickups\name in pickup
    ''' mode), where drop1 (drop2) reads them back. An empty name saves nothing.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' InputBox returns an empty string both on Cancel and on an empty entry, so either one
        ' ends the save.
        Dim name As String = InputBox("Enter a name to save these settings under", "Save")
        If name = "" Then Exit Sub
        If pickup = 2 Then
            ' Writing to an existing name overwrites that profile's values in place, because
            ' Registry.SetValue creates or replaces each value.
            saveprofile("Guitar Pickups\" & name)
            enreg3()
            ' Reloading the list first (enreg3 or enreg) lets FindStringExact find the new name;
            ' setting SelectedIndex then raises SelectedIndexChanged, which reloads the saved
            ' values through drop2 or drop1.
            ComboBox3.SelectedIndex = ComboBox3.FindStringExact(name)
        Else
            saveprofile("basic\" & name)
            enreg()
            ComboBox1.SelectedIndex = ComboBox1.FindStringExact(name)
        End If
    End Sub

    ''' <summary>
    ''' Writes one value per form field under the given subkey of the winder's key, creating the
    ''' subkey when needed; the value names and encodings are the ones drop2 reads back, with check
    ''' boxes and radio buttons stored as 1 or 0.
    ''' </summary>
    Private Sub saveprofile(ByVal subkey As String)
        Dim key As String = "HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\" & subkey
        My.Computer.Registry.SetValue(key, "notes", notes.Text)
        My.Computer.Registry.SetValue(key, "WireSize", Bwire.Text)
        My.Computer.Registry.SetValue(key, "ACWireSize", Bwire.Text)
        My.Computer.Registry.SetValue(key, "Winds", GBTotalWinds.Text)
        My.Computer.Registry.SetValue(key, "Bobbinheight", GBBobbinHeight.Text)
        My.Computer.Registry.SetValue(key, "BobbinWidth", width.Text)
        My.Computer.Registry.SetValue(key, "BobbinLength", Blength.Text)
        My.Computer.Registry.SetValue(key, "resistance", Resistance.Text)
        My.Computer.Registry.SetValue(key, "ramppause", ramppause.Text)
        My.Computer.Registry.SetValue(key, "steps", increments.Text)
        My.Computer.Registry.SetValue(key, "BobbinDirection", IIf(DIRCW.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "WireDirection", IIf(WireRight.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "Speed", SpeedGB.Text)
        My.Computer.Registry.SetValue(key, "Homing", IIf(UseHoming.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "RampEachLayer", IIf(rampeachlayer.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "PauseEachLayer", IIf(pauseatendofeachlayer.Checked, 1, 0))
        My.Computer.Registry.SetValue(key, "HomeOffset", OffsetMM.Text)
    End Sub

    ''' <summary>
    ''' Remove: the twin of ADButton11, for the bobbin or pickup list in use.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim list As ComboBox = ComboBox1
        Dim subkey As String = "basic"
        ' The colon keeps both assignments inside the single-line If, so pickup mode switches the
        ' list and the registry subkey together.
        If pickup = 2 Then list = ComboBox3 : subkey = "Guitar Pickups"
        ' switchthem can leave the list with nothing selected.
        If list.SelectedItem Is Nothing OrElse list.SelectedItem = "Nothing Saved Yet" Then
            MsgBox("There are no saved items to remove")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to delete " & list.SelectedItem & " from the list?", "***** Warning *****", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Opens the parent key writable, since deleting a child needs write access to the
            ' parent.
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\CyvaLor\CNC 200mm Coil Winder\" & subkey, True)
            ' With throwOnMissingSubKey set to True, a name with no matching subkey raises an
            ' exception instead of being ignored.
            regKey.DeleteSubKey(list.SelectedItem, True)
            regKey.Close()
            If pickup = 2 Then enreg3() Else enreg()
            ' The list is reloaded before selecting index 0, so the selection lands on the first
            ' entry still present and its profile is loaded.
            list.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Populate Default Pickups: saves common pickups with their usual wire, turns, sizes and
    ''' resistance under Guitar Pickups and lists them.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Each row holds the name, wire diameter in mm, turns, bobbin height, width, length,
        ' resistance and notes, in the order the assignments below use. For example "P90" saves
        ' 0.0633 mm wire, 10000 winds, 6.5 x 12 x 66 and 8.0. Fields missing from a row, such as
        ' speed, steps, ramp pause and the directions, are saved from whatever the form shows at
        ' the time.
        For Each pickupdefault As String() In {
                New String() {"Single Coil (Strat)", "0.0633", "8000", "10", "6", "68", "6.0", "42 AWG, 8000 turns, about 6.0k"},
                New String() {"Tele Bridge", "0.0633", "9000", "9", "8", "72", "7.0", "42 AWG, 9000 turns, about 7.0k"},
                New String() {"Humbucker Coil", "0.0633", "5000", "9.5", "12.5", "66", "4.2", "42 AWG, 5000 turns a coil, about 4.2k"},
                New String() {"P90", "0.0633", "10000", "6.5", "12", "66", "8.0", "42 AWG, 10000 turns, about 8.0k"}}
            Bwire.Text = pickupdefault(1)
            GBTotalWinds.Text = pickupdefault(2)
            GBBobbinHeight.Text = pickupdefault(3)
            width.Text = pickupdefault(4)
            Blength.Text = pickupdefault(5)
            Resistance.Text = pickupdefault(6)
            notes.Text = pickupdefault(7)
            ' A profile with the same name is overwritten, so clicking twice leaves the list
            ' unchanged.
            saveprofile("Guitar Pickups\" & pickupdefault(0))
        Next
        enreg3()
        ' Selecting the first entry loads it through ComboBox3_SelectedIndexChanged and replaces
        ' the values left in the form by the last default written.
        ComboBox3.SelectedIndex = 0
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' homeoption is cleared before the connection check, so it is reset even when the winder
        ' is unplugged.
        homeoption = 0
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else
            ' itisrunning stays 1 only for as long as jumptozero runs; it is cleared afterwards on
            ' both paths.
            itisrunning = 1
            jumptozero()
        End If

        itisrunning = 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only the displayed feeder position is reset; nothing is sent to the winder.
        Fpos.Text = "000.0000"
    End Sub

    ''' <summary>
    ''' Makes the box editable until Enter, then read-only again, as GBBobbinHeight_click does; the
    ''' notice shows meanwhile.
    ''' </summary>
    Private Sub editbox(ByVal box As TextBox, ByVal notice As Control)
        ' The box is locked again once the loop ends, so only a click reopens it.
        box.ReadOnly = False
        editinginprogress = 1
        notice.Visible = True
        ' Frmusb_KeyDown sets editinginprogress back to 0 when Enter is pressed. DoEvents keeps
        ' the form responsive meanwhile, so other handlers can run inside this loop.
        Do Until editinginprogress = 0
            Application.DoEvents()
        Loop
        notice.Visible = False
        box.ReadOnly = True
    End Sub

    ''' <summary>
    ''' One handler serves the wire size, total winds and speed boxes; each feeds the bobbin and run
    ''' calculations, so both run again after every edit.
    ''' </summary>
    Private Sub Bwire_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bwire.Click, GBTotalWinds.Click, SpeedGB.Click
        editbox(sender, editing)
        calcbobbinwire()
        calculateitnow1()
    End Sub

    ''' <summary>
    ''' These boxes feed no calculation here, so editing them does not recalculate anything.
    ''' </summary>
    Private Sub increments_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles increments.Click, ramppause.Click, OffsetMM.Click, notes.Click
        editbox(sender, editing)
    End Sub

    Private Sub TextBox39_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.Click
        editbox(TextBox39, editing)
        ' Val turns text that is not a number into 0, and that 0 is what gets saved.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "travelclick", Val(TextBox39.Text))
    End Sub

    Private Sub GBBobbinHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GBBobbinHeight.TextChanged
        ' Height changes from any source, a profile load included, redo the bobbin wire figures
        ' right away, unlike wire size, which waits until editing ends.
        calcbobbinwire()
    End Sub

    Private Sub SpeedGB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedGB.TextChanged
        calculateitnow1()
    End Sub

    Private Sub windsperlayerori_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles windsperlayerori.TextChanged, XssFreq.TextChanged, bobbinjogrev.TextChanged, notes.TextChanged

    End Sub

    Private Sub rampeachlayer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rampeachlayer.CheckedChanged, returntozero.CheckedChanged, zerofeederonstart.CheckedChanged, zerowindingsonstart.CheckedChanged, ReverseFeeder.CheckedChanged

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Backs up Bobbin Values and Script settings

        MsgBox(" This will backup all the bobbins and script settings")

        ' The export is left to regedit /E, which writes the whole winder key tree, both profile
        ' lists and the settings, to the .reg file chosen; importing that file later puts
        ' everything back.
        Dim cmd As New System.Diagnostics.Process()
        Dim cmdStartInfo As New ProcessStartInfo()
        Dim filename As String = "Backup-Bobbins"
        Dim SaveFD As New SaveFileDialog()

        With SaveFD
            .Filter = "Registry files (*.reg)|*.reg|All files|*.*"
            .FileName = filename
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                filename = .FileName
                cmdStartInfo.FileName = "regedit.exe"
                ' Both the file path and the key path are quoted because each can contain spaces.
                cmdStartInfo.Arguments = "/E """ & filename & """ ""HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder"""
                cmd.StartInfo = cmdStartInfo
                ' The process is started and not waited for, so the message box has already closed
                ' before the file is written.
                cmd.Start()
            End If

        End With

    End Sub

    Private Sub converttomm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles converttomm.Click
        ' Convert AWG to MM
        ' D = 0.127mm x (92)(36-AWG) / 39)

        Dim awg As Double
        Dim wiresize As Double
        awg = Val(awgin.Text)
        ' Worked example: AWG 42 gives 0.127 * 92^((36 - 42) / 39) = 0.127 * 92^-0.1538, about
        ' 0.0633 mm, the wire size used by the default pickups; AWG 36 gives 0.1270 mm exactly.
        wiresize = 0.127 * (92 ^ ((36 - awg) / 39))
        ' Four decimal places, matching the format of the stored wire sizes.
        Bwire.Text = Format(wiresize, "0.0000")
        calcbobbinwire()


        calculateitnow1()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub Label81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label81.Click

    End Sub

    ''' <summary>
    ''' Like editbox, but written out in full, and it saves to basic\bobbinrev once editing ends.
    ''' </summary>
    Private Sub bobbinjogrev_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bobbinjogrev.Click
        bobbinjogrev.ReadOnly = False
        editinginprogress = 1
        editing.Visible = True
        ' Waits for KeyDown to see Enter and clear editinginprogress. DoEvents lets that key
        ' through. The value is saved only after editing ends.
        Do
            If editinginprogress = 0 Then Exit Do
            Application.DoEvents()
        Loop
        editing.Visible = False
        bobbinjogrev.ReadOnly = True

        ' Stored as a number through Val, so a box left empty saves 0 turns per jog.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "bobbinrev", Val(bobbinjogrev.Text))

    End Sub

    ''' <summary>
    ''' The stored flag matches the check box, which decides whether the jog handlers update the
    ''' completed winds counter.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "incrementcounterjog", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "incrementcounterjog", 0)
        End If
    End Sub

    ''' <summary>
    ''' Turns the bobbin backwards by bobbinjogrev turns: sets the shared direction and control
    ''' bits, pulse counts and speed, calls calcit and sendit, then waits until okayish is 1 before
    ''' putting the form back. whattab = 3 marks a jog for the duration, and it returns to 1 at the
    ''' end on every path.
    ''' </summary>
    Private Sub reversebobbinjog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reversebobbinjog.Click
        jogit = 1
        itisrunning = 1
        homeoption = 0
        tempstep = Val(increments.Text)
        okayish = 0
        whattab = 3
        Dim replacethis

        ' Saves the direction bit before the jog changes it, so a paused run can resume in its own
        ' direction.
        replacethis = bit1value

        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else

            Button25.Enabled = False
            Button24.Enabled = False
            Button12.Enabled = False
            reversebobbinjog.Enabled = False
            forwardbobbinjog.Enabled = False

            countup = 0
            replytype = 1

            ' The feeder bit is the inverse of ReverseFeeder, the same in both jog directions.
            If ReverseFeeder.Checked = True Then bit0value = "0" Else bit0value = "1" ' reverse feeder
            ' The inverse of forwardbobbinjog's mapping: with Reversebobbin unchecked this sends
            ' 0, and forwardbobbinjog sends 1. Swapping either mapping would make both buttons
            ' turn the same way.
            If Reversebobbin.Checked = True Then bit1value = "1" Else bit1value = "0" ' reverse bobbin

            bit2value = "0" ' Home 

            If pauseit = 1 Then
                Button19.Enabled = False
                ' A jog made while paused goes out with the pause bit set and Button19 disabled,
                ' so the pause cannot change mid-jog.
                bit3value = "1"
            Else
                bit3value = "0" ' Pause 
            End If

            bit4value = "0" 'newfix
            bit5value = "0"
            bit6value = "0"
            bit7value = "0"

            basespeed.Text = Val(SpeedGB.Text) * Val(speedmultiplier.Text)
            ' Pulses for the bobbin axis are turns times steps per revolution; for example 10
            ' turns at 200 steps per rev gives 2000. The feeder axis gets 0, so the wire guide
            ' does not move.
            ypulses.Text = Val(bobbinjogrev.Text) * Val(stepsrev.Text)
            windings = Val(bobbinjogrev.Text)
            tempwirecalc = Val(TextBox39.Text)
            xpulses.Text = 0


            tempstep = Val(increments.Text)             ' set the step count
            ' The real step count is held in tempstep and put back after the jog, so the temporary
            ' 20 never outlives this handler.
            increments.Text = "20"                      ' have to use this as it dictates ther speed 

            ' The jog runs at BobJogSpeed scaled by the same multiplier as the winding speed, and
            ' this is the value calcit sees.
            basespeed.Text = Val(BobJogSpeed.Text) * Val(speedmultiplier.Text)
            calcit()
            sendit()
            basespeed.Text = 10             ' reset to lowest value
            ' okayish was cleared at entry and nothing in this method sets it, so the loop ends
            ' only when other code sets it to 1; DoEvents lets that code and the UI run meanwhile.
            Do
                If okayish = 1 Then Exit Do
                Application.DoEvents()
            Loop

            ' While paused the run is still active: the saved direction comes back, and Button12
            ' and Button19 are enabled again with itisrunning left at 1. Button12 is enabled again
            ' only in this branch.
            If pauseit = 1 Then
                Button19.Enabled = True
                bit1value = replacethis
                Button12.Enabled = True
                itisrunning = 1
            Else
                If CheckBox3.Checked = True Then
                    ' A reverse jog counts down; for example 0000100 complete with 10 turns per
                    ' jog shows 0000090. The seven-digit format keeps the leading zeros.
                    GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) - Val(bobbinjogrev.Text), "0000000")
                End If
                itisrunning = 0
            End If

            increments.Text = tempstep                  ' goes back to what it was

            Button25.Enabled = True
            Button24.Enabled = True
            reversebobbinjog.Enabled = True
            forwardbobbinjog.Enabled = True
        End If

        whattab = 1
        jogit = 0

    End Sub

    ''' <summary>
    ''' Same as reversebobbinjog, but turns the bobbin forwards and adds the jog's turns to the
    ''' completed count.
    ''' </summary>
    Private Sub forwardbobbinjog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardbobbinjog.Click
        jogit = 1
        itisrunning = 1
        homeoption = 0
        tempstep = Val(increments.Text)
        okayish = 0
        whattab = 3
        Dim replacethis
        replacethis = bit1value

        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
        Else

            Button25.Enabled = False
            Button24.Enabled = False
            Button12.Enabled = False
            reversebobbinjog.Enabled = False
            forwardbobbinjog.Enabled = False

            countup = 0
            replytype = 1

            If ReverseFeeder.Checked = True Then bit0value = "0" Else bit0value = "1" ' reverse feeder
            ' Reversed compared with reversebobbinjog; this mapping alone decides which way the
            ' bobbin turns.
            If Reversebobbin.Checked = True Then bit1value = "0" Else bit1value = "1" ' reverse bobbin

            bit2value = "0" ' Home 

            If pauseit = 1 Then
                Button19.Enabled = False
                bit3value = "1"
            Else
                bit3value = "0" ' Pause 
            End If

            bit4value = "0" 'newfix
            bit5value = "0"
            bit6value = "0"
            bit7value = "0"

            basespeed.Text = Val(SpeedGB.Text) * Val(speedmultiplier.Text)
            ypulses.Text = Val(bobbinjogrev.Text) * Val(stepsrev.Text)
            windings = Val(bobbinjogrev.Text)
            tempwirecalc = Val(TextBox39.Text)
            xpulses.Text = 0

            tempstep = Val(increments.Text)             ' set the step count
            increments.Text = "20"                      ' have to use this as it dictates ther speed 

            basespeed.Text = Val(BobJogSpeed.Text) * Val(speedmultiplier.Text)
            calcit()
            sendit()
            basespeed.Text = 10             ' reset to lowest value
            Do
                If okayish = 1 Then Exit Do
                Application.DoEvents()
            Loop

            If pauseit = 1 Then
                Button19.Enabled = True
                bit1value = replacethis
                Button12.Enabled = True
                itisrunning = 1
            Else
                If CheckBox3.Checked = True Then
                    ' A forward jog counts up; for example 0000090 plus 10 turns shows 0000100.
                    GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) + Val(bobbinjogrev.Text), "0000000")
                End If
                itisrunning = 0
            End If

            increments.Text = tempstep                  ' goes back to what it was

            Button25.Enabled = True
            Button24.Enabled = True
            reversebobbinjog.Enabled = True
            forwardbobbinjog.Enabled = True
        End If

        whattab = 1
        jogit = 0
    End Sub

    Private Sub Label83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82.Click

    End Sub

    Private Sub Label84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label84.Click

    End Sub

    Private Sub Label72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label72.Click

    End Sub

    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click

    End Sub

    Private Sub Label79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label79.Click

    End Sub

    Private Sub Limitwarning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limitwarning.Click

    End Sub

    Private Sub BobJogSpeed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BobJogSpeed.TextChanged
        ' Saved on every keystroke, so text that does not parse as a number is stored as 0 until a
        ' valid number is typed.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "bobbinjogspeed", Val(BobJogSpeed.Text))
    End Sub

    Private Sub MotorConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorConfig.Click

    End Sub

    Private Sub esinstalled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles esinstalled.CheckedChanged

    End Sub

    Private Sub limitinstalled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles limitinstalled.CheckedChanged

    End Sub

    Private Sub piccontroller_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles piccontroller.CheckedChanged
        ' The designer's own setting, made before the window exists, is not a choice to keep.
        If Not IsHandleCreated Then Exit Sub
        If piccontroller.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "piccontroller", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "piccontroller", 0)
        End If
    End Sub

    ''' <summary>
    ''' The handler serves three roles in turn: it ends a field edit on Enter, it captures a key for
    ''' the slot picked on the key map tab (index 3), and on other tabs it fires the button mapped
    ''' to the pressed key.
    ''' </summary>
    Private Sub Frmusb_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' In all the keymap code be aware that if keycode is just changed then its based on the value stored in the combo box 
        ' and similarly if the keycode lines need to be read back then its value from the combobox that gets read in not the
        ' raw number which the code comes from

        If editinginprogress = 1 Then
            If e.KeyCode = Keys.Enter Then
                editinginprogress = 0
                ' Focus is moved away from the box that was being edited.
                GroupBox13.Focus() ' this has to go to pickup to get rid of the green
                ADGroupBox13.Focus()
            End If
            Exit Sub
        End If


        If TabControl2.SelectedIndex = 3 Then
            ' A key already used by any slot is refused, even the slot being set, so pressing the
            ' key it already has shows the message and leaves the mapping as it is.
            If e.KeyCode = StartKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Start Key")
            ElseIf e.KeyCode = StopKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Stop Key")
            ElseIf e.KeyCode = PauseKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Pause Key")
            ElseIf e.KeyCode = HomeKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Home Key")
            ElseIf e.KeyCode = ReverseKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Reverse Key")
            ElseIf e.KeyCode = ForwardKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Forward Key")
            ElseIf e.KeyCode = LeftKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Left Key")
            ElseIf e.KeyCode = RightKeyMap.SelectedIndex Then
                MsgBox("Sorry this key is already mapped to the Right Key")
            Else
                ' Storing the key code as the list index fires that list's SelectedIndexChanged,
                ' which saves the new mapping to the registry.
                If setkeypress = 1 Then StartKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 2 Then StopKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 3 Then PauseKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 4 Then HomeKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 5 Then ReverseKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 6 Then ForwardKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 7 Then LeftKeyMap.SelectedIndex = e.KeyCode
                If setkeypress = 8 Then RightKeyMap.SelectedIndex = e.KeyCode
            End If
            e.Handled = True
            ' Whether or not a key was accepted, the pending slot is cleared and the pictures and
            ' lists disabled by startpic_Click are enabled again.
            setkeypress = 0

            enablekeymaps()
            startpic.Enabled = True
            stoppic.Enabled = True
            pausepic.Enabled = True
            homepic.Enabled = True
            reversepic.Enabled = True
            forwardpic.Enabled = True
            leftpic.Enabled = True
            rightpic.Enabled = True

            presskeytoset.Visible = False

        Else ' use the keymapping

            Dim mappedkey As Integer

            ' Each mapped key is checked on its own against GetAsyncKeyState, and a nonzero result
            ' counts as pressed, so keys held together can fire more than one button in the same
            ' event.
            mappedkey = ReverseKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                ' Jogging has no counterpart on tab 1, so Reverse and Forward only act on tab 0.
                If TabControl2.SelectedIndex = 0 Then
                    reversebobbinjog.PerformClick()
                End If
            End If

            mappedkey = ForwardKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    forwardbobbinjog.PerformClick()
                End If
            End If


            mappedkey = HomeKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                ' Tab 0 drives the standard buttons and tab 1 the AD buttons; on any other tab the
                ' key press is suppressed but nothing is clicked.
                If TabControl2.SelectedIndex = 0 Then
                    homeit.PerformClick()
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADhomeit.PerformClick()
                End If
            End If


            mappedkey = PauseKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    Button19.PerformClick() ' pause button
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADButton19.PerformClick() ' pause button
                End If
            End If

            mappedkey = StopKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    Button12.PerformClick() ' stop button
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADButton12.PerformClick() ' stop button
                End If
            End If

            mappedkey = StartKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    Button21.PerformClick() ' start button
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADButton18.PerformClick() ' start button
                End If
            End If

            mappedkey = LeftKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    Button24.PerformClick() ' left button
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADButton24.PerformClick() ' left button
                End If
            End If

            mappedkey = RightKeyMap.SelectedIndex
            If GetAsyncKeyState(mappedkey) <> 0 Then
                e.SuppressKeyPress = True
                If TabControl2.SelectedIndex = 0 Then
                    Button25.PerformClick() ' right button
                End If
                If TabControl2.SelectedIndex = 1 Then
                    ADButton25.PerformClick() ' right button
                End If

            End If


        End If


    End Sub

    ''' <summary>
    ''' Turns the eight key-map lists back on after startpic_Click has turned them off.
    ''' </summary>
    Private Sub enablekeymaps()
        StartKeyMap.Enabled = True
        StopKeyMap.Enabled = True
        PauseKeyMap.Enabled = True
        HomeKeyMap.Enabled = True
        ReverseKeyMap.Enabled = True
        ForwardKeyMap.Enabled = True
        LeftKeyMap.Enabled = True
        RightKeyMap.Enabled = True
    End Sub

    Private Sub StartKeyMap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartKeyMap.SelectedIndexChanged
        ' Startkey map
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "startkeymapping", StartKeyMap.SelectedIndex)

    End Sub

    Private Sub StopKeyMap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopKeyMap.SelectedIndexChanged
        ' Stopkey map
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "stopkeymapping", StopKeyMap.SelectedIndex)

    End Sub

    ''' <summary>
    ''' A click on a key's picture picks the slot to set (1 Start to 8 Right, as Frmusb_KeyDown reads
    ''' it); the pictures and lists wait, disabled, for the key.
    ''' </summary>
    Private Sub startpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startpic.Click, stoppic.Click, pausepic.Click, homepic.Click, reversepic.Click, forwardpic.Click, leftpic.Click, rightpic.Click
        Dim pictures() As Control = {startpic, stoppic, pausepic, homepic, reversepic, forwardpic, leftpic, rightpic}
        Dim lists() As Control = {StartKeyMap, StopKeyMap, PauseKeyMap, HomeKeyMap, ReverseKeyMap, ForwardKeyMap, LeftKeyMap, RightKeyMap}
        ' A picture's place in the array plus one gives the slot; for example homepic is at index
        ' 3, which gives 4, the Home slot in Frmusb_KeyDown.
        setkeypress = Array.IndexOf(pictures, sender) + 1
        ' Disabling every picture and list means no second slot can be picked before
        ' Frmusb_KeyDown handles the key.
        For Each waiting As Control In pictures.Concat(lists)
            waiting.Enabled = False
        Next
        presskeytoset.Visible = True
    End Sub

    ''' <summary>
    ''' Saves the mapping as StartKeyMap and StopKeyMap do, under pausekeymapping, homekeymapping
    ''' and so on.
    ''' </summary>
    Private Sub PauseKeyMap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseKeyMap.SelectedIndexChanged, HomeKeyMap.SelectedIndexChanged, ReverseKeyMap.SelectedIndexChanged, ForwardKeyMap.SelectedIndexChanged, LeftKeyMap.SelectedIndexChanged, RightKeyMap.SelectedIndexChanged
        ' The registry value name comes from the control's name via late binding: HomeKeyMap loses
        ' "KeyMap" to give "Home", then becomes "home" plus "keymapping", so homekeymapping.
        ' Renaming one of these lists changes the name its mapping is saved under.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", LCase(Replace(sender.Name, "KeyMap", "")) & "keymapping", sender.SelectedIndex)
    End Sub

    ''' <summary>Disable Mappings: every key map back to "Not Used".</summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        For Each list As ComboBox In {StartKeyMap, StopKeyMap, PauseKeyMap, HomeKeyMap, ReverseKeyMap, ForwardKeyMap, LeftKeyMap, RightKeyMap}
            ' Each index change raises that list's SelectedIndexChanged, so the cleared mappings
            ' are also written to the registry.
            list.SelectedIndex = 0
        Next
    End Sub

End Class
