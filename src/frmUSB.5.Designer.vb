Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.leftpic.TabIndex = 195
        Me.leftpic.TabStop = False
        Me.forwardpic.Image = My.Resources.Resources.downarrow
        Me.forwardpic.Location = New System.Drawing.Point(282, 261)
        Me.forwardpic.Name = "forwardpic"
        Me.forwardpic.Size = New System.Drawing.Size(48, 46)
        Me.forwardpic.TabIndex = 194
        Me.forwardpic.TabStop = False
        Me.reversepic.Image = My.Resources.Resources.uparrow
        Me.reversepic.Location = New System.Drawing.Point(146, 261)
        Me.reversepic.Name = "reversepic"
        Me.reversepic.Size = New System.Drawing.Size(48, 46)
        Me.reversepic.TabIndex = 193
        Me.reversepic.TabStop = False
        Me.homepic.Image = My.Resources.Resources.home
        Me.homepic.Location = New System.Drawing.Point(538, 107)
        Me.homepic.Name = "homepic"
        Me.homepic.Size = New System.Drawing.Size(108, 42)
        Me.homepic.TabIndex = 192
        Me.homepic.TabStop = False
        Me.pausepic.Image = My.Resources.Resources.pause
        Me.pausepic.Location = New System.Drawing.Point(402, 107)
        Me.pausepic.Name = "pausepic"
        Me.pausepic.Size = New System.Drawing.Size(108, 42)
        Me.pausepic.TabIndex = 191
        Me.pausepic.TabStop = False
        Me.stoppic.Image = My.Resources.Resources._stop
        Me.stoppic.Location = New System.Drawing.Point(252, 107)
        Me.stoppic.Name = "stoppic"
        Me.stoppic.Size = New System.Drawing.Size(108, 42)
        Me.stoppic.TabIndex = 190
        Me.stoppic.TabStop = False
        Me.startpic.Image = My.Resources.Resources.start
        Me.startpic.Location = New System.Drawing.Point(116, 107)
        Me.startpic.Name = "startpic"
        Me.startpic.Size = New System.Drawing.Size(108, 42)
        Me.startpic.TabIndex = 189
        Me.startpic.TabStop = False
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(971, 213)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(35, 13)
        Me.Label99.TabIndex = 190
        Me.Label99.Text = "BTPS"
        Me.TextBox9.Location = New System.Drawing.Point(975, 230)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(96, 20)
        Me.TextBox9.TabIndex = 189
        Me.TextBox9.Text = "0"
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(972, 271)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 13)
        Me.Label96.TabIndex = 188
        Me.Label96.Text = "FTPS"
        Me.TextBox6.Location = New System.Drawing.Point(975, 287)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(96, 20)
        Me.TextBox6.TabIndex = 187
        Me.TextBox6.Text = "0"
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(1081, 564)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 181
        Me.Label24.Text = "commands back"
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Standard Script Engine"
        Me.temptext.Location = New System.Drawing.Point(1045, 444)
        Me.temptext.Name = "temptext"
        Me.temptext.Size = New System.Drawing.Size(54, 20)
        Me.temptext.TabIndex = 182
        Me.ToolTip2.AutoPopDelay = 20000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 100
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Automated Bobbin Winding"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(1172, 527)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(156, 39)
        Me.Label69.TabIndex = 183
        Me.Label69.Text = "800 pulses= 13.333333334hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000 pulses = 16.666666667hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2000 pulses =" & _
            " 33.333333334hz"
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20000
        Me.Timer2.Interval = 1000
        Me.TempLSB.Location = New System.Drawing.Point(985, 165)
        Me.TempLSB.Name = "TempLSB"
        Me.TempLSB.Size = New System.Drawing.Size(181, 20)
        Me.TempLSB.TabIndex = 196
        Me.TempMSB.Location = New System.Drawing.Point(985, 129)
        Me.TempMSB.Name = "TempMSB"
        Me.TempMSB.Size = New System.Drawing.Size(181, 20)
        Me.TempMSB.TabIndex = 195
        Me.tempbinarycalc.Location = New System.Drawing.Point(982, 82)
        Me.tempbinarycalc.Name = "tempbinarycalc"
        Me.tempbinarycalc.Size = New System.Drawing.Size(184, 20)
        Me.tempbinarycalc.TabIndex = 194
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(101, 575)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(661, 24)
        Me.Label101.TabIndex = 197
        Me.Label101.Text = " This software must only be used with Firmware Version 1.1 or higher "
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(932, 608)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.TempLSB)
        Me.Controls.Add(Me.TempMSB)
        Me.Controls.Add(Me.tempbinarycalc)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.temptext)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.f5RAW)
        Me.Controls.Add(Me.f4RAW)
        Me.Controls.Add(Me.counttest)
        Me.Controls.Add(Me.f3RAW)
        Me.Controls.Add(Me.f2RAW)
        Me.Controls.Add(Me.f1RAW)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.f5)
        Me.Controls.Add(Me.f4)
        Me.Controls.Add(Me.f3)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.pulseresultback)
        Me.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmUSB"
        Me.Text = "CyvaLor Ltd CNC 200mm Coil Winder V2.1 2014"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ADGroupBox17.ResumeLayout(False)
        Me.ADGroupBox17.PerformLayout()
        Me.ADGroupBox24.ResumeLayout(False)
        Me.ADGroupBox24.PerformLayout()
        Me.ADGroupBox27.ResumeLayout(False)
        Me.ADGroupBox27.PerformLayout()
        Me.ADGroupBox25.ResumeLayout(False)
        Me.ADGroupBox25.PerformLayout()
        Me.ADGroupBox29.ResumeLayout(False)
        Me.ADGroupBox29.PerformLayout()
        Me.ADGroupBox13.ResumeLayout(False)
        Me.ADGroupBox13.PerformLayout()
        Me.ADGroupBox26.ResumeLayout(False)
        Me.ADGroupBox26.PerformLayout()
        Me.ADGroupBox28.ResumeLayout(False)
        Me.ADGroupBox28.PerformLayout()
        Me.ADGroupBox31.ResumeLayout(False)
        Me.ADGroupBox31.PerformLayout()
        Me.ADGroupBox30.ResumeLayout(False)
        Me.ADGroupBox30.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings.ResumeLayout(False)
        Me.Settings.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.rightpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.forwardpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reversepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.homepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pausepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stoppic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
