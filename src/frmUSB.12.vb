' Lets the user choose a text colour and a background colour for the form's panels through a
' colour dialog, applies the choice and saves it to the current user's registry as an ARGB integer
' string. It also resets two text boxes to "0" when clicked, saves the jog speed as it is typed,
' and toggles the form between a bobbin layout and a pickup layout. The change routines seed the
' dialog from a control's current colour, so a cancelled dialog changes nothing. The apply
' routines take the dialog itself rather than a Color. Layout switching uses the shared pickup
' counter and then recalculates through calcbobbinwire.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

#Region "Border color"
    ''' <summary>
    ''' Opens the dialog on GroupBox3's current text colour and applies and saves the result only on
    ''' OK.
    ''' </summary>
    Private Sub changF()
        Dim minecolor As ColorDialog = New ColorDialog()
        minecolor.AllowFullOpen = True
        minecolor.ShowHelp = True
        minecolor.Color = GroupBox3.ForeColor

        If (minecolor.ShowDialog() = DialogResult.OK) Then
            colourF(minecolor)

            ' ToArgb packs alpha, red, green and blue into a signed Int32, so an opaque colour
            ' gives a negative number: opaque white becomes "-1". The string goes into the shared
            ' temp field and is saved under the value name "foreground".
            temp = minecolor.Color.ToArgb().ToString()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "foreground", temp)
        End If
    End Sub
    ''' <summary>
    ''' Colours the text of every listed group box, picture box and label.
    ''' </summary>
    Private Sub colourF(ByVal minecolor As ColorDialog)
        GroupBox3.ForeColor = minecolor.Color
        GroupBox19.ForeColor = minecolor.Color
        GroupBox13.ForeColor = minecolor.Color
        GroupBox2.ForeColor = minecolor.Color
        GroupBox4.ForeColor = minecolor.Color
        GroupBox28.ForeColor = minecolor.Color
        GroupBox31.ForeColor = minecolor.Color
        GroupBox7.ForeColor = minecolor.Color
        GroupBox6.ForeColor = minecolor.Color
        GroupBox4.ForeColor = minecolor.Color
        GroupBox8.ForeColor = minecolor.Color
        PictureBox5.ForeColor = minecolor.Color
        ADGroupBox17.ForeColor = minecolor.Color
        ADGroupBox13.ForeColor = minecolor.Color
        GroupBox5.ForeColor = minecolor.Color
        GroupBox9.ForeColor = minecolor.Color
        GroupBox1.ForeColor = minecolor.Color
        GroupBox10.ForeColor = minecolor.Color
        GroupBox12.ForeColor = minecolor.Color
        GroupBox15.ForeColor = minecolor.Color
        GroupBox16.ForeColor = minecolor.Color
        GroupBox17.ForeColor = minecolor.Color
        GroupBox14.ForeColor = minecolor.Color
        GroupBox18.ForeColor = minecolor.Color
        GroupBox11.ForeColor = minecolor.Color
        ADGroupBox24.ForeColor = minecolor.Color
        ADGroupBox25.ForeColor = minecolor.Color
        ADGroupBox26.ForeColor = minecolor.Color
        ADGroupBox28.ForeColor = minecolor.Color
        ADGroupBox27.ForeColor = minecolor.Color
        ADGroupBox29.ForeColor = minecolor.Color
        ADGroupBox30.ForeColor = minecolor.Color
        ADGroupBox31.ForeColor = minecolor.Color
        PictureBox6.ForeColor = minecolor.Color
        PictureBox3.ForeColor = minecolor.Color
        PictureBox2.ForeColor = minecolor.Color
        PictureBox7.ForeColor = minecolor.Color
        Label32.ForeColor = minecolor.Color
        Label109.ForeColor = minecolor.Color
        Label44.ForeColor = minecolor.Color
        Label46.ForeColor = minecolor.Color
        replyback.ForeColor = minecolor.Color
        GroupBox20.ForeColor = minecolor.Color
        GroupBox21.ForeColor = minecolor.Color
        GroupBox22.ForeColor = minecolor.Color
        GroupBox23.ForeColor = minecolor.Color
        GroupBox24.ForeColor = minecolor.Color
        GroupBox25.ForeColor = minecolor.Color
        GroupBox26.ForeColor = minecolor.Color
    End Sub

    ''' <summary>
    ''' Opens the dialog on TabPage1's current background, so the background of that first page
    ''' stands for all three panels.
    ''' </summary>
    Private Sub changBo()
        Dim minecolor As ColorDialog = New ColorDialog()
        minecolor.AllowFullOpen = True
        minecolor.ShowHelp = True
        minecolor.Color = TabPage1.BackColor

        If (minecolor.ShowDialog() = DialogResult.OK) Then
            colourBo(minecolor)

            ' Saved under "border" in the same ARGB string form as the text colour, for example
            ' "-1" for opaque white.
            temp = minecolor.Color.ToArgb().ToString()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "border", temp)

        End If
    End Sub
    ''' <summary>
    ''' Sets one background colour on both tab pages and on Settings, so they always match after a
    ''' change.
    ''' </summary>
    Private Sub colourBo(ByVal minecolor As ColorDialog)
        TabPage1.BackColor = minecolor.Color
        TabPage2.BackColor = minecolor.Color
        Settings.BackColor = minecolor.Color
    End Sub
    ''' <summary>
    ''' Opens only the background chooser; the text colour chooser is not started from here.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click


        changBo()
    End Sub
#End Region
    ''' <summary>
    ''' Any click, including one to place the cursor, replaces the text with "0", so the user always
    ''' starts typing from zero.
    ''' </summary>
    Private Sub TextBox6_click(sender As Object, e As EventArgs) Handles TextBox6.Click
        TextBox6.Text = "0"

    End Sub

    Private Sub TextBox9_click(sender As Object, e As EventArgs) Handles TextBox9.Click
        TextBox9.Text = "0"
    End Sub
    Private Sub Jogs_TextChanged(sender As Object, e As EventArgs) Handles Jogs.TextChanged
        ' Runs on every keystroke, so partial entries are saved too. Val reads only the leading
        ' number, so "12abc" stores 12 and empty or non-numeric text stores 0.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder", "jogspeedn", Val(Jogs.Text))
    End Sub
    ''' <summary>
    ''' The layout is switched before calcbobbinwire runs, so the calculation sees the newly
    ''' selected mode.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        switchthem()
        calcbobbinwire()
    End Sub
    Private Sub switchthem()
        ' Cycles pickup between 1 (bobbin layout) and 2 (pickup layout): 0 becomes 1, 1 becomes 2,
        ' and 2 becomes 3, which is reset to 1.
        pickup = pickup + 1
        If pickup = 3 Then pickup = 1
        If pickup = 1 Then
            drop1()
            ComboBox1.Visible = True
            ComboBox3.Visible = False

            ' ptype takes ComboBox1's selection before the next line restores LastSelected from
            ' the registry. If that value is missing, GetValue returns Nothing and the selection
            ' is cleared.
            ptype.Text = ComboBox1.SelectedItem
            Button32.Text = "Switch to Pickups"
            GroupBox2.Text = "Load/Save Bobbin"
            callab.Text = "Calculated Bobbin Width"
            ComboBox1.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "LastSelected", Nothing)

            Button33.Visible = False
            reslabel.Visible = False
            Resistance.Visible = False
            width.Visible = False
            Blength.Visible = False
            PictureBox4.Visible = True
            PictureBox9.Visible = False
            ' The same shared labels and group boxes are moved to fixed points in each mode. Any
            ' control added to one layout must also get a position in the other, or it stays where
            ' the previous mode placed it.
            Label56.Location = New Point(62, 29)
            Label56.Text = "(1) Enter Bobbin Width"
            GBBobbinHeight.Location = New Point(227, 20)
            Label41.Location = New Point(290, 26)
            Label8.Location = New Point(62, 193)
            Bwire.Location = New Point(207, 187)
            Label40.Location = New Point(279, 193)
            Label22.Location = New Point(320, 196)
            Label25.Location = New Point(353, 105)
            GBTotalWinds.Location = New Point(402, 124)

        End If
        If pickup = 2 Then
            ' drop2 runs before the pickup controls are shown, mirroring drop1 in the bobbin
            ' branch.
            drop2()
            ComboBox1.Visible = False
            ComboBox3.Visible = True
            reslabel.Visible = True
            Resistance.Visible = True
            width.Visible = True
            Blength.Visible = True

            ' ComboBox3 holds the pickup list, so ptype shows its current selection. No saved
            ' selection is restored here, unlike the bobbin branch.
            ptype.Text = ComboBox3.SelectedItem
            Button32.Text = "Switch to Bobbins"
            GroupBox2.Text = "Load/Save Pickup"
            Button33.Visible = True
            PictureBox4.Visible = False
            PictureBox9.Visible = True
            Label56.Location = New Point(324, 43)
            Label56.Text = "(1) Enter Pickup Height"
            callab.Text = "Calculated Pickup Height"
            GBBobbinHeight.Location = New Point(348, 62)
            Label41.Location = New Point(403, 69)
            Label8.Location = New Point(324, 160)
            Bwire.Location = New Point(348, 181)
            Label40.Location = New Point(425, 183)
            Label22.Location = New Point(463, 186)
            Label25.Location = New Point(324, 98)
            GBTotalWinds.Location = New Point(348, 117)

        End If

    End Sub

End Class
