Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.Label37.Size = New System.Drawing.Size(90, 17)
        Me.Label37.TabIndex = 57
        Me.Label37.Text = "Audio Input"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(8, 130)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(103, 17)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "Audio Device"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(8, 95)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 17)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "Video Format"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(8, 59)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 17)
        Me.Label33.TabIndex = 53
        Me.Label33.Text = "Video Input"
        '
        'Label33_Device
        '
        Me.Label33_Device.AutoSize = True
        Me.Label33_Device.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label33_Device.ForeColor = System.Drawing.Color.White
        Me.Label33_Device.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33_Device.Location = New System.Drawing.Point(8, 22)
        Me.Label33_Device.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33_Device.Name = "Label33_Device"
        Me.Label33_Device.Size = New System.Drawing.Size(117, 17)
        Me.Label33_Device.TabIndex = 52
        Me.Label33_Device.Text = "Change Device"
        '
        'cboDevice
        '
        Me.cboDevice.BackColor = System.Drawing.SystemColors.Window
        Me.cboDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDevice.Items.AddRange(New Object() {"Wowwee LTD, Rovio"})
        Me.cboDevice.Location = New System.Drawing.Point(143, 17)
        Me.cboDevice.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboDevice.Name = "cboDevice"
        Me.cboDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDevice.Size = New System.Drawing.Size(313, 25)
        Me.cboDevice.TabIndex = 51
        '
        'cboVideoFormat
        '
        Me.cboVideoFormat.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoFormat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVideoFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboVideoFormat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoFormat.Location = New System.Drawing.Point(143, 91)
        Me.cboVideoFormat.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboVideoFormat.Name = "cboVideoFormat"
        Me.cboVideoFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboVideoFormat.Size = New System.Drawing.Size(313, 25)
        Me.cboVideoFormat.TabIndex = 50
        '
        'cboVideoInput
        '
        Me.cboVideoInput.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVideoInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboVideoInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoInput.Location = New System.Drawing.Point(143, 54)
        Me.cboVideoInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboVideoInput.Name = "cboVideoInput"
        Me.cboVideoInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboVideoInput.Size = New System.Drawing.Size(313, 25)
        Me.cboVideoInput.TabIndex = 49
        '
        'cboaudioinput
        '
        Me.cboaudioinput.BackColor = System.Drawing.SystemColors.Window
        Me.cboaudioinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboaudioinput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboaudioinput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboaudioinput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboaudioinput.Location = New System.Drawing.Point(143, 164)
        Me.cboaudioinput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboaudioinput.Name = "cboaudioinput"
        Me.cboaudioinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboaudioinput.Size = New System.Drawing.Size(313, 25)
        Me.cboaudioinput.TabIndex = 46
        '
        'cboaudioinputD
        '
        Me.cboaudioinputD.BackColor = System.Drawing.SystemColors.Window
        Me.cboaudioinputD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboaudioinputD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboaudioinputD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboaudioinputD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboaudioinputD.Location = New System.Drawing.Point(143, 127)
        Me.cboaudioinputD.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboaudioinputD.Name = "cboaudioinputD"
        Me.cboaudioinputD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboaudioinputD.Size = New System.Drawing.Size(313, 25)
        Me.cboaudioinputD.TabIndex = 42
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(-109, 111)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(91, 33)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "Device"
        '
        'tabCamrea
        '
        Me.tabCamrea.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabCamrea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabCamrea.Controls.Add(Me.PictureBox2)
        Me.tabCamrea.Controls.Add(Me.HScrollBar3)
        Me.tabCamrea.Controls.Add(Me.Label1)
        Me.tabCamrea.Controls.Add(Me.CheckBox3)
        Me.tabCamrea.Controls.Add(Me.HScrollBar2)
        Me.tabCamrea.Controls.Add(Me.Label16_FrameRate)
        Me.tabCamrea.Controls.Add(Me.Panel1)
        Me.tabCamrea.Controls.Add(Me.Label16_Res)
        Me.tabCamrea.Controls.Add(Me.Panel1_Resolution)
        Me.tabCamrea.Controls.Add(Me.cbInvertJPG)
        Me.tabCamrea.Controls.Add(Me.Button1)
        Me.tabCamrea.Location = New System.Drawing.Point(4, 25)
        Me.tabCamrea.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabCamrea.Name = "tabCamrea"
        Me.tabCamrea.Size = New System.Drawing.Size(799, 628)
        Me.tabCamrea.TabIndex = 2
        Me.tabCamrea.Text = "MPEG Settings"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.donate
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(380, 32)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(277, 135)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 81
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'HScrollBar3
        '
        Me.HScrollBar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3.Location = New System.Drawing.Point(23, 366)
        Me.HScrollBar3.Maximum = 200
        Me.HScrollBar3.Minimum = -200
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HScrollBar3.Size = New System.Drawing.Size(380, 15)
        Me.HScrollBar3.TabIndex = 30
        Me.HScrollBar3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(135, 334)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Label1.Size = New System.Drawing.Size(90, 26)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Brightness "
        Me.Label1.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(33, 246)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(130, 22)
        Me.CheckBox3.TabIndex = 28
        Me.CheckBox3.Text = "Auto Size Off"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'HScrollBar2
        '
        Me.HScrollBar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2.LargeChange = 5
        Me.HScrollBar2.Location = New System.Drawing.Point(33, 204)
        Me.HScrollBar2.Maximum = 34
        Me.HScrollBar2.Minimum = 1
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(275, 19)
        Me.HScrollBar2.TabIndex = 0
        Me.HScrollBar2.Value = 15
        '
        'Label16_FrameRate
        '
        Me.Label16_FrameRate.AutoSize = True
        Me.Label16_FrameRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label16_FrameRate.ForeColor = System.Drawing.Color.White
        Me.Label16_FrameRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16_FrameRate.Location = New System.Drawing.Point(71, 176)
        Me.Label16_FrameRate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16_FrameRate.Name = "Label16_FrameRate"
        Me.Label16_FrameRate.Size = New System.Drawing.Size(143, 18)
        Me.Label16_FrameRate.TabIndex = 27
        Me.Label16_FrameRate.Text = "Frame Rate FPS="
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3_Compression)
        Me.Panel1.Controls.Add(Me.RadioButton2_Compression)
        Me.Panel1.Controls.Add(Me.Label16_Compression)
        Me.Panel1.Controls.Add(Me.RadioButton1_Compression)
        Me.Panel1.Location = New System.Drawing.Point(33, 113)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 54)
        Me.Panel1.TabIndex = 25
        '
        'RadioButton3_Compression
        '
        Me.RadioButton3_Compression.AutoSize = True
        Me.RadioButton3_Compression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton3_Compression.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3_Compression.Location = New System.Drawing.Point(196, 21)
        Me.RadioButton3_Compression.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton3_Compression.Name = "RadioButton3_Compression"
        Me.RadioButton3_Compression.Size = New System.Drawing.Size(63, 22)
        Me.RadioButton3_Compression.TabIndex = 2
        Me.RadioButton3_Compression.TabStop = True
        Me.RadioButton3_Compression.Text = "High"
        Me.RadioButton3_Compression.UseVisualStyleBackColor = True
        '
        'RadioButton2_Compression
        '
        Me.RadioButton2_Compression.AutoSize = True
        Me.RadioButton2_Compression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton2_Compression.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2_Compression.Location = New System.Drawing.Point(87, 21)
        Me.RadioButton2_Compression.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton2_Compression.Name = "RadioButton2_Compression"
        Me.RadioButton2_Compression.Size = New System.Drawing.Size(88, 22)
        Me.RadioButton2_Compression.TabIndex = 1
        Me.RadioButton2_Compression.Text = "Medium"
        Me.RadioButton2_Compression.UseVisualStyleBackColor = True
        '
        'Label16_Compression
        '
        Me.Label16_Compression.AutoSize = True
        Me.Label16_Compression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label16_Compression.ForeColor = System.Drawing.Color.White
        Me.Label16_Compression.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16_Compression.Location = New System.Drawing.Point(71, -4)
        Me.Label16_Compression.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16_Compression.Name = "Label16_Compression"
        Me.Label16_Compression.Size = New System.Drawing.Size(109, 18)
        Me.Label16_Compression.TabIndex = 26
        Me.Label16_Compression.Text = "Compression"
        '
        'RadioButton1_Compression
        '
        Me.RadioButton1_Compression.AutoSize = True
        Me.RadioButton1_Compression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton1_Compression.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1_Compression.Location = New System.Drawing.Point(11, 21)
        Me.RadioButton1_Compression.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton1_Compression.Name = "RadioButton1_Compression"
        Me.RadioButton1_Compression.Size = New System.Drawing.Size(60, 22)
        Me.RadioButton1_Compression.TabIndex = 0
        Me.RadioButton1_Compression.TabStop = True
        Me.RadioButton1_Compression.Text = "Low"
        Me.RadioButton1_Compression.UseVisualStyleBackColor = True
        '
        'Label16_Res
        '
        Me.Label16_Res.AutoSize = True
        Me.Label16_Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label16_Res.ForeColor = System.Drawing.Color.White
        Me.Label16_Res.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16_Res.Location = New System.Drawing.Point(104, 16)
        Me.Label16_Res.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16_Res.Name = "Label16_Res"
        Me.Label16_Res.Size = New System.Drawing.Size(89, 18)
        Me.Label16_Res.TabIndex = 24
        Me.Label16_Res.Text = "Resolution"
        '
        'Panel1_Resolution
        '
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton1_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton4_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton2_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton3_Res)
        Me.Panel1_Resolution.Location = New System.Drawing.Point(29, 23)
        Me.Panel1_Resolution.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1_Resolution.Name = "Panel1_Resolution"
        Me.Panel1_Resolution.Size = New System.Drawing.Size(285, 80)
        Me.Panel1_Resolution.TabIndex = 23
        '
        'RadioButton1_Res
        '
        Me.RadioButton1_Res.AutoSize = True
        Me.RadioButton1_Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton1_Res.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1_Res.Location = New System.Drawing.Point(16, 17)
        Me.RadioButton1_Res.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton1_Res.Name = "RadioButton1_Res"
        Me.RadioButton1_Res.Size = New System.Drawing.Size(91, 22)
        Me.RadioButton1_Res.TabIndex = 19
        Me.RadioButton1_Res.TabStop = True
        Me.RadioButton1_Res.Text = "176x144"
        Me.RadioButton1_Res.UseVisualStyleBackColor = True
        '
        'RadioButton4_Res
        '
        Me.RadioButton4_Res.AutoSize = True
        Me.RadioButton4_Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton4_Res.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4_Res.Location = New System.Drawing.Point(153, 48)
        Me.RadioButton4_Res.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton4_Res.Name = "RadioButton4_Res"
        Me.RadioButton4_Res.Size = New System.Drawing.Size(91, 22)
        Me.RadioButton4_Res.TabIndex = 22
        Me.RadioButton4_Res.TabStop = True
        Me.RadioButton4_Res.Text = "640x480"
        Me.RadioButton4_Res.UseVisualStyleBackColor = True
        '
        'RadioButton2_Res
        '
        Me.RadioButton2_Res.AutoSize = True
        Me.RadioButton2_Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton2_Res.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2_Res.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton2_Res.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton2_Res.Name = "RadioButton2_Res"
        Me.RadioButton2_Res.Size = New System.Drawing.Size(91, 22)
        Me.RadioButton2_Res.TabIndex = 20
        Me.RadioButton2_Res.TabStop = True
        Me.RadioButton2_Res.Text = "352x288"
        Me.RadioButton2_Res.UseVisualStyleBackColor = True
        '
        'RadioButton3_Res
        '
        Me.RadioButton3_Res.AutoSize = True
        Me.RadioButton3_Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton3_Res.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3_Res.Location = New System.Drawing.Point(153, 17)
        Me.RadioButton3_Res.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton3_Res.Name = "RadioButton3_Res"
        Me.RadioButton3_Res.Size = New System.Drawing.Size(91, 22)
        Me.RadioButton3_Res.TabIndex = 21
        Me.RadioButton3_Res.Text = "320x240"
        Me.RadioButton3_Res.UseVisualStyleBackColor = True
        '
        'cbInvertJPG
        '
        Me.cbInvertJPG.AutoSize = True
        Me.cbInvertJPG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbInvertJPG.ForeColor = System.Drawing.Color.White
        Me.cbInvertJPG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbInvertJPG.Location = New System.Drawing.Point(33, 297)
        Me.cbInvertJPG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbInvertJPG.Name = "cbInvertJPG"
        Me.cbInvertJPG.Size = New System.Drawing.Size(118, 22)
        Me.cbInvertJPG.TabIndex = 4
        Me.cbInvertJPG.Text = "Invert Video"
        Me.cbInvertJPG.UseVisualStyleBackColor = True
        Me.cbInvertJPG.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(277, 292)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'tabFeatures
        '
        Me.tabFeatures.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabFeatures.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabFeatures.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabFeatures.Controls.Add(Me.buttCpyMac)
        Me.tabFeatures.Controls.Add(Me.cbshowpwd)
        Me.tabFeatures.Controls.Add(Me.Button11)
        Me.tabFeatures.Controls.Add(Me.tbReBootTime)
        Me.tabFeatures.Controls.Add(Me.cbReBoot)
        Me.tabFeatures.Controls.Add(Me.Label26)
        Me.tabFeatures.Controls.Add(Me.Button10)
        Me.tabFeatures.Controls.Add(Me.tbGoHomeBatteryLevel)
        Me.tabFeatures.Controls.Add(Me.cbGoHomeBatteryLevel)
        Me.tabFeatures.Controls.Add(Me.Button9)
        Me.tabFeatures.Controls.Add(Me.tbMailAddress3)
        Me.tabFeatures.Controls.Add(Me.Label25)
        Me.tabFeatures.Controls.Add(Me.Button8)
        Me.tabFeatures.Controls.Add(Me.tbMailAddress2)
        Me.tabFeatures.Controls.Add(Me.Label16)
        Me.tabFeatures.Controls.Add(Me.Button7)
        Me.tabFeatures.Controls.Add(Me.tbMailAddress)
        Me.tabFeatures.Controls.Add(Me.Label11)
        Me.tabFeatures.Controls.Add(Me.Button6)
        Me.tabFeatures.Controls.Add(Me.Button4)
        Me.tabFeatures.Controls.Add(Me.tbGmailUser)
        Me.tabFeatures.Controls.Add(Me.tbGmailPassword)
        Me.tabFeatures.Controls.Add(Me.Label48)
        Me.tabFeatures.Controls.Add(Me.Label49)
        Me.tabFeatures.Controls.Add(Me.cbLightOffWhenCharging)
        Me.tabFeatures.Controls.Add(Me.lblsettingsMAC)
        Me.tabFeatures.Controls.Add(Me.lblMac)
        Me.tabFeatures.Controls.Add(Me.btRefreshPaths)
        Me.tabFeatures.Controls.Add(Me.btSetChargeTime)
        Me.tabFeatures.Controls.Add(Me.lblChargeTime)
        Me.tabFeatures.Controls.Add(Me.cbShowStatus)
        Me.tabFeatures.Controls.Add(Me.cbAutoLogin)
        Me.tabFeatures.Controls.Add(Me.cbSaveUserPassword)
        Me.tabFeatures.Controls.Add(Me.tbCharge)
        Me.tabFeatures.Controls.Add(Me.cbCharge)
        Me.tabFeatures.Controls.Add(Me.cbJoyStickMode)
        Me.tabFeatures.Controls.Add(Me.cbTimeDateonScreen)
        Me.tabFeatures.Controls.Add(Me.CheckBoxIRradar)
        Me.tabFeatures.Controls.Add(Me.Button4_Reset)
        Me.tabFeatures.Controls.Add(Me.PictureBox3)
        Me.tabFeatures.Location = New System.Drawing.Point(4, 25)
        Me.tabFeatures.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabFeatures.Name = "tabFeatures"
        Me.tabFeatures.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabFeatures.Size = New System.Drawing.Size(799, 628)
        Me.tabFeatures.TabIndex = 1
        Me.tabFeatures.Text = "Options"
        '
        'buttCpyMac
        '
        Me.buttCpyMac.Location = New System.Drawing.Point(405, 442)
        Me.buttCpyMac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.buttCpyMac.Name = "buttCpyMac"
        Me.buttCpyMac.Size = New System.Drawing.Size(188, 28)
        Me.buttCpyMac.TabIndex = 133
        Me.buttCpyMac.Text = "Copy MAC to Clipboard"
        Me.buttCpyMac.UseVisualStyleBackColor = True
        '
        'cbshowpwd
        '
        Me.cbshowpwd.AutoSize = True
        Me.cbshowpwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbshowpwd.ForeColor = System.Drawing.Color.White
        Me.cbshowpwd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbshowpwd.Location = New System.Drawing.Point(405, 362)
        Me.cbshowpwd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbshowpwd.Name = "cbshowpwd"
        Me.cbshowpwd.Size = New System.Drawing.Size(152, 22)
        Me.cbshowpwd.TabIndex = 132
        Me.cbshowpwd.Text = "Show Password"
        Me.cbshowpwd.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(376, 249)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 28)
        Me.Button11.TabIndex = 131
        Me.Button11.Text = "Set"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'tbReBootTime
        '
        Me.tbReBootTime.Location = New System.Drawing.Point(429, 251)
        Me.tbReBootTime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbReBootTime.Name = "tbReBootTime"
        Me.tbReBootTime.Size = New System.Drawing.Size(103, 22)
        Me.tbReBootTime.TabIndex = 130
        '
        'cbReBoot
        '
        Me.cbReBoot.AutoSize = True
        Me.cbReBoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbReBoot.ForeColor = System.Drawing.Color.White
        Me.cbReBoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbReBoot.Location = New System.Drawing.Point(33, 249)
        Me.cbReBoot.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbReBoot.Name = "cbReBoot"
        Me.cbReBoot.Size = New System.Drawing.Size(281, 22)
        Me.cbReBoot.TabIndex = 129
        Me.cbReBoot.Text = "Reboot Rovio on (Time in Hours)"
        Me.cbReBoot.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(299, 222)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(114, 20)
        Me.Label26.TabIndex = 128
        Me.Label26.Text = "% of Battery"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(428, 217)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(45, 28)
        Me.Button10.TabIndex = 127
        Me.Button10.Text = "Set"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'tbGoHomeBatteryLevel
        '
        Me.tbGoHomeBatteryLevel.Location = New System.Drawing.Point(235, 217)
        Me.tbGoHomeBatteryLevel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbGoHomeBatteryLevel.Name = "tbGoHomeBatteryLevel"
        Me.tbGoHomeBatteryLevel.Size = New System.Drawing.Size(61, 22)
        Me.tbGoHomeBatteryLevel.TabIndex = 126
        '
        'cbGoHomeBatteryLevel
        '
        Me.cbGoHomeBatteryLevel.AutoSize = True
        Me.cbGoHomeBatteryLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbGoHomeBatteryLevel.ForeColor = System.Drawing.Color.White
        Me.cbGoHomeBatteryLevel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGoHomeBatteryLevel.Location = New System.Drawing.Point(33, 218)
        Me.cbGoHomeBatteryLevel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbGoHomeBatteryLevel.Name = "cbGoHomeBatteryLevel"
        Me.cbGoHomeBatteryLevel.Size = New System.Drawing.Size(191, 22)
        Me.cbGoHomeBatteryLevel.TabIndex = 125
        Me.cbGoHomeBatteryLevel.Text = "Send Rovio Home at "
        Me.cbGoHomeBatteryLevel.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(333, 523)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 28)
        Me.Button9.TabIndex = 124
        Me.Button9.Text = "Set"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'tbMailAddress3
        '
        Me.tbMailAddress3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbMailAddress3.ForeColor = System.Drawing.Color.Black
        Me.tbMailAddress3.Location = New System.Drawing.Point(23, 526)
        Me.tbMailAddress3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMailAddress3.Name = "tbMailAddress3"
        Me.tbMailAddress3.Size = New System.Drawing.Size(301, 24)
        Me.tbMailAddress3.TabIndex = 122
        Me.tbMailAddress3.Text = "YourName@gmail.com"
        Me.ToolTip1.SetToolTip(Me.tbMailAddress3, "Password")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(29, 505)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(125, 17)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "EMAIL To Address"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(333, 464)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 28)
        Me.Button8.TabIndex = 121
        Me.Button8.Text = "Set"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'tbMailAddress2
        '
        Me.tbMailAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbMailAddress2.ForeColor = System.Drawing.Color.Black
        Me.tbMailAddress2.Location = New System.Drawing.Point(23, 466)
        Me.tbMailAddress2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMailAddress2.Name = "tbMailAddress2"
        Me.tbMailAddress2.Size = New System.Drawing.Size(301, 24)
        Me.tbMailAddress2.TabIndex = 119
        Me.tbMailAddress2.Text = "YourName@gmail.com"
        Me.ToolTip1.SetToolTip(Me.tbMailAddress2, "Password")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(29, 446)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 17)
        Me.Label16.TabIndex = 120
        Me.Label16.Text = "EMAIL To Address"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(333, 410)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 28)
        Me.Button7.TabIndex = 118
        Me.Button7.Text = "Set"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'tbMailAddress
        '
        Me.tbMailAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbMailAddress.ForeColor = System.Drawing.Color.Black
        Me.tbMailAddress.Location = New System.Drawing.Point(23, 412)
        Me.tbMailAddress.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMailAddress.Name = "tbMailAddress"
        Me.tbMailAddress.Size = New System.Drawing.Size(301, 24)
        Me.tbMailAddress.TabIndex = 116
        Me.tbMailAddress.Text = "YourName@gmail.com"
        Me.ToolTip1.SetToolTip(Me.tbMailAddress, "Password")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(29, 391)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 17)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "EMAIL To Address"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(336, 359)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 28)
        Me.Button6.TabIndex = 115
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(336, 309)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 28)
        Me.Button4.TabIndex = 114
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'tbGmailUser
        '
        Me.tbGmailUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbGmailUser.ForeColor = System.Drawing.Color.Black
        Me.tbGmailUser.Location = New System.Drawing.Point(29, 311)
        Me.tbGmailUser.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbGmailUser.Name = "tbGmailUser"
        Me.tbGmailUser.Size = New System.Drawing.Size(297, 24)
        Me.tbGmailUser.TabIndex = 110
        Me.tbGmailUser.Text = "UserName@gmail.com"
        Me.ToolTip1.SetToolTip(Me.tbGmailUser, "User Name")
        '
        'tbGmailPassword
        '
        Me.tbGmailPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbGmailPassword.ForeColor = System.Drawing.Color.Black
        Me.tbGmailPassword.Location = New System.Drawing.Point(25, 362)
        Me.tbGmailPassword.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbGmailPassword.Name = "tbGmailPassword"
        Me.tbGmailPassword.Size = New System.Drawing.Size(301, 24)
        Me.tbGmailPassword.TabIndex = 111
        Me.tbGmailPassword.Text = "Password"
        Me.ToolTip1.SetToolTip(Me.tbGmailPassword, "Password")
        Me.tbGmailPassword.UseSystemPasswordChar = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(31, 289)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(257, 17)
        Me.Label48.TabIndex = 112
        Me.Label48.Text = "Gmail Account Name (MUST use gmail)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(32, 341)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(113, 17)
        Me.Label49.TabIndex = 113
        Me.Label49.Text = "Gmail Password "
        '
        'cbLightOffWhenCharging
        '
        Me.cbLightOffWhenCharging.AutoSize = True
        Me.cbLightOffWhenCharging.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbLightOffWhenCharging.ForeColor = System.Drawing.Color.White
        Me.cbLightOffWhenCharging.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbLightOffWhenCharging.Location = New System.Drawing.Point(33, 133)
        Me.cbLightOffWhenCharging.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLightOffWhenCharging.Name = "cbLightOffWhenCharging"
        Me.cbLightOffWhenCharging.Size = New System.Drawing.Size(241, 22)
        Me.cbLightOffWhenCharging.TabIndex = 106
        Me.cbLightOffWhenCharging.Text = "Headlights off when Docked"
        Me.cbLightOffWhenCharging.UseVisualStyleBackColor = True
        '
        'lblsettingsMAC
        '
        Me.lblsettingsMAC.AutoSize = True
        Me.lblsettingsMAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsettingsMAC.ForeColor = System.Drawing.Color.White
        Me.lblsettingsMAC.Location = New System.Drawing.Point(401, 501)
        Me.lblsettingsMAC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblsettingsMAC.Name = "lblsettingsMAC"
        Me.lblsettingsMAC.Size = New System.Drawing.Size(49, 20)
        Me.lblsettingsMAC.TabIndex = 105
        Me.lblsettingsMAC.Text = "MAC"
        '
        'lblMac
        '
        Me.lblMac.AutoSize = True
        Me.lblMac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMac.ForeColor = System.Drawing.Color.White
        Me.lblMac.Location = New System.Drawing.Point(401, 410)
        Me.lblMac.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMac.Name = "lblMac"
        Me.lblMac.Size = New System.Drawing.Size(49, 20)
        Me.lblMac.TabIndex = 103
        Me.lblMac.Text = "MAC"
        '
        'btRefreshPaths
        '
        Me.btRefreshPaths.BackColor = System.Drawing.Color.Silver
        Me.btRefreshPaths.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btRefreshPaths.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btRefreshPaths.Location = New System.Drawing.Point(543, 7)
        Me.btRefreshPaths.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btRefreshPaths.Name = "btRefreshPaths"
        Me.btRefreshPaths.Size = New System.Drawing.Size(100, 53)
        Me.btRefreshPaths.TabIndex = 102
        Me.btRefreshPaths.Text = "Refresh Paths"
        Me.btRefreshPaths.UseVisualStyleBackColor = False
        '
        'btSetChargeTime
        '
        Me.btSetChargeTime.Location = New System.Drawing.Point(376, 102)
        Me.btSetChargeTime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btSetChargeTime.Name = "btSetChargeTime"
        Me.btSetChargeTime.Size = New System.Drawing.Size(45, 28)
        Me.btSetChargeTime.TabIndex = 101
        Me.btSetChargeTime.Text = "Set"
        Me.btSetChargeTime.UseVisualStyleBackColor = True
        '
        'lblChargeTime
        '
        Me.lblChargeTime.AutoSize = True
        Me.lblChargeTime.ForeColor = System.Drawing.Color.White
        Me.lblChargeTime.Location = New System.Drawing.Point(541, 110)
        Me.lblChargeTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblChargeTime.Name = "lblChargeTime"
        Me.lblChargeTime.Size = New System.Drawing.Size(51, 17)
        Me.lblChargeTime.TabIndex = 100
        Me.lblChargeTime.Text = "Label4"
        '
        'cbShowStatus
        '
        Me.cbShowStatus.AutoSize = True
        Me.cbShowStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbShowStatus.ForeColor = System.Drawing.Color.White
        Me.cbShowStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbShowStatus.Location = New System.Drawing.Point(587, 74)
        Me.cbShowStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbShowStatus.Name = "cbShowStatus"
        Me.cbShowStatus.Size = New System.Drawing.Size(125, 22)
        Me.cbShowStatus.TabIndex = 99
        Me.cbShowStatus.Text = "Show Status"
        Me.cbShowStatus.UseVisualStyleBackColor = True
        Me.cbShowStatus.Visible = False
        '
        'cbAutoLogin
        '
        Me.cbAutoLogin.AutoSize = True
        Me.cbAutoLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbAutoLogin.ForeColor = System.Drawing.Color.White
        Me.cbAutoLogin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAutoLogin.Location = New System.Drawing.Point(33, 74)
        Me.cbAutoLogin.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbAutoLogin.Name = "cbAutoLogin"
        Me.cbAutoLogin.Size = New System.Drawing.Size(137, 22)
        Me.cbAutoLogin.TabIndex = 98
        Me.cbAutoLogin.Text = "Auto Login On"
        Me.cbAutoLogin.UseVisualStyleBackColor = True
        '
        'cbSaveUserPassword
        '
        Me.cbSaveUserPassword.AutoSize = True
        Me.cbSaveUserPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSaveUserPassword.ForeColor = System.Drawing.Color.White
        Me.cbSaveUserPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSaveUserPassword.Location = New System.Drawing.Point(35, 43)
        Me.cbSaveUserPassword.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbSaveUserPassword.Name = "cbSaveUserPassword"
        Me.cbSaveUserPassword.Size = New System.Drawing.Size(147, 22)
        Me.cbSaveUserPassword.TabIndex = 52
        Me.cbSaveUserPassword.Text = "Save Password"
        Me.cbSaveUserPassword.UseVisualStyleBackColor = True
        '
        'tbCharge
        '
        Me.tbCharge.Location = New System.Drawing.Point(429, 105)
        Me.tbCharge.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCharge.Name = "tbCharge"
        Me.tbCharge.Size = New System.Drawing.Size(103, 22)
        Me.tbCharge.TabIndex = 51
        '
        'cbCharge
        '
        Me.cbCharge.AutoSize = True
        Me.cbCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbCharge.ForeColor = System.Drawing.Color.White
        Me.cbCharge.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCharge.Location = New System.Drawing.Point(33, 102)
        Me.cbCharge.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbCharge.Name = "cbCharge"
        Me.cbCharge.Size = New System.Drawing.Size(294, 22)
        Me.cbCharge.TabIndex = 50
        Me.cbCharge.Text = "Charge Mode On (Time in Minutes)"
        Me.ToolTip1.SetToolTip(Me.cbCharge, resources.GetString("cbCharge.ToolTip"))
        Me.cbCharge.UseVisualStyleBackColor = True
        '
        'cbJoyStickMode
        '
        Me.cbJoyStickMode.AutoSize = True
        Me.cbJoyStickMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbJoyStickMode.ForeColor = System.Drawing.Color.White
        Me.cbJoyStickMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbJoyStickMode.Location = New System.Drawing.Point(33, 187)
        Me.cbJoyStickMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbJoyStickMode.Name = "cbJoyStickMode"
        Me.cbJoyStickMode.Size = New System.Drawing.Size(265, 22)
        Me.cbJoyStickMode.TabIndex = 49
        Me.cbJoyStickMode.Text = "JoyStick Only Mode(NO Video)"
        Me.cbJoyStickMode.UseVisualStyleBackColor = True
        '
        'cbTimeDateonScreen
        '
        Me.cbTimeDateonScreen.AutoSize = True
        Me.cbTimeDateonScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbTimeDateonScreen.ForeColor = System.Drawing.Color.White
        Me.cbTimeDateonScreen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTimeDateonScreen.Location = New System.Drawing.Point(35, 17)
        Me.cbTimeDateonScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTimeDateonScreen.Name = "cbTimeDateonScreen"
        Me.cbTimeDateonScreen.Size = New System.Drawing.Size(219, 22)
        Me.cbTimeDateonScreen.TabIndex = 21
        Me.cbTimeDateonScreen.Text = "Time and Date on screen"
        Me.cbTimeDateonScreen.UseVisualStyleBackColor = True
        '
        'CheckBoxIRradar
        '
        Me.CheckBoxIRradar.AutoSize = True
        Me.CheckBoxIRradar.Checked = True
        Me.CheckBoxIRradar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIRradar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxIRradar.ForeColor = System.Drawing.Color.White
        Me.CheckBoxIRradar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxIRradar.Location = New System.Drawing.Point(33, 162)
        Me.CheckBoxIRradar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxIRradar.Name = "CheckBoxIRradar"
        Me.CheckBoxIRradar.Size = New System.Drawing.Size(123, 22)
        Me.CheckBoxIRradar.TabIndex = 20
        Me.CheckBoxIRradar.Text = "IR Radar On"
        Me.CheckBoxIRradar.UseVisualStyleBackColor = True
        '
        'Button4_Reset
        '
        Me.Button4_Reset.BackColor = System.Drawing.Color.Silver
        Me.Button4_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
    End Sub

End Class
