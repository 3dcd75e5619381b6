Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        '
        'msover
        '
        Me.msover.Name = "msover"
        Me.msover.Size = New System.Drawing.Size(194, 24)
        Me.msover.TabIndex = 0
        Me.msover.TabStop = False
        Me.msover.Text = "Manual Speed Override"
        Me.ToolTip2.SetToolTip(Me.msover, resources.GetString("msover.ToolTip"))
        Me.msover.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.OrangeRed
        Me.Button12.Enabled = False
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = My.Resources._stop
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(166, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(108, 45)
        Me.Button12.TabIndex = 40
        Me.Button12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button12, "Clicking the Stop button will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop the machine winding.")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Image = My.Resources.rightarrow
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(246, 69)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(45, 43)
        Me.Button25.TabIndex = 0
        Me.Button25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button25, "Clicking the right arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the right.")
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(368, 74)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(116, 13)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "Feeder Travel per click"
        Me.ToolTip2.SetToolTip(Me.Label115, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whe" & _
        "n either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Image = My.Resources.leftarrow
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(195, 69)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 43)
        Me.Button24.TabIndex = 0
        Me.Button24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button24, "Clicking the left arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the left.")
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.PaleGreen
        Me.TextBox39.Location = New System.Drawing.Point(491, 70)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(30, 20)
        Me.TextBox39.TabIndex = 0
        Me.TextBox39.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TextBox39, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whe" & _
        "n either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(527, 77)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 13)
        Me.Label116.TabIndex = 72
        Me.Label116.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label116, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whe" & _
        "n either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button19.Enabled = False
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Image = My.Resources.pause
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(294, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 45)
        Me.Button19.TabIndex = 42
        Me.Button19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button19, "Clicking the Pause button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will pause the machine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The button will change to Resume " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and w" & _
        "ill continue when clicked.")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Button33)
        Me.GroupBox2.Controls.Add(Me.rampeachlayer)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.notes)
        Me.GroupBox2.Controls.Add(Me.pauseatendofeachlayer)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox28)
        Me.GroupBox2.Controls.Add(Me.GroupBox31)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(587, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 369)
        Me.GroupBox2.TabIndex = 162
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Load/Save Bobbin"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(9, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox3.TabIndex = 0
        Me.ComboBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ComboBox3, "This pull down box allows you to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select a previously saved bobbin.")
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(137, 43)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(137, 22)
        Me.Button33.TabIndex = 0
        Me.Button33.TabStop = False
        Me.Button33.Text = "Populate Default Pickups"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'rampeachlayer
        '
        Me.rampeachlayer.AutoSize = True
        Me.rampeachlayer.BackColor = System.Drawing.Color.Transparent
        Me.rampeachlayer.Location = New System.Drawing.Point(171, 244)
        Me.rampeachlayer.Name = "rampeachlayer"
        Me.rampeachlayer.Size = New System.Drawing.Size(106, 17)
        Me.rampeachlayer.TabIndex = 0
        Me.rampeachlayer.TabStop = False
        Me.rampeachlayer.Text = "Ramp each layer"
        Me.ToolTip2.SetToolTip(Me.rampeachlayer, "Ramp Each Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If this is checked then the machine w" & _
        "ill" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatically Ramp up and Down for each layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.rampeachlayer.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.UseHoming)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.OffsetMM)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(12, 116)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(268, 39)
        Me.GroupBox8.TabIndex = 173
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Homing Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'UseHoming
        '
        Me.UseHoming.AutoSize = True
        Me.UseHoming.BackColor = System.Drawing.Color.Transparent
        Me.UseHoming.Location = New System.Drawing.Point(103, 16)
        Me.UseHoming.Name = "UseHoming"
        Me.UseHoming.Size = New System.Drawing.Size(155, 17)
        Me.UseHoming.TabIndex = 0
        Me.UseHoming.TabStop = False
        Me.UseHoming.Text = "Use Homing Offset on Start"
        Me.ToolTip2.SetToolTip(Me.UseHoming, "This enables the homing feature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and will execute on start.")
        Me.UseHoming.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(77, 17)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(23, 13)
        Me.Label57.TabIndex = 155
        Me.Label57.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label57, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the" & _
        " Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'OffsetMM
        '
        Me.OffsetMM.BackColor = System.Drawing.Color.PaleGreen
        Me.OffsetMM.Location = New System.Drawing.Point(43, 14)
        Me.OffsetMM.Name = "OffsetMM"
        Me.OffsetMM.ReadOnly = True
        Me.OffsetMM.Size = New System.Drawing.Size(31, 20)
        Me.OffsetMM.TabIndex = 0
        Me.OffsetMM.TabStop = False
        Me.OffsetMM.Text = "10"
        Me.ToolTip2.SetToolTip(Me.OffsetMM, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the" & _
        " Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(6, 17)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 13)
        Me.Label58.TabIndex = 154
        Me.Label58.Text = "Offset"
        Me.ToolTip2.SetToolTip(Me.Label58, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the" & _
        " Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.calculatedspeed)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.SpeedGB)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(12, 265)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(267, 75)
        Me.GroupBox6.TabIndex = 172
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bobbin Speed"
        Me.ToolTip2.SetToolTip(Me.GroupBox6, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in R" & _
        "evolutions Per Minute.")
        '
        'calculatedspeed
        '
        Me.calculatedspeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatedspeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.calculatedspeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatedspeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.calculatedspeed.Location = New System.Drawing.Point(146, 41)
        Me.calculatedspeed.Name = "calculatedspeed"
        Me.calculatedspeed.Size = New System.Drawing.Size(61, 26)
        Me.calculatedspeed.TabIndex = 0
        Me.calculatedspeed.Text = "0000"
        Me.ToolTip2.SetToolTip(Me.calculatedspeed, resources.GetString("calculatedspeed.ToolTip"))
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(215, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 20)
        Me.Label36.TabIndex = 130
        Me.Label36.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(135, 20)
        Me.Label43.TabIndex = 128
        Me.Label43.Text = "Calculated Speed"
        Me.ToolTip2.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        '
        'SpeedGB
        '
        Me.SpeedGB.BackColor = System.Drawing.Color.PaleGreen
        Me.SpeedGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedGB.Location = New System.Drawing.Point(146, 12)
        Me.SpeedGB.Name = "SpeedGB"
        Me.SpeedGB.ReadOnly = True
        Me.SpeedGB.Size = New System.Drawing.Size(61, 26)
        Me.SpeedGB.TabIndex = 0
        Me.SpeedGB.TabStop = False
        Me.SpeedGB.Text = "200"
        Me.ToolTip2.SetToolTip(Me.SpeedGB, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in R" & _
        "evolutions Per Minute.")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(215, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 20)
        Me.Label39.TabIndex = 127
        Me.Label39.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label39, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in R" & _
        "evolutions Per Minute.")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 15)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(115, 20)
        Me.Label38.TabIndex = 125
        Me.Label38.Text = "Desired Speed"
        Me.ToolTip2.SetToolTip(Me.Label38, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in R" & _
        "evolutions Per Minute.")
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(78, 344)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "Disable Hover Help Tips"
        Me.ToolTip2.SetToolTip(Me.CheckBox2, "If it gets annoying having" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Hover Tips popping up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the" & _
        "n tick this box to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "them.")
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'notes
        '
        Me.notes.BackColor = System.Drawing.Color.LemonChiffon
        Me.notes.Location = New System.Drawing.Point(8, 69)
        Me.notes.Multiline = True
        Me.notes.Name = "notes"
        Me.notes.ReadOnly = True
        Me.notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.notes.Size = New System.Drawing.Size(272, 45)
        Me.notes.TabIndex = 0
        Me.notes.Text = "Enter any notes in this box and click Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will save as a note against the selected" & _
        " bobbin."
        '
        'pauseatendofeachlayer
        '
        Me.pauseatendofeachlayer.AutoSize = True
        Me.pauseatendofeachlayer.BackColor = System.Drawing.Color.Transparent
        Me.pauseatendofeachlayer.Location = New System.Drawing.Point(12, 244)
        Me.pauseatendofeachlayer.Name = "pauseatendofeachlayer"
        Me.pauseatendofeachlayer.Size = New System.Drawing.Size(153, 17)
        Me.pauseatendofeachlayer.TabIndex = 0
        Me.pauseatendofeachlayer.TabStop = False
        Me.pauseatendofeachlayer.Text = "Pause at end of each layer"
        Me.ToolTip2.SetToolTip(Me.pauseatendofeachlayer, "Pause at end of each layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked then th" & _
        "e machine will pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at the end of each layer.")
        Me.pauseatendofeachlayer.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.increments)
        Me.GroupBox7.Controls.Add(Me.ramppause)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(189, 160)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(91, 74)
        Me.GroupBox7.TabIndex = 167
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ramping Configuration"
        Me.ToolTip2.SetToolTip(Me.GroupBox7, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options " & _
        "control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Fini" & _
        "sh ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(5, 52)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 142
        Me.Label29.Text = "Steps"
        Me.ToolTip2.SetToolTip(Me.Label29, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options " & _
        "control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Fini" & _
        "sh ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'increments
        '
        Me.increments.BackColor = System.Drawing.Color.White
        Me.increments.Location = New System.Drawing.Point(45, 49)
        Me.increments.Name = "increments"
        Me.increments.ReadOnly = True
        Me.increments.Size = New System.Drawing.Size(31, 20)
        Me.increments.TabIndex = 0
        Me.increments.TabStop = False
        Me.increments.Text = "50"
        Me.ToolTip2.SetToolTip(Me.increments, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options " & _
        "control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Fini" & _
        "sh ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'ramppause
        '
        Me.ramppause.BackColor = System.Drawing.Color.White
        Me.ramppause.Location = New System.Drawing.Point(45, 27)
        Me.ramppause.Name = "ramppause"
        Me.ramppause.ReadOnly = True
        Me.ramppause.Size = New System.Drawing.Size(31, 20)
        Me.ramppause.TabIndex = 0
        Me.ramppause.TabStop = False
        Me.ramppause.Text = "10"
        Me.ToolTip2.SetToolTip(Me.ramppause, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options " & _
        "control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Fini" & _
        "sh ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(3, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.Label21, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options " & _
        "control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Fini" & _
        "sh ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(73, 43)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 22)
        Me.Button11.TabIndex = 0
        Me.Button11.TabStop = False
        Me.Button11.Text = "Remove"
        Me.ToolTip2.SetToolTip(Me.Button11, "Remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking " & _
        "on this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will allow you remove a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "previously sa" & _
        "ved bobbin.")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(12, 43)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 22)
        Me.Button9.TabIndex = 0
        Me.Button9.TabStop = False
        Me.Button9.Text = "Save"
        Me.ToolTip2.SetToolTip(Me.Button9, "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on this but" & _
        "ton" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will allow you to save the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the current" & _
        " settings you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "have configured.")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(9, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.ComboBox1, "This pull down box allows you to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select a previously saved bobbin.")
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.RadioButton5)
        Me.GroupBox28.Controls.Add(Me.WireRight)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(13, 160)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(82, 74)
        Me.GroupBox28.TabIndex = 34
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Wire Direction"
        Me.ToolTip2.SetToolTip(Me.GroupBox28, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether" & _
        " to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(6, 48)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "Left"
        Me.ToolTip2.SetToolTip(Me.RadioButton5, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether" & _
        " to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'WireRight
        '
        Me.WireRight.AutoSize = True
        Me.WireRight.BackColor = System.Drawing.Color.Transparent
        Me.WireRight.Checked = True
        Me.WireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WireRight.Location = New System.Drawing.Point(6, 29)
        Me.WireRight.Name = "WireRight"
        Me.WireRight.Size = New System.Drawing.Size(50, 17)
        Me.WireRight.TabIndex = 0
        Me.WireRight.TabStop = True
        Me.WireRight.Text = "Right"
        Me.ToolTip2.SetToolTip(Me.WireRight, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether" & _
        " to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.WireRight.UseVisualStyleBackColor = False
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.DIRCCW)
        Me.GroupBox31.Controls.Add(Me.DIRCW)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(101, 160)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(82, 74)
        Me.GroupBox31.TabIndex = 31
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Bobbin Direction"
        Me.ToolTip2.SetToolTip(Me.GroupBox31, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets" & _
        " the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        '
        'DIRCCW
        '
        Me.DIRCCW.AutoSize = True
        Me.DIRCCW.BackColor = System.Drawing.Color.Transparent
        Me.DIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCCW.Location = New System.Drawing.Point(6, 48)
        Me.DIRCCW.Name = "DIRCCW"
        Me.DIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.DIRCCW.TabIndex = 0
        Me.DIRCCW.Text = "Reverse"
        Me.ToolTip2.SetToolTip(Me.DIRCCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets" & _
        " the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.DIRCCW.UseVisualStyleBackColor = False
        '
        'DIRCW
        '
        Me.DIRCW.AutoSize = True
        Me.DIRCW.BackColor = System.Drawing.Color.Transparent
        Me.DIRCW.Checked = True
        Me.DIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCW.Location = New System.Drawing.Point(6, 29)
        Me.DIRCW.Name = "DIRCW"
        Me.DIRCW.Size = New System.Drawing.Size(63, 17)
        Me.DIRCW.TabIndex = 0
        Me.DIRCW.TabStop = True
        Me.DIRCW.Text = "Forward"
        Me.ToolTip2.SetToolTip(Me.DIRCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets" & _
        " the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.DIRCW.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.editing2)
        Me.TabPage2.Controls.Add(Me.Reset2)
        Me.TabPage2.Controls.Add(Me.scriptloaded)
        Me.TabPage2.Controls.Add(Me.Label189)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.ADLimitwarning)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.ADespanelwords)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.analyse)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.ADLoadScript)
        Me.TabPage2.Controls.Add(Me.ADSaveScript)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.replyback)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.ADclearwindow)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.ScriptWindow)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.ADGroupBox17)
        Me.TabPage2.Controls.Add(Me.ADGroupBox24)
        Me.TabPage2.Controls.Add(Me.ADGroupBox27)
        Me.TabPage2.Controls.Add(Me.ADGroupBox25)
        Me.TabPage2.Controls.Add(Me.ADButton7)
        Me.TabPage2.Controls.Add(Me.ADGroupBox29)
        Me.TabPage2.Controls.Add(Me.ADGroupBox13)
        Me.TabPage2.Controls.Add(Me.ADGroupBox26)
        Me.TabPage2.Controls.Add(Me.ADGroupBox28)
        Me.TabPage2.Controls.Add(Me.ADGroupBox31)
        Me.TabPage2.Controls.Add(Me.ADGroupBox30)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(898, 534)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Standard Script Engine"
        '
        'editing2
        '
        Me.editing2.AutoSize = True
        Me.editing2.BackColor = System.Drawing.Color.Red
        Me.editing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editing2.ForeColor = System.Drawing.Color.White
        Me.editing2.Location = New System.Drawing.Point(81, 25)
        Me.editing2.Name = "editing2"
        Me.editing2.Size = New System.Drawing.Size(314, 217)
        Me.editing2.TabIndex = 198
        Me.editing2.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After editing value, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please press return key ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.editing2.Visible = False
        '
        'Reset2
        '
        Me.Reset2.BackColor = System.Drawing.Color.GreenYellow
        Me.Reset2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Reset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset2.ForeColor = System.Drawing.Color.Black
        Me.Reset2.Location = New System.Drawing.Point(171, 158)
        Me.Reset2.Name = "Reset2"
        Me.Reset2.Size = New System.Drawing.Size(167, 42)
        Me.Reset2.TabIndex = 208
        Me.Reset2.Text = "RESET"
        Me.Reset2.UseVisualStyleBackColor = False
        Me.Reset2.Visible = False
        '
        'scriptloaded
        '
        Me.scriptloaded.AutoSize = True
        Me.scriptloaded.BackColor = System.Drawing.Color.White
        Me.scriptloaded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.scriptloaded.ForeColor = System.Drawing.Color.Red
        Me.scriptloaded.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.scriptloaded.Location = New System.Drawing.Point(210, 9)
        Me.scriptloaded.Name = "scriptloaded"
        Me.scriptloaded.Size = New System.Drawing.Size(45, 16)
        Me.scriptloaded.TabIndex = 210
        Me.scriptloaded.Text = "None"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(102, 9)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(109, 16)
        Me.Label189.TabIndex = 209
        Me.Label189.Text = "Script Loaded:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(470, 369)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(241, 13)
        Me.Label63.TabIndex = 207
        Me.Label63.Text = "For information hover the mouse over each option"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(545, 341)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(221, 15)
        Me.Label32.TabIndex = 206
        Me.Label32.Text = "Add Advanced Winding Command"
        Me.ToolTip1.SetToolTip(Me.Label32, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cli" & _
        "cking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with t" & _
        "he settings above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script w" & _
        "indow.")
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.ASADRadioButton10)
        Me.GroupBox10.Controls.Add(Me.ASADFinishRampT)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(772, 270)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox10.TabIndex = 205
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Finish Ramp"
        Me.ToolTip1.SetToolTip(Me.GroupBox10, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        '
        'ASADRadioButton10
        '
        Me.ASADRadioButton10.AutoSize = True
        Me.ASADRadioButton10.Checked = True
        Me.ASADRadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton10.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton10.Name = "ASADRadioButton10"
        Me.ASADRadioButton10.Size = New System.Drawing.Size(50, 17)
        Me.ASADRadioButton10.TabIndex = 0
        Me.ASADRadioButton10.TabStop = True
        Me.ASADRadioButton10.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton10, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ASADRadioButton10.UseVisualStyleBackColor = True
        '
        'ASADFinishRampT
        '
        Me.ASADFinishRampT.AutoSize = True
        Me.ASADFinishRampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADFinishRampT.Location = New System.Drawing.Point(6, 19)
        Me.ASADFinishRampT.Name = "ASADFinishRampT"
        Me.ASADFinishRampT.Size = New System.Drawing.Size(47, 17)
        Me.ASADFinishRampT.TabIndex = 0
        Me.ASADFinishRampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADFinishRampT, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ASADFinishRampT.UseVisualStyleBackColor = True
        '
        'ADLimitwarning
        '
        Me.ADLimitwarning.AutoSize = True
        Me.ADLimitwarning.BackColor = System.Drawing.Color.Red
        Me.ADLimitwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADLimitwarning.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ADLimitwarning.Location = New System.Drawing.Point(18, 118)
        Me.ADLimitwarning.Name = "ADLimitwarning"
        Me.ADLimitwarning.Size = New System.Drawing.Size(519, 117)
        Me.ADLimitwarning.TabIndex = 192
        Me.ADLimitwarning.Text = "Limit Switch Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manually turn feeder moto" & _
        "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "until this message goes away. "
        Me.ADLimitwarning.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.ASADStartramp)
        Me.GroupBox11.Controls.Add(Me.ASADstartrampT)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(478, 203)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox11.TabIndex = 202
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Start Ramp"
        Me.ToolTip1.SetToolTip(Me.GroupBox11, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting " & _
        "this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        '
        'ASADStartramp
        '
        Me.ASADStartramp.AutoSize = True
        Me.ASADStartramp.Checked = True
        Me.ASADStartramp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADStartramp.Location = New System.Drawing.Point(6, 38)
        Me.ASADStartramp.Name = "ASADStartramp"
        Me.ASADStartramp.Size = New System.Drawing.Size(50, 17)
        Me.ASADStartramp.TabIndex = 0
        Me.ASADStartramp.TabStop = True
        Me.ASADStartramp.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADStartramp, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting " & _
        "this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ASADStartramp.UseVisualStyleBackColor = True
        '
        'ASADstartrampT
        '
        Me.ASADstartrampT.AutoSize = True
        Me.ASADstartrampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADstartrampT.Location = New System.Drawing.Point(6, 19)
        Me.ASADstartrampT.Name = "ASADstartrampT"
        Me.ASADstartrampT.Size = New System.Drawing.Size(47, 17)
        Me.ASADstartrampT.TabIndex = 0
        Me.ASADstartrampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADstartrampT, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting " & _
        "this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradua" & _
        "lly increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ASADstartrampT.UseVisualStyleBackColor = True
        '
        'ADespanelwords
        '
        Me.ADespanelwords.AutoSize = True
        Me.ADespanelwords.BackColor = System.Drawing.Color.Red
        Me.ADespanelwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADespanelwords.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ADespanelwords.Location = New System.Drawing.Point(17, 31)
        Me.ADespanelwords.Name = "ADespanelwords"
        Me.ADespanelwords.Size = New System.Drawing.Size(535, 111)
        Me.ADespanelwords.TabIndex = 191
        Me.ADespanelwords.Text = "Emergency Stop Button Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Release Stop Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then " & _
        "Click Reset Below."
        Me.ADespanelwords.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.ASADSpeedco)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(674, 270)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox12.TabIndex = 204
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Speed"
        Me.ToolTip1.SetToolTip(Me.GroupBox12, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the" & _
        " speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(52, 30)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 13)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "RPM"
        '
        'ASADSpeedco
        '
        Me.ASADSpeedco.BackColor = System.Drawing.Color.PaleGreen
        Me.ASADSpeedco.Location = New System.Drawing.Point(6, 23)
        Me.ASADSpeedco.Name = "ASADSpeedco"
        Me.ASADSpeedco.Size = New System.Drawing.Size(43, 20)
        Me.ASADSpeedco.TabIndex = 0
        Me.ASADSpeedco.TabStop = False
        Me.ASADSpeedco.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ASADSpeedco, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the" & _
        " speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(774, 338)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 197
        Me.Button7.TabStop = False
        Me.Button7.Text = "Add Command"
        Me.ToolTip1.SetToolTip(Me.Button7, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cli" & _
        "cking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with t" & _
        "he settings above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script w" & _
        "indow.")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.ASBobbindegree)
        Me.GroupBox14.Controls.Add(Me.Button17)
        Me.GroupBox14.Controls.Add(Me.Button16)
        Me.GroupBox14.Controls.Add(Me.Label64)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(674, 203)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox14.TabIndex = 200
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Bobbin Degrees"
        Me.ToolTip1.SetToolTip(Me.GroupBox14, resources.GetString("GroupBox14.ToolTip"))
        '
        'ASBobbindegree
        '
        Me.ASBobbindegree.AutoSize = True
        Me.ASBobbindegree.BackColor = System.Drawing.Color.Pink
        Me.ASBobbindegree.ForeColor = System.Drawing.Color.Black
        Me.ASBobbindegree.Location = New System.Drawing.Point(10, 29)
        Me.ASBobbindegree.Name = "ASBobbindegree"
        Me.ASBobbindegree.Size = New System.Drawing.Size(19, 13)
        Me.ASBobbindegree.TabIndex = 9
        Me.ASBobbindegree.Text = "45"
        Me.ToolTip1.SetToolTip(Me.ASBobbindegree, resources.GetString("ASBobbindegree.ToolTip"))
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Image = My.Resources.degreeMinus
        Me.Button17.Location = New System.Drawing.Point(59, 34)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(22, 22)
        Me.Button17.TabIndex = 0
        Me.Button17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button17, "This decreases the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bobbin Degrees by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.6" & _
        " Degree when clicked." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Image = My.Resources.degreeplus
        Me.Button16.Location = New System.Drawing.Point(59, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(22, 22)
        Me.Button16.TabIndex = 0
        Me.Button16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button16, "This increases the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bobbin Degrees by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.6" & _
        " Degree when clicked.")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(3, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 13)
        Me.Label64.TabIndex = 5
        Me.Label64.Text = "( min 0.9 )"
        Me.ToolTip1.SetToolTip(Me.Label64, resources.GetString("Label64.ToolTip"))
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.ASADRadioButton7)
        Me.GroupBox15.Controls.Add(Me.ASADPauseCo)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(576, 270)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox15.TabIndex = 203
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "End Pause"
        Me.ToolTip1.SetToolTip(Me.GroupBox15, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and mac" & _
        "hine after the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command has completed.")
        '
        'ASADRadioButton7
        '
        Me.ASADRadioButton7.AutoSize = True
        Me.ASADRadioButton7.Checked = True
        Me.ASADRadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton7.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton7.Name = "ASADRadioButton7"
        Me.ASADRadioButton7.Size = New System.Drawing.Size(50, 17)
        Me.ASADRadioButton7.TabIndex = 0
        Me.ASADRadioButton7.TabStop = True
        Me.ASADRadioButton7.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton7, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and mac" & _
        "hine after the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of Winds.")
        Me.ASADRadioButton7.UseVisualStyleBackColor = True
        '
        'ASADPauseCo
        '
        Me.ASADPauseCo.AutoSize = True
        Me.ASADPauseCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADPauseCo.Location = New System.Drawing.Point(6, 19)
        Me.ASADPauseCo.Name = "ASADPauseCo"
        Me.ASADPauseCo.Size = New System.Drawing.Size(47, 17)
        Me.ASADPauseCo.TabIndex = 0
        Me.ASADPauseCo.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADPauseCo, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setti" & _
        "ng this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and mac" & _
        "hine after the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of Winds.")
        Me.ASADPauseCo.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.ASADRadioButton5)
        Me.GroupBox16.Controls.Add(Me.ASADWireRight)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(478, 270)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox16.TabIndex = 201
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Wire Direction"
        Me.ToolTip1.SetToolTip(Me.GroupBox16, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This se" & _
        "t whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left " & _
        "or Right." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ASADRadioButton5
        '
        Me.ASADRadioButton5.AutoSize = True
        Me.ASADRadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton5.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton5.Name = "ASADRadioButton5"
        Me.ASADRadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.ASADRadioButton5.TabIndex = 0
        Me.ASADRadioButton5.Text = "Left"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton5, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether" & _
        " to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.ASADRadioButton5.UseVisualStyleBackColor = True
        '
        'ASADWireRight
        '
        Me.ASADWireRight.AutoSize = True
        Me.ASADWireRight.Checked = True
        Me.ASADWireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADWireRight.Location = New System.Drawing.Point(6, 19)
        Me.ASADWireRight.Name = "ASADWireRight"
        Me.ASADWireRight.Size = New System.Drawing.Size(50, 17)
        Me.ASADWireRight.TabIndex = 0
        Me.ASADWireRight.TabStop = True
        Me.ASADWireRight.Text = "Right"
        Me.ToolTip1.SetToolTip(Me.ASADWireRight, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This se" & _
        "t whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left " & _
        "or Right.")
        Me.ASADWireRight.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.ASADDIRCCW)
        Me.GroupBox17.Controls.Add(Me.ASADDIRCW)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(772, 203)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox17.TabIndex = 198
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Bob Direction"
        Me.ToolTip1.SetToolTip(Me.GroupBox17, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This s" & _
        "ets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        '
        'ASADDIRCCW
        '
        Me.ASADDIRCCW.AutoSize = True
        Me.ASADDIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADDIRCCW.Location = New System.Drawing.Point(6, 38)
        Me.ASADDIRCCW.Name = "ASADDIRCCW"
        Me.ASADDIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.ASADDIRCCW.TabIndex = 0
        Me.ASADDIRCCW.Text = "Reverse"
        Me.ToolTip1.SetToolTip(Me.ASADDIRCCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This s" & _
        "ets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.ASADDIRCCW.UseVisualStyleBackColor = True
        '
        'ASADDIRCW
        '
        Me.ASADDIRCW.AutoSize = True
        Me.ASADDIRCW.Checked = True
        Me.ASADDIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADDIRCW.Location = New System.Drawing.Point(6, 19)
        Me.ASADDIRCW.Name = "ASADDIRCW"
        Me.ASADDIRCW.Size = New System.Drawing.Size(63, 17)
        Me.ASADDIRCW.TabIndex = 0
        Me.ASADDIRCW.TabStop = True
        Me.ASADDIRCW.Text = "Forward"
        Me.ToolTip1.SetToolTip(Me.ASADDIRCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This s" & _
        "ets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.ASADDIRCW.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.White
        Me.GroupBox18.Controls.Add(Me.ASADwiresize2)
        Me.GroupBox18.Controls.Add(Me.Label62)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(576, 203)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox18.TabIndex = 199
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Feeder Movement"
        Me.ToolTip1.SetToolTip(Me.GroupBox18, resources.GetString("GroupBox18.ToolTip"))
        '
        'ASADwiresize2
        '
        Me.ASADwiresize2.BackColor = System.Drawing.Color.PaleGreen
        Me.ASADwiresize2.Location = New System.Drawing.Point(6, 25)
    End Sub

#End Region

End Class
