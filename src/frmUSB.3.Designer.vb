Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.ASADwiresize2.Name = "ASADwiresize2"
        Me.ASADwiresize2.Size = New System.Drawing.Size(78, 20)
        Me.ASADwiresize2.TabIndex = 0
        Me.ASADwiresize2.TabStop = False
        Me.ASADwiresize2.Text = "000.1000"
        Me.ToolTip1.SetToolTip(Me.ASADwiresize2, "Feeder Movement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "This is the amount in mm that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you want the feeder arm to move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for every degree that is set in the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
         "Bobbin Degrees option.")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(61, 45)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 13)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))
        '
        'analyse
        '
        Me.analyse.BackColor = System.Drawing.SystemColors.Control
        Me.analyse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.analyse.ForeColor = System.Drawing.Color.Black
        Me.analyse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.analyse.Location = New System.Drawing.Point(341, 221)
        Me.analyse.Name = "analyse"
        Me.analyse.Size = New System.Drawing.Size(90, 30)
        Me.analyse.TabIndex = 0
        Me.analyse.TabStop = False
        Me.analyse.Text = "Analyse Script"
        Me.ToolTip1.SetToolTip(Me.analyse, "Analyse Script" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will run through the commands" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the Script engine and give a simple" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "output report." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "The commands will not be sent to the machine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.analyse.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.ADUseHoming)
        Me.GroupBox9.Controls.Add(Me.ADOffsetMM)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(472, 462)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(178, 59)
        Me.GroupBox9.TabIndex = 194
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Homing Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(85, 37)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 13)
        Me.Label59.TabIndex = 170
        Me.Label59.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label59, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'ADUseHoming
        '
        Me.ADUseHoming.AutoSize = True
        Me.ADUseHoming.BackColor = System.Drawing.Color.Transparent
        Me.ADUseHoming.Location = New System.Drawing.Point(7, 17)
        Me.ADUseHoming.Name = "ADUseHoming"
        Me.ADUseHoming.Size = New System.Drawing.Size(155, 17)
        Me.ADUseHoming.TabIndex = 0
        Me.ADUseHoming.TabStop = False
        Me.ADUseHoming.Text = "Use Homing Offset on Start"
        Me.ToolTip1.SetToolTip(Me.ADUseHoming, "This enables the homing feature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and will only run once before the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "script begins." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADUseHoming.UseVisualStyleBackColor = False
        '
        'ADOffsetMM
        '
        Me.ADOffsetMM.BackColor = System.Drawing.Color.PaleGreen
        Me.ADOffsetMM.Location = New System.Drawing.Point(48, 34)
        Me.ADOffsetMM.Name = "ADOffsetMM"
        Me.ADOffsetMM.ReadOnly = True
        Me.ADOffsetMM.Size = New System.Drawing.Size(31, 20)
        Me.ADOffsetMM.TabIndex = 0
        Me.ADOffsetMM.TabStop = False
        Me.ADOffsetMM.Text = "22"
        Me.ToolTip1.SetToolTip(Me.ADOffsetMM, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(11, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(35, 13)
        Me.Label60.TabIndex = 169
        Me.Label60.Text = "Offset"
        Me.ToolTip1.SetToolTip(Me.Label60, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "distance it will travel once it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(725, 367)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Disable Hover Help Tips"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "If it gets annoying having" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Hover Tips popping up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then tick this box to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "them.")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ADButton11)
        Me.GroupBox1.Controls.Add(Me.ADButton9)
        Me.GroupBox1.Controls.Add(Me.ADComboBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(662, 398)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(202, 76)
        Me.GroupBox1.TabIndex = 190
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Load/Save Settings"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Load and Save Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This saves all the command options above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "against a name you wish to call it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This does not save any data in the Script Window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ADButton11
        '
        Me.ADButton11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ADButton11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton11.ForeColor = System.Drawing.Color.Black
        Me.ADButton11.Location = New System.Drawing.Point(105, 47)
        Me.ADButton11.Name = "ADButton11"
        Me.ADButton11.Size = New System.Drawing.Size(55, 22)
        Me.ADButton11.TabIndex = 0
        Me.ADButton11.TabStop = False
        Me.ADButton11.Text = "Remove"
        Me.ToolTip1.SetToolTip(Me.ADButton11, "Remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will remove a previously" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "saved settings as named.")
        Me.ADButton11.UseVisualStyleBackColor = False
        '
        'ADButton9
        '
        Me.ADButton9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ADButton9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton9.ForeColor = System.Drawing.Color.Black
        Me.ADButton9.Location = New System.Drawing.Point(41, 47)
        Me.ADButton9.Name = "ADButton9"
        Me.ADButton9.Size = New System.Drawing.Size(55, 22)
        Me.ADButton9.TabIndex = 0
        Me.ADButton9.TabStop = False
        Me.ADButton9.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.ADButton9, "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This saves all the command options above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "against a name you wish to call it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton9.UseVisualStyleBackColor = False
        '
        'ADComboBox1
        '
        Me.ADComboBox1.FormattingEnabled = True
        Me.ADComboBox1.Location = New System.Drawing.Point(9, 22)
        Me.ADComboBox1.Name = "ADComboBox1"
        Me.ADComboBox1.Size = New System.Drawing.Size(185, 21)
        Me.ADComboBox1.TabIndex = 0
        Me.ADComboBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADComboBox1, "This drop down box" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "allows you to choose the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "settings that have been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "previously saved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.ADincrements)
        Me.GroupBox5.Controls.Add(Me.ADramppause)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(472, 398)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(178, 59)
        Me.GroupBox5.TabIndex = 188
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ramping Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(21, 39)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 13)
        Me.Label35.TabIndex = 142
        Me.Label35.Text = "Steps"
        Me.ToolTip1.SetToolTip(Me.Label35, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ADincrements
        '
        Me.ADincrements.BackColor = System.Drawing.Color.White
        Me.ADincrements.Location = New System.Drawing.Point(61, 34)
        Me.ADincrements.Name = "ADincrements"
        Me.ADincrements.ReadOnly = True
        Me.ADincrements.Size = New System.Drawing.Size(31, 20)
        Me.ADincrements.TabIndex = 0
        Me.ADincrements.TabStop = False
        Me.ADincrements.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ADincrements, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ADramppause
        '
        Me.ADramppause.BackColor = System.Drawing.Color.White
        Me.ADramppause.Location = New System.Drawing.Point(61, 14)
        Me.ADramppause.Name = "ADramppause"
        Me.ADramppause.ReadOnly = True
        Me.ADramppause.Size = New System.Drawing.Size(31, 20)
        Me.ADramppause.TabIndex = 0
        Me.ADramppause.TabStop = False
        Me.ADramppause.Text = "10"
        Me.ToolTip1.SetToolTip(Me.ADramppause, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(19, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 13)
        Me.Label42.TabIndex = 154
        Me.Label42.Text = "Pause"
        Me.ToolTip1.SetToolTip(Me.Label42, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Start and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ADLoadScript
        '
        Me.ADLoadScript.BackColor = System.Drawing.SystemColors.Control
        Me.ADLoadScript.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADLoadScript.ForeColor = System.Drawing.Color.Black
        Me.ADLoadScript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADLoadScript.Location = New System.Drawing.Point(129, 221)
        Me.ADLoadScript.Name = "ADLoadScript"
        Me.ADLoadScript.Size = New System.Drawing.Size(90, 30)
        Me.ADLoadScript.TabIndex = 0
        Me.ADLoadScript.TabStop = False
        Me.ADLoadScript.Text = "Load Script"
        Me.ToolTip1.SetToolTip(Me.ADLoadScript, "Load Script" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "will bring up file manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and allow you to load a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "script file that was previously " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "saved.")
        Me.ADLoadScript.UseVisualStyleBackColor = False
        '
        'ADSaveScript
        '
        Me.ADSaveScript.BackColor = System.Drawing.SystemColors.Control
        Me.ADSaveScript.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADSaveScript.ForeColor = System.Drawing.Color.Black
        Me.ADSaveScript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADSaveScript.Location = New System.Drawing.Point(235, 221)
        Me.ADSaveScript.Name = "ADSaveScript"
        Me.ADSaveScript.Size = New System.Drawing.Size(90, 30)
        Me.ADSaveScript.TabIndex = 0
        Me.ADSaveScript.TabStop = False
        Me.ADSaveScript.Text = "Save Script"
        Me.ToolTip1.SetToolTip(Me.ADSaveScript, "Save Script" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "will bring up file manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and allow you to save the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "script that is currently in the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "script window.")
        Me.ADSaveScript.UseVisualStyleBackColor = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(20, 11)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(76, 13)
        Me.Label123.TabIndex = 187
        Me.Label123.Text = "Script Window"
        Me.ToolTip1.SetToolTip(Me.Label123, "Script Window" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is where your script will appear as you add commands." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Then when click the Start button it will take each command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the script and execute the settings in that command.")
        '
        'replyback
        '
        Me.replyback.AutoSize = True
        Me.replyback.BackColor = System.Drawing.Color.White
        Me.replyback.ForeColor = System.Drawing.Color.Red
        Me.replyback.Location = New System.Drawing.Point(839, 503)
        Me.replyback.Name = "replyback"
        Me.replyback.Size = New System.Drawing.Size(13, 13)
        Me.replyback.TabIndex = 164
        Me.replyback.Text = "--"
        Me.ToolTip1.SetToolTip(Me.replyback, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(799, 503)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 13)
        Me.Label44.TabIndex = 159
        Me.Label44.Text = "Reply"
        Me.ToolTip1.SetToolTip(Me.Label44, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        '
        'ADclearwindow
        '
        Me.ADclearwindow.BackColor = System.Drawing.SystemColors.Control
        Me.ADclearwindow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADclearwindow.ForeColor = System.Drawing.Color.Black
        Me.ADclearwindow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADclearwindow.Location = New System.Drawing.Point(23, 221)
        Me.ADclearwindow.Name = "ADclearwindow"
        Me.ADclearwindow.Size = New System.Drawing.Size(90, 30)
        Me.ADclearwindow.TabIndex = 0
        Me.ADclearwindow.TabStop = False
        Me.ADclearwindow.Text = "Clear Window"
        Me.ToolTip1.SetToolTip(Me.ADclearwindow, "Clear Window" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "clear down the Script Window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADclearwindow.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(700, 487)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 13)
        Me.Label46.TabIndex = 156
        Me.Label46.Text = "Hardware Status"
        Me.ToolTip1.SetToolTip(Me.Label46, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Red
        Me.TextBox11.Location = New System.Drawing.Point(712, 503)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "Un-Plugged"
        Me.ToolTip1.SetToolTip(Me.TextBox11, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        '
        'ScriptWindow
        '
        Me.ScriptWindow.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ScriptWindow.Location = New System.Drawing.Point(23, 29)
        Me.ScriptWindow.Name = "ScriptWindow"
        Me.ScriptWindow.Size = New System.Drawing.Size(408, 187)
        Me.ScriptWindow.TabIndex = 0
        Me.ScriptWindow.TabStop = False
        Me.ScriptWindow.Text = ""
        Me.ToolTip1.SetToolTip(Me.ScriptWindow, "Script Window" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is where your script will appear as you add commands." &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then when click the Start button it will take each command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the script and execute the settings in that command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ScriptWindow.WordWrap = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(469, 13)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(186, 13)
        Me.Label119.TabIndex = 182
        Me.Label119.Text = "Standard and Advanced Commmands"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(612, 180)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(156, 15)
        Me.Label109.TabIndex = 177
        Me.Label109.Text = "Add Winding Command"
        Me.ToolTip1.SetToolTip(Me.Label109, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        '
        'ADGroupBox17
        '
        Me.ADGroupBox17.BackColor = System.Drawing.Color.White
        Me.ADGroupBox17.Controls.Add(Me.ADzerowindingsonstart)
        Me.ADGroupBox17.Controls.Add(Me.ADzerofeederonstart)
        Me.ADGroupBox17.Controls.Add(Me.ADreturntozero)
        Me.ADGroupBox17.Controls.Add(Me.Button8)
        Me.ADGroupBox17.Controls.Add(Me.ADRPMBOX)
        Me.ADGroupBox17.Controls.Add(Me.Button14)
        Me.ADGroupBox17.Controls.Add(Me.Label48)
        Me.ADGroupBox17.Controls.Add(Me.ADwindingsscript)
        Me.ADGroupBox17.Controls.Add(Me.ADFpos)
        Me.ADGroupBox17.Controls.Add(Me.ADLabel8)
        Me.ADGroupBox17.Controls.Add(Me.Label70)
        Me.ADGroupBox17.Controls.Add(Me.Label51)
        Me.ADGroupBox17.Controls.Add(Me.Label52)
        Me.ADGroupBox17.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox17.Location = New System.Drawing.Point(24, 270)
        Me.ADGroupBox17.Name = "ADGroupBox17"
        Me.ADGroupBox17.Size = New System.Drawing.Size(408, 132)
        Me.ADGroupBox17.TabIndex = 166
        Me.ADGroupBox17.TabStop = False
        Me.ADGroupBox17.Text = "Status"
        '
        'ADzerowindingsonstart
        '
        Me.ADzerowindingsonstart.AutoSize = True
        Me.ADzerowindingsonstart.BackColor = System.Drawing.Color.Transparent
        Me.ADzerowindingsonstart.Checked = True
        Me.ADzerowindingsonstart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ADzerowindingsonstart.Location = New System.Drawing.Point(255, 67)
        Me.ADzerowindingsonstart.Name = "ADzerowindingsonstart"
        Me.ADzerowindingsonstart.Size = New System.Drawing.Size(135, 17)
        Me.ADzerowindingsonstart.TabIndex = 0
        Me.ADzerowindingsonstart.TabStop = False
        Me.ADzerowindingsonstart.Text = "Zero Windings on Start"
        Me.ToolTip1.SetToolTip(Me.ADzerowindingsonstart, "Zero Windings on Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "set the Winds Complete counter to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zero when the start button is clicked.")
        Me.ToolTip2.SetToolTip(Me.ADzerowindingsonstart, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADzerowindingsonstart.UseVisualStyleBackColor = False
        '
        'ADzerofeederonstart
        '
        Me.ADzerofeederonstart.AutoSize = True
        Me.ADzerofeederonstart.BackColor = System.Drawing.Color.Transparent
        Me.ADzerofeederonstart.Checked = True
        Me.ADzerofeederonstart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ADzerofeederonstart.Location = New System.Drawing.Point(256, 85)
        Me.ADzerofeederonstart.Name = "ADzerofeederonstart"
        Me.ADzerofeederonstart.Size = New System.Drawing.Size(124, 17)
        Me.ADzerofeederonstart.TabIndex = 0
        Me.ADzerofeederonstart.TabStop = False
        Me.ADzerofeederonstart.Text = "Zero Feeder on Start"
        Me.ToolTip1.SetToolTip(Me.ADzerofeederonstart, "Zero Feeder on Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "set the Feeder Position to zero " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the start button is clicked.")
        Me.ToolTip2.SetToolTip(Me.ADzerofeederonstart, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADzerofeederonstart.UseVisualStyleBackColor = False
        '
        'ADreturntozero
        '
        Me.ADreturntozero.AutoSize = True
        Me.ADreturntozero.BackColor = System.Drawing.Color.Transparent
        Me.ADreturntozero.Location = New System.Drawing.Point(256, 102)
        Me.ADreturntozero.Name = "ADreturntozero"
        Me.ADreturntozero.Size = New System.Drawing.Size(140, 17)
        Me.ADreturntozero.TabIndex = 0
        Me.ADreturntozero.TabStop = False
        Me.ADreturntozero.Text = "Return to Zero on Finish"
        Me.ToolTip1.SetToolTip(Me.ADreturntozero, "Return to Zero on Finish" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checking this box will make" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "the feeder return to zero" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "position when it has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "winding the bobbin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADreturntozero.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(158, 100)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(78, 20)
        Me.Button8.TabIndex = 0
        Me.Button8.TabStop = False
        Me.Button8.Text = "Goto Zero"
        Me.ToolTip1.SetToolTip(Me.Button8, resources.GetString("Button8.ToolTip"))
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ADRPMBOX
        '
        Me.ADRPMBOX.AutoSize = True
        Me.ADRPMBOX.BackColor = System.Drawing.Color.Black
        Me.ADRPMBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADRPMBOX.ForeColor = System.Drawing.Color.Lime
        Me.ADRPMBOX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRPMBOX.Location = New System.Drawing.Point(321, 28)
        Me.ADRPMBOX.Name = "ADRPMBOX"
        Me.ADRPMBOX.Size = New System.Drawing.Size(78, 31)
        Me.ADRPMBOX.TabIndex = 116
        Me.ADRPMBOX.Text = "0000"
        Me.ToolTip1.SetToolTip(Me.ADRPMBOX, "This display shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the speed that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bobbin motor is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "running.")
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(158, 78)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(78, 20)
        Me.Button14.TabIndex = 0
        Me.Button14.TabStop = False
        Me.Button14.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button14, "Clicking the Reset button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will reset the Feeder Position" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "counter to zero.")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(345, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 13)
        Me.Label48.TabIndex = 117
        Me.Label48.Text = "RPM"
        Me.ToolTip1.SetToolTip(Me.Label48, "This display shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the speed that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bobbin motor is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "running.")
        '
        'ADwindingsscript
        '
        Me.ADwindingsscript.AutoSize = True
        Me.ADwindingsscript.BackColor = System.Drawing.Color.Black
        Me.ADwindingsscript.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADwindingsscript.ForeColor = System.Drawing.Color.Lime
        Me.ADwindingsscript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADwindingsscript.Location = New System.Drawing.Point(150, 28)
        Me.ADwindingsscript.Name = "ADwindingsscript"
        Me.ADwindingsscript.Size = New System.Drawing.Size(151, 31)
        Me.ADwindingsscript.TabIndex = 114
        Me.ADwindingsscript.Text = "00000.000"
        Me.ToolTip1.SetToolTip(Me.ADwindingsscript, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        '
        'ADFpos
        '
        Me.ADFpos.AutoSize = True
        Me.ADFpos.BackColor = System.Drawing.Color.Black
        Me.ADFpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADFpos.ForeColor = System.Drawing.Color.Lime
        Me.ADFpos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADFpos.Location = New System.Drawing.Point(11, 82)
        Me.ADFpos.Name = "ADFpos"
        Me.ADFpos.Size = New System.Drawing.Size(135, 31)
        Me.ADFpos.TabIndex = 164
        Me.ADFpos.Text = "000.0000"
        '
        'ADLabel8
        '
        Me.ADLabel8.AutoSize = True
        Me.ADLabel8.BackColor = System.Drawing.Color.Black
        Me.ADLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADLabel8.ForeColor = System.Drawing.Color.Lime
        Me.ADLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADLabel8.Location = New System.Drawing.Point(11, 28)
        Me.ADLabel8.Name = "ADLabel8"
        Me.ADLabel8.Size = New System.Drawing.Size(110, 31)
        Me.ADLabel8.TabIndex = 106
        Me.ADLabel8.Text = "000000"
        Me.ToolTip1.SetToolTip(Me.ADLabel8, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of commands" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been processed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(12, 68)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 13)
        Me.Label70.TabIndex = 165
        Me.Label70.Text = "Feeder Position"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 12)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(142, 13)
        Me.Label51.TabIndex = 107
        Me.Label51.Text = "Script Commands Processed"
        Me.ToolTip1.SetToolTip(Me.Label51, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of commands" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been processed.")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(177, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 13)
        Me.Label52.TabIndex = 115
        Me.Label52.Text = "Winds Completed"
        Me.ToolTip1.SetToolTip(Me.Label52, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        '
        'ADGroupBox24
        '
        Me.ADGroupBox24.BackColor = System.Drawing.Color.White
        Me.ADGroupBox24.Controls.Add(Me.ADRadioButton10)
        Me.ADGroupBox24.Controls.Add(Me.ADFinishRampT)
        Me.ADGroupBox24.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox24.Location = New System.Drawing.Point(772, 106)
        Me.ADGroupBox24.Name = "ADGroupBox24"
        Me.ADGroupBox24.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox24.TabIndex = 176
        Me.ADGroupBox24.TabStop = False
        Me.ADGroupBox24.Text = "Finish Ramp"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox24, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        '
        'ADRadioButton10
        '
        Me.ADRadioButton10.AutoSize = True
        Me.ADRadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton10.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton10.Name = "ADRadioButton10"
        Me.ADRadioButton10.Size = New System.Drawing.Size(50, 17)
        Me.ADRadioButton10.TabIndex = 0
        Me.ADRadioButton10.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton10, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ADRadioButton10.UseVisualStyleBackColor = True
        '
        'ADFinishRampT
        '
        Me.ADFinishRampT.AutoSize = True
        Me.ADFinishRampT.Checked = True
        Me.ADFinishRampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADFinishRampT.Location = New System.Drawing.Point(6, 19)
        Me.ADFinishRampT.Name = "ADFinishRampT"
        Me.ADFinishRampT.Size = New System.Drawing.Size(47, 17)
        Me.ADFinishRampT.TabIndex = 0
        Me.ADFinishRampT.TabStop = True
        Me.ADFinishRampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADFinishRampT, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ADFinishRampT.UseVisualStyleBackColor = True
        '
        'ADGroupBox27
        '
        Me.ADGroupBox27.BackColor = System.Drawing.Color.White
        Me.ADGroupBox27.Controls.Add(Me.ADStartramp)
        Me.ADGroupBox27.Controls.Add(Me.ADstartrampT)
        Me.ADGroupBox27.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox27.Location = New System.Drawing.Point(478, 39)
        Me.ADGroupBox27.Name = "ADGroupBox27"
        Me.ADGroupBox27.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox27.TabIndex = 173
        Me.ADGroupBox27.TabStop = False
        Me.ADGroupBox27.Text = "Start Ramp"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox27, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        '
        'ADStartramp
        '
        Me.ADStartramp.AutoSize = True
        Me.ADStartramp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADStartramp.Location = New System.Drawing.Point(6, 38)
        Me.ADStartramp.Name = "ADStartramp"
        Me.ADStartramp.Size = New System.Drawing.Size(50, 17)
        Me.ADStartramp.TabIndex = 0
        Me.ADStartramp.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADStartramp, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ADStartramp.UseVisualStyleBackColor = True
        '
        'ADstartrampT
        '
        Me.ADstartrampT.AutoSize = True
        Me.ADstartrampT.Checked = True
        Me.ADstartrampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADstartrampT.Location = New System.Drawing.Point(6, 19)
        Me.ADstartrampT.Name = "ADstartrampT"
        Me.ADstartrampT.Size = New System.Drawing.Size(47, 17)
        Me.ADstartrampT.TabIndex = 0
        Me.ADstartrampT.TabStop = True
        Me.ADstartrampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADstartrampT, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ADstartrampT.UseVisualStyleBackColor = True
        '
        'ADGroupBox25
        '
        Me.ADGroupBox25.BackColor = System.Drawing.Color.White
        Me.ADGroupBox25.Controls.Add(Me.Label67)
        Me.ADGroupBox25.Controls.Add(Me.ADcalculatedspeed)
        Me.ADGroupBox25.Controls.Add(Me.Label110)
        Me.ADGroupBox25.Controls.Add(Me.ADSpeedco)
        Me.ADGroupBox25.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox25.Location = New System.Drawing.Point(662, 106)
        Me.ADGroupBox25.Name = "ADGroupBox25"
        Me.ADGroupBox25.Size = New System.Drawing.Size(104, 61)
        Me.ADGroupBox25.TabIndex = 175
        Me.ADGroupBox25.TabStop = False
        Me.ADGroupBox25.Text = "Speed RPM"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox25, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(6, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 13)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "Calc"
        '
        'ADcalculatedspeed
        '
        Me.ADcalculatedspeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ADcalculatedspeed.Location = New System.Drawing.Point(56, 38)
        Me.ADcalculatedspeed.Name = "ADcalculatedspeed"
        Me.ADcalculatedspeed.Size = New System.Drawing.Size(43, 20)
        Me.ADcalculatedspeed.TabIndex = 0
        Me.ADcalculatedspeed.TabStop = False
        Me.ADcalculatedspeed.Text = "300"
        Me.ToolTip1.SetToolTip(Me.ADcalculatedspeed, resources.GetString("ADcalculatedspeed.ToolTip"))
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(6, 19)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 13)
        Me.Label110.TabIndex = 7
        Me.Label110.Text = "Desired"
        '
        'ADSpeedco
        '
        Me.ADSpeedco.BackColor = System.Drawing.Color.PaleGreen
        Me.ADSpeedco.Location = New System.Drawing.Point(55, 14)
        Me.ADSpeedco.Name = "ADSpeedco"
        Me.ADSpeedco.Size = New System.Drawing.Size(43, 20)
        Me.ADSpeedco.TabIndex = 0
        Me.ADSpeedco.TabStop = False
        Me.ADSpeedco.Text = "300"
        Me.ToolTip1.SetToolTip(Me.ADSpeedco, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'ADButton7
        '
        Me.ADButton7.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton7.ForeColor = System.Drawing.Color.Black
        Me.ADButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton7.Location = New System.Drawing.Point(774, 176)
        Me.ADButton7.Name = "ADButton7"
        Me.ADButton7.Size = New System.Drawing.Size(90, 23)
        Me.ADButton7.TabIndex = 168
        Me.ADButton7.TabStop = False
        Me.ADButton7.Text = "Add Command"
        Me.ToolTip1.SetToolTip(Me.ADButton7, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        Me.ADButton7.UseVisualStyleBackColor = False
        '
        'ADGroupBox29
        '
        Me.ADGroupBox29.BackColor = System.Drawing.Color.White
        Me.ADGroupBox29.Controls.Add(Me.ADWinds2)
        Me.ADGroupBox29.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox29.Location = New System.Drawing.Point(674, 39)
        Me.ADGroupBox29.Name = "ADGroupBox29"
        Me.ADGroupBox29.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox29.TabIndex = 171
        Me.ADGroupBox29.TabStop = False
        Me.ADGroupBox29.Text = "Winds"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox29, resources.GetString("ADGroupBox29.ToolTip"))
        '
        'ADWinds2
        '
        Me.ADWinds2.BackColor = System.Drawing.Color.PaleGreen
        Me.ADWinds2.Location = New System.Drawing.Point(6, 25)
        Me.ADWinds2.Name = "ADWinds2"
        Me.ADWinds2.Size = New System.Drawing.Size(77, 20)
        Me.ADWinds2.TabIndex = 0
        Me.ADWinds2.TabStop = False
        Me.ADWinds2.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ADWinds2, resources.GetString("ADWinds2.ToolTip"))
        '
        'ADGroupBox13
        '
        Me.ADGroupBox13.BackColor = System.Drawing.Color.White
        Me.ADGroupBox13.Controls.Add(Me.ADhomeit)
        Me.ADGroupBox13.Controls.Add(Me.Button20)
        Me.ADGroupBox13.Controls.Add(Me.ADmsover)
        Me.ADGroupBox13.Controls.Add(Me.Label53)
        Me.ADGroupBox13.Controls.Add(Me.ADButton12)
        Me.ADGroupBox13.Controls.Add(Me.ADButton25)
        Me.ADGroupBox13.Controls.Add(Me.Label54)
        Me.ADGroupBox13.Controls.Add(Me.ADButton24)
        Me.ADGroupBox13.Controls.Add(Me.ADTextBox39)
        Me.ADGroupBox13.Controls.Add(Me.ADButton18)
        Me.ADGroupBox13.Controls.Add(Me.Label55)
        Me.ADGroupBox13.Controls.Add(Me.ADButton19)
        Me.ADGroupBox13.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox13.Location = New System.Drawing.Point(25, 414)
        Me.ADGroupBox13.Name = "ADGroupBox13"
        Me.ADGroupBox13.Size = New System.Drawing.Size(408, 112)
        Me.ADGroupBox13.TabIndex = 167
        Me.ADGroupBox13.TabStop = False
        Me.ADGroupBox13.Text = "Controls"
        '
        'ADhomeit
        '
        Me.ADhomeit.BackColor = System.Drawing.Color.Yellow
        Me.ADhomeit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADhomeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADhomeit.ForeColor = System.Drawing.Color.Black
        Me.ADhomeit.Image = Global.DALVOLIX.My.Resources.Resources.home
        Me.ADhomeit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADhomeit.Location = New System.Drawing.Point(295, 16)
        Me.ADhomeit.Name = "ADhomeit"
        Me.ADhomeit.Size = New System.Drawing.Size(76, 37)
        Me.ADhomeit.TabIndex = 0
        Me.ADhomeit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADhomeit, "Clicking the Home button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The machine will move the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                    "to the left until it reaches the limit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "switch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It then moves the feeder to the right" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "using the offset distance that is set.")
        Me.ADhomeit.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Image = Global.DALVOLIX.My.Resources.Resources.Q
        Me.Button20.Location = New System.Drawing.Point(215, 62)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 22)
        Me.Button20.TabIndex = 0
        Me.Button20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button20, "Clicking this button shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Manual Speed Override" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Warning screen.")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'ADmsover
        '
        Me.ADmsover.AutoSize = True
        Me.ADmsover.BackColor = System.Drawing.Color.Transparent
        Me.ADmsover.Location = New System.Drawing.Point(241, 67)
        Me.ADmsover.Name = "ADmsover"
        Me.ADmsover.Size = New System.Drawing.Size(138, 17)
        Me.ADmsover.TabIndex = 0
        Me.ADmsover.TabStop = False
        Me.ADmsover.Text = "Manual Speed Override"
        Me.ToolTip1.SetToolTip(Me.ADmsover, resources.GetString("ADmsover.ToolTip"))
        Me.ADmsover.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(127, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 26)
        Me.Label53.TabIndex = 76
        Me.Label53.Text = "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right"
        '
        'ADButton12
        '
        Me.ADButton12.BackColor = System.Drawing.Color.OrangeRed
        Me.ADButton12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADButton12.ForeColor = System.Drawing.Color.White
        Me.ADButton12.Image = Global.DALVOLIX.My.Resources.Resources._stop
        Me.ADButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton12.Location = New System.Drawing.Point(115, 16)
        Me.ADButton12.Name = "ADButton12"
        Me.ADButton12.Size = New System.Drawing.Size(76, 37)
        Me.ADButton12.TabIndex = 0
        Me.ADButton12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton12, "Clicking the Stop button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will stop the script being processed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton12.UseVisualStyleBackColor = False
        '
        'ADButton25
        '
        Me.ADButton25.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton25.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADButton25.ForeColor = System.Drawing.Color.Black
        Me.ADButton25.Image = Global.DALVOLIX.My.Resources.Resources.rightarrow
        Me.ADButton25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton25.Location = New System.Drawing.Point(76, 63)
        Me.ADButton25.Name = "ADButton25"
        Me.ADButton25.Size = New System.Drawing.Size(45, 43)
        Me.ADButton25.TabIndex = 0
        Me.ADButton25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton25, "Clicking the right arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the right.")
        Me.ADButton25.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(215, 92)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 13)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "Travel per click"
        Me.ToolTip1.SetToolTip(Me.Label54, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'ADButton24
        '
        Me.ADButton24.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton24.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADButton24.ForeColor = System.Drawing.Color.Black
        Me.ADButton24.Image = Global.DALVOLIX.My.Resources.Resources.leftarrow
        Me.ADButton24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton24.Location = New System.Drawing.Point(25, 63)
        Me.ADButton24.Name = "ADButton24"
        Me.ADButton24.Size = New System.Drawing.Size(45, 43)
        Me.ADButton24.TabIndex = 0
        Me.ADButton24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton24, "Clicking the left arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton24.UseVisualStyleBackColor = False
        '
        'ADTextBox39
        '
        Me.ADTextBox39.BackColor = System.Drawing.Color.PaleGreen
        Me.ADTextBox39.Location = New System.Drawing.Point(303, 85)
        Me.ADTextBox39.Name = "ADTextBox39"
        Me.ADTextBox39.ReadOnly = True
        Me.ADTextBox39.Size = New System.Drawing.Size(34, 20)
        Me.ADTextBox39.TabIndex = 0
        Me.ADTextBox39.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADTextBox39, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'ADButton18
        '
        Me.ADButton18.BackColor = System.Drawing.Color.LawnGreen
        Me.ADButton18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADButton18.ForeColor = System.Drawing.Color.Black
        Me.ADButton18.Image = Global.DALVOLIX.My.Resources.Resources.start
        Me.ADButton18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton18.Location = New System.Drawing.Point(25, 16)
        Me.ADButton18.Name = "ADButton18"
        Me.ADButton18.Size = New System.Drawing.Size(76, 37)
        Me.ADButton18.TabIndex = 0
        Me.ADButton18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton18, "Clicking the Start button will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start executing each command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the script window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton18.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(347, 92)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 13)
        Me.Label55.TabIndex = 72
        Me.Label55.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label55, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'ADButton19
        '
        Me.ADButton19.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ADButton19.Enabled = False
        Me.ADButton19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ADButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADButton19.ForeColor = System.Drawing.Color.Black
        Me.ADButton19.Image = Global.DALVOLIX.My.Resources.Resources.pause
        Me.ADButton19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton19.Location = New System.Drawing.Point(205, 16)
        Me.ADButton19.Name = "ADButton19"
        Me.ADButton19.Size = New System.Drawing.Size(76, 37)
        Me.ADButton19.TabIndex = 0
        Me.ADButton19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton19, "Clicking the Pause button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will pause the current command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The button will change to Resume " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and will continue w" &
                "hen clicked.")
        Me.ADButton19.UseVisualStyleBackColor = False
        '
        'ADGroupBox26
        '
        Me.ADGroupBox26.BackColor = System.Drawing.Color.White
        Me.ADGroupBox26.Controls.Add(Me.ADRadioButton7)
        Me.ADGroupBox26.Controls.Add(Me.ADPauseCo)
        Me.ADGroupBox26.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox26.Location = New System.Drawing.Point(576, 106)
        Me.ADGroupBox26.Name = "ADGroupBox26"
        Me.ADGroupBox26.Size = New System.Drawing.Size(79, 61)
        Me.ADGroupBox26.TabIndex = 174
        Me.ADGroupBox26.TabStop = False
        Me.ADGroupBox26.Text = "End Pause"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox26, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and machine after the" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "command has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of Winds.")
        '
        'ADRadioButton7
        '
        Me.ADRadioButton7.AutoSize = True
        Me.ADRadioButton7.Checked = True
        Me.ADRadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton7.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton7.Name = "ADRadioButton7"
        Me.ADRadioButton7.Size = New System.Drawing.Size(50, 17)
        Me.ADRadioButton7.TabIndex = 0
        Me.ADRadioButton7.TabStop = True
        Me.ADRadioButton7.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton7, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "and machine after the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of Winds.")
        Me.ADRadioButton7.UseVisualStyleBackColor = True
        '
        'ADPauseCo
        '
        Me.ADPauseCo.AutoSize = True
        Me.ADPauseCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADPauseCo.Location = New System.Drawing.Point(6, 19)
        Me.ADPauseCo.Name = "ADPauseCo"
        Me.ADPauseCo.Size = New System.Drawing.Size(47, 17)
        Me.ADPauseCo.TabIndex = 0
        Me.ADPauseCo.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADPauseCo, "End Pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pauses the software " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "and machine after the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command has completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount of Winds.")
        Me.ADPauseCo.UseVisualStyleBackColor = True
        '
        'ADGroupBox28
        '
        Me.ADGroupBox28.BackColor = System.Drawing.Color.White
        Me.ADGroupBox28.Controls.Add(Me.ADRadioButton5)
        Me.ADGroupBox28.Controls.Add(Me.ADWireRight)
        Me.ADGroupBox28.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox28.Location = New System.Drawing.Point(478, 106)
        Me.ADGroupBox28.Name = "ADGroupBox28"
        Me.ADGroupBox28.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox28.TabIndex = 172
        Me.ADGroupBox28.TabStop = False
        Me.ADGroupBox28.Text = "Wire Direction"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox28, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ADRadioButton5
        '
        Me.ADRadioButton5.AutoSize = True
        Me.ADRadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton5.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton5.Name = "ADRadioButton5"
        Me.ADRadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.ADRadioButton5.TabIndex = 0
        Me.ADRadioButton5.Text = "Left"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton5, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.ADRadioButton5.UseVisualStyleBackColor = True
        '
        'ADWireRight
        '
        Me.ADWireRight.AutoSize = True
        Me.ADWireRight.Checked = True
        Me.ADWireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADWireRight.Location = New System.Drawing.Point(6, 19)
        Me.ADWireRight.Name = "ADWireRight"
        Me.ADWireRight.Size = New System.Drawing.Size(50, 17)
        Me.ADWireRight.TabIndex = 0
        Me.ADWireRight.TabStop = True
        Me.ADWireRight.Text = "Right"
        Me.ToolTip1.SetToolTip(Me.ADWireRight, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.ADWireRight.UseVisualStyleBackColor = True
        '
        'ADGroupBox31
        '
        Me.ADGroupBox31.BackColor = System.Drawing.Color.White
        Me.ADGroupBox31.Controls.Add(Me.ADDIRCCW)
        Me.ADGroupBox31.Controls.Add(Me.ADDIRCW)
        Me.ADGroupBox31.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox31.Location = New System.Drawing.Point(772, 39)
        Me.ADGroupBox31.Name = "ADGroupBox31"
        Me.ADGroupBox31.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox31.TabIndex = 169
        Me.ADGroupBox31.TabStop = False
        Me.ADGroupBox31.Text = "Bob Direction"
    End Sub
End Class
