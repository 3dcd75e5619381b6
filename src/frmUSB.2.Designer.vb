Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.yddscalc.Name = "yddscalc"
        Me.yddscalc.Size = New System.Drawing.Size(96, 20)
        Me.yddscalc.TabIndex = 168
        Me.XssFreqRAW.Enabled = False
        Me.XssFreqRAW.Location = New System.Drawing.Point(552, 84)
        Me.XssFreqRAW.Name = "XssFreqRAW"
        Me.XssFreqRAW.Size = New System.Drawing.Size(96, 20)
        Me.XssFreqRAW.TabIndex = 169
        Me.YssFreqRAW.Enabled = False
        Me.YssFreqRAW.Location = New System.Drawing.Point(288, 84)
        Me.YssFreqRAW.Name = "YssFreqRAW"
        Me.YssFreqRAW.Size = New System.Drawing.Size(96, 20)
        Me.YssFreqRAW.TabIndex = 170
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(429, 67)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 13)
        Me.Label45.TabIndex = 171
        Me.Label45.Text = "FFQ Raw LSB"
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(549, 67)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 13)
        Me.Label47.TabIndex = 172
        Me.Label47.Text = "FDFQ Raw LSB"
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(285, 67)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(84, 13)
        Me.Label49.TabIndex = 174
        Me.Label49.Text = "BDFQ Raw LSB"
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(167, 67)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(76, 13)
        Me.Label50.TabIndex = 173
        Me.Label50.Text = "BFQ Raw LSB"
        Me.f5RAW.Location = New System.Drawing.Point(1436, 552)
        Me.f5RAW.Name = "f5RAW"
        Me.f5RAW.Size = New System.Drawing.Size(68, 20)
        Me.f5RAW.TabIndex = 179
        Me.f5RAW.Text = "523.2511306012   "
        Me.f4RAW.Location = New System.Drawing.Point(1436, 526)
        Me.f4RAW.Name = "f4RAW"
        Me.f4RAW.Size = New System.Drawing.Size(68, 20)
        Me.f4RAW.TabIndex = 178
        Me.f4RAW.Text = "349.2282314330"
        Me.f3RAW.Location = New System.Drawing.Point(1436, 500)
        Me.f3RAW.Name = "f3RAW"
        Me.f3RAW.Size = New System.Drawing.Size(68, 20)
        Me.f3RAW.TabIndex = 177
        Me.f3RAW.Text = "698.4564628660"
        Me.f2RAW.Location = New System.Drawing.Point(1436, 474)
        Me.f2RAW.Name = "f2RAW"
        Me.f2RAW.Size = New System.Drawing.Size(68, 20)
        Me.f2RAW.TabIndex = 176
        Me.f2RAW.Text = "880.0000000000   "
        Me.f1RAW.Location = New System.Drawing.Point(1436, 446)
        Me.f1RAW.Name = "f1RAW"
        Me.f1RAW.Size = New System.Drawing.Size(68, 20)
        Me.f1RAW.TabIndex = 175
        Me.f1RAW.Text = "783.9908719635   "
        Me.counttest.Location = New System.Drawing.Point(962, 479)
        Me.counttest.Name = "counttest"
        Me.counttest.Size = New System.Drawing.Size(57, 20)
        Me.counttest.TabIndex = 180
        Me.counttest.Text = "0"
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.Settings)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(12, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(906, 560)
        Me.TabControl2.TabIndex = 0
        Me.TabControl2.TabStop = False
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox19)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(898, 534)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Automated Coil Winding"
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.zerowindingsonstart)
        Me.GroupBox4.Controls.Add(Me.zerofeederonstart)
        Me.GroupBox4.Controls.Add(Me.returntozero)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Fpos)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.GBRPM)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.GBwindscomplete)
        Me.GroupBox4.Controls.Add(Me.gbw)
        Me.GroupBox4.Location = New System.Drawing.Point(587, 371)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(295, 153)
        Me.GroupBox4.TabIndex = 167
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        Me.zerowindingsonstart.AutoSize = True
        Me.zerowindingsonstart.BackColor = System.Drawing.Color.Transparent
        Me.zerowindingsonstart.Checked = True
        Me.zerowindingsonstart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.zerowindingsonstart.Location = New System.Drawing.Point(6, 111)
        Me.zerowindingsonstart.Name = "zerowindingsonstart"
        Me.zerowindingsonstart.Size = New System.Drawing.Size(135, 17)
        Me.zerowindingsonstart.TabIndex = 0
        Me.zerowindingsonstart.TabStop = False
        Me.zerowindingsonstart.Text = "Zero Windings on Start"
        Me.ToolTip2.SetToolTip(Me.zerowindingsonstart, "Zero Windings on Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set the Winds Complete counter to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zero when the start" & _
                " button is clicked." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.zerowindingsonstart.UseVisualStyleBackColor = False
        Me.zerofeederonstart.AutoSize = True
        Me.zerofeederonstart.BackColor = System.Drawing.Color.Transparent
        Me.zerofeederonstart.Checked = True
        Me.zerofeederonstart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.zerofeederonstart.Location = New System.Drawing.Point(6, 130)
        Me.zerofeederonstart.Name = "zerofeederonstart"
        Me.zerofeederonstart.Size = New System.Drawing.Size(124, 17)
        Me.zerofeederonstart.TabIndex = 0
        Me.zerofeederonstart.TabStop = False
        Me.zerofeederonstart.Text = "Zero Feeder on Start"
        Me.ToolTip2.SetToolTip(Me.zerofeederonstart, "Zero Feeder on Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set the Feeder Position to zero " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the start button is clicked." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.zerofeederonstart.UseVisualStyleBackColor = False
        Me.returntozero.AutoSize = True
        Me.returntozero.BackColor = System.Drawing.Color.Transparent
        Me.returntozero.Location = New System.Drawing.Point(140, 130)
        Me.returntozero.Name = "returntozero"
        Me.returntozero.Size = New System.Drawing.Size(140, 17)
        Me.returntozero.TabIndex = 0
        Me.returntozero.TabStop = False
        Me.returntozero.Text = "Return to Zero on Finish"
        Me.ToolTip2.SetToolTip(Me.returntozero, "Return to Zero on Finish" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will make" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the feeder return to zero" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "position when it has complete" & _
                "d" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "winding the bobbin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.returntozero.UseVisualStyleBackColor = False
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(193, 99)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 22)
        Me.Button6.TabIndex = 0
        Me.Button6.TabStop = False
        Me.Button6.Text = "Goto Zero"
        Me.ToolTip2.SetToolTip(Me.Button6, resources.GetString("Button6.ToolTip"))
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(193, 73)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(78, 22)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "Reset"
        Me.ToolTip2.SetToolTip(Me.Button4, "Clicking the Reset button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will reset the Feeder Position" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "counter to zero.")
        Me.Button4.UseVisualStyleBackColor = False
        Me.Fpos.AutoSize = True
        Me.Fpos.BackColor = System.Drawing.Color.Black
        Me.Fpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fpos.ForeColor = System.Drawing.Color.Lime
        Me.Fpos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fpos.Location = New System.Drawing.Point(148, 32)
        Me.Fpos.Name = "Fpos"
        Me.Fpos.Size = New System.Drawing.Size(135, 31)
        Me.Fpos.TabIndex = 157
        Me.Fpos.Text = "000.0000"
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(142, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 20)
        Me.Label34.TabIndex = 158
        Me.Label34.Text = "Feeder Position"
        Me.GBRPM.AutoSize = True
        Me.GBRPM.BackColor = System.Drawing.Color.Black
        Me.GBRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBRPM.ForeColor = System.Drawing.Color.Lime
        Me.GBRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBRPM.Location = New System.Drawing.Point(59, 75)
        Me.GBRPM.Name = "GBRPM"
        Me.GBRPM.Size = New System.Drawing.Size(78, 31)
        Me.GBRPM.TabIndex = 120
        Me.GBRPM.Text = "0000"
        Me.ToolTip2.SetToolTip(Me.GBRPM, "This display shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the speed that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bobbin motor is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "running.")
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 83)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 20)
        Me.Label33.TabIndex = 121
        Me.Label33.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label33, "This display shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the speed that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bobbin motor is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "running.")
        Me.GBwindscomplete.AutoSize = True
        Me.GBwindscomplete.BackColor = System.Drawing.Color.Black
        Me.GBwindscomplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBwindscomplete.ForeColor = System.Drawing.Color.Lime
        Me.GBwindscomplete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBwindscomplete.Location = New System.Drawing.Point(11, 32)
        Me.GBwindscomplete.Name = "GBwindscomplete"
        Me.GBwindscomplete.Size = New System.Drawing.Size(126, 31)
        Me.GBwindscomplete.TabIndex = 118
        Me.GBwindscomplete.Text = "0000000"
        Me.ToolTip2.SetToolTip(Me.GBwindscomplete, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        Me.gbw.AutoSize = True
        Me.gbw.BackColor = System.Drawing.Color.Transparent
        Me.gbw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbw.Location = New System.Drawing.Point(4, 12)
        Me.gbw.Name = "gbw"
        Me.gbw.Size = New System.Drawing.Size(134, 20)
        Me.gbw.TabIndex = 119
        Me.gbw.Text = "Winds Completed"
        Me.ToolTip2.SetToolTip(Me.gbw, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Reset1)
        Me.GroupBox3.Controls.Add(Me.editing)
        Me.GroupBox3.Controls.Add(Me.Limitwarning)
        Me.GroupBox3.Controls.Add(Me.espanelwords)
        Me.GroupBox3.Controls.Add(Me.converttomm)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.awgin)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Resistance)
        Me.GroupBox3.Controls.Add(Me.reslabel)
        Me.GroupBox3.Controls.Add(Me.Blength)
        Me.GroupBox3.Controls.Add(Me.width)
        Me.GroupBox3.Controls.Add(Me.Button32)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Bwire)
        Me.GroupBox3.Controls.Add(Me.GBBobbinHeight)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.GBTotalWinds)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.PictureBox9)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 243)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bobbin Dimensions"
        Me.Reset1.BackColor = System.Drawing.Color.GreenYellow
        Me.Reset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset1.ForeColor = System.Drawing.Color.Black
        Me.Reset1.Location = New System.Drawing.Point(180, 162)
        Me.Reset1.Name = "Reset1"
        Me.Reset1.Size = New System.Drawing.Size(167, 42)
        Me.Reset1.TabIndex = 184
        Me.Reset1.Text = "RESET"
        Me.Reset1.UseVisualStyleBackColor = False
        Me.Reset1.Visible = False
        Me.editing.AutoSize = True
        Me.editing.BackColor = System.Drawing.Color.Red
        Me.editing.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editing.ForeColor = System.Drawing.Color.White
        Me.editing.Location = New System.Drawing.Point(9, 86)
        Me.editing.Name = "editing"
        Me.editing.Size = New System.Drawing.Size(546, 31)
        Me.editing.TabIndex = 197
        Me.editing.Text = "After editing value, Please press return key ."
        Me.editing.Visible = False
        Me.Limitwarning.AutoSize = True
        Me.Limitwarning.BackColor = System.Drawing.Color.Red
        Me.Limitwarning.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Limitwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limitwarning.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Limitwarning.Location = New System.Drawing.Point(23, 92)
        Me.Limitwarning.Name = "Limitwarning"
        Me.Limitwarning.Size = New System.Drawing.Size(519, 117)
        Me.Limitwarning.TabIndex = 183
        Me.Limitwarning.Text = "Limit Switch Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manually turn feeder motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "until this message goes away. "
        Me.Limitwarning.Visible = False
        Me.espanelwords.AutoSize = True
        Me.espanelwords.BackColor = System.Drawing.Color.Red
        Me.espanelwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.espanelwords.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.espanelwords.Location = New System.Drawing.Point(12, 20)
        Me.espanelwords.Name = "espanelwords"
        Me.espanelwords.Size = New System.Drawing.Size(535, 111)
        Me.espanelwords.TabIndex = 182
        Me.espanelwords.Text = "Emergency Stop Button Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Release Stop Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then Click Reset Below."
        Me.espanelwords.Visible = False
        Me.converttomm.BackColor = System.Drawing.SystemColors.ControlLight
        Me.converttomm.ForeColor = System.Drawing.Color.Black
        Me.converttomm.Location = New System.Drawing.Point(456, 214)
        Me.converttomm.Name = "converttomm"
        Me.converttomm.Size = New System.Drawing.Size(103, 22)
        Me.converttomm.TabIndex = 0
        Me.converttomm.TabStop = False
        Me.converttomm.Text = "Convert awg>mm"
        Me.converttomm.UseVisualStyleBackColor = False
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.LightCyan
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(184, 217)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(156, 16)
        Me.Label65.TabIndex = 189
        Me.Label65.Text = "Closest awg value to mm"
        Me.awgin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.awgin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.awgin.Location = New System.Drawing.Point(348, 212)
        Me.awgin.Name = "awgin"
        Me.awgin.Size = New System.Drawing.Size(66, 26)
        Me.awgin.TabIndex = 0
        Me.awgin.TabStop = False
        Me.awgin.Text = "0"
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(419, 220)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(33, 16)
        Me.Label66.TabIndex = 187
        Me.Label66.Text = "awg"
        Me.Resistance.BackColor = System.Drawing.Color.PaleGreen
        Me.Resistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resistance.Location = New System.Drawing.Point(104, 212)
        Me.Resistance.Name = "Resistance"
        Me.Resistance.Size = New System.Drawing.Size(72, 26)
        Me.Resistance.TabIndex = 0
        Me.Resistance.TabStop = False
        Me.Resistance.Text = "10"
        Me.ToolTip2.SetToolTip(Me.Resistance, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Resistance.Visible = False
        Me.reslabel.AutoSize = True
        Me.reslabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reslabel.Location = New System.Drawing.Point(15, 218)
        Me.reslabel.Name = "reslabel"
        Me.reslabel.Size = New System.Drawing.Size(76, 16)
        Me.reslabel.TabIndex = 185
        Me.reslabel.Text = "Resistance"
        Me.reslabel.Visible = False
        Me.Blength.BackColor = System.Drawing.Color.PaleGreen
        Me.Blength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blength.Location = New System.Drawing.Point(145, 88)
        Me.Blength.Name = "Blength"
        Me.Blength.Size = New System.Drawing.Size(41, 26)
        Me.Blength.TabIndex = 0
        Me.Blength.TabStop = False
        Me.Blength.Text = "10"
        Me.ToolTip2.SetToolTip(Me.Blength, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Blength.Visible = False
        Me.width.BackColor = System.Drawing.Color.PaleGreen
        Me.width.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.width.Location = New System.Drawing.Point(265, 83)
        Me.width.Name = "width"
        Me.width.Size = New System.Drawing.Size(41, 26)
        Me.width.TabIndex = 0
        Me.width.TabStop = False
        Me.width.Text = "10"
        Me.ToolTip2.SetToolTip(Me.width, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.width.Visible = False
        Me.Button32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(407, 14)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(135, 27)
        Me.Button32.TabIndex = 0
        Me.Button32.TabStop = False
        Me.Button32.Text = "Switch to Pickups"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(463, 186)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 16)
        Me.Label22.TabIndex = 179
        Me.Label22.Text = "(Min 0.005mm)"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(324, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "(3) Enter Wire Size"
        Me.ToolTip2.SetToolTip(Me.Label8, "Wire Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the thickness of your wire " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or the pitch you wish the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "arm to move each wind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculate" & _
                "d based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the bobbin width." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(324, 43)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(162, 16)
        Me.Label56.TabIndex = 174
        Me.Label56.Text = "(1) Enter Bobbin Width"
        Me.ToolTip2.SetToolTip(Me.Label56, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(324, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(174, 16)
        Me.Label25.TabIndex = 170
        Me.Label25.Text = "(2) Enter Total Windings"
        Me.ToolTip2.SetToolTip(Me.Label25, "Total Windings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the total amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of winds you need over the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "complete coil." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting along" & _
                " with the wire size and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bobbin Width.")
        Me.Bwire.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bwire.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bwire.Location = New System.Drawing.Point(348, 181)
        Me.Bwire.Name = "Bwire"
        Me.Bwire.ReadOnly = True
        Me.Bwire.Size = New System.Drawing.Size(66, 26)
        Me.Bwire.TabIndex = 0
        Me.Bwire.TabStop = False
        Me.Bwire.Text = "0.1"
        Me.ToolTip2.SetToolTip(Me.Bwire, "Wire Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the thickness of your wire " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or the pitch you wish the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "arm to move each wind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this se" & _
                "tting and the bobbin width." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GBBobbinHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBBobbinHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBobbinHeight.Location = New System.Drawing.Point(348, 62)
        Me.GBBobbinHeight.Name = "GBBobbinHeight"
        Me.GBBobbinHeight.ReadOnly = True
        Me.GBBobbinHeight.Size = New System.Drawing.Size(54, 26)
        Me.GBBobbinHeight.TabIndex = 0
        Me.GBBobbinHeight.TabStop = False
        Me.GBBobbinHeight.Text = "10"
        Me.ToolTip2.SetToolTip(Me.GBBobbinHeight, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(425, 183)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 20)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label40, "Wire Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the thickness of your wire " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or the pitch you wish the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "arm to move each wind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculate" & _
                "d based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the bobbin width." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GBTotalWinds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBTotalWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTotalWinds.Location = New System.Drawing.Point(348, 117)
        Me.GBTotalWinds.Name = "GBTotalWinds"
        Me.GBTotalWinds.ReadOnly = True
        Me.GBTotalWinds.Size = New System.Drawing.Size(66, 26)
        Me.GBTotalWinds.TabIndex = 0
        Me.GBTotalWinds.TabStop = False
        Me.GBTotalWinds.Text = "400"
        Me.ToolTip2.SetToolTip(Me.GBTotalWinds, "Total Windings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the total amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of winds you need over the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "complete coil." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting along" & _
                " with the wire size and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bobbin Width." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(403, 69)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 20)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label41, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind across." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PictureBox9.Image = My.Resources.Resources.coildim2
        Me.PictureBox9.Location = New System.Drawing.Point(35, 26)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(283, 180)
        Me.PictureBox9.TabIndex = 180
        Me.PictureBox9.TabStop = False
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.bobbindim2
        Me.PictureBox4.Location = New System.Drawing.Point(37, 48)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(283, 131)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 178
        Me.PictureBox4.TabStop = False
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.callab)
        Me.GroupBox19.Controls.Add(Me.calculatebobbinwidth)
        Me.GroupBox19.Controls.Add(Me.Label86)
        Me.GroupBox19.Controls.Add(Me.calculatedwiresize)
        Me.GroupBox19.Controls.Add(Me.windsperlayerori)
        Me.GroupBox19.Controls.Add(Me.Label23)
        Me.GroupBox19.Controls.Add(Me.ptype)
        Me.GroupBox19.Controls.Add(Me.Label26)
        Me.GroupBox19.Controls.Add(Me.Label13)
        Me.GroupBox19.Controls.Add(Me.calctotllayers)
        Me.GroupBox19.Controls.Add(Me.Label9)
        Me.GroupBox19.Controls.Add(Me.TextBox40)
        Me.GroupBox19.Controls.Add(Me.oklabel)
        Me.GroupBox19.Controls.Add(Me.Label20)
        Me.GroupBox19.Location = New System.Drawing.Point(9, 263)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(565, 98)
        Me.GroupBox19.TabIndex = 186
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Status and Calculations"
        Me.callab.AutoSize = True
        Me.callab.BackColor = System.Drawing.Color.Transparent
        Me.callab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.callab.Location = New System.Drawing.Point(273, 45)
        Me.callab.Name = "callab"
        Me.callab.Size = New System.Drawing.Size(155, 16)
        Me.callab.TabIndex = 180
        Me.callab.Text = "Calculated Bobbin Width"
        Me.calculatebobbinwidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatebobbinwidth.Enabled = False
        Me.calculatebobbinwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatebobbinwidth.ForeColor = System.Drawing.Color.Black
        Me.calculatebobbinwidth.Location = New System.Drawing.Point(444, 40)
        Me.calculatebobbinwidth.Name = "calculatebobbinwidth"
        Me.calculatebobbinwidth.Size = New System.Drawing.Size(60, 22)
        Me.calculatebobbinwidth.TabIndex = 0
        Me.calculatebobbinwidth.TabStop = False
        Me.calculatebobbinwidth.Text = "4"
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(273, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(165, 16)
        Me.Label86.TabIndex = 178
        Me.Label86.Text = "Calculated Wire/Pitch Size"
        Me.calculatedwiresize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatedwiresize.Enabled = False
        Me.calculatedwiresize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatedwiresize.ForeColor = System.Drawing.Color.Black
        Me.calculatedwiresize.Location = New System.Drawing.Point(444, 15)
        Me.calculatedwiresize.Name = "calculatedwiresize"
        Me.calculatedwiresize.Size = New System.Drawing.Size(60, 22)
        Me.calculatedwiresize.TabIndex = 0
        Me.calculatedwiresize.TabStop = False
        Me.calculatedwiresize.Text = "4"
        Me.windsperlayerori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.windsperlayerori.Enabled = False
        Me.windsperlayerori.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.windsperlayerori.ForeColor = System.Drawing.Color.Black
        Me.windsperlayerori.Location = New System.Drawing.Point(188, 15)
        Me.windsperlayerori.Name = "windsperlayerori"
        Me.windsperlayerori.Size = New System.Drawing.Size(60, 22)
        Me.windsperlayerori.TabIndex = 0
        Me.windsperlayerori.TabStop = False
        Me.windsperlayerori.Text = "157"
        Me.ToolTip2.SetToolTip(Me.windsperlayerori, "Calculated Winds Per Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size.")
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 20)
        Me.Label23.TabIndex = 168
        Me.Label23.Text = "Bobbin Name Loaded"
        Me.ToolTip2.SetToolTip(Me.Label23, "Bobbin Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This displays the name of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current bobbin loaded.")
        Me.ptype.AutoSize = True
        Me.ptype.BackColor = System.Drawing.Color.Maroon
        Me.ptype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptype.ForeColor = System.Drawing.Color.White
        Me.ptype.Location = New System.Drawing.Point(177, 72)
        Me.ptype.Name = "ptype"
        Me.ptype.Size = New System.Drawing.Size(129, 20)
        Me.ptype.TabIndex = 0
        Me.ptype.Text = "------------------------"
        Me.ToolTip2.SetToolTip(Me.ptype, "Bobbin Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This displays the name of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current bobbin loaded.")
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(174, 16)
        Me.Label26.TabIndex = 172
        Me.Label26.Text = "Calculated Winds Per Layer"
        Me.ToolTip2.SetToolTip(Me.Label26, "Calculated Winds Per Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size.")
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(29, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 16)
        Me.Label13.TabIndex = 176
        Me.Label13.Text = "Calculated Total Layers"
        Me.ToolTip2.SetToolTip(Me.Label13, "Calculated Total Layers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size," & _
                " along" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the total winding required.")
        Me.calctotllayers.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calctotllayers.Enabled = False
        Me.calctotllayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calctotllayers.ForeColor = System.Drawing.Color.Black
        Me.calctotllayers.Location = New System.Drawing.Point(188, 42)
        Me.calctotllayers.Name = "calctotllayers"
        Me.calctotllayers.Size = New System.Drawing.Size(60, 22)
        Me.calctotllayers.TabIndex = 0
        Me.calctotllayers.TabStop = False
        Me.calctotllayers.Text = "4"
        Me.ToolTip2.SetToolTip(Me.calctotllayers, "Calculated Total Layers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size," & _
                " along" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the total winding required.")
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(522, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Reply"
        Me.ToolTip2.SetToolTip(Me.Label9, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        Me.TextBox40.BackColor = System.Drawing.Color.Red
        Me.TextBox40.Location = New System.Drawing.Point(491, 75)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 0
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = "Un-Plugged"
        Me.ToolTip2.SetToolTip(Me.TextBox40, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        Me.oklabel.AutoSize = True
        Me.oklabel.ForeColor = System.Drawing.Color.Red
        Me.oklabel.Location = New System.Drawing.Point(532, 40)
        Me.oklabel.Name = "oklabel"
        Me.oklabel.Size = New System.Drawing.Size(13, 13)
        Me.oklabel.TabIndex = 105
        Me.oklabel.Text = "--"
        Me.ToolTip2.SetToolTip(Me.oklabel, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(404, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 156
        Me.Label20.Text = "Hardware Status"
        Me.ToolTip2.SetToolTip(Me.Label20, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.CheckBox3)
        Me.GroupBox13.Controls.Add(Me.Label83)
        Me.GroupBox13.Controls.Add(Me.bobbinjogrev)
        Me.GroupBox13.Controls.Add(Me.Label84)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.forwardbobbinjog)
        Me.GroupBox13.Controls.Add(Me.reversebobbinjog)
        Me.GroupBox13.Controls.Add(Me.homeit)
        Me.GroupBox13.Controls.Add(Me.Button18)
        Me.GroupBox13.Controls.Add(Me.Button21)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.msover)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Controls.Add(Me.Button25)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.Button24)
        Me.GroupBox13.Controls.Add(Me.TextBox39)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Button19)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(9, 371)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(565, 153)
        Me.GroupBox13.TabIndex = 19
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Controls"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(45, 132)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(238, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = "Increment counters when jog buttons clicked"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(368, 98)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(116, 13)
        Me.Label83.TabIndex = 196
        Me.Label83.Text = "Bobbin Travel per click"
        Me.ToolTip2.SetToolTip(Me.Label83, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        Me.bobbinjogrev.BackColor = System.Drawing.Color.PaleGreen
        Me.bobbinjogrev.Location = New System.Drawing.Point(491, 94)
        Me.bobbinjogrev.Name = "bobbinjogrev"
        Me.bobbinjogrev.ReadOnly = True
        Me.bobbinjogrev.Size = New System.Drawing.Size(30, 20)
        Me.bobbinjogrev.TabIndex = 0
        Me.bobbinjogrev.TabStop = False
        Me.ToolTip2.SetToolTip(Me.bobbinjogrev, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(527, 101)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 13)
        Me.Label84.TabIndex = 195
        Me.Label84.Text = "rev"
        Me.ToolTip2.SetToolTip(Me.Label84, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(254, 117)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(32, 13)
        Me.Label82.TabIndex = 193
        Me.Label82.Text = "Right"
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(204, 117)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 192
        Me.Label81.Text = "Left"
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(65, 117)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 13)
        Me.Label80.TabIndex = 191
        Me.Label80.Text = "Forward"
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(10, 117)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(47, 13)
        Me.Label79.TabIndex = 190
        Me.Label79.Text = "Reverse"
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(114, 79)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 26)
        Me.Label72.TabIndex = 189
        Me.Label72.Text = "Bobbin Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.forwardbobbinjog.BackColor = System.Drawing.SystemColors.Control
        Me.forwardbobbinjog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.forwardbobbinjog.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.forwardbobbinjog.ForeColor = System.Drawing.Color.Black
        Me.forwardbobbinjog.Image = My.Resources.Resources.downarrow
        Me.forwardbobbinjog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.forwardbobbinjog.Location = New System.Drawing.Point(64, 70)
        Me.forwardbobbinjog.Name = "forwardbobbinjog"
        Me.forwardbobbinjog.Size = New System.Drawing.Size(45, 43)
        Me.forwardbobbinjog.TabIndex = 0
        Me.forwardbobbinjog.TabStop = False
        Me.ToolTip2.SetToolTip(Me.forwardbobbinjog, "Clicking the forward arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the bobbin motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of revolutions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "forwards per click.")
        Me.forwardbobbinjog.UseVisualStyleBackColor = False
        Me.reversebobbinjog.BackColor = System.Drawing.SystemColors.Control
        Me.reversebobbinjog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.reversebobbinjog.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.reversebobbinjog.ForeColor = System.Drawing.Color.Black
        Me.reversebobbinjog.Image = My.Resources.Resources.uparrow
        Me.reversebobbinjog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reversebobbinjog.Location = New System.Drawing.Point(13, 70)
        Me.reversebobbinjog.Name = "reversebobbinjog"
        Me.reversebobbinjog.Size = New System.Drawing.Size(45, 43)
        Me.reversebobbinjog.TabIndex = 0
        Me.reversebobbinjog.TabStop = False
        Me.ToolTip2.SetToolTip(Me.reversebobbinjog, "Clicking the reverse arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the bobbin motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of revolutions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "backwards per click.")
        Me.reversebobbinjog.UseVisualStyleBackColor = False
        Me.homeit.BackColor = System.Drawing.Color.Yellow
        Me.homeit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.homeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.homeit.ForeColor = System.Drawing.Color.Black
        Me.homeit.Image = My.Resources.Resources.home
        Me.homeit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.homeit.Location = New System.Drawing.Point(422, 18)
        Me.homeit.Name = "homeit"
        Me.homeit.Size = New System.Drawing.Size(108, 45)
        Me.homeit.TabIndex = 164
        Me.homeit.TabStop = False
        Me.ToolTip2.SetToolTip(Me.homeit, "Clicking the Home button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The machine will move the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the left until it reaches the limit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "switch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It then mov" & _
                "es the feeder to the right" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "using the offset distance that is set.")
        Me.homeit.UseVisualStyleBackColor = False
        Me.Button18.Image = My.Resources.Resources.Q
        Me.Button18.Location = New System.Drawing.Point(332, 124)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 22)
        Me.Button18.TabIndex = 186
        Me.Button18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button18, "Clicking this button shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Manual Speed Override" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Warning screen.")
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button21.BackColor = System.Drawing.Color.LawnGreen
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Image = My.Resources.Resources.start
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(38, 18)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 45)
        Me.Button21.TabIndex = 39
        Me.Button21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button21, "Clicking the Start button will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start the machine winding.")
        Me.Button21.UseVisualStyleBackColor = False
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(297, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 26)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Feeder Arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.msover.AutoSize = True
        Me.msover.BackColor = System.Drawing.Color.Transparent
        Me.msover.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msover.Location = New System.Drawing.Point(362, 125)
    End Sub
End Class
