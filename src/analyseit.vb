''' <summary>
''' The window the script analysis shows in.
''' </summary>
Public Class analyseit
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A fixed-width font, no word wrap and both scroll bars keep columns lined up and long lines
    ''' whole. ReadOnly means the text can be read and copied but not edited, and Dock Fill makes
    ''' the box follow the window's size.
    ''' </summary>
    Public Sub New()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.WordWrap = False
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.TextBox1)
        Me.Text = "Script Analysis"
    End Sub
End Class
