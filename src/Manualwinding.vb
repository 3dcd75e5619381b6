''' <summary>
''' Explains Manual Speed Override before a run that uses it. The run waits until this window is
''' closed; "don't show this again" is kept as showmanual under basic.
''' </summary>
Public Class Manualwinding
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label1 is the only place the explanation is shown; at 360 by 110 it holds the three
    ''' paragraphs set in the constructor without scrolling.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' The controls are built and placed by hand, without a designer file. The widths keep a
    ''' 12-pixel margin on both sides of the 384-wide client area: Label1 runs from 12 to 372, and
    ''' Button1 runs from 297 to 297 + 75 = 372.
    ''' </summary>
    Public Sub New()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(360, 110)
        Me.Label1.Text = "Manual Speed Override is ticked." & vbCrLf & vbCrLf & "The bobbin speed is now set by hand with the speed control on the machine, not by the speed in this program. Turn the control down before the machine starts, then bring it up to the speed you want." & vbCrLf & vbCrLf & "Close this window to start."
        Me.CheckBox1.Location = New System.Drawing.Point(12, 130)
        Me.CheckBox1.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox1.Text = "Don't show this again"
        Me.Button1.Location = New System.Drawing.Point(297, 127)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(384, 164)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manual Speed Override"
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the box is ticked and again when it is unticked, so the stored
    ''' value always follows the box. If the box is never touched, the value already in the registry
    ''' stays as it was.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Registry.SetValue creates the basic subkey under the program's key if it does not
            ' exist yet, and stores 1 as an integer value.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "showmanual", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "showmanual", 0)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosed, so the OK button and the window's own close box end up in the
        ' same handler below.
        Me.Close()
    End Sub

    Private Sub Manualwinding_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs on every way of closing the window and is the only thing this form passes back
        ' to frmUSB.
        My.Forms.frmUSB.mannotice = 1
    End Sub
End Class
