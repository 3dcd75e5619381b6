' Holds the jog, preset and pulse-calculation handlers of frmUSB. The two jog buttons set the
' direction bits, a pulse count and the speed fields, then call calcit() and sendit(). They then
' pump events until okayish turns 1 or stopit turns 1, and on the way out they restore the step
' increment and re-enable the buttons. The tab-2 preset list is filled from subkeys of the
' program's registry key under HKEY_CURRENT_USER, and choosing a preset copies that subkey's
' values into the tab-2 fields. calculateitnow1 and calculateitnow2 turn wire size, turns and
' speed into xpulses, ypulses and basespeed, raising the increment until YssFreqRAW is 65000 or
' less. The handlers share form-level state (the bit values, okayish, stopit, pauseit,
' itisrunning, whattab), so each must set those values before it calls calcit() or sendit().
Imports System.IO.Ports
Imports System
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data
Imports System.Collections.Generic
Imports microsoft.visualbasic
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Jogs the feeder by the distance in ADTextBox39 in the opposite direction to ADButton25, and
    ''' stays inside this handler until the move is confirmed or stopped.
    ''' </summary>
    Private Sub ADButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton24.Click
        ' ftemp keeps the current direction bit so that a paused run gets it back once the jog is
        ' done.
        dim ftemp
        jogit = 1
        stopit = 0
        itisrunning = 1
        homeoption = 0
        okayish = 0
        ftemp = bit0value
        whattab = 2
        ' tempstep is read before the unplug check so that the restore at nexttstep2 writes back
        ' the user's own increment even when the jog never starts.
        tempstep = val(ADincrements.Text)
        if TextBox40.Text = "Un-Plugged" then 
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            itisrunning = 0
            Goto nexttstep2
        end if
        ' Locks out every other action while the jog runs; ADButton12 is the one control switched
        ' on, and it is switched off again only when the jog ends without a pause.
        ADButton25.enabled =False
        ADButton24.enabled =False
        countup = 0
        replytype = 1
        ADhomeit.enabled =False
        ADButton18.enabled =False
        ADreturntozero.enabled =False
        ADzerofeederonstart.enabled =False
        ADzerowindingsonstart.enabled =False
        Button8.enabled =False
        Button14.enabled =False
        Button20.enabled =False
        ADmsover.enabled =False
        GroupBox5.enabled =False
        GroupBox9.enabled =False
        GroupBox1.enabled =False
        Button7.enabled =False
        ADGroupBox27.enabled =False
        ADGroupBox30.enabled =False
        ADGroupBox29.enabled =False
        ADGroupBox31.enabled =False
        ADGroupBox28.enabled =False
        ADGroupBox26.enabled =False
        ADGroupBox25.Enabled  = False
        ADGroupBox24.Enabled = False
        GroupBox11.Enabled = False
        GroupBox18.Enabled  =False
        GroupBox14.Enabled  =False
        GroupBox17.Enabled  =False
        GroupBox16.Enabled  =False
        GroupBox15.Enabled  =False
        GroupBox12.Enabled  =False
        GroupBox10.Enabled  =False
        ADhomeit.Enabled = False
        ADButton12.enabled =TRUE
        ' The feeder bit is the inverse of ADButton25's: with ReverseFeeder checked this jog sends
        ' "0" and that one sends "1".
        If ReverseFeeder.Checked = True then
            bit0value = "0"
        Else
            bit0value = "1"
        End If
        If Reversebobbin.Checked  = True then
            bit1value = "1"
        Else
            bit1value = "0"
        End If
        bit2value = "0"
        ' When a run is paused, bit3 is set and ADButton19 stays disabled until the jog finishes.
        IF pauseit = 1 then
            bit3value = "1"
            basespeed.text = val(Jogs.Text)
            ADButton19.enabled  = False
        Else
            bit3value = "0"
            basespeed.text = val(Jogs.Text)
        End IF
        bit4value = "0"
        bit5value = "0"
        bit6value = "0"
        bit7value = "0"
        ypulses.text = "0"
        windings = 0
        ' The pulse count is distance over mm per step, padded to five digits: 5 mm with stepmm
        ' 0.005 gives 1000, shown as "01000".
        xpulses.text = format(val(ADTextBox39.Text) / Val(stepmm.Text),"00000" )
        tempstep = val(ADincrements.Text)
        ' calcit() runs with a fixed increment of 20, and the user's value comes back from
        ' tempstep at exit.
        ADincrements.Text = "20"
        calcit()
        sendit()
        basespeed.text = 10
    nexttstep:
        ' okayish was cleared at the start, so only code elsewhere that sets it to 1 ends this
        ' wait; stopit = 1 leaves early and skips the position update.
        DO UNTIL okayish = 1
            Application.DoEvents ()
            if stopit = 1 then
                Goto nexttstep2
            End if
        LOOP
        ' With a pause in force, itisrunning stays 1 and the controls stay locked so the paused
        ' run can carry on with its own direction bit.
        IF pauseit = 1 then
            ADButton19.enabled  = True
            bit0value = ftemp
            ADButton12.enabled =True
            itisrunning = 1
        ELSE
            ' The position moves back by the jog distance: 17.500 minus 5 gives "012.500".
            ADFpos.Text = format(val(ADFpos.Text) - val(ADTextBox39.Text),"000.000")
            itisrunning = 0
            ADreturntozero.enabled =True
            ADzerofeederonstart.enabled =True
            ADzerowindingsonstart.enabled =True
            Button8.enabled =True
            Button14.enabled =True
            Button20.enabled =True
            ADmsover.Enabled = True
            GroupBox5.enabled =True
            GroupBox9.enabled =True
            GroupBox1.enabled =True
            Button7.enabled =True
            ADhomeit.enabled =True
            ADGroupBox27.enabled =True
            ADGroupBox30.enabled =True
            ADGroupBox29.enabled =True
            ADGroupBox31.enabled =True
            ADGroupBox28.enabled =True
            ADGroupBox26.enabled =True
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
            ADButton12.enabled =FALSE
            ADhomeit.Enabled = True
            ADButton18.enabled =True
        END IF
    nexttstep2:
        ' This is reached on every path, including the unplugged case, so the increment and both
        ' jog buttons always come back.
        ADincrements.Text = tempstep
        ADButton25.enabled =True
        ADButton24.enabled =True
        jogit = 0
    End Sub

    ''' <summary>
    ''' Mirror of ADButton24 that moves the feeder the other way. Here both the unplug and stop
    ''' paths fall through to nextstep2, so the controls are re-enabled on those paths too.
    ''' </summary>
    Private Sub ADButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton25.Click
        Dim ftemp
        jogit = 1
        homeoption = 0
        stopit = 0
        itisrunning = 1
        whattab = 2
        ' Captured before the unplug check so that the restore after nextstep2 has a value.
        tempstep = val(ADincrements.Text)
        okayish = 0
        ftemp = bit0value
        If TextBox40.Text = "Un-Plugged" then
            MsgBox ("The Coil Winder does not seem to be connected to the USB Port")
            Goto nextstep2
        End If
        ADButton25.Enabled =False
        ADButton24.Enabled =False
        ADhomeit.Enabled = False
        ADButton18.Enabled =False
        ADreturntozero.enabled =False
        ADzerofeederonstart.enabled =False
        ADzerowindingsonstart.enabled =False
        Button8.enabled =False
        Button14.enabled =False
        Button20.enabled =False
        ADmsover.Enabled = False
        GroupBox5.enabled =False
        GroupBox9.enabled =False
        GroupBox1.enabled =False
        Button7.enabled =False
        ADGroupBox27.enabled =False
        ADGroupBox30.enabled =False
        ADGroupBox29.enabled =False
        ADGroupBox31.enabled =False
        ADGroupBox28.enabled =False
        ADGroupBox26.enabled =False
        ADGroupBox25.Enabled  = False
        ADGroupBox24.Enabled = False
        GroupBox11.Enabled = False
        GroupBox18.Enabled  =False
        GroupBox14.Enabled  =False
        GroupBox17.Enabled  =False
        GroupBox16.Enabled  =False
        GroupBox15.Enabled  =False
        GroupBox12.Enabled  =False
        GroupBox10.Enabled  =False
        ADhomeit.Enabled = False
        ADButton12.enabled =TRUE
        countup = 0
        replytype = 1
        ' Inverse of ADButton24: ReverseFeeder checked gives "1" here.
        If ReverseFeeder.Checked = True then
            bit0value = "1"
        Else
            bit0value = "0"
        End If
        If Reversebobbin.Checked  = True then
            bit1value = "1"
        Else
            bit1value = "0"
        End If
        bit2value = "0"
        IF pauseit = 1 then
            bit3value = "1"
            ADButton19.enabled  = False
            basespeed.text = val(Jogs.Text)
        Else
            bit3value = "0"
            basespeed.text = val(Jogs.Text)
        End IF
        bit4value = "0"
        bit5value = "0"
        bit6value = "0"
        bit7value = "0"
        ypulses.text = "0"
        windings = 0
        xpulses.text = format(val(ADTextBox39.Text) / Val(stepmm.Text),"00000" )
        tempstep = val(ADincrements.Text)
        ADincrements.Text = "20"
        calcit()
        sendit()
        basespeed.text = 10
        ' When paused, the saved direction bit is put back right after sending, before the wait,
        ' not after it.
        if pauseit <> 0 then
            bit0value = ftemp
        End IF
    nextstep:
        DO UNTIL okayish = 1
            Application.DoEvents ()
            if stopit = 1 then
                Goto nextstep2
            End if
        LOOP
    nextstep2:
        ' Even after a stop, a paused run keeps itisrunning at 1 and gets ADButton19 and
        ' ADButton12 back.
        IF pauseit = 1 then
            ADButton19.enabled  = True
            ADButton12.Enabled = TRUE
            itisrunning = 1
        ELSE
            ' The position changes only once the move is confirmed, so a stop leaves it as it was.
            if okayish = 1 then ADFpos.Text = format(val(ADFpos.Text) + val(ADTextBox39.Text),"000.000")
            itisrunning = 0
            ADreturntozero.enabled =True
            ADzerofeederonstart.enabled =True
            ADzerowindingsonstart.enabled =True
            Button8.enabled =True
            Button14.enabled =True
            Button20.enabled =True
            ADmsover.Enabled = True
            GroupBox5.enabled =True
            GroupBox9.enabled =True
            GroupBox1.enabled =True
            Button7.enabled =True
            ADhomeit.enabled =True
            ADGroupBox27.enabled =True
            ADGroupBox30.enabled =True
            ADGroupBox29.enabled =True
            ADGroupBox31.enabled =True
            ADGroupBox28.enabled =True
            ADGroupBox26.enabled =True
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
            ADButton12.enabled =FALSE
            ADhomeit.enabled =True
            ADButton18.enabled =True
        END IF
        ADincrements.Text = tempstep
        ADButton25.enabled =True
        ADButton24.Enabled = True
    
        ' basespeed is left at "10000" here, while ADButton24 leaves it at 10.
        basespeed.text = "10000"
        jogit = 0
    End Sub

    ''' <summary>
    ''' Copies the chosen preset's saved values into the tab-2 fields and radio buttons, then
    ''' records the choice as LastSelected.
    ''' </summary>
    Private Sub ADComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADComboBox1.SelectedIndexChanged

        ' regcount1 is 0 when the list holds only the "Nothing Saved Yet" placeholder, so no
        ' subkey of that name is read.
        If regcount1 > 0 then
            Dim gtemp1 As String
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ramppause", Nothing)
            ADramppause.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "steps", Nothing)
            ADincrements.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ADwiresize", Nothing)
            ADwiresize2.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ADWinds2", Nothing)
            ADWinds2.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "BobbinDirection", Nothing)
            ' Each radio pair is set from a saved flag. For BobbinDirection, 0 selects
            ' counter-clockwise and any other value selects clockwise; the later flags pick their
            ' first button only when the value is 1.
            If gtemp1 = 0 then
                ADDIRCCW.Checked = True
            Else
                ADDIRCW.Checked = True
            End If
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "WireDirection", Nothing)
            If gtemp1 = 1 then
                ADWireRight.Checked = True
            Else
                ADRadioButton5.Checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "Pauselayer", Nothing)
            If gtemp1 = 1 then
                ADPauseCo.checked = True
            Else
                ADRadioButton7.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "startramp", Nothing)
            If gtemp1 = 1 then
                ADstartrampT.checked = True
            Else
                ADStartramp.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "finishramp", Nothing)
            If gtemp1 = 1 then
                ADFinishRampT.checked = True
            Else
                ADRadioButton10.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ADSpeed", Nothing)
            ADSpeedco.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASADwiresize", Nothing)
            ASADwiresize2.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASBobbindegree", Nothing)
            ASBobbindegree.Text = gtemp1
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASBobbinDirection", Nothing)
            If gtemp1 = 0 then
                ASADDIRCCW.Checked = True
            Else
                ASADDIRCW.Checked = True
            End If
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASWireDirection", Nothing)
            If gtemp1 = 1 then
                ASADWireRight.Checked = True
            Else
                ASADRadioButton5.Checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASPauselayer", Nothing)
            If gtemp1 = 1 then
                ASADPauseCo.checked = True
            Else
                ASADRadioButton7.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASstartramp", Nothing)
            If gtemp1 = 1 then
                ASADstartrampT.checked = True
            Else
                ASADStartramp.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASfinishramp", Nothing)
            If gtemp1 = 1 then
                ASADFinishRampT.checked = True
            Else
                ASADRadioButton10.checked = True
            End if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "ASADSpeed", Nothing)
            ASADSpeedco.Text = gtemp1
            ' Homing is a single checkbox, so it is set both ways, not through a radio pair.
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "Homing", Nothing)
            If gtemp1 = 1 then
                ADUseHoming.checked = True
            else
                ADUseHoming.checked =False
            end if
            gtemp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings\" & ADComboBox1.SelectedItem, "HomeOffset", Nothing)
             ADOffsetMM.Text = gtemp1
        End If
        ' This runs even for the placeholder, so LastSelected can hold "Nothing Saved Yet".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "LastSelected", ADComboBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Deletes the selected preset's registry subkey after a Yes/No check, then rebuilds the list.
    ''' </summary>
    Private Sub ADButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADButton11.Click
        ' The placeholder has no subkey behind it, so trying to delete it would fail.
        If ADComboBox1.SelectedItem = "Nothing Saved Yet" then
            msgbox("There are no saved items to remove")
            exit Sub
        End If
        Dim answer
        answer = MessageBox.Show("Are you sure you want to delete " & ADComboBox1.SelectedItem & " from the list?", "***** Warning *****", MessageBoxButtons.YesNo)
        If answer = DialogResult.No Then
            Exit Sub
        ElseIf answer = DialogResult.Yes Then
            Dim regKey As Microsoft.Win32.RegistryKey
            ' Opened writable because DeleteSubKey needs write access on the parent key.
            regKey = Registry.CurrentUser.OpenSubKey("Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", True)
            ' With throwOnMissing set to True, a subkey that is already gone raises an exception;
            ' a subkey that has child keys also cannot be removed this way.
            regKey.DeleteSubKey(ADComboBox1.SelectedItem, True)
            regKey.Close()
            ' enreg2 clears the list first, which leaves no selection, so setting index 0 raises
            ' SelectedIndexChanged and loads the first remaining preset.
            enreg2()
            ADComboBox1.selectedindex = 0
        End If
    End Sub

    ''' <summary>
    ''' Each edit of the tab-2 wire size recomputes the tab-2 pulses and speed at once.
    ''' </summary>
    Private Sub ADwiresize2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADwiresize2.TextChanged
        calculateitnow2()
    End Sub
    ''' <summary>
    ''' The tab-1 twin of calculateitnow2: works the run out from the bobbin fields, so
    ''' calculatedspeed shows the speed a run will use.
    ''' </summary>
    Private Sub calculateitnow1()
        ' whattab tells the shared code which tab's fields are in use.
        whattab = 1
