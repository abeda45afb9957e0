<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControlMini
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pbStop = New System.Windows.Forms.PictureBox()
        Me.pbSetHome = New System.Windows.Forms.PictureBox()
        Me.pbGoHome = New System.Windows.Forms.PictureBox()
        Me.pbLamp = New System.Windows.Forms.PictureBox()
        Me.pbCamera = New System.Windows.Forms.PictureBox()
        Me.pbHeadUp = New System.Windows.Forms.PictureBox()
        Me.pbHeadMiddle = New System.Windows.Forms.PictureBox()
        Me.pbHeadDown = New System.Windows.Forms.PictureBox()
        Me.pbDOT7 = New System.Windows.Forms.PictureBox()
        Me.pbDOT6 = New System.Windows.Forms.PictureBox()
        Me.pbDOT5 = New System.Windows.Forms.PictureBox()
        Me.pbDOT4 = New System.Windows.Forms.PictureBox()
        Me.pbDOT3 = New System.Windows.Forms.PictureBox()
        Me.pbDOT2 = New System.Windows.Forms.PictureBox()
        Me.pbDOT1 = New System.Windows.Forms.PictureBox()
        Me.pbTurnLeft = New System.Windows.Forms.PictureBox()
        Me.pbTurnRight = New System.Windows.Forms.PictureBox()
        Me.pbLeft = New System.Windows.Forms.PictureBox()
        Me.pbReverse = New System.Windows.Forms.PictureBox()
        Me.pbRight = New System.Windows.Forms.PictureBox()
        Me.pbForward = New System.Windows.Forms.PictureBox()
        Me.pbf = New System.Windows.Forms.PictureBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProgressBarBATT = New System.Windows.Forms.TrackBar()
        Me.ProgressBarNav = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1WIFI = New System.Windows.Forms.ProgressBar()
        Me.tbOpc = New System.Windows.Forms.TrackBar()
        Me.lbStatus = New System.Windows.Forms.Label()
        Me.pbObstacle = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pbStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSetHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGoHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCamera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHeadUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHeadMiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHeadDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDOT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTurnLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTurnRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbForward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarBATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbOpc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbObstacle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbStop
        '
        Me.pbStop.Image = Global.Project_Rovio.My.Resources.Resources.stop_icon
        Me.pbStop.Location = New System.Drawing.Point(123, 136)
        Me.pbStop.Name = "pbStop"
        Me.pbStop.Size = New System.Drawing.Size(44, 44)
        Me.pbStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbStop.TabIndex = 194
        Me.pbStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbStop, "Stop ALL")
        '
        'pbSetHome
        '
        Me.pbSetHome.Image = Global.Project_Rovio.My.Resources.Resources.setHome
        Me.pbSetHome.Location = New System.Drawing.Point(236, 339)
        Me.pbSetHome.Name = "pbSetHome"
        Me.pbSetHome.Size = New System.Drawing.Size(35, 32)
        Me.pbSetHome.TabIndex = 193
        Me.pbSetHome.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbSetHome, "Save Dock Postion")
        '
        'pbGoHome
        '
        Me.pbGoHome.Image = Global.Project_Rovio.My.Resources.Resources.goHome
        Me.pbGoHome.Location = New System.Drawing.Point(13, 339)
        Me.pbGoHome.Name = "pbGoHome"
        Me.pbGoHome.Size = New System.Drawing.Size(35, 32)
        Me.pbGoHome.TabIndex = 192
        Me.pbGoHome.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbGoHome, "Go Home and Dock")
        '
        'pbLamp
        '
        Me.pbLamp.Image = Global.Project_Rovio.My.Resources.Resources.lamp
        Me.pbLamp.Location = New System.Drawing.Point(13, 289)
        Me.pbLamp.Name = "pbLamp"
        Me.pbLamp.Size = New System.Drawing.Size(39, 42)
        Me.pbLamp.TabIndex = 191
        Me.pbLamp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbLamp, "Toggle Headlight")
        '
        'pbCamera
        '
        Me.pbCamera.Image = Global.Project_Rovio.My.Resources.Resources.camera
        Me.pbCamera.Location = New System.Drawing.Point(232, 289)
        Me.pbCamera.Name = "pbCamera"
        Me.pbCamera.Size = New System.Drawing.Size(39, 42)
        Me.pbCamera.TabIndex = 190
        Me.pbCamera.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbCamera, "Take Photo")
        '
        'pbHeadUp
        '
        Me.pbHeadUp.Image = Global.Project_Rovio.My.Resources.Resources.headUp
        Me.pbHeadUp.Location = New System.Drawing.Point(172, 283)
        Me.pbHeadUp.Name = "pbHeadUp"
        Me.pbHeadUp.Size = New System.Drawing.Size(51, 54)
        Me.pbHeadUp.TabIndex = 189
        Me.pbHeadUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadUp, "Change Head Postion")
        '
        'pbHeadMiddle
        '
        Me.pbHeadMiddle.Image = Global.Project_Rovio.My.Resources.Resources.headMiddle
        Me.pbHeadMiddle.Location = New System.Drawing.Point(117, 283)
        Me.pbHeadMiddle.Name = "pbHeadMiddle"
        Me.pbHeadMiddle.Size = New System.Drawing.Size(52, 54)
        Me.pbHeadMiddle.TabIndex = 188
        Me.pbHeadMiddle.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadMiddle, "Change Head Postion")
        '
        'pbHeadDown
        '
        Me.pbHeadDown.Image = Global.Project_Rovio.My.Resources.Resources.HeadDown
        Me.pbHeadDown.Location = New System.Drawing.Point(57, 284)
        Me.pbHeadDown.Name = "pbHeadDown"
        Me.pbHeadDown.Size = New System.Drawing.Size(52, 54)
        Me.pbHeadDown.TabIndex = 187
        Me.pbHeadDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadDown, "Change Head Postion")
        '
        'pbDOT7
        '
        Me.pbDOT7.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT7.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT7.Location = New System.Drawing.Point(61, 74)
        Me.pbDOT7.Name = "pbDOT7"
        Me.pbDOT7.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT7.TabIndex = 186
        Me.pbDOT7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT7, "Rotate 45 Left")
        '
        'pbDOT6
        '
        Me.pbDOT6.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT6.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT6.Location = New System.Drawing.Point(30, 148)
        Me.pbDOT6.Name = "pbDOT6"
        Me.pbDOT6.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT6.TabIndex = 185
        Me.pbDOT6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT6, "Rotate 90 Left")
        '
        'pbDOT5
        '
        Me.pbDOT5.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT5.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT5.Location = New System.Drawing.Point(58, 219)
        Me.pbDOT5.Name = "pbDOT5"
        Me.pbDOT5.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT5.TabIndex = 184
        Me.pbDOT5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT5, "Rotate 135 Left")
        '
        'pbDOT4
        '
        Me.pbDOT4.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT4.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT4.Location = New System.Drawing.Point(134, 252)
        Me.pbDOT4.Name = "pbDOT4"
        Me.pbDOT4.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT4.TabIndex = 183
        Me.pbDOT4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT4, "Rotate 180 Right")
        '
        'pbDOT3
        '
        Me.pbDOT3.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT3.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT3.Location = New System.Drawing.Point(212, 216)
        Me.pbDOT3.Name = "pbDOT3"
        Me.pbDOT3.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT3.TabIndex = 182
        Me.pbDOT3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT3, "Rotate 135 Right")
        '
        'pbDOT2
        '
        Me.pbDOT2.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT2.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT2.Location = New System.Drawing.Point(240, 149)
        Me.pbDOT2.Name = "pbDOT2"
        Me.pbDOT2.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT2.TabIndex = 181
        Me.pbDOT2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT2, "Rotate 90 Right")
        '
        'pbDOT1
        '
        Me.pbDOT1.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT1.Image = Global.Project_Rovio.My.Resources.Resources.DOT
        Me.pbDOT1.Location = New System.Drawing.Point(206, 71)
        Me.pbDOT1.Name = "pbDOT1"
        Me.pbDOT1.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT1.TabIndex = 180
        Me.pbDOT1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT1, "Rotate 45 Right")
        '
        'pbTurnLeft
        '
        Me.pbTurnLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbTurnLeft.Image = Global.Project_Rovio.My.Resources.Resources.turnLeft
        Me.pbTurnLeft.Location = New System.Drawing.Point(76, 28)
        Me.pbTurnLeft.Name = "pbTurnLeft"
        Me.pbTurnLeft.Size = New System.Drawing.Size(50, 43)
        Me.pbTurnLeft.TabIndex = 179
        Me.pbTurnLeft.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbTurnLeft, "Rotate Left")
        '
        'pbTurnRight
        '
        Me.pbTurnRight.BackColor = System.Drawing.Color.Transparent
        Me.pbTurnRight.Image = Global.Project_Rovio.My.Resources.Resources.turnRight
        Me.pbTurnRight.Location = New System.Drawing.Point(162, 28)
        Me.pbTurnRight.Name = "pbTurnRight"
        Me.pbTurnRight.Size = New System.Drawing.Size(42, 43)
        Me.pbTurnRight.TabIndex = 178
        Me.pbTurnRight.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbTurnRight, "Rotate Right")
        '
        'pbLeft
        '
        Me.pbLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbLeft.Image = Global.Project_Rovio.My.Resources.Resources.left
        Me.pbLeft.Location = New System.Drawing.Point(51, 139)
        Me.pbLeft.Name = "pbLeft"
        Me.pbLeft.Size = New System.Drawing.Size(32, 44)
        Me.pbLeft.TabIndex = 177
        Me.pbLeft.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbLeft, "Move Left")
        '
        'pbReverse
        '
        Me.pbReverse.BackColor = System.Drawing.Color.Transparent
        Me.pbReverse.Image = Global.Project_Rovio.My.Resources.Resources.Reverse
        Me.pbReverse.Location = New System.Drawing.Point(125, 218)
        Me.pbReverse.Name = "pbReverse"
        Me.pbReverse.Size = New System.Drawing.Size(40, 31)
        Me.pbReverse.TabIndex = 176
        Me.pbReverse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbReverse, "Move Back")
        '
        'pbRight
        '
        Me.pbRight.BackColor = System.Drawing.Color.Transparent
        Me.pbRight.Image = Global.Project_Rovio.My.Resources.Resources.right
        Me.pbRight.Location = New System.Drawing.Point(203, 139)
        Me.pbRight.Name = "pbRight"
        Me.pbRight.Size = New System.Drawing.Size(31, 36)
        Me.pbRight.TabIndex = 175
        Me.pbRight.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbRight, "Move Right")
        '
        'pbForward
        '
        Me.pbForward.BackColor = System.Drawing.Color.Transparent
        Me.pbForward.Image = Global.Project_Rovio.My.Resources.Resources.up
        Me.pbForward.Location = New System.Drawing.Point(125, 63)
        Me.pbForward.Name = "pbForward"
        Me.pbForward.Size = New System.Drawing.Size(38, 30)
        Me.pbForward.TabIndex = 174
        Me.pbForward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbForward, "Move Forward")
        '
        'pbf
        '
        Me.pbf.Image = Global.Project_Rovio.My.Resources.Resources.NavPad
        Me.pbf.Location = New System.Drawing.Point(12, 17)
        Me.pbf.Name = "pbf"
        Me.pbf.Size = New System.Drawing.Size(265, 321)
        Me.pbf.TabIndex = 173
        Me.pbf.TabStop = False
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTime.Location = New System.Drawing.Point(9, 3)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(33, 13)
        Me.lblTime.TabIndex = 198
        Me.lblTime.Text = "TIME"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(125, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 201
        Me.Label11.Text = "BATT"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(194, 343)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 200
        Me.Label10.Text = "NAV"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(61, 343)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 199
        Me.Label9.Text = "WIFI"
        '
        'ProgressBarBATT
        '
        Me.ProgressBarBATT.AutoSize = False
        Me.ProgressBarBATT.BackColor = System.Drawing.Color.Black
        Me.ProgressBarBATT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBarBATT.LargeChange = 1
        Me.ProgressBarBATT.Location = New System.Drawing.Point(115, 353)
        Me.ProgressBarBATT.Maximum = 5
        Me.ProgressBarBATT.Minimum = 1
        Me.ProgressBarBATT.Name = "ProgressBarBATT"
        Me.ProgressBarBATT.Size = New System.Drawing.Size(54, 18)
        Me.ProgressBarBATT.TabIndex = 197
        Me.ProgressBarBATT.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ProgressBarBATT.Value = 1
        '
        'ProgressBarNav
        '
        Me.ProgressBarNav.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBarNav.Location = New System.Drawing.Point(183, 360)
        Me.ProgressBarNav.MarqueeAnimationSpeed = 0
        Me.ProgressBarNav.Maximum = 5
        Me.ProgressBarNav.Minimum = 1
        Me.ProgressBarNav.Name = "ProgressBarNav"
        Me.ProgressBarNav.Size = New System.Drawing.Size(45, 11)
        Me.ProgressBarNav.Step = 1
        Me.ProgressBarNav.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarNav.TabIndex = 196
        Me.ProgressBarNav.Tag = "NAV"
        Me.ProgressBarNav.Value = 5
        '
        'ProgressBar1WIFI
        '
        Me.ProgressBar1WIFI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1WIFI.Location = New System.Drawing.Point(54, 360)
        Me.ProgressBar1WIFI.Maximum = 5
        Me.ProgressBar1WIFI.Minimum = 1
        Me.ProgressBar1WIFI.Name = "ProgressBar1WIFI"
        Me.ProgressBar1WIFI.Size = New System.Drawing.Size(49, 11)
        Me.ProgressBar1WIFI.Step = 1
        Me.ProgressBar1WIFI.TabIndex = 195
        Me.ProgressBar1WIFI.Tag = "WIFI"
        Me.ProgressBar1WIFI.Value = 5
        '
        'tbOpc
        '
        Me.tbOpc.AutoSize = False
        Me.tbOpc.Location = New System.Drawing.Point(185, 250)
        Me.tbOpc.Maximum = 100
        Me.tbOpc.Name = "tbOpc"
        Me.tbOpc.Size = New System.Drawing.Size(85, 19)
        Me.tbOpc.TabIndex = 202
        Me.tbOpc.TickFrequency = 25
        Me.ToolTip1.SetToolTip(Me.tbOpc, "Change Opacity Level")
        Me.tbOpc.Value = 50
        '
        'lbStatus
        '
        Me.lbStatus.AutoSize = True
        Me.lbStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lbStatus.ForeColor = System.Drawing.Color.White
        Me.lbStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbStatus.Location = New System.Drawing.Point(132, 3)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(37, 13)
        Me.lbStatus.TabIndex = 203
        Me.lbStatus.Text = "Status"
        '
        'pbObstacle
        '
        Me.pbObstacle.Image = Global.Project_Rovio.My.Resources.Resources.RadarImage
        Me.pbObstacle.Location = New System.Drawing.Point(106, 99)
        Me.pbObstacle.Name = "pbObstacle"
        Me.pbObstacle.Size = New System.Drawing.Size(77, 15)
        Me.pbObstacle.TabIndex = 204
        Me.pbObstacle.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbObstacle, "IR Dector")
        '
        'frmControlMini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(286, 383)
        Me.Controls.Add(Me.pbObstacle)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.tbOpc)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ProgressBarBATT)
        Me.Controls.Add(Me.ProgressBarNav)
        Me.Controls.Add(Me.ProgressBar1WIFI)
        Me.Controls.Add(Me.pbStop)
        Me.Controls.Add(Me.pbSetHome)
        Me.Controls.Add(Me.pbGoHome)
        Me.Controls.Add(Me.pbLamp)
        Me.Controls.Add(Me.pbCamera)
        Me.Controls.Add(Me.pbHeadUp)
        Me.Controls.Add(Me.pbHeadMiddle)
        Me.Controls.Add(Me.pbHeadDown)
        Me.Controls.Add(Me.pbDOT7)
        Me.Controls.Add(Me.pbDOT6)
        Me.Controls.Add(Me.pbDOT5)
        Me.Controls.Add(Me.pbDOT4)
        Me.Controls.Add(Me.pbDOT3)
        Me.Controls.Add(Me.pbDOT2)
        Me.Controls.Add(Me.pbDOT1)
        Me.Controls.Add(Me.pbTurnLeft)
        Me.Controls.Add(Me.pbTurnRight)
        Me.Controls.Add(Me.pbLeft)
        Me.Controls.Add(Me.pbReverse)
        Me.Controls.Add(Me.pbRight)
        Me.Controls.Add(Me.pbForward)
        Me.Controls.Add(Me.pbf)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmControlMini"
        Me.Opacity = 0.5R
        Me.Text = "Control"
        Me.TopMost = True
        CType(Me.pbStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSetHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGoHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCamera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHeadUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHeadMiddle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHeadDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDOT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTurnLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTurnRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbReverse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbForward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarBATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbOpc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbObstacle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbStop As System.Windows.Forms.PictureBox
    Friend WithEvents pbSetHome As System.Windows.Forms.PictureBox
    Friend WithEvents pbGoHome As System.Windows.Forms.PictureBox
    Friend WithEvents pbLamp As System.Windows.Forms.PictureBox
    Friend WithEvents pbCamera As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadUp As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadMiddle As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadDown As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbTurnLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pbTurnRight As System.Windows.Forms.PictureBox
    Friend WithEvents pbLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pbReverse As System.Windows.Forms.PictureBox
    Friend WithEvents pbRight As System.Windows.Forms.PictureBox
    Friend WithEvents pbForward As System.Windows.Forms.PictureBox
    Friend WithEvents pbf As System.Windows.Forms.PictureBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarBATT As System.Windows.Forms.TrackBar
    Friend WithEvents ProgressBarNav As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar1WIFI As System.Windows.Forms.ProgressBar
    Friend WithEvents tbOpc As System.Windows.Forms.TrackBar
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents pbObstacle As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
