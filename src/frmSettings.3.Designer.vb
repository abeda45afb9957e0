Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Button4_Reset
        '
        Me.Button4_Reset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4_Reset.Location = New System.Drawing.Point(664, 7)
        Me.Button4_Reset.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4_Reset.Name = "Button4_Reset"
        Me.Button4_Reset.Size = New System.Drawing.Size(100, 53)
        Me.Button4_Reset.TabIndex = 14
        Me.Button4_Reset.Text = "Reset Rovio"
        Me.Button4_Reset.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.donate
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(497, 155)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(273, 90)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 104
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'tabMotionDetection
        '
        Me.tabMotionDetection.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabMotionDetection.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabMotionDetection.Controls.Add(Me.cbMotionDetectOnStartup)
        Me.tabMotionDetection.Controls.Add(Me.pbarMotion)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityCam)
        Me.tabMotionDetection.Controls.Add(Me.cbSecuritySendEmail)
        Me.tabMotionDetection.Controls.Add(Me.tbSecurityPathVideoFile)
        Me.tabMotionDetection.Controls.Add(Me.tbWaitBeforeSendNextPic)
        Me.tabMotionDetection.Controls.Add(Me.Label27)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityNewFileHr)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityRecord)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityShowDetection)
        Me.tabMotionDetection.Controls.Add(Me.Label31)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityAudibleOn)
        Me.tabMotionDetection.Controls.Add(Me.Label57)
        Me.tabMotionDetection.Controls.Add(Me.tbMotionSens)
        Me.tabMotionDetection.Controls.Add(Me.PictureBox13)
        Me.tabMotionDetection.Location = New System.Drawing.Point(4, 25)
        Me.tabMotionDetection.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMotionDetection.Name = "tabMotionDetection"
        Me.tabMotionDetection.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMotionDetection.Size = New System.Drawing.Size(799, 628)
        Me.tabMotionDetection.TabIndex = 7
        Me.tabMotionDetection.Text = "Motion Detection"
        '
        'cbMotionDetectOnStartup
        '
        Me.cbMotionDetectOnStartup.AutoSize = True
        Me.cbMotionDetectOnStartup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbMotionDetectOnStartup.ForeColor = System.Drawing.Color.White
        Me.cbMotionDetectOnStartup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMotionDetectOnStartup.Location = New System.Drawing.Point(17, 7)
        Me.cbMotionDetectOnStartup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbMotionDetectOnStartup.Name = "cbMotionDetectOnStartup"
        Me.cbMotionDetectOnStartup.Size = New System.Drawing.Size(286, 22)
        Me.cbMotionDetectOnStartup.TabIndex = 110
        Me.cbMotionDetectOnStartup.Text = "Run Motion Detection on Startup?"
        Me.cbMotionDetectOnStartup.UseVisualStyleBackColor = True
        '
        'pbarMotion
        '
        Me.pbarMotion.Location = New System.Drawing.Point(480, 103)
        Me.pbarMotion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pbarMotion.MarqueeAnimationSpeed = 1
        Me.pbarMotion.Maximum = 10
        Me.pbarMotion.Name = "pbarMotion"
        Me.pbarMotion.Size = New System.Drawing.Size(209, 12)
        Me.pbarMotion.TabIndex = 109
        '
        'cbSecurityCam
        '
        Me.cbSecurityCam.AutoSize = True
        Me.cbSecurityCam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecurityCam.ForeColor = System.Drawing.Color.White
        Me.cbSecurityCam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecurityCam.Location = New System.Drawing.Point(565, 7)
        Me.cbSecurityCam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecurityCam.Name = "cbSecurityCam"
        Me.cbSecurityCam.Size = New System.Drawing.Size(186, 22)
        Me.cbSecurityCam.TabIndex = 107
        Me.cbSecurityCam.Text = "Security Features on"
        Me.cbSecurityCam.UseVisualStyleBackColor = True
        Me.cbSecurityCam.Visible = False
        '
        'cbSecuritySendEmail
        '
        Me.cbSecuritySendEmail.AutoSize = True
        Me.cbSecuritySendEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecuritySendEmail.ForeColor = System.Drawing.Color.White
        Me.cbSecuritySendEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecuritySendEmail.Location = New System.Drawing.Point(17, 213)
        Me.cbSecuritySendEmail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecuritySendEmail.Name = "cbSecuritySendEmail"
        Me.cbSecuritySendEmail.Size = New System.Drawing.Size(324, 22)
        Me.cbSecuritySendEmail.TabIndex = 105
        Me.cbSecuritySendEmail.Text = "Send E-mail on, Seconds between pics"
        Me.cbSecuritySendEmail.UseVisualStyleBackColor = True
        '
        'tbSecurityPathVideoFile
        '
        Me.tbSecurityPathVideoFile.Location = New System.Drawing.Point(183, 150)
        Me.tbSecurityPathVideoFile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSecurityPathVideoFile.Name = "tbSecurityPathVideoFile"
        Me.tbSecurityPathVideoFile.Size = New System.Drawing.Size(332, 22)
        Me.tbSecurityPathVideoFile.TabIndex = 104
        '
        'tbWaitBeforeSendNextPic
        '
        Me.tbWaitBeforeSendNextPic.Location = New System.Drawing.Point(393, 213)
        Me.tbWaitBeforeSendNextPic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbWaitBeforeSendNextPic.Name = "tbWaitBeforeSendNextPic"
        Me.tbWaitBeforeSendNextPic.Size = New System.Drawing.Size(77, 22)
        Me.tbWaitBeforeSendNextPic.TabIndex = 98
        Me.tbWaitBeforeSendNextPic.Text = "5"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(13, 146)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(147, 18)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "Path to save video"
        '
        'cbSecurityNewFileHr
        '
        Me.cbSecurityNewFileHr.AutoSize = True
        Me.cbSecurityNewFileHr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecurityNewFileHr.ForeColor = System.Drawing.Color.White
        Me.cbSecurityNewFileHr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecurityNewFileHr.Location = New System.Drawing.Point(17, 182)
        Me.cbSecurityNewFileHr.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecurityNewFileHr.Name = "cbSecurityNewFileHr"
        Me.cbSecurityNewFileHr.Size = New System.Drawing.Size(228, 22)
        Me.cbSecurityNewFileHr.TabIndex = 102
        Me.cbSecurityNewFileHr.Text = "New video file every hour?"
        Me.cbSecurityNewFileHr.UseVisualStyleBackColor = True
        '
        'cbSecurityRecord
        '
        Me.cbSecurityRecord.AutoSize = True
        Me.cbSecurityRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecurityRecord.ForeColor = System.Drawing.Color.White
        Me.cbSecurityRecord.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecurityRecord.Location = New System.Drawing.Point(565, 43)
        Me.cbSecurityRecord.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecurityRecord.Name = "cbSecurityRecord"
        Me.cbSecurityRecord.Size = New System.Drawing.Size(198, 22)
        Me.cbSecurityRecord.TabIndex = 101
        Me.cbSecurityRecord.Text = "Record Security Video"
        Me.cbSecurityRecord.UseVisualStyleBackColor = True
        Me.cbSecurityRecord.Visible = False
        '
        'cbSecurityShowDetection
        '
        Me.cbSecurityShowDetection.AutoSize = True
        Me.cbSecurityShowDetection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecurityShowDetection.ForeColor = System.Drawing.Color.White
        Me.cbSecurityShowDetection.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecurityShowDetection.Location = New System.Drawing.Point(17, 92)
        Me.cbSecurityShowDetection.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecurityShowDetection.Name = "cbSecurityShowDetection"
        Me.cbSecurityShowDetection.Size = New System.Drawing.Size(149, 22)
        Me.cbSecurityShowDetection.TabIndex = 100
        Me.cbSecurityShowDetection.Text = "Show Detection"
        Me.cbSecurityShowDetection.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(307, 43)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 18)
        Me.Label31.TabIndex = 99
        Me.Label31.Text = "Detection"
        '
        'cbSecurityAudibleOn
        '
        Me.cbSecurityAudibleOn.AutoSize = True
        Me.cbSecurityAudibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSecurityAudibleOn.ForeColor = System.Drawing.Color.White
        Me.cbSecurityAudibleOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSecurityAudibleOn.Location = New System.Drawing.Point(17, 244)
        Me.cbSecurityAudibleOn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSecurityAudibleOn.Name = "cbSecurityAudibleOn"
        Me.cbSecurityAudibleOn.Size = New System.Drawing.Size(317, 22)
        Me.cbSecurityAudibleOn.TabIndex = 97
        Me.cbSecurityAudibleOn.Text = "Security Audible  on (when email sent)"
        Me.cbSecurityAudibleOn.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(255, 69)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(188, 17)
        Me.Label57.TabIndex = 96
        Me.Label57.Text = "more      Sensitivity         less"
        '
        'tbMotionSens
        '
        Me.tbMotionSens.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbMotionSens.LargeChange = 1
        Me.tbMotionSens.Location = New System.Drawing.Point(247, 92)
        Me.tbMotionSens.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMotionSens.Name = "tbMotionSens"
        Me.tbMotionSens.Size = New System.Drawing.Size(225, 56)
        Me.tbMotionSens.TabIndex = 95
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.donate
        Me.PictureBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox13.Location = New System.Drawing.Point(24, 295)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(492, 188)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 108
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'tabTuning
        '
        Me.tabTuning.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabTuning.Controls.Add(Me.Label35)
        Me.tabTuning.Controls.Add(Me.btContrast)
        Me.tabTuning.Controls.Add(Me.btBrightness)
        Me.tabTuning.Controls.Add(Me.btNightMode)
        Me.tabTuning.Controls.Add(Me.tbNight)
        Me.tabTuning.Controls.Add(Me.Label30)
        Me.tabTuning.Controls.Add(Me.tbContrast)
        Me.tabTuning.Controls.Add(Me.cbNightMode)
        Me.tabTuning.Controls.Add(Me.Label29)
        Me.tabTuning.Controls.Add(Me.tbBright1)
        Me.tabTuning.Controls.Add(Me.Label28)
        Me.tabTuning.Controls.Add(Me.gbNightMode)
        Me.tabTuning.Controls.Add(Me.Button2)
        Me.tabTuning.Controls.Add(Me.Label15)
        Me.tabTuning.Controls.Add(Me.Label14)
        Me.tabTuning.Controls.Add(Me.Label13)
        Me.tabTuning.Controls.Add(Me.tbRovioBrightness)
        Me.tabTuning.Controls.Add(Me.Label12)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl6)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl5)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl4)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl3)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl2)
        Me.tabTuning.Controls.Add(Me.tbBrightnessDefautl)
        Me.tabTuning.Controls.Add(Me.Label4)
        Me.tabTuning.Controls.Add(Me.btApplyBrightnessSettings)
        Me.tabTuning.Controls.Add(Me.tbBrightness6)
        Me.tabTuning.Controls.Add(Me.tbBrightness5)
        Me.tabTuning.Controls.Add(Me.tbBrightness4)
        Me.tabTuning.Controls.Add(Me.tbBrightness3)
        Me.tabTuning.Controls.Add(Me.tbBrightness2)
        Me.tabTuning.Controls.Add(Me.tbBrightness1)
        Me.tabTuning.Controls.Add(Me.Label5)
        Me.tabTuning.Controls.Add(Me.Label6)
        Me.tabTuning.Controls.Add(Me.Label7)
        Me.tabTuning.Controls.Add(Me.Label8)
        Me.tabTuning.Controls.Add(Me.Label9)
        Me.tabTuning.Controls.Add(Me.Label10)
        Me.tabTuning.Controls.Add(Me.labelTimerLights)
        Me.tabTuning.Controls.Add(Me.hsRunLights)
        Me.tabTuning.Controls.Add(Me.Label_TimerVideo)
        Me.tabTuning.Controls.Add(Me.labelTimerMove)
        Me.tabTuning.Controls.Add(Me.CheckBox2)
        Me.tabTuning.Controls.Add(Me.HScrollBarTimerVideo)
        Me.tabTuning.Controls.Add(Me.HScrollBarTimerMove)
        Me.tabTuning.Controls.Add(Me.labelTimerGadgets)
        Me.tabTuning.Controls.Add(Me.hsTimerGadgets)
        Me.tabTuning.Controls.Add(Me.Button11SetHome)
        Me.tabTuning.Controls.Add(Me.btApplyTuning)
        Me.tabTuning.Controls.Add(Me.Button5)
        Me.tabTuning.Controls.Add(Me.Label24)
        Me.tabTuning.Controls.Add(Me.Label23)
        Me.tabTuning.Controls.Add(Me.Label22)
        Me.tabTuning.Controls.Add(Me.Label21)
        Me.tabTuning.Controls.Add(Me.Label20)
        Me.tabTuning.Controls.Add(Me.Label19)
        Me.tabTuning.Controls.Add(Me.Label18)
        Me.tabTuning.Controls.Add(Me.Label17)
        Me.tabTuning.Controls.Add(Me.NumericUpDown8DockingTimeout)
        Me.tabTuning.Controls.Add(Me.NumericUpDown7ManualTurnSpeed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown6HomingTurnSpeed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown5DriveTurnSpeed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown4_ManualDriveSpeed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown3_Reverse_Speed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown2_Forward_Speed)
        Me.tabTuning.Controls.Add(Me.NumericUpDown1_LeftRightSpeed)
        Me.tabTuning.Controls.Add(Me.PictureBox11)
        Me.tabTuning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tabTuning.ForeColor = System.Drawing.Color.White
        Me.tabTuning.Location = New System.Drawing.Point(4, 25)
        Me.tabTuning.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabTuning.Name = "tabTuning"
        Me.tabTuning.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabTuning.Size = New System.Drawing.Size(799, 628)
        Me.tabTuning.TabIndex = 4
        Me.tabTuning.Text = "Tuning & Night Mode"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(67, 457)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(162, 18)
        Me.Label35.TabIndex = 242
        Me.Label35.Text = "BETA TEST BELOW"
        '
        'btContrast
        '
        Me.btContrast.AutoSize = True
        Me.btContrast.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btContrast.ForeColor = System.Drawing.Color.White
        Me.btContrast.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btContrast.Location = New System.Drawing.Point(80, 554)
        Me.btContrast.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btContrast.Name = "btContrast"
        Me.btContrast.Size = New System.Drawing.Size(57, 34)
        Me.btContrast.TabIndex = 241
        Me.btContrast.Text = "Set"
        Me.btContrast.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btContrast.UseVisualStyleBackColor = False
        '
        'btBrightness
        '
        Me.btBrightness.AutoSize = True
        Me.btBrightness.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btBrightness.ForeColor = System.Drawing.Color.White
        Me.btBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btBrightness.Location = New System.Drawing.Point(80, 518)
        Me.btBrightness.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btBrightness.Name = "btBrightness"
        Me.btBrightness.Size = New System.Drawing.Size(57, 34)
        Me.btBrightness.TabIndex = 240
        Me.btBrightness.Text = "Set"
        Me.btBrightness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btBrightness.UseVisualStyleBackColor = False
        '
        'btNightMode
        '
        Me.btNightMode.AutoSize = True
        Me.btNightMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btNightMode.ForeColor = System.Drawing.Color.White
        Me.btNightMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btNightMode.Location = New System.Drawing.Point(80, 479)
        Me.btNightMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btNightMode.Name = "btNightMode"
        Me.btNightMode.Size = New System.Drawing.Size(57, 34)
        Me.btNightMode.TabIndex = 239
        Me.btNightMode.Text = "Set"
        Me.btNightMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btNightMode.UseVisualStyleBackColor = False
        '
        'tbNight
        '
        Me.tbNight.Location = New System.Drawing.Point(40, 481)
        Me.tbNight.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbNight.Name = "tbNight"
        Me.tbNight.Size = New System.Drawing.Size(31, 24)
        Me.tbNight.TabIndex = 238
        Me.ToolTip1.SetToolTip(Me.tbNight, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(135, 485)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(202, 18)
        Me.Label30.TabIndex = 237
        Me.Label30.Text = "Night Mode Off 00, On FF"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbContrast
        '
        Me.tbContrast.Location = New System.Drawing.Point(40, 558)
        Me.tbContrast.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbContrast.Name = "tbContrast"
        Me.tbContrast.Size = New System.Drawing.Size(31, 24)
        Me.tbContrast.TabIndex = 235
        Me.ToolTip1.SetToolTip(Me.tbContrast, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        '
        'cbNightMode
        '
        Me.cbNightMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.cbNightMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbNightMode.ForeColor = System.Drawing.Color.White
        Me.cbNightMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbNightMode.Location = New System.Drawing.Point(545, 242)
        Me.cbNightMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNightMode.Name = "cbNightMode"
        Me.cbNightMode.Size = New System.Drawing.Size(131, 33)
        Me.cbNightMode.TabIndex = 228
        Me.cbNightMode.Text = "Night "
        Me.cbNightMode.UseVisualStyleBackColor = False
        Me.cbNightMode.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(135, 559)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(294, 18)
        Me.Label29.TabIndex = 234
        Me.Label29.Text = "Contrast in HEX Lowest 00, Highest ff"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBright1
        '
        Me.tbBright1.Location = New System.Drawing.Point(40, 518)
        Me.tbBright1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBright1.Name = "tbBright1"
        Me.tbBright1.Size = New System.Drawing.Size(31, 24)
        Me.tbBright1.TabIndex = 233
        Me.ToolTip1.SetToolTip(Me.tbBright1, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(135, 522)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(392, 18)
        Me.Label28.TabIndex = 232
        Me.Label28.Text = "Brightness in HEX lowest ff, Medium 80, Highest 7f"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbNightMode
        '
        Me.gbNightMode.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gbNightMode.Controls.Add(Me.RadioButton4)
        Me.gbNightMode.Controls.Add(Me.RadioButton3)
        Me.gbNightMode.Controls.Add(Me.RadioButton2)
        Me.gbNightMode.Controls.Add(Me.RadioButton1)
        Me.gbNightMode.ForeColor = System.Drawing.Color.White
        Me.gbNightMode.Location = New System.Drawing.Point(607, 412)
        Me.gbNightMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbNightMode.Name = "gbNightMode"
        Me.gbNightMode.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbNightMode.Size = New System.Drawing.Size(175, 90)
        Me.gbNightMode.TabIndex = 230
        Me.gbNightMode.TabStop = False
        Me.gbNightMode.Text = "Night Mode"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(15, 50)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(38, 22)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "3"
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Brighter")
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(119, 26)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(38, 22)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "2"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Bright")
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(119, 50)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(38, 22)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "4"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Brightess")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 26)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(38, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Normal")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(355, 401)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 53)
        Me.Button2.TabIndex = 229
        Me.Button2.Text = "Reset Video"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(732, 390)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 18)
        Me.Label15.TabIndex = 226
        Me.Label15.Text = "6"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(541, 390)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 18)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(532, 329)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(203, 18)
        Me.Label13.TabIndex = 224
        Me.Label13.Text = "Rovio Brightness Settings"
        '
        'tbRovioBrightness
        '
        Me.tbRovioBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbRovioBrightness.LargeChange = 1
        Me.tbRovioBrightness.Location = New System.Drawing.Point(535, 353)
        Me.tbRovioBrightness.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbRovioBrightness.Maximum = 6
        Me.tbRovioBrightness.Minimum = 1
        Me.tbRovioBrightness.Name = "tbRovioBrightness"
        Me.tbRovioBrightness.Size = New System.Drawing.Size(225, 56)
        Me.tbRovioBrightness.TabIndex = 223
        Me.ToolTip1.SetToolTip(Me.tbRovioBrightness, "Rovio Brightness Settings")
        Me.tbRovioBrightness.Value = 1
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(587, 9)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 44)
        Me.Label12.TabIndex = 222
        Me.Label12.Text = "Current Settings"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Visible = False
        '
        'tbBrightnessDefautl6
        '
        Me.tbBrightnessDefautl6.Location = New System.Drawing.Point(728, 220)
        Me.tbBrightnessDefautl6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl6.Name = "tbBrightnessDefautl6"
        Me.tbBrightnessDefautl6.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl6.TabIndex = 221
        Me.tbBrightnessDefautl6.Text = "80"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl6, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl6.Visible = False
        '
        'tbBrightnessDefautl5
        '
        Me.tbBrightnessDefautl5.Location = New System.Drawing.Point(728, 188)
        Me.tbBrightnessDefautl5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl5.Name = "tbBrightnessDefautl5"
        Me.tbBrightnessDefautl5.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl5.TabIndex = 220
        Me.tbBrightnessDefautl5.Text = "95"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl5, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl5.Visible = False
        '
        'tbBrightnessDefautl4
        '
        Me.tbBrightnessDefautl4.Location = New System.Drawing.Point(728, 156)
        Me.tbBrightnessDefautl4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl4.Name = "tbBrightnessDefautl4"
        Me.tbBrightnessDefautl4.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl4.TabIndex = 219
        Me.tbBrightnessDefautl4.Text = "AA"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl4, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl4.Visible = False
        '
        'tbBrightnessDefautl3
        '
        Me.tbBrightnessDefautl3.Location = New System.Drawing.Point(728, 124)
        Me.tbBrightnessDefautl3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl3.Name = "tbBrightnessDefautl3"
        Me.tbBrightnessDefautl3.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl3.TabIndex = 218
        Me.tbBrightnessDefautl3.Text = "BF"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl3, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl3.Visible = False
        '
        'tbBrightnessDefautl2
        '
        Me.tbBrightnessDefautl2.Location = New System.Drawing.Point(728, 92)
        Me.tbBrightnessDefautl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl2.Name = "tbBrightnessDefautl2"
        Me.tbBrightnessDefautl2.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl2.TabIndex = 217
        Me.tbBrightnessDefautl2.Text = "D4"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl2, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl2.Visible = False
        '
        'tbBrightnessDefautl
        '
        Me.tbBrightnessDefautl.Location = New System.Drawing.Point(728, 60)
        Me.tbBrightnessDefautl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightnessDefautl.Name = "tbBrightnessDefautl"
        Me.tbBrightnessDefautl.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightnessDefautl.TabIndex = 216
        Me.tbBrightnessDefautl.Text = "E9"
        Me.ToolTip1.SetToolTip(Me.tbBrightnessDefautl, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightnessDefautl.Visible = False
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(687, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 44)
        Me.Label4.TabIndex = 214
        Me.Label4.Text = "Default Settings"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.Visible = False
        '
        'btApplyBrightnessSettings
        '
        Me.btApplyBrightnessSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btApplyBrightnessSettings.ForeColor = System.Drawing.Color.White
        Me.btApplyBrightnessSettings.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btApplyBrightnessSettings.Location = New System.Drawing.Point(545, 273)
        Me.btApplyBrightnessSettings.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btApplyBrightnessSettings.Name = "btApplyBrightnessSettings"
        Me.btApplyBrightnessSettings.Size = New System.Drawing.Size(207, 52)
        Me.btApplyBrightnessSettings.TabIndex = 213
        Me.btApplyBrightnessSettings.Text = "Click Here to Apply Brighness Settings"
        Me.btApplyBrightnessSettings.UseVisualStyleBackColor = False
        Me.btApplyBrightnessSettings.Visible = False
        '
        'tbBrightness6
        '
        Me.tbBrightness6.Location = New System.Drawing.Point(629, 219)
        Me.tbBrightness6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness6.Name = "tbBrightness6"
        Me.tbBrightness6.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness6.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.tbBrightness6, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness6.Visible = False
        '
        'tbBrightness5
        '
        Me.tbBrightness5.Location = New System.Drawing.Point(629, 187)
        Me.tbBrightness5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness5.Name = "tbBrightness5"
        Me.tbBrightness5.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness5.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.tbBrightness5, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness5.Visible = False
        '
        'tbBrightness4
        '
        Me.tbBrightness4.Location = New System.Drawing.Point(629, 155)
        Me.tbBrightness4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness4.Name = "tbBrightness4"
        Me.tbBrightness4.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness4.TabIndex = 210
        Me.ToolTip1.SetToolTip(Me.tbBrightness4, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness4.Visible = False
        '
        'tbBrightness3
        '
        Me.tbBrightness3.Location = New System.Drawing.Point(629, 123)
        Me.tbBrightness3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness3.Name = "tbBrightness3"
        Me.tbBrightness3.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness3.TabIndex = 209
        Me.ToolTip1.SetToolTip(Me.tbBrightness3, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness3.Visible = False
        '
        'tbBrightness2
        '
        Me.tbBrightness2.Location = New System.Drawing.Point(629, 91)
        Me.tbBrightness2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness2.Name = "tbBrightness2"
        Me.tbBrightness2.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness2.TabIndex = 208
        Me.ToolTip1.SetToolTip(Me.tbBrightness2, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness2.Visible = False
        '
        'tbBrightness1
        '
        Me.tbBrightness1.Location = New System.Drawing.Point(629, 59)
        Me.tbBrightness1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBrightness1.Name = "tbBrightness1"
        Me.tbBrightness1.Size = New System.Drawing.Size(31, 24)
        Me.tbBrightness1.TabIndex = 207
        Me.ToolTip1.SetToolTip(Me.tbBrightness1, "Please Use two Digit HEX number 00-7F. 7F is Bright.")
        Me.tbBrightness1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(499, 220)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 18)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Brightness 6"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(499, 186)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 18)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Brightness 5"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(499, 154)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 18)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Brightness 4"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(499, 126)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 18)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Brightness 3"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(499, 95)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 18)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Brightness 2"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(499, 64)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 18)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Brightness 1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Visible = False
        '
        'labelTimerLights
        '
        Me.labelTimerLights.AutoSize = True
        Me.labelTimerLights.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelTimerLights.Location = New System.Drawing.Point(355, 300)
        Me.labelTimerLights.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labelTimerLights.Name = "labelTimerLights"
        Me.labelTimerLights.Size = New System.Drawing.Size(53, 18)
        Me.labelTimerLights.TabIndex = 28
        Me.labelTimerLights.Text = "Lights"
        '
        'hsRunLights
        '
        Me.hsRunLights.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.hsRunLights.LargeChange = 100
        Me.hsRunLights.Location = New System.Drawing.Point(337, 324)
        Me.hsRunLights.Maximum = 1500
        Me.hsRunLights.Minimum = 100
        Me.hsRunLights.Name = "hsRunLights"
        Me.hsRunLights.Size = New System.Drawing.Size(136, 13)
        Me.hsRunLights.SmallChange = 100
        Me.hsRunLights.TabIndex = 26
        Me.hsRunLights.TabStop = True
        Me.hsRunLights.Value = 200
        '
        'Label_TimerVideo
        '
        Me.Label_TimerVideo.AutoSize = True
        Me.Label_TimerVideo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_TimerVideo.Location = New System.Drawing.Point(101, 385)
        Me.Label_TimerVideo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_TimerVideo.Name = "Label_TimerVideo"
        Me.Label_TimerVideo.Size = New System.Drawing.Size(50, 18)
        Me.Label_TimerVideo.TabIndex = 24
        Me.Label_TimerVideo.Text = "Video"
        '
        'labelTimerMove
        '
        Me.labelTimerMove.AutoSize = True
        Me.labelTimerMove.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelTimerMove.Location = New System.Drawing.Point(100, 342)
        Me.labelTimerMove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labelTimerMove.Name = "labelTimerMove"
        Me.labelTimerMove.Size = New System.Drawing.Size(49, 18)
        Me.labelTimerMove.TabIndex = 23
        Me.labelTimerMove.Text = "Move"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(339, 353)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "Max Timers"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'HScrollBarTimerVideo
        '
        Me.HScrollBarTimerVideo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBarTimerVideo.LargeChange = 100
        Me.HScrollBarTimerVideo.Location = New System.Drawing.Point(16, 412)
        Me.HScrollBarTimerVideo.Maximum = 9999
        Me.HScrollBarTimerVideo.Minimum = 100
        Me.HScrollBarTimerVideo.Name = "HScrollBarTimerVideo"
        Me.HScrollBarTimerVideo.Size = New System.Drawing.Size(295, 13)
        Me.HScrollBarTimerVideo.SmallChange = 10
        Me.HScrollBarTimerVideo.TabIndex = 22
        Me.HScrollBarTimerVideo.Value = 200
        '
        'HScrollBarTimerMove
        '
        Me.HScrollBarTimerMove.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBarTimerMove.LargeChange = 100
        Me.HScrollBarTimerMove.Location = New System.Drawing.Point(16, 369)
        Me.HScrollBarTimerMove.Maximum = 2000
        Me.HScrollBarTimerMove.Minimum = 10
        Me.HScrollBarTimerMove.Name = "HScrollBarTimerMove"
        Me.HScrollBarTimerMove.Size = New System.Drawing.Size(295, 13)
        Me.HScrollBarTimerMove.SmallChange = 10
        Me.HScrollBarTimerMove.TabIndex = 21
        Me.HScrollBarTimerMove.Value = 100
        '
        'labelTimerGadgets
        '
        Me.labelTimerGadgets.AutoSize = True
        Me.labelTimerGadgets.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelTimerGadgets.Location = New System.Drawing.Point(100, 299)
        Me.labelTimerGadgets.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labelTimerGadgets.Name = "labelTimerGadgets"
        Me.labelTimerGadgets.Size = New System.Drawing.Size(71, 18)
        Me.labelTimerGadgets.TabIndex = 20
        Me.labelTimerGadgets.Text = "Gadgets"
        '
        'hsTimerGadgets
        '
        Me.hsTimerGadgets.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.hsTimerGadgets.LargeChange = 1
        Me.hsTimerGadgets.Location = New System.Drawing.Point(17, 324)
        Me.hsTimerGadgets.Maximum = 1000
        Me.hsTimerGadgets.Minimum = 1000
        Me.hsTimerGadgets.Name = "hsTimerGadgets"
        Me.hsTimerGadgets.Size = New System.Drawing.Size(295, 13)
        Me.hsTimerGadgets.TabIndex = 19
        Me.hsTimerGadgets.TabStop = True
        Me.hsTimerGadgets.Value = 1000
        '
        'Button11SetHome
        '
        Me.Button11SetHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11SetHome.ForeColor = System.Drawing.Color.White
        Me.Button11SetHome.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11SetHome.Location = New System.Drawing.Point(349, 174)
        Me.Button11SetHome.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button11SetHome.Name = "Button11SetHome"
        Me.Button11SetHome.Size = New System.Drawing.Size(116, 59)
        Me.Button11SetHome.TabIndex = 18
        Me.Button11SetHome.Text = "Set Home Position"
        Me.Button11SetHome.UseVisualStyleBackColor = False
        '
        'btApplyTuning
        '
        Me.btApplyTuning.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btApplyTuning.ForeColor = System.Drawing.Color.White
        Me.btApplyTuning.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btApplyTuning.Location = New System.Drawing.Point(355, 90)
        Me.btApplyTuning.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btApplyTuning.Name = "btApplyTuning"
    End Sub

End Class