calcagain:
        ' bit0 is "1" when exactly one of WireRight and ReverseFeeder is checked, so the reverse
        ' option flips the wire direction.
        If WireRight.Checked = True Then
            If ReverseFeeder.Checked = True Then
                bit0value = "0"
            Else
                bit0value = "1"
            End If
        Else
            If ReverseFeeder.Checked = True Then
                bit0value = "1"
            Else
                bit0value = "0"
            End If
        End If
        ' bit1 follows the same either-but-not-both rule for DIRCW and Reversebobbin.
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
        ' Unlike the jogs, a winding run sets bit5 and bit6.
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "1"
        bit6value = "1"
        bit7value = "0"
        ' Feeder pulses per turn are wire size over mm per step: 0.2 mm with stepmm 0.01 gives 20.
        xpulses.Text = Val(calculatedwiresize.Text) / Val(stepmm.Text)
        ' With 100 turns that becomes 2000 feeder pulses and 100 × stepsrev bobbin pulses (20000
        ' at 200). With zero turns, xpulses keeps the per-turn value and ypulses is "0".
        If Val(GBTotalWinds.Text) > 0 Then
            If xpulses.Text > 0 Then
                xpulses.Text = xpulses.Text * Val(GBTotalWinds.Text)
            End If
            ypulses.Text = Val(GBTotalWinds.Text) * Val(stepsrev.Text)
        Else
            ypulses.Text = "0"
        End If
        countercalc = Val(GBTotalWinds.Text)
        ' The speed sent is the panel speed times the multiplier, for example 5 × 100 = 500.
        basespeed.Text = Val(SpeedGB.Text) * Val(speedmultiplier.Text)
        calcit()
        ' The calculation is repeated, raising increments by 50 each pass (20, 70, 120…), and ends
        ' only once YssFreqRAW reads 65000 or less.
        If Val(YssFreqRAW.Text) > 65000 Then
            increments.Text = Val(increments.Text) + 50
            GoTo calcagain
        End If
    End Sub

    ''' <summary>
    ''' The saved lists: script presets in ADComboBox1 (regcount1), bobbin profiles in ComboBox1
    ''' (regcount) and pickup profiles in ComboBox3 (regcount2).
    ''' </summary>
    Private Sub enreg2()
        ' The count is kept in regcount1, which the preset handler checks before it reads
        ' anything.
        regcount1 = listsaved(ADComboBox1, "StandardScriptSettings")
    End Sub

    Private Sub enreg()
        regcount = listsaved(ComboBox1, "basic")
    End Sub

    Private Sub enreg3()
        regcount2 = listsaved(ComboBox3, "Guitar Pickups")
    End Sub

    ''' <summary>
    ''' Lists the subkeys saved under the key and counts them; with none the list shows
    ''' "Nothing Saved Yet".
    ''' </summary>
    Private Function listsaved(ByVal list As ComboBox, ByVal subkey As String) As Integer
        ' CreateSubKey opens the key, or makes it if it is missing, so a first run still gets a
        ' list and not an error.
        Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\CyvaLor\CNC 200mm Coil Winder\" & subkey)
        list.Items.Clear()
        list.Items.AddRange(regKey.GetSubKeyNames())
        regKey.Close()
        ' With no saved items, the placeholder is added and 0 is returned, not 1, so callers can
        ' tell the placeholder from a real entry.
        If list.Items.Count = 0 Then list.Items.Add("Nothing Saved Yet") : list.SelectedIndex = 0 : Return 0
        Return list.Items.Count
    End Function

    ''' <summary>
    ''' Tab-2 twin of calculateitnow1, reading the AD fields and stepping ADincrements instead of
    ''' increments.
    ''' </summary>
    Private Sub calculateitnow2()
        whattab = 2
