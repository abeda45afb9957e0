Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'tbSq1P15
        '
        Me.tbSq1P15.Location = New System.Drawing.Point(696, 155)
        Me.tbSq1P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P15.Name = "tbSq1P15"
        Me.tbSq1P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P15.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.tbSq1P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P14
        '
        Me.tbSq1P14.Location = New System.Drawing.Point(664, 155)
        Me.tbSq1P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P14.Name = "tbSq1P14"
        Me.tbSq1P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P14.TabIndex = 102
        Me.ToolTip1.SetToolTip(Me.tbSq1P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P13
        '
        Me.tbSq1P13.Location = New System.Drawing.Point(632, 155)
        Me.tbSq1P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P13.Name = "tbSq1P13"
        Me.tbSq1P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P13.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.tbSq1P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P12
        '
        Me.tbSq1P12.Location = New System.Drawing.Point(600, 155)
        Me.tbSq1P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P12.Name = "tbSq1P12"
        Me.tbSq1P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P12.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.tbSq1P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P11
        '
        Me.tbSq1P11.Location = New System.Drawing.Point(568, 155)
        Me.tbSq1P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P11.Name = "tbSq1P11"
        Me.tbSq1P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P11.TabIndex = 99
        Me.ToolTip1.SetToolTip(Me.tbSq1P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P10
        '
        Me.tbSq1P10.Location = New System.Drawing.Point(536, 155)
        Me.tbSq1P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P10.Name = "tbSq1P10"
        Me.tbSq1P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P10.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.tbSq1P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P9
        '
        Me.tbSq1P9.Location = New System.Drawing.Point(504, 155)
        Me.tbSq1P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P9.Name = "tbSq1P9"
        Me.tbSq1P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P9.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.tbSq1P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P8
        '
        Me.tbSq1P8.Location = New System.Drawing.Point(472, 155)
        Me.tbSq1P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P8.Name = "tbSq1P8"
        Me.tbSq1P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P8.TabIndex = 96
        Me.ToolTip1.SetToolTip(Me.tbSq1P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P7
        '
        Me.tbSq1P7.Location = New System.Drawing.Point(440, 155)
        Me.tbSq1P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P7.Name = "tbSq1P7"
        Me.tbSq1P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P7.TabIndex = 95
        Me.ToolTip1.SetToolTip(Me.tbSq1P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P6
        '
        Me.tbSq1P6.Location = New System.Drawing.Point(408, 155)
        Me.tbSq1P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P6.Name = "tbSq1P6"
        Me.tbSq1P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P6.TabIndex = 94
        '
        'tbSq1P5
        '
        Me.tbSq1P5.Location = New System.Drawing.Point(376, 155)
        Me.tbSq1P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P5.Name = "tbSq1P5"
        Me.tbSq1P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P5.TabIndex = 93
        '
        'tbSq1P4
        '
        Me.tbSq1P4.Location = New System.Drawing.Point(344, 155)
        Me.tbSq1P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P4.Name = "tbSq1P4"
        Me.tbSq1P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P4.TabIndex = 92
        Me.ToolTip1.SetToolTip(Me.tbSq1P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P3
        '
        Me.tbSq1P3.Location = New System.Drawing.Point(312, 155)
        Me.tbSq1P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P3.Name = "tbSq1P3"
        Me.tbSq1P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P3.TabIndex = 91
        Me.ToolTip1.SetToolTip(Me.tbSq1P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P2
        '
        Me.tbSq1P2.Location = New System.Drawing.Point(280, 155)
        Me.tbSq1P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P2.Name = "tbSq1P2"
        Me.tbSq1P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P2.TabIndex = 90
        Me.ToolTip1.SetToolTip(Me.tbSq1P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P1
        '
        Me.tbSq1P1.Location = New System.Drawing.Point(248, 155)
        Me.tbSq1P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P1.Name = "tbSq1P1"
        Me.tbSq1P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P1.TabIndex = 89
        Me.ToolTip1.SetToolTip(Me.tbSq1P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'cbLed0
        '
        Me.cbLed0.AutoSize = True
        Me.cbLed0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLed0.ForeColor = System.Drawing.Color.White
        Me.cbLed0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbLed0.Location = New System.Drawing.Point(77, 21)
        Me.cbLed0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLed0.Name = "cbLed0"
        Me.cbLed0.Size = New System.Drawing.Size(251, 29)
        Me.cbLed0.TabIndex = 55
        Me.cbLed0.Text = "Activate  LED Patterns"
        Me.cbLed0.UseVisualStyleBackColor = True
        '
        'lblLEDStxt
        '
        Me.lblLEDStxt.AutoSize = True
        Me.lblLEDStxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLEDStxt.ForeColor = System.Drawing.Color.White
        Me.lblLEDStxt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLEDStxt.Location = New System.Drawing.Point(40, 453)
        Me.lblLEDStxt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLEDStxt.Name = "lblLEDStxt"
        Me.lblLEDStxt.Size = New System.Drawing.Size(136, 20)
        Me.lblLEDStxt.TabIndex = 30
        Me.lblLEDStxt.Text = "Speed of LEDs"
        '
        'lblLedTips
        '
        Me.lblLedTips.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLedTips.ForeColor = System.Drawing.Color.White
        Me.lblLedTips.Location = New System.Drawing.Point(391, 453)
        Me.lblLedTips.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLedTips.Name = "lblLedTips"
        Me.lblLedTips.Size = New System.Drawing.Size(403, 63)
        Me.lblLedTips.TabIndex = 122
        Me.lblLedTips.Text = "Please use a two digit HEX number for the fields above.  Also use xx to skip any " & _
            "box(es)."
        '
        'HScrollBar4
        '
        Me.HScrollBar4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4.LargeChange = 100
        Me.HScrollBar4.Location = New System.Drawing.Point(20, 485)
        Me.HScrollBar4.Maximum = 3000
        Me.HScrollBar4.Minimum = 100
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(336, 15)
        Me.HScrollBar4.SmallChange = 100
        Me.HScrollBar4.TabIndex = 29
        Me.HScrollBar4.TabStop = True
        Me.HScrollBar4.Value = 200
        '
        'tabHelp
        '
        Me.tabHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabHelp.Controls.Add(Me.lblCMDsent)
        Me.tabHelp.Controls.Add(Me.Button16)
        Me.tabHelp.Controls.Add(Me.PictureBox14)
        Me.tabHelp.Location = New System.Drawing.Point(4, 25)
        Me.tabHelp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabHelp.Name = "tabHelp"
        Me.tabHelp.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabHelp.Size = New System.Drawing.Size(799, 628)
        Me.tabHelp.TabIndex = 6
        Me.tabHelp.Text = "Help"
        '
        'lblCMDsent
        '
        Me.lblCMDsent.AutoSize = True
        Me.lblCMDsent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCMDsent.ForeColor = System.Drawing.Color.White
        Me.lblCMDsent.Location = New System.Drawing.Point(33, 68)
        Me.lblCMDsent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCMDsent.Name = "lblCMDsent"
        Me.lblCMDsent.Size = New System.Drawing.Size(62, 20)
        Me.lblCMDsent.TabIndex = 110
        Me.lblCMDsent.Text = "CMD="
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(32, 22)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(257, 41)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "Rovio Commander Help"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.donate
        Me.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox14.Location = New System.Drawing.Point(37, 91)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(413, 210)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 109
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.18868!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(992, 670)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 20)
        Me.Label45.TabIndex = 46
        Me.Label45.Text = "Label45"
        Me.Label45.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "http://www.help-site.example/help2.htm"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(879, 743)
        Me.Controls.Add(Me.Panel2)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmSettings"
        Me.Text = "Settings"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabVideo.ResumeLayout(False)
        Me.tabVideo.PerformLayout()
        CType(Me.tbTunerVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TunerChannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbTunerVolumeFU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbMic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbSpeaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodecQuality, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCamrea.ResumeLayout(False)
        Me.tabCamrea.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel1_Resolution.ResumeLayout(False)
        Me.Panel1_Resolution.PerformLayout()
        Me.tabFeatures.ResumeLayout(False)
        Me.tabFeatures.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMotionDetection.ResumeLayout(False)
        Me.tabMotionDetection.PerformLayout()
        CType(Me.tbMotionSens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTuning.ResumeLayout(False)
        Me.tabTuning.PerformLayout()
        Me.gbNightMode.ResumeLayout(False)
        Me.gbNightMode.PerformLayout()
        CType(Me.tbRovioBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8DockingTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7ManualTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6HomingTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5DriveTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_ManualDriveSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_Reverse_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_Forward_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_LeftRightSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbLED.ResumeLayout(False)
        Me.gbLED.PerformLayout()
        Me.tabHelp.ResumeLayout(False)
        Me.tabHelp.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
