Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'btApplyTuning
        '
        Me.btApplyTuning.Size = New System.Drawing.Size(111, 60)
        Me.btApplyTuning.TabIndex = 17
        Me.btApplyTuning.Text = "Apply Tuning"
        Me.btApplyTuning.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(355, 20)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 60)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Get Tuning"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(67, 262)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 18)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Docking timeout:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(36, 228)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(158, 18)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Manual Turn Speed:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(33, 193)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(162, 18)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Homing Turn Speed:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(55, 159)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(143, 18)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Drive Turn Speed:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(32, 124)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 18)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Manual Drive Speed:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(79, 90)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 18)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Reverse Speed:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(83, 55)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(127, 18)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Forward Speed:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(63, 21)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 18)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Left Right Speed:"
        '
        'NumericUpDown8DockingTimeout
        '
        Me.NumericUpDown8DockingTimeout.AutoSize = True
        Me.NumericUpDown8DockingTimeout.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown8DockingTimeout.Location = New System.Drawing.Point(255, 260)
        Me.NumericUpDown8DockingTimeout.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown8DockingTimeout.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown8DockingTimeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8DockingTimeout.Name = "NumericUpDown8DockingTimeout"
        Me.NumericUpDown8DockingTimeout.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown8DockingTimeout.TabIndex = 7
        Me.NumericUpDown8DockingTimeout.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'NumericUpDown7ManualTurnSpeed
        '
        Me.NumericUpDown7ManualTurnSpeed.AutoSize = True
        Me.NumericUpDown7ManualTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown7ManualTurnSpeed.Location = New System.Drawing.Point(256, 225)
        Me.NumericUpDown7ManualTurnSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown7ManualTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown7ManualTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7ManualTurnSpeed.Name = "NumericUpDown7ManualTurnSpeed"
        Me.NumericUpDown7ManualTurnSpeed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown7ManualTurnSpeed.TabIndex = 6
        Me.NumericUpDown7ManualTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown6HomingTurnSpeed
        '
        Me.NumericUpDown6HomingTurnSpeed.AutoSize = True
        Me.NumericUpDown6HomingTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown6HomingTurnSpeed.Location = New System.Drawing.Point(255, 191)
        Me.NumericUpDown6HomingTurnSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown6HomingTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown6HomingTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6HomingTurnSpeed.Name = "NumericUpDown6HomingTurnSpeed"
        Me.NumericUpDown6HomingTurnSpeed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown6HomingTurnSpeed.TabIndex = 5
        Me.NumericUpDown6HomingTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5DriveTurnSpeed
        '
        Me.NumericUpDown5DriveTurnSpeed.AutoSize = True
        Me.NumericUpDown5DriveTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown5DriveTurnSpeed.Location = New System.Drawing.Point(256, 156)
        Me.NumericUpDown5DriveTurnSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown5DriveTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown5DriveTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5DriveTurnSpeed.Name = "NumericUpDown5DriveTurnSpeed"
        Me.NumericUpDown5DriveTurnSpeed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown5DriveTurnSpeed.TabIndex = 4
        Me.NumericUpDown5DriveTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown4_ManualDriveSpeed
        '
        Me.NumericUpDown4_ManualDriveSpeed.AutoSize = True
        Me.NumericUpDown4_ManualDriveSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown4_ManualDriveSpeed.Location = New System.Drawing.Point(255, 122)
        Me.NumericUpDown4_ManualDriveSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown4_ManualDriveSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown4_ManualDriveSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4_ManualDriveSpeed.Name = "NumericUpDown4_ManualDriveSpeed"
        Me.NumericUpDown4_ManualDriveSpeed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown4_ManualDriveSpeed.TabIndex = 3
        Me.NumericUpDown4_ManualDriveSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown3_Reverse_Speed
        '
        Me.NumericUpDown3_Reverse_Speed.AutoSize = True
        Me.NumericUpDown3_Reverse_Speed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown3_Reverse_Speed.Location = New System.Drawing.Point(255, 87)
        Me.NumericUpDown3_Reverse_Speed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown3_Reverse_Speed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown3_Reverse_Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3_Reverse_Speed.Name = "NumericUpDown3_Reverse_Speed"
        Me.NumericUpDown3_Reverse_Speed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown3_Reverse_Speed.TabIndex = 2
        Me.NumericUpDown3_Reverse_Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2_Forward_Speed
        '
        Me.NumericUpDown2_Forward_Speed.AutoSize = True
        Me.NumericUpDown2_Forward_Speed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown2_Forward_Speed.Location = New System.Drawing.Point(255, 53)
        Me.NumericUpDown2_Forward_Speed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown2_Forward_Speed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown2_Forward_Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2_Forward_Speed.Name = "NumericUpDown2_Forward_Speed"
        Me.NumericUpDown2_Forward_Speed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown2_Forward_Speed.TabIndex = 1
        Me.NumericUpDown2_Forward_Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1_LeftRightSpeed
        '
        Me.NumericUpDown1_LeftRightSpeed.AutoSize = True
        Me.NumericUpDown1_LeftRightSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown1_LeftRightSpeed.Location = New System.Drawing.Point(255, 18)
        Me.NumericUpDown1_LeftRightSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown1_LeftRightSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown1_LeftRightSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1_LeftRightSpeed.Name = "NumericUpDown1_LeftRightSpeed"
        Me.NumericUpDown1_LeftRightSpeed.Size = New System.Drawing.Size(68, 24)
        Me.NumericUpDown1_LeftRightSpeed.TabIndex = 0
        Me.NumericUpDown1_LeftRightSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.donate
        Me.PictureBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox11.Location = New System.Drawing.Point(387, 246)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(151, 71)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 227
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.gbLED)
        Me.TabPage1.Controls.Add(Me.lblLEDStxt)
        Me.TabPage1.Controls.Add(Me.lblLedTips)
        Me.TabPage1.Controls.Add(Me.HScrollBar4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(799, 628)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "LED Control"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.donate
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(237, 430)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 43)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 243
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'gbLED
        '
        Me.gbLED.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.gbLED.Controls.Add(Me.TimerLightsOnMoving)
        Me.gbLED.Controls.Add(Me.cbPrePat14)
        Me.gbLED.Controls.Add(Me.cbPrePat13)
        Me.gbLED.Controls.Add(Me.cbPrePat12)
        Me.gbLED.Controls.Add(Me.cbPrePat11)
        Me.gbLED.Controls.Add(Me.cbPrePat10)
        Me.gbLED.Controls.Add(Me.cbPrePat9)
        Me.gbLED.Controls.Add(Me.cbPrePat8)
        Me.gbLED.Controls.Add(Me.cbPrePat7)
        Me.gbLED.Controls.Add(Me.cbPrePat6)
        Me.gbLED.Controls.Add(Me.cbPrePat5)
        Me.gbLED.Controls.Add(Me.cbPrePat4)
        Me.gbLED.Controls.Add(Me.cbPrePat3)
        Me.gbLED.Controls.Add(Me.cbPrePat2)
        Me.gbLED.Controls.Add(Me.cbPrePat1)
        Me.gbLED.Controls.Add(Me.cbPat8)
        Me.gbLED.Controls.Add(Me.cbPat7)
        Me.gbLED.Controls.Add(Me.cbPat6)
        Me.gbLED.Controls.Add(Me.cbPat5)
        Me.gbLED.Controls.Add(Me.cbPat4)
        Me.gbLED.Controls.Add(Me.cbPat3)
        Me.gbLED.Controls.Add(Me.cbPat2)
        Me.gbLED.Controls.Add(Me.cbPat1)
        Me.gbLED.Controls.Add(Me.tbSq8P7)
        Me.gbLED.Controls.Add(Me.tbSq8P16)
        Me.gbLED.Controls.Add(Me.tbSq8P15)
        Me.gbLED.Controls.Add(Me.tbSq8P14)
        Me.gbLED.Controls.Add(Me.tbSq8P13)
        Me.gbLED.Controls.Add(Me.tbSq8P12)
        Me.gbLED.Controls.Add(Me.tbSq8P11)
        Me.gbLED.Controls.Add(Me.tbSq8P10)
        Me.gbLED.Controls.Add(Me.tbSq8P9)
        Me.gbLED.Controls.Add(Me.tbSq8P8)
        Me.gbLED.Controls.Add(Me.tbSq8P6)
        Me.gbLED.Controls.Add(Me.tbSq8P5)
        Me.gbLED.Controls.Add(Me.tbSq8P4)
        Me.gbLED.Controls.Add(Me.tbSq8P3)
        Me.gbLED.Controls.Add(Me.tbSq8P2)
        Me.gbLED.Controls.Add(Me.tbSq8P1)
        Me.gbLED.Controls.Add(Me.tbSq7P16)
        Me.gbLED.Controls.Add(Me.tbSq7P15)
        Me.gbLED.Controls.Add(Me.tbSq7P14)
        Me.gbLED.Controls.Add(Me.tbSq7P13)
        Me.gbLED.Controls.Add(Me.tbSq7P12)
        Me.gbLED.Controls.Add(Me.tbSq7P11)
        Me.gbLED.Controls.Add(Me.tbSq7P10)
        Me.gbLED.Controls.Add(Me.tbSq7P9)
        Me.gbLED.Controls.Add(Me.tbSq7P8)
        Me.gbLED.Controls.Add(Me.tbSq7P7)
        Me.gbLED.Controls.Add(Me.tbSq7P6)
        Me.gbLED.Controls.Add(Me.tbSq7P5)
        Me.gbLED.Controls.Add(Me.tbSq7P4)
        Me.gbLED.Controls.Add(Me.tbSq7P3)
        Me.gbLED.Controls.Add(Me.tbSq7P2)
        Me.gbLED.Controls.Add(Me.tbSq7P1)
        Me.gbLED.Controls.Add(Me.tbSq6P16)
        Me.gbLED.Controls.Add(Me.tbSq6P15)
        Me.gbLED.Controls.Add(Me.tbSq6P14)
        Me.gbLED.Controls.Add(Me.tbSq6P13)
        Me.gbLED.Controls.Add(Me.tbSq6P12)
        Me.gbLED.Controls.Add(Me.tbSq6P11)
        Me.gbLED.Controls.Add(Me.tbSq6P10)
        Me.gbLED.Controls.Add(Me.tbSq6P9)
        Me.gbLED.Controls.Add(Me.tbSq6P8)
        Me.gbLED.Controls.Add(Me.tbSq6P7)
        Me.gbLED.Controls.Add(Me.tbSq6P6)
        Me.gbLED.Controls.Add(Me.tbSq6P5)
        Me.gbLED.Controls.Add(Me.tbSq6P4)
        Me.gbLED.Controls.Add(Me.tbSq6P3)
        Me.gbLED.Controls.Add(Me.tbSq6P2)
        Me.gbLED.Controls.Add(Me.tbSq6P1)
        Me.gbLED.Controls.Add(Me.tbSq5P16)
        Me.gbLED.Controls.Add(Me.tbSq5P15)
        Me.gbLED.Controls.Add(Me.tbSq5P14)
        Me.gbLED.Controls.Add(Me.tbSq5P13)
        Me.gbLED.Controls.Add(Me.tbSq5P12)
        Me.gbLED.Controls.Add(Me.tbSq5P11)
        Me.gbLED.Controls.Add(Me.tbSq5P10)
        Me.gbLED.Controls.Add(Me.tbSq5P9)
        Me.gbLED.Controls.Add(Me.tbSq5P8)
        Me.gbLED.Controls.Add(Me.tbSq5P7)
        Me.gbLED.Controls.Add(Me.tbSq5P6)
        Me.gbLED.Controls.Add(Me.tbSq5P5)
        Me.gbLED.Controls.Add(Me.tbSq5P4)
        Me.gbLED.Controls.Add(Me.tbSq5P3)
        Me.gbLED.Controls.Add(Me.tbSq5P2)
        Me.gbLED.Controls.Add(Me.tbSq5P1)
        Me.gbLED.Controls.Add(Me.tbSq4P16)
        Me.gbLED.Controls.Add(Me.tbSq4P15)
        Me.gbLED.Controls.Add(Me.tbSq4P14)
        Me.gbLED.Controls.Add(Me.tbSq4P13)
        Me.gbLED.Controls.Add(Me.tbSq4P12)
        Me.gbLED.Controls.Add(Me.tbSq4P11)
        Me.gbLED.Controls.Add(Me.tbSq4P10)
        Me.gbLED.Controls.Add(Me.tbSq4P9)
        Me.gbLED.Controls.Add(Me.tbSq4P8)
        Me.gbLED.Controls.Add(Me.tbSq4P7)
        Me.gbLED.Controls.Add(Me.tbSq4P6)
        Me.gbLED.Controls.Add(Me.tbSq4P5)
        Me.gbLED.Controls.Add(Me.tbSq4P4)
        Me.gbLED.Controls.Add(Me.tbSq4P3)
        Me.gbLED.Controls.Add(Me.tbSq4P2)
        Me.gbLED.Controls.Add(Me.tbSq4P1)
        Me.gbLED.Controls.Add(Me.tbSq3P16)
        Me.gbLED.Controls.Add(Me.tbSq3P15)
        Me.gbLED.Controls.Add(Me.tbSq3P14)
        Me.gbLED.Controls.Add(Me.tbSq3P13)
        Me.gbLED.Controls.Add(Me.tbSq3P12)
        Me.gbLED.Controls.Add(Me.tbSq3P11)
        Me.gbLED.Controls.Add(Me.tbSq3P10)
        Me.gbLED.Controls.Add(Me.tbSq3P9)
        Me.gbLED.Controls.Add(Me.tbSq3P8)
        Me.gbLED.Controls.Add(Me.tbSq3P7)
        Me.gbLED.Controls.Add(Me.tbSq3P6)
        Me.gbLED.Controls.Add(Me.tbSq3P5)
        Me.gbLED.Controls.Add(Me.tbSq3P4)
        Me.gbLED.Controls.Add(Me.tbSq3P3)
        Me.gbLED.Controls.Add(Me.tbSq3P2)
        Me.gbLED.Controls.Add(Me.tbSq3P1)
        Me.gbLED.Controls.Add(Me.cbBlueLightsON)
        Me.gbLED.Controls.Add(Me.cbBlueLights)
        Me.gbLED.Controls.Add(Me.tbSq2P16)
        Me.gbLED.Controls.Add(Me.tbSq2P15)
        Me.gbLED.Controls.Add(Me.tbSq2P14)
        Me.gbLED.Controls.Add(Me.tbSq2P13)
        Me.gbLED.Controls.Add(Me.tbSq2P12)
        Me.gbLED.Controls.Add(Me.tbSq2P11)
        Me.gbLED.Controls.Add(Me.tbSq2P10)
        Me.gbLED.Controls.Add(Me.tbSq2P9)
        Me.gbLED.Controls.Add(Me.tbSq2P8)
        Me.gbLED.Controls.Add(Me.tbSq2P7)
        Me.gbLED.Controls.Add(Me.tbSq2P6)
        Me.gbLED.Controls.Add(Me.tbSq2P5)
        Me.gbLED.Controls.Add(Me.tbSq2P4)
        Me.gbLED.Controls.Add(Me.tbSq2P3)
        Me.gbLED.Controls.Add(Me.tbSq2P2)
        Me.gbLED.Controls.Add(Me.tbSq2P1)
        Me.gbLED.Controls.Add(Me.tbSq1P16)
        Me.gbLED.Controls.Add(Me.tbSq1P15)
        Me.gbLED.Controls.Add(Me.tbSq1P14)
        Me.gbLED.Controls.Add(Me.tbSq1P13)
        Me.gbLED.Controls.Add(Me.tbSq1P12)
        Me.gbLED.Controls.Add(Me.tbSq1P11)
        Me.gbLED.Controls.Add(Me.tbSq1P10)
        Me.gbLED.Controls.Add(Me.tbSq1P9)
        Me.gbLED.Controls.Add(Me.tbSq1P8)
        Me.gbLED.Controls.Add(Me.tbSq1P7)
        Me.gbLED.Controls.Add(Me.tbSq1P6)
        Me.gbLED.Controls.Add(Me.tbSq1P5)
        Me.gbLED.Controls.Add(Me.tbSq1P4)
        Me.gbLED.Controls.Add(Me.tbSq1P3)
        Me.gbLED.Controls.Add(Me.tbSq1P2)
        Me.gbLED.Controls.Add(Me.tbSq1P1)
        Me.gbLED.Controls.Add(Me.cbLed0)
        Me.gbLED.Location = New System.Drawing.Point(12, 4)
        Me.gbLED.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbLED.Name = "gbLED"
        Me.gbLED.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbLED.Size = New System.Drawing.Size(780, 439)
        Me.gbLED.TabIndex = 68
        Me.gbLED.TabStop = False
        Me.gbLED.Text = "Led Box"
        '
        'TimerLightsOnMoving
        '
        Me.TimerLightsOnMoving.AutoSize = True
        Me.TimerLightsOnMoving.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerLightsOnMoving.ForeColor = System.Drawing.Color.White
        Me.TimerLightsOnMoving.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TimerLightsOnMoving.Location = New System.Drawing.Point(77, 49)
        Me.TimerLightsOnMoving.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TimerLightsOnMoving.Name = "TimerLightsOnMoving"
        Me.TimerLightsOnMoving.Size = New System.Drawing.Size(193, 22)
        Me.TimerLightsOnMoving.TabIndex = 243
        Me.TimerLightsOnMoving.Text = "LED off while driving?"
        Me.TimerLightsOnMoving.UseVisualStyleBackColor = True
        '
        'cbPrePat14
        '
        Me.cbPrePat14.AutoSize = True
        Me.cbPrePat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat14.ForeColor = System.Drawing.Color.White
        Me.cbPrePat14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat14.Location = New System.Drawing.Point(664, 112)
        Me.cbPrePat14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat14.Name = "cbPrePat14"
        Me.cbPrePat14.Size = New System.Drawing.Size(67, 22)
        Me.cbPrePat14.TabIndex = 242
        Me.cbPrePat14.Text = "Blink"
        Me.cbPrePat14.UseVisualStyleBackColor = True
        '
        'cbPrePat13
        '
        Me.cbPrePat13.AutoSize = True
        Me.cbPrePat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat13.ForeColor = System.Drawing.Color.White
        Me.cbPrePat13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat13.Location = New System.Drawing.Point(559, 112)
        Me.cbPrePat13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat13.Name = "cbPrePat13"
        Me.cbPrePat13.Size = New System.Drawing.Size(85, 22)
        Me.cbPrePat13.TabIndex = 241
        Me.cbPrePat13.Text = "LED 13"
        Me.cbPrePat13.UseVisualStyleBackColor = True
        '
        'cbPrePat12
        '
        Me.cbPrePat12.AutoSize = True
        Me.cbPrePat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat12.ForeColor = System.Drawing.Color.White
        Me.cbPrePat12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat12.Location = New System.Drawing.Point(449, 112)
        Me.cbPrePat12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat12.Name = "cbPrePat12"
        Me.cbPrePat12.Size = New System.Drawing.Size(85, 22)
        Me.cbPrePat12.TabIndex = 240
        Me.cbPrePat12.Text = "LED 12"
        Me.cbPrePat12.UseVisualStyleBackColor = True
        '
        'cbPrePat11
        '
        Me.cbPrePat11.AutoSize = True
        Me.cbPrePat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat11.ForeColor = System.Drawing.Color.White
        Me.cbPrePat11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat11.Location = New System.Drawing.Point(344, 112)
        Me.cbPrePat11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat11.Name = "cbPrePat11"
        Me.cbPrePat11.Size = New System.Drawing.Size(85, 22)
        Me.cbPrePat11.TabIndex = 239
        Me.cbPrePat11.Text = "LED 11"
        Me.cbPrePat11.UseVisualStyleBackColor = True
        '
        'cbPrePat10
        '
        Me.cbPrePat10.AutoSize = True
        Me.cbPrePat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat10.ForeColor = System.Drawing.Color.White
        Me.cbPrePat10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat10.Location = New System.Drawing.Point(228, 112)
        Me.cbPrePat10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat10.Name = "cbPrePat10"
        Me.cbPrePat10.Size = New System.Drawing.Size(85, 22)
        Me.cbPrePat10.TabIndex = 238
        Me.cbPrePat10.Text = "LED 10"
        Me.cbPrePat10.UseVisualStyleBackColor = True
        '
        'cbPrePat9
        '
        Me.cbPrePat9.AutoSize = True
        Me.cbPrePat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat9.ForeColor = System.Drawing.Color.White
        Me.cbPrePat9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat9.Location = New System.Drawing.Point(125, 112)
        Me.cbPrePat9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat9.Name = "cbPrePat9"
        Me.cbPrePat9.Size = New System.Drawing.Size(76, 22)
        Me.cbPrePat9.TabIndex = 237
        Me.cbPrePat9.Text = "LED 9"
        Me.cbPrePat9.UseVisualStyleBackColor = True
        '
        'cbPrePat8
        '
        Me.cbPrePat8.AutoSize = True
        Me.cbPrePat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat8.ForeColor = System.Drawing.Color.White
        Me.cbPrePat8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat8.Location = New System.Drawing.Point(20, 112)
        Me.cbPrePat8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat8.Name = "cbPrePat8"
        Me.cbPrePat8.Size = New System.Drawing.Size(76, 22)
        Me.cbPrePat8.TabIndex = 236
        Me.cbPrePat8.Text = "LED 8"
        Me.cbPrePat8.UseVisualStyleBackColor = True
        '
        'cbPrePat7
        '
        Me.cbPrePat7.AutoSize = True
        Me.cbPrePat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat7.ForeColor = System.Drawing.Color.White
        Me.cbPrePat7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat7.Location = New System.Drawing.Point(664, 81)
        Me.cbPrePat7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat7.Name = "cbPrePat7"
        Me.cbPrePat7.Size = New System.Drawing.Size(43, 22)
        Me.cbPrePat7.TabIndex = 235
        Me.cbPrePat7.Text = "bi"
        Me.cbPrePat7.UseVisualStyleBackColor = True
        '
        'cbPrePat6
        '
        Me.cbPrePat6.AutoSize = True
        Me.cbPrePat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat6.ForeColor = System.Drawing.Color.White
        Me.cbPrePat6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat6.Location = New System.Drawing.Point(559, 81)
        Me.cbPrePat6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat6.Name = "cbPrePat6"
        Me.cbPrePat6.Size = New System.Drawing.Size(63, 22)
        Me.cbPrePat6.TabIndex = 234
        Me.cbPrePat6.Text = "PDA"
        Me.cbPrePat6.UseVisualStyleBackColor = True
        '
        'cbPrePat5
        '
        Me.cbPrePat5.AutoSize = True
        Me.cbPrePat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat5.ForeColor = System.Drawing.Color.White
        Me.cbPrePat5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat5.Location = New System.Drawing.Point(449, 81)
        Me.cbPrePat5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat5.Name = "cbPrePat5"
        Me.cbPrePat5.Size = New System.Drawing.Size(78, 22)
        Me.cbPrePat5.TabIndex = 233
        Me.cbPrePat5.Text = "UFO II"
        Me.cbPrePat5.UseVisualStyleBackColor = True
        '
        'cbPrePat4
        '
        Me.cbPrePat4.AutoSize = True
        Me.cbPrePat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat4.ForeColor = System.Drawing.Color.White
        Me.cbPrePat4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat4.Location = New System.Drawing.Point(344, 81)
        Me.cbPrePat4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat4.Name = "cbPrePat4"
        Me.cbPrePat4.Size = New System.Drawing.Size(65, 22)
        Me.cbPrePat4.TabIndex = 232
        Me.cbPrePat4.Text = "UFO"
        Me.cbPrePat4.UseVisualStyleBackColor = True
        '
        'cbPrePat3
        '
        Me.cbPrePat3.AutoSize = True
        Me.cbPrePat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat3.ForeColor = System.Drawing.Color.White
        Me.cbPrePat3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat3.Location = New System.Drawing.Point(228, 81)
        Me.cbPrePat3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat3.Name = "cbPrePat3"
        Me.cbPrePat3.Size = New System.Drawing.Size(84, 22)
        Me.cbPrePat3.TabIndex = 231
        Me.cbPrePat3.Text = "Runner"
        Me.cbPrePat3.UseVisualStyleBackColor = True
        '
        'cbPrePat2
        '
        Me.cbPrePat2.AutoSize = True
        Me.cbPrePat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat2.ForeColor = System.Drawing.Color.White
        Me.cbPrePat2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat2.Location = New System.Drawing.Point(125, 81)
        Me.cbPrePat2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat2.Name = "cbPrePat2"
        Me.cbPrePat2.Size = New System.Drawing.Size(87, 22)
        Me.cbPrePat2.TabIndex = 230
        Me.cbPrePat2.Text = "Cylon 2"
        Me.cbPrePat2.UseVisualStyleBackColor = True
        '
        'cbPrePat1
        '
        Me.cbPrePat1.AutoSize = True
        Me.cbPrePat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrePat1.ForeColor = System.Drawing.Color.White
        Me.cbPrePat1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrePat1.Location = New System.Drawing.Point(20, 81)
        Me.cbPrePat1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPrePat1.Name = "cbPrePat1"
        Me.cbPrePat1.Size = New System.Drawing.Size(87, 22)
        Me.cbPrePat1.TabIndex = 229
        Me.cbPrePat1.Text = "Cylon 1"
        Me.cbPrePat1.UseVisualStyleBackColor = True
        '
        'cbPat8
        '
        Me.cbPat8.AutoSize = True
        Me.cbPat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat8.ForeColor = System.Drawing.Color.White
        Me.cbPat8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat8.Location = New System.Drawing.Point(19, 378)
        Me.cbPat8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat8.Name = "cbPat8"
        Me.cbPat8.Size = New System.Drawing.Size(202, 24)
        Me.cbPat8.TabIndex = 228
        Me.cbPat8.Text = "Sequential Pattern 8"
        Me.cbPat8.UseVisualStyleBackColor = True
        '
        'cbPat7
        '
        Me.cbPat7.AutoSize = True
        Me.cbPat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat7.ForeColor = System.Drawing.Color.White
        Me.cbPat7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat7.Location = New System.Drawing.Point(19, 345)
        Me.cbPat7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat7.Name = "cbPat7"
        Me.cbPat7.Size = New System.Drawing.Size(202, 24)
        Me.cbPat7.TabIndex = 227
        Me.cbPat7.Text = "Sequential Pattern 7"
        Me.cbPat7.UseVisualStyleBackColor = True
        '
        'cbPat6
        '
        Me.cbPat6.AutoSize = True
        Me.cbPat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat6.ForeColor = System.Drawing.Color.White
        Me.cbPat6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat6.Location = New System.Drawing.Point(19, 311)
        Me.cbPat6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat6.Name = "cbPat6"
        Me.cbPat6.Size = New System.Drawing.Size(202, 24)
        Me.cbPat6.TabIndex = 226
        Me.cbPat6.Text = "Sequential Pattern 6"
        Me.cbPat6.UseVisualStyleBackColor = True
        '
        'cbPat5
        '
        Me.cbPat5.AutoSize = True
        Me.cbPat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat5.ForeColor = System.Drawing.Color.White
        Me.cbPat5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat5.Location = New System.Drawing.Point(19, 281)
        Me.cbPat5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat5.Name = "cbPat5"
        Me.cbPat5.Size = New System.Drawing.Size(202, 24)
        Me.cbPat5.TabIndex = 225
        Me.cbPat5.Text = "Sequential Pattern 5"
        Me.cbPat5.UseVisualStyleBackColor = True
        '
        'cbPat4
        '
        Me.cbPat4.AutoSize = True
        Me.cbPat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat4.ForeColor = System.Drawing.Color.White
        Me.cbPat4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat4.Location = New System.Drawing.Point(19, 249)
        Me.cbPat4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat4.Name = "cbPat4"
        Me.cbPat4.Size = New System.Drawing.Size(202, 24)
        Me.cbPat4.TabIndex = 224
        Me.cbPat4.Text = "Sequential Pattern 4"
        Me.cbPat4.UseVisualStyleBackColor = True
        '
        'cbPat3
        '
        Me.cbPat3.AutoSize = True
        Me.cbPat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat3.ForeColor = System.Drawing.Color.White
        Me.cbPat3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat3.Location = New System.Drawing.Point(19, 218)
        Me.cbPat3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat3.Name = "cbPat3"
        Me.cbPat3.Size = New System.Drawing.Size(202, 24)
        Me.cbPat3.TabIndex = 223
        Me.cbPat3.Text = "Sequential Pattern 3"
        Me.cbPat3.UseVisualStyleBackColor = True
        '
        'cbPat2
        '
        Me.cbPat2.AutoSize = True
        Me.cbPat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat2.ForeColor = System.Drawing.Color.White
        Me.cbPat2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat2.Location = New System.Drawing.Point(19, 187)
        Me.cbPat2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat2.Name = "cbPat2"
        Me.cbPat2.Size = New System.Drawing.Size(202, 24)
        Me.cbPat2.TabIndex = 222
        Me.cbPat2.Text = "Sequential Pattern 2"
        Me.cbPat2.UseVisualStyleBackColor = True
        '
        'cbPat1
        '
        Me.cbPat1.AutoSize = True
        Me.cbPat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPat1.ForeColor = System.Drawing.Color.White
        Me.cbPat1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPat1.Location = New System.Drawing.Point(20, 155)
        Me.cbPat1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbPat1.Name = "cbPat1"
        Me.cbPat1.Size = New System.Drawing.Size(202, 24)
        Me.cbPat1.TabIndex = 221
        Me.cbPat1.Text = "Sequential Pattern 1"
        Me.cbPat1.UseVisualStyleBackColor = True
        '
        'tbSq8P7
        '
        Me.tbSq8P7.Location = New System.Drawing.Point(440, 378)
        Me.tbSq8P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P7.Name = "tbSq8P7"
        Me.tbSq8P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P7.TabIndex = 220
        Me.ToolTip1.SetToolTip(Me.tbSq8P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P16
        '
        Me.tbSq8P16.Location = New System.Drawing.Point(728, 378)
        Me.tbSq8P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P16.Name = "tbSq8P16"
        Me.tbSq8P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P16.TabIndex = 219
        Me.ToolTip1.SetToolTip(Me.tbSq8P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P15
        '
        Me.tbSq8P15.Location = New System.Drawing.Point(696, 378)
        Me.tbSq8P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P15.Name = "tbSq8P15"
        Me.tbSq8P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P15.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.tbSq8P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P14
        '
        Me.tbSq8P14.Location = New System.Drawing.Point(664, 378)
        Me.tbSq8P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P14.Name = "tbSq8P14"
        Me.tbSq8P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P14.TabIndex = 217
        Me.ToolTip1.SetToolTip(Me.tbSq8P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P13
        '
        Me.tbSq8P13.Location = New System.Drawing.Point(632, 378)
        Me.tbSq8P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P13.Name = "tbSq8P13"
        Me.tbSq8P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P13.TabIndex = 216
        Me.ToolTip1.SetToolTip(Me.tbSq8P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P12
        '
        Me.tbSq8P12.Location = New System.Drawing.Point(600, 378)
        Me.tbSq8P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P12.Name = "tbSq8P12"
        Me.tbSq8P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P12.TabIndex = 215
        Me.ToolTip1.SetToolTip(Me.tbSq8P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P11
        '
        Me.tbSq8P11.Location = New System.Drawing.Point(568, 378)
        Me.tbSq8P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P11.Name = "tbSq8P11"
        Me.tbSq8P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P11.TabIndex = 214
        Me.ToolTip1.SetToolTip(Me.tbSq8P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P10
        '
        Me.tbSq8P10.Location = New System.Drawing.Point(536, 378)
        Me.tbSq8P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P10.Name = "tbSq8P10"
        Me.tbSq8P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P10.TabIndex = 213
        Me.ToolTip1.SetToolTip(Me.tbSq8P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P9
        '
        Me.tbSq8P9.Location = New System.Drawing.Point(504, 378)
        Me.tbSq8P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P9.Name = "tbSq8P9"
        Me.tbSq8P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P9.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.tbSq8P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P8
        '
        Me.tbSq8P8.Location = New System.Drawing.Point(472, 378)
        Me.tbSq8P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P8.Name = "tbSq8P8"
        Me.tbSq8P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P8.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.tbSq8P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P6
        '
        Me.tbSq8P6.Location = New System.Drawing.Point(408, 378)
        Me.tbSq8P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P6.Name = "tbSq8P6"
        Me.tbSq8P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P6.TabIndex = 210
        '
        'tbSq8P5
        '
        Me.tbSq8P5.Location = New System.Drawing.Point(376, 378)
        Me.tbSq8P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P5.Name = "tbSq8P5"
        Me.tbSq8P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P5.TabIndex = 209
        '
        'tbSq8P4
        '
        Me.tbSq8P4.Location = New System.Drawing.Point(344, 378)
        Me.tbSq8P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P4.Name = "tbSq8P4"
        Me.tbSq8P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P4.TabIndex = 208
        Me.ToolTip1.SetToolTip(Me.tbSq8P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P3
        '
        Me.tbSq8P3.Location = New System.Drawing.Point(312, 378)
        Me.tbSq8P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P3.Name = "tbSq8P3"
        Me.tbSq8P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P3.TabIndex = 207
    End Sub
End Class