calcagain:
        ' Same either-but-not-both rule as tab 1: bit0 is "1" when exactly one of ADWireRight and
        ' ReverseFeeder holds.
        If ADWireRight.checked = True then 
            If ReverseFeeder.Checked = True then
                bit0value = "0"
            Else
                bit0value = "1"
            End If
        Else
            If ReverseFeeder.Checked = True then
                bit0value = "1"
            Else
                bit0value = "0"
            End If
        End IF
        If ADDIRCW.Checked = True Then
            If Reversebobbin.Checked  = True then
                bit1value = "0"
            Else
                bit1value = "1"
            End If
        Else
            If Reversebobbin.Checked  = True then
                bit1value = "1"
            Else
                bit1value = "0"
            End If
        End If
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "1"
        bit6value = "1"
        bit7value = "0"
        ' Same arithmetic as tab 1, for example 0.2 / 0.01 = 20 pulses per turn, then multiplied
        ' by the ADWinds2 turns.
        xpulses.text = val(ADwiresize2.text) / Val(stepmm.Text)
        If val(ADWinds2.Text) > 0 then
            If xpulses.text > 0 Then
                xpulses.text = xpulses.text * val(ADWinds2.Text)
            End If
            ypulses.text = val(ADWinds2.Text) * val(stepsrev.Text)
        Else
            ypulses.text = "0"
        End If
        countercalc = val(ADWinds2.Text)
        basespeed.text = val(ADSpeedco.Text) * val(speedmultiplier.Text)
        calcit()
        ' Same retry as tab 1: ADincrements goes up by 50 per pass until YssFreqRAW is 65000 or
        ' less.
        If Val (YssFreqRAW.Text) > 65000 then
            ADincrements.Text = val(ADincrements.Text) + 50
            Goto calcagain
        End IF
    End Sub

    ''' <summary>
    ''' Checking the box turns tooltips off and stores 1 under "tips"; unchecking turns them on and
    ''' stores 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.checked = TRUE then
            ToolTip1.Active =False
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "tips", 1)
        Else
            ToolTip1.Active =true
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "tips", 0)
        End IF
    End Sub
    ''' <summary>
    ''' Unlocks the jog distance and blocks here, pumping events, until editinginprogress is cleared
    ''' elsewhere. The box is then locked again and the value saved.
    ''' </summary>
    Private Sub ADTextBox39_click (ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADTextBox39.Click
        ' The box is writable only for the duration of this wait.
        ADTextBox39.ReadOnly =False
        editinginprogress =1
        editing2.visible = True
        ' The handler does not return until editinginprogress is cleared, so the value below is
        ' saved only after editing ends.
        DO UNTIL editinginprogress=0
            Application.DoEvents ()
        LOOP
        editing2.visible = False
        ADTextBox39.ReadOnly =True
        ' Val keeps the leading number, so "5mm" is saved as 5 and text with no number as 0.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\StandardScriptSettings", "travelclick", val(ADTextBox39.Text))
    End Sub
End Class
