Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.ToolTip1.SetToolTip(Me.ADGroupBox31, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        '
        'ADDIRCCW
        '
        Me.ADDIRCCW.AutoSize = True
        Me.ADDIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADDIRCCW.Location = New System.Drawing.Point(6, 38)
        Me.ADDIRCCW.Name = "ADDIRCCW"
        Me.ADDIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.ADDIRCCW.TabIndex = 0
        Me.ADDIRCCW.Text = "Reverse"
        Me.ToolTip1.SetToolTip(Me.ADDIRCCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.ADDIRCCW.UseVisualStyleBackColor = True
        '
        'ADDIRCW
        '
        Me.ADDIRCW.AutoSize = True
        Me.ADDIRCW.Checked = True
        Me.ADDIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADDIRCW.Location = New System.Drawing.Point(6, 19)
        Me.ADDIRCW.Name = "ADDIRCW"
        Me.ADDIRCW.Size = New System.Drawing.Size(63, 17)
        Me.ADDIRCW.TabIndex = 0
        Me.ADDIRCW.TabStop = True
        Me.ADDIRCW.Text = "Forward"
        Me.ToolTip1.SetToolTip(Me.ADDIRCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.ADDIRCW.UseVisualStyleBackColor = True
        '
        'ADGroupBox30
        '
        Me.ADGroupBox30.BackColor = System.Drawing.Color.White
        Me.ADGroupBox30.Controls.Add(Me.ADwiresize2)
        Me.ADGroupBox30.Controls.Add(Me.Label111)
        Me.ADGroupBox30.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox30.Location = New System.Drawing.Point(576, 39)
        Me.ADGroupBox30.Name = "ADGroupBox30"
        Me.ADGroupBox30.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox30.TabIndex = 170
        Me.ADGroupBox30.TabStop = False
        Me.ADGroupBox30.Text = "Wire Size"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox30, resources.GetString("ADGroupBox30.ToolTip"))
        '
        'ADwiresize2
        '
        Me.ADwiresize2.BackColor = System.Drawing.Color.PaleGreen
        Me.ADwiresize2.Location = New System.Drawing.Point(6, 25)
        Me.ADwiresize2.Name = "ADwiresize2"
        Me.ADwiresize2.Size = New System.Drawing.Size(78, 20)
        Me.ADwiresize2.TabIndex = 0
        Me.ADwiresize2.TabStop = False
        Me.ADwiresize2.Text = "000.1000"
        Me.ToolTip1.SetToolTip(Me.ADwiresize2, resources.GetString("ADwiresize2.ToolTip"))
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(61, 45)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(23, 13)
        Me.Label111.TabIndex = 4
        Me.Label111.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label111, resources.GetString("Label111.ToolTip"))
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(13, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(429, 255)
        Me.PictureBox5.TabIndex = 186
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Location = New System.Drawing.Point(13, 268)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(429, 135)
        Me.PictureBox6.TabIndex = 181
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Location = New System.Drawing.Point(461, 6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(418, 384)
        Me.PictureBox7.TabIndex = 183
        Me.PictureBox7.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Location = New System.Drawing.Point(13, 409)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(429, 118)
        Me.PictureBox3.TabIndex = 184
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(461, 391)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(418, 135)
        Me.PictureBox2.TabIndex = 196
        Me.PictureBox2.TabStop = False
        '
        'Settings
        '
        Me.Settings.BackColor = System.Drawing.Color.Black
        Me.Settings.Controls.Add(Me.GroupBox25)
        Me.Settings.Controls.Add(Me.GroupBox24)
        Me.Settings.Controls.Add(Me.GroupBox23)
        Me.Settings.Controls.Add(Me.GroupBox22)
        Me.Settings.Controls.Add(Me.Label12)
        Me.Settings.Controls.Add(Me.GroupBox21)
        Me.Settings.Controls.Add(Me.GroupBox20)
        Me.Settings.Location = New System.Drawing.Point(4, 22)
        Me.Settings.Name = "Settings"
        Me.Settings.Padding = New System.Windows.Forms.Padding(3)
        Me.Settings.Size = New System.Drawing.Size(898, 534)
        Me.Settings.TabIndex = 5
        Me.Settings.Text = "Settings/Diagnostics"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.White
        Me.GroupBox25.Controls.Add(Me.Button31)
        Me.GroupBox25.Controls.Add(Me.Button29)
        Me.GroupBox25.Controls.Add(Me.Button3)
        Me.GroupBox25.Controls.Add(Me.Button30)
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(423, 431)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(221, 90)
        Me.GroupBox25.TabIndex = 6
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Change Colors"
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(61, 41)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(79, 20)
        Me.Button31.TabIndex = 189
        Me.Button31.Text = "Border"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(106, 17)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(79, 20)
        Me.Button29.TabIndex = 188
        Me.Button29.Text = "Foreground"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(25, 64)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 20)
        Me.Button3.TabIndex = 187
        Me.Button3.Text = "Reset to Default"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(12, 17)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(79, 20)
        Me.Button30.TabIndex = 186
        Me.Button30.Text = " Background"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.White
        Me.GroupBox24.Controls.Add(Me.Label77)
        Me.GroupBox24.Controls.Add(Me.Button28)
        Me.GroupBox24.ForeColor = System.Drawing.Color.Black
        Me.GroupBox24.Location = New System.Drawing.Point(141, 431)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(276, 90)
        Me.GroupBox24.TabIndex = 5
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Firmware"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(16, 63)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(133, 13)
        Me.Label77.TabIndex = 113
        Me.Label77.Text = "------------------------------------------"
        Me.ToolTip2.SetToolTip(Me.Label77, "Clicking the Firmware button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will get back the current version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & _
                "hat is programmed into the machine")
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Gainsboro
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(24, 20)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(108, 27)
        Me.Button28.TabIndex = 0
        Me.Button28.Text = "Firmware"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.White
        Me.GroupBox23.Controls.Add(Me.Label76)
        Me.GroupBox23.Controls.Add(Me.LinkLabel2)
        Me.GroupBox23.Controls.Add(Me.PictureBox8)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(650, 431)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(229, 90)
        Me.GroupBox23.TabIndex = 4
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Info"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(71, 70)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(78, 13)
        Me.Label76.TabIndex = 166
        Me.Label76.Text = "Copyright 2014"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(45, 9)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(145, 18)
        Me.LinkLabel2.TabIndex = 165
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.winder-vendor.example"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.CyvaLorlimited_logoS1
        Me.PictureBox8.InitialImage = My.Resources.Resources.CyvaLorlimited_logoS
        Me.PictureBox8.Location = New System.Drawing.Point(41, 30)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(160, 39)
        Me.PictureBox8.TabIndex = 164
        Me.PictureBox8.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.TextBox3)
        Me.GroupBox22.Controls.Add(Me.TextBox5)
        Me.GroupBox22.Controls.Add(Me.Button28play)
        Me.GroupBox22.ForeColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(16, 431)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(119, 90)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Fun Stuff"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(73, 49)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 164
        Me.TextBox3.Text = "500"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(73, 26)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 20)
        Me.TextBox5.TabIndex = 163
        Me.TextBox5.Text = "1"
        '
        'Button28play
        '
        Me.Button28play.Image = CType(resources.GetObject("Button28play.Image"), System.Drawing.Image)
        Me.Button28play.Location = New System.Drawing.Point(24, 27)
        Me.Button28play.Name = "Button28play"
        Me.Button28play.Size = New System.Drawing.Size(43, 42)
        Me.Button28play.TabIndex = 162
        Me.Button28play.Text = "Play"
        Me.Button28play.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(85, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(682, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Please do not touch these settings unless you know what you are doing."
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.xddscalcMSB)
        Me.GroupBox21.Controls.Add(Me.Label98)
        Me.GroupBox21.Controls.Add(Me.Label95)
        Me.GroupBox21.Controls.Add(Me.yddscalcMSB)
        Me.GroupBox21.Controls.Add(Me.YssFreqRAWMSB)
        Me.GroupBox21.Controls.Add(Me.Label94)
        Me.GroupBox21.Controls.Add(Me.XssFreqRAWMSB)
        Me.GroupBox21.Controls.Add(Me.Label89)
        Me.GroupBox21.Controls.Add(Me.Label75)
        Me.GroupBox21.Controls.Add(Me.basespeed)
        Me.GroupBox21.Controls.Add(Me.Label14)
        Me.GroupBox21.Controls.Add(Me.Label71)
        Me.GroupBox21.Controls.Add(Me.rawrpm)
        Me.GroupBox21.Controls.Add(Me.Label15)
        Me.GroupBox21.Controls.Add(Me.datacalc)
        Me.GroupBox21.Controls.Add(Me.XssFreq)
        Me.GroupBox21.Controls.Add(Me.TextBox1)
        Me.GroupBox21.Controls.Add(Me.Label27)
        Me.GroupBox21.Controls.Add(Me.X_Speed)
        Me.GroupBox21.Controls.Add(Me.xddscalc)
        Me.GroupBox21.Controls.Add(Me.Label30)
        Me.GroupBox21.Controls.Add(Me.XssFreqRAW)
        Me.GroupBox21.Controls.Add(Me.Label31)
        Me.GroupBox21.Controls.Add(Me.Label45)
        Me.GroupBox21.Controls.Add(Me.Label47)
        Me.GroupBox21.Controls.Add(Me.xpulses)
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.TextBox4)
        Me.GroupBox21.Controls.Add(Me.Y_speed)
        Me.GroupBox21.Controls.Add(Me.Label50)
        Me.GroupBox21.Controls.Add(Me.YssFreqRAW)
        Me.GroupBox21.Controls.Add(Me.Label16)
        Me.GroupBox21.Controls.Add(Me.ypulses)
        Me.GroupBox21.Controls.Add(Me.Label18)
        Me.GroupBox21.Controls.Add(Me.YssFreq)
        Me.GroupBox21.Controls.Add(Me.yddscalc)
        Me.GroupBox21.Controls.Add(Me.Label28)
        Me.GroupBox21.Controls.Add(Me.Label49)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(16, 210)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(863, 215)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Diagnostics -  This has been included for support reasons and generally you do no" & _
    "t have to worry or even need to know the outputs being dsiplayed."
        '
        'xddscalcMSB
        '
        Me.xddscalcMSB.Enabled = False
        Me.xddscalcMSB.Location = New System.Drawing.Point(433, 133)
        Me.xddscalcMSB.Name = "xddscalcMSB"
        Me.xddscalcMSB.Size = New System.Drawing.Size(96, 20)
        Me.xddscalcMSB.TabIndex = 201
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(430, 116)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(78, 13)
        Me.Label98.TabIndex = 202
        Me.Label98.Text = "FFQ Raw MSB"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(167, 116)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(79, 13)
        Me.Label95.TabIndex = 200
        Me.Label95.Text = "BFQ Raw MSB"
        '
        'yddscalcMSB
        '
        Me.yddscalcMSB.Enabled = False
        Me.yddscalcMSB.Location = New System.Drawing.Point(169, 133)
        Me.yddscalcMSB.Name = "yddscalcMSB"
        Me.yddscalcMSB.Size = New System.Drawing.Size(96, 20)
        Me.yddscalcMSB.TabIndex = 199
        '
        'YssFreqRAWMSB
        '
        Me.YssFreqRAWMSB.Enabled = False
        Me.YssFreqRAWMSB.Location = New System.Drawing.Point(290, 133)
        Me.YssFreqRAWMSB.Name = "YssFreqRAWMSB"
        Me.YssFreqRAWMSB.Size = New System.Drawing.Size(96, 20)
        Me.YssFreqRAWMSB.TabIndex = 197
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(287, 116)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(87, 13)
        Me.Label94.TabIndex = 198
        Me.Label94.Text = "BDFQ Raw MSB"
        '
        'XssFreqRAWMSB
        '
        Me.XssFreqRAWMSB.Enabled = False
        Me.XssFreqRAWMSB.Location = New System.Drawing.Point(552, 133)
        Me.XssFreqRAWMSB.Name = "XssFreqRAWMSB"
        Me.XssFreqRAWMSB.Size = New System.Drawing.Size(96, 20)
        Me.XssFreqRAWMSB.TabIndex = 195
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(549, 116)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(86, 13)
        Me.Label89.TabIndex = 196
        Me.Label89.Text = "FDFQ Raw MSB"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(705, 67)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(84, 13)
        Me.Label75.TabIndex = 186
        Me.Label75.Text = "Calculated RPM"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(705, 22)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(107, 13)
        Me.Label71.TabIndex = 185
        Me.Label71.Text = "Raw RPM Feedback"
        '
        'rawrpm
        '
        Me.rawrpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rawrpm.Enabled = False
        Me.rawrpm.Location = New System.Drawing.Point(708, 42)
        Me.rawrpm.Name = "rawrpm"
        Me.rawrpm.Size = New System.Drawing.Size(96, 20)
        Me.rawrpm.TabIndex = 184
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.White
        Me.GroupBox20.Controls.Add(Me.keepalive)
        Me.GroupBox20.Controls.Add(Me.Label100)
        Me.GroupBox20.Controls.Add(Me.armcontroller)
        Me.GroupBox20.Controls.Add(Me.piccontroller)
        Me.GroupBox20.Controls.Add(Me.ReverseFeeder)
        Me.GroupBox20.Controls.Add(Me.Reversebobbin)
        Me.GroupBox20.Controls.Add(Me.MotorConfig)
        Me.GroupBox20.Controls.Add(Me.Label85)
        Me.GroupBox20.Controls.Add(Me.Label112)
        Me.GroupBox20.Controls.Add(Me.BobJogSpeed)
        Me.GroupBox20.Controls.Add(Me.Label108)
        Me.GroupBox20.Controls.Add(Me.Button34)
        Me.GroupBox20.Controls.Add(Me.Label68)
        Me.GroupBox20.Controls.Add(Me.ComboBox2)
        Me.GroupBox20.Controls.Add(Me.Jogs)
        Me.GroupBox20.Controls.Add(Me.Label90)
        Me.GroupBox20.Controls.Add(Me.Label78)
        Me.GroupBox20.Controls.Add(Me.Label11)
        Me.GroupBox20.Controls.Add(Me.esinstalled)
        Me.GroupBox20.Controls.Add(Me.limitinstalled)
        Me.GroupBox20.Controls.Add(Me.Button27)
        Me.GroupBox20.Controls.Add(Me.Button26)
        Me.GroupBox20.Controls.Add(Me.Button23)
        Me.GroupBox20.Controls.Add(Me.Button22)
        Me.GroupBox20.Controls.Add(Me.ballscrewpitch)
        Me.GroupBox20.Controls.Add(Me.Label74)
        Me.GroupBox20.Controls.Add(Me.FeederStepsPerRev)
        Me.GroupBox20.Controls.Add(Me.Label73)
        Me.GroupBox20.Controls.Add(Me.speedmultiplier)
        Me.GroupBox20.Controls.Add(Me.Label10)
        Me.GroupBox20.Controls.Add(Me.stepsrev)
        Me.GroupBox20.Controls.Add(Me.Label19)
        Me.GroupBox20.Controls.Add(Me.stepmm)
        Me.GroupBox20.Controls.Add(Me.Label37)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(16, 41)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(863, 152)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Settings"
        '
        'keepalive
        '
        Me.keepalive.AutoSize = True
        Me.keepalive.Checked = True
        Me.keepalive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.keepalive.Location = New System.Drawing.Point(574, 99)
        Me.keepalive.Name = "keepalive"
        Me.keepalive.Size = New System.Drawing.Size(77, 17)
        Me.keepalive.TabIndex = 203
        Me.keepalive.Text = "Keep Alive"
        Me.keepalive.UseVisualStyleBackColor = True
        Me.keepalive.Visible = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(590, 12)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(61, 13)
        Me.Label100.TabIndex = 205
        Me.Label100.Text = "Controller"
        '
        'armcontroller
        '
        Me.armcontroller.AutoSize = True
        Me.armcontroller.Enabled = False
        Me.armcontroller.Location = New System.Drawing.Point(572, 68)
        Me.armcontroller.Name = "armcontroller"
        Me.armcontroller.Size = New System.Drawing.Size(94, 30)
        Me.armcontroller.TabIndex = 204
        Me.armcontroller.Text = "Arm Cortex M4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Processor"
        Me.armcontroller.UseVisualStyleBackColor = True
        '
        'piccontroller
        '
        Me.piccontroller.AutoSize = True
        Me.piccontroller.Checked = True
        Me.piccontroller.Enabled = False
        Me.piccontroller.Location = New System.Drawing.Point(572, 32)
        Me.piccontroller.Name = "piccontroller"
        Me.piccontroller.Size = New System.Drawing.Size(98, 30)
        Me.piccontroller.TabIndex = 203
        Me.piccontroller.TabStop = True
        Me.piccontroller.Text = "Microchip Pic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "18F Processors"
        Me.piccontroller.UseVisualStyleBackColor = True
        '
        'ReverseFeeder
        '
        Me.ReverseFeeder.AutoSize = True
        Me.ReverseFeeder.BackColor = System.Drawing.Color.Transparent
        Me.ReverseFeeder.Location = New System.Drawing.Point(700, 88)
        Me.ReverseFeeder.Name = "ReverseFeeder"
        Me.ReverseFeeder.Size = New System.Drawing.Size(132, 17)
        Me.ReverseFeeder.TabIndex = 192
        Me.ReverseFeeder.Text = "Reverse Feeder Motor"
        Me.ReverseFeeder.UseVisualStyleBackColor = False
        '
        'Reversebobbin
        '
        Me.Reversebobbin.AutoSize = True
        Me.Reversebobbin.BackColor = System.Drawing.Color.Transparent
        Me.Reversebobbin.Location = New System.Drawing.Point(700, 65)
        Me.Reversebobbin.Name = "Reversebobbin"
        Me.Reversebobbin.Size = New System.Drawing.Size(132, 17)
        Me.Reversebobbin.TabIndex = 191
        Me.Reversebobbin.Text = "Reverse Bobbin Motor"
        Me.Reversebobbin.UseVisualStyleBackColor = False
        '
        'MotorConfig
        '
        Me.MotorConfig.AutoSize = True
        Me.MotorConfig.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.MotorConfig.ForeColor = System.Drawing.Color.Yellow
        Me.MotorConfig.Location = New System.Drawing.Point(137, 12)
        Me.MotorConfig.Name = "MotorConfig"
        Me.MotorConfig.Size = New System.Drawing.Size(0, 13)
        Me.MotorConfig.TabIndex = 190
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(55, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 13)
        Me.Label85.TabIndex = 189
        Me.Label85.Text = "Current Config:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(353, 126)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(31, 13)
        Me.Label112.TabIndex = 188
        Me.Label112.Text = "RPM"
        '
        'BobJogSpeed
        '
        Me.BobJogSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BobJogSpeed.Location = New System.Drawing.Point(290, 119)
        Me.BobJogSpeed.Name = "BobJogSpeed"
        Me.BobJogSpeed.Size = New System.Drawing.Size(58, 20)
        Me.BobJogSpeed.TabIndex = 186
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(190, 126)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(94, 13)
        Me.Label108.TabIndex = 187
        Me.Label108.Text = "Bobbin Jog Speed"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Gainsboro
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(25, 122)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(158, 24)
        Me.Button34.TabIndex = 183
        Me.Button34.Text = "Backup"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Location = New System.Drawing.Point(397, 129)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(97, 13)
        Me.Label68.TabIndex = 182
        Me.Label68.Text = "Set Default Startup"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(498, 122)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(238, 21)
        Me.ComboBox2.TabIndex = 181
        '
        'Jogs
        '
        Me.Jogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Jogs.Location = New System.Drawing.Point(289, 89)
        Me.Jogs.Name = "Jogs"
        Me.Jogs.Size = New System.Drawing.Size(95, 20)
        Me.Jogs.TabIndex = 179
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(189, 96)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(94, 13)
        Me.Label90.TabIndex = 180
        Me.Label90.Text = "Feeder Jog Speed"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(459, 13)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(82, 13)
        Me.Label78.TabIndex = 178
        Me.Label78.Text = "Feeder Motor"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(299, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 177
        Me.Label11.Text = "Bobbin Motor"
        '
        'esinstalled
        '
        Me.esinstalled.AutoSize = True
        Me.esinstalled.BackColor = System.Drawing.Color.Transparent
        Me.esinstalled.Location = New System.Drawing.Point(700, 42)
        Me.esinstalled.Name = "esinstalled"
        Me.esinstalled.Size = New System.Drawing.Size(146, 17)
        Me.esinstalled.TabIndex = 176
        Me.esinstalled.Text = "Emergency Stop Installed"
        Me.esinstalled.UseVisualStyleBackColor = False
        '
        'limitinstalled
        '
        Me.limitinstalled.AutoSize = True
        Me.limitinstalled.BackColor = System.Drawing.Color.Transparent
        Me.limitinstalled.Location = New System.Drawing.Point(700, 19)
        Me.limitinstalled.Name = "limitinstalled"
        Me.limitinstalled.Size = New System.Drawing.Size(135, 17)
        Me.limitinstalled.TabIndex = 175
        Me.limitinstalled.Text = "Limit Switches Installed"
        Me.limitinstalled.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Gainsboro
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(759, 120)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(98, 26)
        Me.Button27.TabIndex = 174
        Me.Button27.Text = "Save"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Gainsboro
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(25, 89)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(158, 26)
        Me.Button26.TabIndex = 173
        Me.Button26.Text = "Mixed Configuration"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Gainsboro
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(25, 60)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(158, 26)
        Me.Button23.TabIndex = 172
        Me.Button23.Text = "Dual Servo Configuration"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Gainsboro
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(25, 31)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(158, 26)
        Me.Button22.TabIndex = 171
        Me.Button22.Text = "Dual Stepper Configuration"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'ballscrewpitch
        '
        Me.ballscrewpitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ballscrewpitch.Location = New System.Drawing.Point(453, 89)
        Me.ballscrewpitch.Name = "ballscrewpitch"
        Me.ballscrewpitch.Size = New System.Drawing.Size(95, 20)
        Me.ballscrewpitch.TabIndex = 169
        Me.ballscrewpitch.Text = "4"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Location = New System.Drawing.Point(416, 96)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 13)
        Me.Label74.TabIndex = 170
        Me.Label74.Text = "BSP"
        '
        'FeederStepsPerRev
        '
        Me.FeederStepsPerRev.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FeederStepsPerRev.Location = New System.Drawing.Point(452, 60)
        Me.FeederStepsPerRev.Name = "FeederStepsPerRev"
        Me.FeederStepsPerRev.Size = New System.Drawing.Size(95, 20)
        Me.FeederStepsPerRev.TabIndex = 167
        Me.FeederStepsPerRev.Text = "1600"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Location = New System.Drawing.Point(404, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(35, 13)
        Me.Label73.TabIndex = 168
        Me.Label73.Text = "SPFR"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(898, 534)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "Keyboard Mapping"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.White
        Me.GroupBox26.Controls.Add(Me.Button13)
        Me.GroupBox26.Controls.Add(Me.presskeytoset)
        Me.GroupBox26.Controls.Add(Me.Label91)
        Me.GroupBox26.Controls.Add(Me.ForwardKeyMap)
        Me.GroupBox26.Controls.Add(Me.ReverseKeyMap)
        Me.GroupBox26.Controls.Add(Me.HomeKeyMap)
        Me.GroupBox26.Controls.Add(Me.PauseKeyMap)
        Me.GroupBox26.Controls.Add(Me.StopKeyMap)
        Me.GroupBox26.Controls.Add(Me.StartKeyMap)
        Me.GroupBox26.Controls.Add(Me.RightKeyMap)
        Me.GroupBox26.Controls.Add(Me.LeftKeyMap)
        Me.GroupBox26.Controls.Add(Me.rightpic)
        Me.GroupBox26.Controls.Add(Me.leftpic)
        Me.GroupBox26.Controls.Add(Me.forwardpic)
        Me.GroupBox26.Controls.Add(Me.reversepic)
        Me.GroupBox26.Controls.Add(Me.homepic)
        Me.GroupBox26.Controls.Add(Me.pausepic)
        Me.GroupBox26.Controls.Add(Me.stoppic)
        Me.GroupBox26.Controls.Add(Me.startpic)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(25, 43)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(844, 460)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Keyboard Mapping"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gainsboro
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(688, 323)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(115, 26)
        Me.Button13.TabIndex = 205
        Me.Button13.Text = "Disable Mappings"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'presskeytoset
        '
        Me.presskeytoset.AutoSize = True
        Me.presskeytoset.BackColor = System.Drawing.Color.Red
        Me.presskeytoset.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presskeytoset.ForeColor = System.Drawing.Color.White
        Me.presskeytoset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.presskeytoset.Location = New System.Drawing.Point(6, 402)
        Me.presskeytoset.Name = "presskeytoset"
        Me.presskeytoset.Size = New System.Drawing.Size(397, 33)
        Me.presskeytoset.TabIndex = 204
        Me.presskeytoset.Text = "PRESS A KEY NOW TO SET"
        Me.presskeytoset.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(32, 34)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(679, 40)
        Me.Label91.TabIndex = 203
        Me.Label91.Text = "By selecting the drop down box next to each control, you can map this to a key o" & _
    "n the keyboard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or by simply clicking on the button image and then pressing a key."
        '
        'ForwardKeyMap
        '
        Me.ForwardKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ForwardKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForwardKeyMap.FormattingEnabled = True
        Me.ForwardKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", _
                    "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", _
                    "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", _
                    "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
                    "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
        Me.ForwardKeyMap.Location = New System.Drawing.Point(252, 321)
        Me.ForwardKeyMap.Name = "ForwardKeyMap"
        Me.ForwardKeyMap.Size = New System.Drawing.Size(108, 28)
        Me.ForwardKeyMap.TabIndex = 202
        '
        'ReverseKeyMap
        '
        Me.ReverseKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ReverseKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReverseKeyMap.FormattingEnabled = True
    End Sub

End Class
