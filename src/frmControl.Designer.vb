Partial Class frmControl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmControl))
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Label28RovioStatus = New System.Windows.Forms.Label()
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.tbBrightness = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblHeadPosition = New System.Windows.Forms.Label()
        Me.lblLow = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ProgressBarNav = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1WIFI = New System.Windows.Forms.ProgressBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cbShowWeb = New System.Windows.Forms.CheckBox()
        Me.txtbxUser = New System.Windows.Forms.TextBox()
        Me.txtbxPassword = New System.Windows.Forms.TextBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.txtIpAddress = New System.Windows.Forms.TextBox()
        Me.lblRecordStatus = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbIPcam = New System.Windows.Forms.CheckBox()
        Me.cbBoost = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.ckbVideoMode = New System.Windows.Forms.CheckBox()
        Me.ckbDefaultMPEG = New System.Windows.Forms.CheckBox()
        Me.cbSound = New System.Windows.Forms.CheckBox()
        Me.butSettings = New System.Windows.Forms.Button()
        Me.cbStatus = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.timerMove = New System.Windows.Forms.Timer(Me.components)
        Me.btDebug2 = New System.Windows.Forms.Button()
        Me.cbMotionDetectOn = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btClose = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboPaths = New System.Windows.Forms.ComboBox()
        Me.tbOpc = New System.Windows.Forms.TrackBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.pbStick = New System.Windows.Forms.PictureBox()
        Me.btCalendarPath = New System.Windows.Forms.Button()
        Me.btPlayPath = New System.Windows.Forms.Button()
        Me.btStopPath = New System.Windows.Forms.Button()
        Me.btDeletePath = New System.Windows.Forms.Button()
        Me.btPausePath = New System.Windows.Forms.Button()
        Me.btRecordNewPath = New System.Windows.Forms.Button()
        Me.pbObstacle = New System.Windows.Forms.PictureBox()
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
        Me.tbConfCode = New System.Windows.Forms.TextBox()
        Me.lblVersionNumber = New System.Windows.Forms.Label()
        Me.lblBright = New System.Windows.Forms.Label()
        Me.TimerGadgets = New System.Windows.Forms.Timer(Me.components)
        Me.timerLights = New System.Windows.Forms.Timer(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btTest = New System.Windows.Forms.Button()
        Me.cbMiniControl = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lblDemoTime = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblMAC = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TimerPaths = New System.Windows.Forms.Timer(Me.components)
        Me.cbDisableJoystick = New System.Windows.Forms.CheckBox()
        Me.pbarMotion = New System.Windows.Forms.ProgressBar()
        Me.tbAudio = New System.Windows.Forms.TrackBar()
        Me.lblApproved = New System.Windows.Forms.Label()
        Me.butDebug = New System.Windows.Forms.Button()
        Me.cbTimeLapsed = New System.Windows.Forms.CheckBox()
        Me.lblRecordStatus2 = New System.Windows.Forms.Label()
        Me.ProgressBarBatt = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PanelStick = New System.Windows.Forms.Panel()
        Me.btReset_Settings = New System.Windows.Forms.Button()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.lblzoom = New System.Windows.Forms.Label()
        Me.lbltick = New System.Windows.Forms.Label()
        Me.timerStick = New System.Windows.Forms.Timer(Me.components)
        Me.lblmouse = New System.Windows.Forms.Label()
        Me.lbBat = New System.Windows.Forms.Label()
        Me.lbBat2 = New System.Windows.Forms.Label()
        Me.lbReboot = New System.Windows.Forms.Label()
        Me.timerReboot = New System.Windows.Forms.Timer(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btTalk = New System.Windows.Forms.Button()
        Me.T1_Elapsed = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pbRovioIcon = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.pbf = New System.Windows.Forms.PictureBox()
        Me.PBcharge = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.tbBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbOpc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbObstacle, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.tbAudio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.PanelStick.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRovioIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTime.Location = New System.Drawing.Point(110, 535)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 16)
        Me.lblTime.TabIndex = 79
        Me.lblTime.Text = "TIME"
        '
        'Label28RovioStatus
        '
        Me.Label28RovioStatus.AutoSize = True
        Me.Label28RovioStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.18868!, System.Drawing.FontStyle.Bold)
        Me.Label28RovioStatus.ForeColor = System.Drawing.Color.White
        Me.Label28RovioStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28RovioStatus.Location = New System.Drawing.Point(8, 107)
        Me.Label28RovioStatus.Name = "Label28RovioStatus"
        Me.Label28RovioStatus.Size = New System.Drawing.Size(100, 17)
        Me.Label28RovioStatus.TabIndex = 33
        Me.Label28RovioStatus.Text = "Rovio Status"
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblLevel.ForeColor = System.Drawing.Color.White
        Me.lblLevel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLevel.Location = New System.Drawing.Point(397, 461)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(39, 15)
        Me.lblLevel.TabIndex = 103
        Me.lblLevel.Text = "bLVL"
        '
        'tbBrightness
        '
        Me.tbBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbBrightness.LargeChange = 10
        Me.tbBrightness.Location = New System.Drawing.Point(360, 429)
        Me.tbBrightness.Maximum = 200
        Me.tbBrightness.Minimum = -200
        Me.tbBrightness.Name = "tbBrightness"
        Me.tbBrightness.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbBrightness.Size = New System.Drawing.Size(45, 80)
        Me.tbBrightness.TabIndex = 88
        Me.tbBrightness.TickFrequency = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(288, 403)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 15)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "U"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(315, 403)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 15)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "D"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(315, 429)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 15)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "H"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(313, 461)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 15)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "M"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(315, 489)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "L"
        '
        'lblHeadPosition
        '
        Me.lblHeadPosition.AutoSize = True
        Me.lblHeadPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblHeadPosition.ForeColor = System.Drawing.Color.White
        Me.lblHeadPosition.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHeadPosition.Location = New System.Drawing.Point(281, 507)
        Me.lblHeadPosition.Name = "lblHeadPosition"
        Me.lblHeadPosition.Size = New System.Drawing.Size(59, 15)
        Me.lblHeadPosition.TabIndex = 52
        Me.lblHeadPosition.Text = "HD POS"
        '
        'lblLow
        '
        Me.lblLow.AutoSize = True
        Me.lblLow.Enabled = False
        Me.lblLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblLow.ForeColor = System.Drawing.Color.White
        Me.lblLow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLow.Location = New System.Drawing.Point(531, 251)
        Me.lblLow.Name = "lblLow"
        Me.lblLow.Size = New System.Drawing.Size(45, 15)
        Me.lblLow.TabIndex = 47
        Me.lblLow.Text = "lbLow"
        Me.lblLow.Visible = False
        '
        'TrackBar2
        '
        Me.TrackBar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(284, 430)
        Me.TrackBar2.Maximum = 3
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(45, 80)
        Me.TrackBar2.TabIndex = 46
        Me.TrackBar2.Value = 1
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.Black
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(459, 153)
        Me.TrackBar1.Maximum = 5
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(77, 27)
        Me.TrackBar1.TabIndex = 45
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 1
        Me.TrackBar1.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.792453!)
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(286, 385)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 39
        '
        'ProgressBarNav
        '
        Me.ProgressBarNav.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBarNav.Location = New System.Drawing.Point(344, 62)
        Me.ProgressBarNav.MarqueeAnimationSpeed = 0
        Me.ProgressBarNav.Maximum = 5
        Me.ProgressBarNav.Minimum = 1
        Me.ProgressBarNav.Name = "ProgressBarNav"
        Me.ProgressBarNav.Size = New System.Drawing.Size(89, 11)
        Me.ProgressBarNav.Step = 1
        Me.ProgressBarNav.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarNav.TabIndex = 37
        Me.ProgressBarNav.Tag = "NAV"
        Me.ProgressBarNav.Value = 5
        '
        'ProgressBar1WIFI
        '
        Me.ProgressBar1WIFI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1WIFI.Location = New System.Drawing.Point(253, 62)
        Me.ProgressBar1WIFI.Maximum = 5
        Me.ProgressBar1WIFI.Minimum = 1
        Me.ProgressBar1WIFI.Name = "ProgressBar1WIFI"
        Me.ProgressBar1WIFI.Size = New System.Drawing.Size(85, 11)
        Me.ProgressBar1WIFI.Step = 1
        Me.ProgressBar1WIFI.TabIndex = 36
        Me.ProgressBar1WIFI.Tag = "WIFI"
        Me.ProgressBar1WIFI.Value = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.792453!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(627, 167)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 13)
        Me.Label26.TabIndex = 22
        Me.Label26.Visible = False
        '
        'cbShowWeb
        '
        Me.cbShowWeb.AutoSize = True
        Me.cbShowWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbShowWeb.ForeColor = System.Drawing.Color.White
        Me.cbShowWeb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbShowWeb.Location = New System.Drawing.Point(124, 564)
        Me.cbShowWeb.Name = "cbShowWeb"
        Me.cbShowWeb.Size = New System.Drawing.Size(93, 19)
        Me.cbShowWeb.TabIndex = 117
        Me.cbShowWeb.Text = "Show Web"
        Me.cbShowWeb.UseVisualStyleBackColor = True
        Me.cbShowWeb.Visible = False
        '
        'txtbxUser
        '
        Me.txtbxUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.txtbxUser.ForeColor = System.Drawing.Color.Black
        Me.txtbxUser.Location = New System.Drawing.Point(12, 21)
        Me.txtbxUser.Name = "txtbxUser"
        Me.txtbxUser.Size = New System.Drawing.Size(86, 21)
        Me.txtbxUser.TabIndex = 101
        Me.txtbxUser.Text = "UserName"
        Me.ToolTip1.SetToolTip(Me.txtbxUser, "User Name")
        '
        'txtbxPassword
        '
        Me.txtbxPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.txtbxPassword.ForeColor = System.Drawing.Color.Black
        Me.txtbxPassword.Location = New System.Drawing.Point(103, 21)
        Me.txtbxPassword.Name = "txtbxPassword"
        Me.txtbxPassword.Size = New System.Drawing.Size(100, 21)
        Me.txtbxPassword.TabIndex = 102
        Me.txtbxPassword.Text = "Password"
        Me.ToolTip1.SetToolTip(Me.txtbxPassword, "Password")
        '
        'btnLogin
        '
        Me.btnLogin.BackColor = System.Drawing.Color.Silver
        Me.btnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btnLogin.ForeColor = System.Drawing.Color.Black
        Me.btnLogin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLogin.Location = New System.Drawing.Point(11, 45)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(75, 26)
        Me.btnLogin.TabIndex = 105
        Me.btnLogin.Text = "Login"
        Me.ToolTip1.SetToolTip(Me.btnLogin, "Login")
        Me.btnLogin.UseVisualStyleBackColor = False
        '
        'txtIpAddress
        '
        Me.txtIpAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.txtIpAddress.ForeColor = System.Drawing.Color.Black
        Me.txtIpAddress.Location = New System.Drawing.Point(209, 21)
        Me.txtIpAddress.Name = "txtIpAddress"
        Me.txtIpAddress.Size = New System.Drawing.Size(112, 21)
        Me.txtIpAddress.TabIndex = 103
        Me.txtIpAddress.Text = "IPaddress"
        Me.ToolTip1.SetToolTip(Me.txtIpAddress, "IP Address")
        '
        'lblRecordStatus
        '
        Me.lblRecordStatus.AutoSize = True
        Me.lblRecordStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblRecordStatus.ForeColor = System.Drawing.Color.White
        Me.lblRecordStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRecordStatus.Location = New System.Drawing.Point(13, 74)
        Me.lblRecordStatus.Name = "lblRecordStatus"
        Me.lblRecordStatus.Size = New System.Drawing.Size(59, 15)
        Me.lblRecordStatus.TabIndex = 106
        Me.lblRecordStatus.Text = "             "
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(13, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 13)
        Me.Label48.TabIndex = 108
        Me.Label48.Text = "User Name"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(108, 4)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 13)
        Me.Label49.TabIndex = 109
        Me.Label49.Text = "Password"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(214, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 13)
        Me.Label50.TabIndex = 110
        Me.Label50.Text = "IP Address"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(325, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 13)
        Me.Label51.TabIndex = 111
        Me.Label51.Text = "Port #"
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.txtPort.ForeColor = System.Drawing.Color.Black
        Me.txtPort.Location = New System.Drawing.Point(326, 21)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(37, 21)
        Me.txtPort.TabIndex = 104
        Me.txtPort.Text = "Port"
        Me.ToolTip1.SetToolTip(Me.txtPort, "Port")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbIPcam)
        Me.GroupBox1.Controls.Add(Me.cbBoost)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.ckbVideoMode)
        Me.GroupBox1.Controls.Add(Me.ckbDefaultMPEG)
        Me.GroupBox1.Controls.Add(Me.cbSound)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(277, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(169, 99)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Camera Mode"
        '
        'cbIPcam
        '
        Me.cbIPcam.AutoSize = True
        Me.cbIPcam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbIPcam.ForeColor = System.Drawing.Color.White
        Me.cbIPcam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbIPcam.Location = New System.Drawing.Point(19, 57)
        Me.cbIPcam.Name = "cbIPcam"
        Me.cbIPcam.Size = New System.Drawing.Size(93, 19)
        Me.cbIPcam.TabIndex = 101
        Me.cbIPcam.Text = "IP Camera"
        Me.cbIPcam.UseVisualStyleBackColor = True
        '
        'cbBoost
        '
        Me.cbBoost.AutoSize = True
        Me.cbBoost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbBoost.ForeColor = System.Drawing.Color.White
        Me.cbBoost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBoost.Location = New System.Drawing.Point(84, 77)
        Me.cbBoost.Name = "cbBoost"
        Me.cbBoost.Size = New System.Drawing.Size(62, 19)
        Me.cbBoost.TabIndex = 100
        Me.cbBoost.Text = "Boost"
        Me.cbBoost.UseVisualStyleBackColor = True
        Me.cbBoost.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(-2, 492)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox6.TabIndex = 59
        Me.CheckBox6.Text = "MPEG Mode"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ckbVideoMode
        '
        Me.ckbVideoMode.AutoSize = True
        Me.ckbVideoMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.ckbVideoMode.ForeColor = System.Drawing.Color.White
        Me.ckbVideoMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ckbVideoMode.Location = New System.Drawing.Point(19, 38)
        Me.ckbVideoMode.Name = "ckbVideoMode"
        Me.ckbVideoMode.Size = New System.Drawing.Size(142, 19)
        Me.ckbVideoMode.TabIndex = 58
        Me.ckbVideoMode.Text = "Rovio Video Mode"
        Me.ckbVideoMode.UseVisualStyleBackColor = True
        '
        'ckbDefaultMPEG
        '
        Me.ckbDefaultMPEG.AutoSize = True
        Me.ckbDefaultMPEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.ckbDefaultMPEG.ForeColor = System.Drawing.Color.White
        Me.ckbDefaultMPEG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ckbDefaultMPEG.Location = New System.Drawing.Point(19, 17)
        Me.ckbDefaultMPEG.Name = "ckbDefaultMPEG"
        Me.ckbDefaultMPEG.Size = New System.Drawing.Size(146, 19)
        Me.ckbDefaultMPEG.TabIndex = 48
        Me.ckbDefaultMPEG.Text = "Rovio MPEG Mode"
        Me.ckbDefaultMPEG.UseVisualStyleBackColor = True
        '
        'cbSound
        '
        Me.cbSound.AutoSize = True
        Me.cbSound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSound.ForeColor = System.Drawing.Color.White
        Me.cbSound.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSound.Location = New System.Drawing.Point(19, 78)
        Me.cbSound.Name = "cbSound"
        Me.cbSound.Size = New System.Drawing.Size(58, 19)
        Me.cbSound.TabIndex = 99
        Me.cbSound.Text = "Mute"
        Me.cbSound.UseVisualStyleBackColor = True
        '
        'butSettings
        '
        Me.butSettings.BackColor = System.Drawing.Color.Silver
        Me.butSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.butSettings.ForeColor = System.Drawing.Color.Black
        Me.butSettings.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butSettings.Location = New System.Drawing.Point(92, 45)
        Me.butSettings.Name = "butSettings"
        Me.butSettings.Size = New System.Drawing.Size(75, 26)
        Me.butSettings.TabIndex = 131
        Me.butSettings.Text = "Settings"
        Me.ToolTip1.SetToolTip(Me.butSettings, "Change Settings")
        Me.butSettings.UseVisualStyleBackColor = False
        '
        'cbStatus
        '
        Me.cbStatus.AutoSize = True
        Me.cbStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbStatus.ForeColor = System.Drawing.Color.White
        Me.cbStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbStatus.Location = New System.Drawing.Point(20, 108)
        Me.cbStatus.Name = "cbStatus"
        Me.cbStatus.Size = New System.Drawing.Size(101, 19)
        Me.cbStatus.TabIndex = 134
        Me.cbStatus.Text = "Show Satus"
        Me.cbStatus.UseVisualStyleBackColor = True
        Me.cbStatus.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'timerMove
        '
        Me.timerMove.Interval = 200
        '
        'btDebug2
        '
        Me.btDebug2.BackColor = System.Drawing.Color.Silver
        Me.btDebug2.Enabled = False
        Me.btDebug2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btDebug2.ForeColor = System.Drawing.Color.Black
        Me.btDebug2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btDebug2.Location = New System.Drawing.Point(620, 167)
        Me.btDebug2.Name = "btDebug2"
        Me.btDebug2.Size = New System.Drawing.Size(75, 26)
        Me.btDebug2.TabIndex = 135
        Me.btDebug2.Text = "Debug2"
        Me.btDebug2.UseVisualStyleBackColor = False
        Me.btDebug2.Visible = False
        '
        'cbMotionDetectOn
        '
        Me.cbMotionDetectOn.AutoSize = True
        Me.cbMotionDetectOn.BackColor = System.Drawing.Color.Transparent
        Me.cbMotionDetectOn.Enabled = False
        Me.cbMotionDetectOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbMotionDetectOn.ForeColor = System.Drawing.Color.White
        Me.cbMotionDetectOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMotionDetectOn.Location = New System.Drawing.Point(20, 22)
        Me.cbMotionDetectOn.Name = "cbMotionDetectOn"
        Me.cbMotionDetectOn.Size = New System.Drawing.Size(137, 19)
        Me.cbMotionDetectOn.TabIndex = 136
        Me.cbMotionDetectOn.Text = "Motion Detect On"
        Me.cbMotionDetectOn.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(519, 335)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 142
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(284, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "WIFI"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(359, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 144
        Me.Label10.Text = "NAV"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(344, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 145
        Me.Label11.Text = "Battery"
        '
        'btClose
        '
        Me.btClose.BackColor = System.Drawing.Color.Silver
        Me.btClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btClose.ForeColor = System.Drawing.Color.Black
        Me.btClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btClose.Location = New System.Drawing.Point(174, 46)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(75, 26)
        Me.btClose.TabIndex = 146
        Me.btClose.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.btClose, "Close Rovio")
        Me.btClose.UseVisualStyleBackColor = False
        '
        'cboPaths
        '
        Me.cboPaths.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.cboPaths.Enabled = False
        Me.cboPaths.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths.ForeColor = System.Drawing.Color.White
        Me.cboPaths.FormattingEnabled = True
        Me.cboPaths.Location = New System.Drawing.Point(52, 465)
        Me.cboPaths.Name = "cboPaths"
        Me.cboPaths.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths.TabIndex = 176
        Me.cboPaths.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths, "Play recorded Path")
        '
        'tbOpc
        '
        Me.tbOpc.AutoSize = False
        Me.tbOpc.Location = New System.Drawing.Point(176, 371)
        Me.tbOpc.Maximum = 100
        Me.tbOpc.Name = "tbOpc"
        Me.tbOpc.Size = New System.Drawing.Size(85, 19)
        Me.tbOpc.TabIndex = 203
        Me.tbOpc.TickFrequency = 25
        Me.ToolTip1.SetToolTip(Me.tbOpc, "Change Opacity Level")
        Me.tbOpc.Value = 100
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(603, 364)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 26)
        Me.Button3.TabIndex = 214
        Me.Button3.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Button3, "Close Rovio")
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(603, 289)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 26)
        Me.Button4.TabIndex = 215
        Me.Button4.Text = "Login"
        Me.ToolTip1.SetToolTip(Me.Button4, "Login")
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'pbStick
        '
        Me.pbStick.BackColor = System.Drawing.Color.Transparent
        Me.pbStick.Enabled = False
        Me.pbStick.Image = My.Resources.Resources.DOT
        Me.pbStick.Location = New System.Drawing.Point(50, 50)
        Me.pbStick.Name = "pbStick"
        Me.pbStick.Size = New System.Drawing.Size(22, 19)
        Me.pbStick.TabIndex = 227
        Me.pbStick.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbStick, "Stick")
        '
        'btCalendarPath
        '
        Me.btCalendarPath.BackgroundImage = My.Resources.Resources.calendar_icon_28x28
        Me.btCalendarPath.Enabled = False
        Me.btCalendarPath.ForeColor = System.Drawing.Color.Black
        Me.btCalendarPath.Image = My.Resources.Resources.Security_Icons_Green_small
        Me.btCalendarPath.Location = New System.Drawing.Point(223, 496)
        Me.btCalendarPath.Name = "btCalendarPath"
        Me.btCalendarPath.Size = New System.Drawing.Size(28, 28)
        Me.btCalendarPath.TabIndex = 187
        Me.btCalendarPath.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btCalendarPath, "Configure Sentry")
        Me.btCalendarPath.UseVisualStyleBackColor = True
        '
        'btPlayPath
        '
        Me.btPlayPath.Enabled = False
        Me.btPlayPath.Image = My.Resources.Resources.Play_Hot
        Me.btPlayPath.Location = New System.Drawing.Point(52, 496)
        Me.btPlayPath.Name = "btPlayPath"
        Me.btPlayPath.Size = New System.Drawing.Size(28, 28)
        Me.btPlayPath.TabIndex = 182
        Me.ToolTip1.SetToolTip(Me.btPlayPath, "Path Playback")
        Me.btPlayPath.UseVisualStyleBackColor = True
        '
        'btStopPath
        '
        Me.btStopPath.Enabled = False
        Me.btStopPath.Image = My.Resources.Resources.Stop_Normal_Red
        Me.btStopPath.Location = New System.Drawing.Point(85, 496)
        Me.btStopPath.Name = "btStopPath"
        Me.btStopPath.Size = New System.Drawing.Size(28, 28)
        Me.btStopPath.TabIndex = 181
        Me.ToolTip1.SetToolTip(Me.btStopPath, "Stop Path Playback")
        Me.btStopPath.UseVisualStyleBackColor = True
        '
        'btDeletePath
        '
        Me.btDeletePath.BackgroundImage = My.Resources.Resources.trash_can_icon
        Me.btDeletePath.Enabled = False
        Me.btDeletePath.ForeColor = System.Drawing.Color.Black
        Me.btDeletePath.Image = My.Resources.Resources.trash_can_icon
        Me.btDeletePath.Location = New System.Drawing.Point(186, 496)
        Me.btDeletePath.Name = "btDeletePath"
        Me.btDeletePath.Size = New System.Drawing.Size(28, 28)
        Me.btDeletePath.TabIndex = 180
        Me.btDeletePath.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btDeletePath, "Delete Recording")
        Me.btDeletePath.UseVisualStyleBackColor = True
        '
        'btPausePath
        '
        Me.btPausePath.Enabled = False
        Me.btPausePath.Image = My.Resources.Resources.Pause_Normal_Red
        Me.btPausePath.Location = New System.Drawing.Point(118, 496)
        Me.btPausePath.Name = "btPausePath"
        Me.btPausePath.Size = New System.Drawing.Size(28, 28)
        Me.btPausePath.TabIndex = 179
        Me.ToolTip1.SetToolTip(Me.btPausePath, "Pause Recording")
        Me.btPausePath.UseVisualStyleBackColor = True
        '
        'btRecordNewPath
        '
        Me.btRecordNewPath.Enabled = False
        Me.btRecordNewPath.ForeColor = System.Drawing.Color.Black
        Me.btRecordNewPath.Image = My.Resources.Resources.Record_Pressed
        Me.btRecordNewPath.Location = New System.Drawing.Point(151, 496)
        Me.btRecordNewPath.Name = "btRecordNewPath"
        Me.btRecordNewPath.Size = New System.Drawing.Size(28, 28)
        Me.btRecordNewPath.TabIndex = 178
        Me.ToolTip1.SetToolTip(Me.btRecordNewPath, "Record New Path")
        Me.btRecordNewPath.UseVisualStyleBackColor = True
        '
        'pbObstacle
        '
        Me.pbObstacle.Image = My.Resources.Resources.RadarImage
        Me.pbObstacle.Location = New System.Drawing.Point(102, 217)
        Me.pbObstacle.Name = "pbObstacle"
        Me.pbObstacle.Size = New System.Drawing.Size(77, 15)
        Me.pbObstacle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbObstacle.TabIndex = 174
        Me.pbObstacle.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbObstacle, "IR Radar")
        '
        'pbStop
        '
        Me.pbStop.Enabled = False
        Me.pbStop.Image = My.Resources.Resources.red_hal_orb_dark
        Me.pbStop.Location = New System.Drawing.Point(123, 147)
        Me.pbStop.Name = "pbStop"
        Me.pbStop.Size = New System.Drawing.Size(32, 33)
        Me.pbStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbStop.TabIndex = 172
        Me.pbStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbStop, "Stop All")
        '
        'pbSetHome
        '
        Me.pbSetHome.Enabled = False
        Me.pbSetHome.Image = My.Resources.Resources.setHome
        Me.pbSetHome.Location = New System.Drawing.Point(230, 458)
        Me.pbSetHome.Name = "pbSetHome"
        Me.pbSetHome.Size = New System.Drawing.Size(35, 32)
        Me.pbSetHome.TabIndex = 170
        Me.pbSetHome.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbSetHome, "Save new Dock Position")
        '
        'pbGoHome
        '
        Me.pbGoHome.Enabled = False
        Me.pbGoHome.Image = My.Resources.Resources.goHome
        Me.pbGoHome.Location = New System.Drawing.Point(7, 458)
        Me.pbGoHome.Name = "pbGoHome"
        Me.pbGoHome.Size = New System.Drawing.Size(35, 32)
        Me.pbGoHome.TabIndex = 169
        Me.pbGoHome.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbGoHome, "Go Dock")
        '
        'pbLamp
        '
        Me.pbLamp.Enabled = False
        Me.pbLamp.Image = My.Resources.Resources.lamp
        Me.pbLamp.Location = New System.Drawing.Point(7, 408)
        Me.pbLamp.Name = "pbLamp"
        Me.pbLamp.Size = New System.Drawing.Size(39, 42)
        Me.pbLamp.TabIndex = 168
        Me.pbLamp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbLamp, "Toggle Headlight")
        '
        'pbCamera
        '
        Me.pbCamera.Enabled = False
        Me.pbCamera.Image = My.Resources.Resources.camera
        Me.pbCamera.Location = New System.Drawing.Point(226, 408)
        Me.pbCamera.Name = "pbCamera"
        Me.pbCamera.Size = New System.Drawing.Size(39, 42)
        Me.pbCamera.TabIndex = 167
        Me.pbCamera.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbCamera, "Take Photo")
        '
        'pbHeadUp
        '
        Me.pbHeadUp.Enabled = False
        Me.pbHeadUp.Image = My.Resources.Resources.rovio_cam_up
        Me.pbHeadUp.Location = New System.Drawing.Point(166, 402)
        Me.pbHeadUp.Name = "pbHeadUp"
        Me.pbHeadUp.Size = New System.Drawing.Size(51, 54)
        Me.pbHeadUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHeadUp.TabIndex = 166
        Me.pbHeadUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadUp, "Change Head Position")
        '
        'pbHeadMiddle
        '
        Me.pbHeadMiddle.Enabled = False
        Me.pbHeadMiddle.Image = My.Resources.Resources.rovio_cam_mid
        Me.pbHeadMiddle.Location = New System.Drawing.Point(111, 402)
        Me.pbHeadMiddle.Name = "pbHeadMiddle"
        Me.pbHeadMiddle.Size = New System.Drawing.Size(52, 54)
        Me.pbHeadMiddle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHeadMiddle.TabIndex = 165
        Me.pbHeadMiddle.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadMiddle, "Change Head Position")
        '
        'pbHeadDown
        '
        Me.pbHeadDown.Enabled = False
        Me.pbHeadDown.Image = My.Resources.Resources.rovio_cam_down_down
        Me.pbHeadDown.Location = New System.Drawing.Point(51, 402)
        Me.pbHeadDown.Name = "pbHeadDown"
        Me.pbHeadDown.Size = New System.Drawing.Size(52, 54)
        Me.pbHeadDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHeadDown.TabIndex = 164
        Me.pbHeadDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbHeadDown, "Change Head Position")
        '
        'pbDOT7
        '
        Me.pbDOT7.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT7.Enabled = False
        Me.pbDOT7.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT7.InitialImage = My.Resources.Resources.blue_hal_orb_silver
        Me.pbDOT7.Location = New System.Drawing.Point(54, 190)
        Me.pbDOT7.Name = "pbDOT7"
        Me.pbDOT7.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT7.TabIndex = 163
        Me.pbDOT7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT7, "Rotate 45 Left")
        '
        'pbDOT6
        '
        Me.pbDOT6.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT6.Enabled = False
        Me.pbDOT6.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT6.Location = New System.Drawing.Point(21, 264)
        Me.pbDOT6.Name = "pbDOT6"
        Me.pbDOT6.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT6.TabIndex = 162
        Me.pbDOT6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT6, "Rotate 90 Left")
        '
        'pbDOT5
        '
        Me.pbDOT5.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT5.Enabled = False
        Me.pbDOT5.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT5.Location = New System.Drawing.Point(49, 332)
        Me.pbDOT5.Name = "pbDOT5"
        Me.pbDOT5.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT5.TabIndex = 161
        Me.pbDOT5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT5, "Rotate 135 Left")
        '
        'pbDOT4
        '
        Me.pbDOT4.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT4.Enabled = False
        Me.pbDOT4.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT4.Location = New System.Drawing.Point(126, 368)
        Me.pbDOT4.Name = "pbDOT4"
        Me.pbDOT4.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT4.TabIndex = 160
        Me.pbDOT4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT4, "Rotate 180 Right")
        '
        'pbDOT3
        '
        Me.pbDOT3.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT3.Enabled = False
        Me.pbDOT3.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT3.Location = New System.Drawing.Point(201, 331)
        Me.pbDOT3.Name = "pbDOT3"
        Me.pbDOT3.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT3.TabIndex = 159
        Me.pbDOT3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT3, "Rotate 135 Right")
        '
        'pbDOT2
        '
        Me.pbDOT2.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT2.Enabled = False
        Me.pbDOT2.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT2.Location = New System.Drawing.Point(226, 265)
        Me.pbDOT2.Name = "pbDOT2"
        Me.pbDOT2.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT2.TabIndex = 158
        Me.pbDOT2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT2, "Rotate 90 Right")
        '
        'pbDOT1
        '
        Me.pbDOT1.BackColor = System.Drawing.Color.Transparent
        Me.pbDOT1.Enabled = False
        Me.pbDOT1.Image = My.Resources.Resources.blue_hal_orb_dark
        Me.pbDOT1.Location = New System.Drawing.Point(198, 190)
        Me.pbDOT1.Name = "pbDOT1"
        Me.pbDOT1.Size = New System.Drawing.Size(22, 19)
        Me.pbDOT1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDOT1.TabIndex = 157
        Me.pbDOT1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbDOT1, "Rotate 45 Right")
        '
        'pbTurnLeft
        '
        Me.pbTurnLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbTurnLeft.Enabled = False
        Me.pbTurnLeft.Image = My.Resources.Resources.turnLeft
        Me.pbTurnLeft.Location = New System.Drawing.Point(70, 147)
        Me.pbTurnLeft.Name = "pbTurnLeft"
        Me.pbTurnLeft.Size = New System.Drawing.Size(50, 43)
        Me.pbTurnLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbTurnLeft.TabIndex = 156
        Me.pbTurnLeft.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbTurnLeft, "Turn Left")
        '
        'pbTurnRight
        '
        Me.pbTurnRight.BackColor = System.Drawing.Color.Transparent
        Me.pbTurnRight.Enabled = False
        Me.pbTurnRight.Image = My.Resources.Resources.turnRight
        Me.pbTurnRight.Location = New System.Drawing.Point(156, 147)
        Me.pbTurnRight.Name = "pbTurnRight"
        Me.pbTurnRight.Size = New System.Drawing.Size(42, 43)
        Me.pbTurnRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbTurnRight.TabIndex = 155
        Me.pbTurnRight.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbTurnRight, "Turn Right")
        '
        'pbLeft
        '
        Me.pbLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbLeft.Enabled = False
        Me.pbLeft.Image = My.Resources.Resources.left
        Me.pbLeft.Location = New System.Drawing.Point(45, 253)
        Me.pbLeft.Name = "pbLeft"
        Me.pbLeft.Size = New System.Drawing.Size(42, 37)
        Me.pbLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLeft.TabIndex = 154
        Me.pbLeft.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbLeft, "Move Left")
        '
        'pbReverse
        '
        Me.pbReverse.BackColor = System.Drawing.Color.Transparent
        Me.pbReverse.Enabled = False
        Me.pbReverse.Image = My.Resources.Resources.Reverse
        Me.pbReverse.Location = New System.Drawing.Point(116, 333)
        Me.pbReverse.Name = "pbReverse"
        Me.pbReverse.Size = New System.Drawing.Size(42, 37)
        Me.pbReverse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbReverse.TabIndex = 153
        Me.pbReverse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbReverse, "Move Back")
        '
        'pbRight
        '
        Me.pbRight.BackColor = System.Drawing.Color.Transparent
        Me.pbRight.Enabled = False
        Me.pbRight.Image = My.Resources.Resources.right
        Me.pbRight.Location = New System.Drawing.Point(190, 255)
        Me.pbRight.Name = "pbRight"
        Me.pbRight.Size = New System.Drawing.Size(42, 37)
        Me.pbRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRight.TabIndex = 152
        Me.pbRight.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbRight, "Move Right")
        '
        'pbForward
        '
        Me.pbForward.BackColor = System.Drawing.Color.Transparent
        Me.pbForward.Enabled = False
        Me.pbForward.Image = My.Resources.Resources.up
        Me.pbForward.Location = New System.Drawing.Point(117, 182)
        Me.pbForward.Name = "pbForward"
        Me.pbForward.Size = New System.Drawing.Size(42, 37)
        Me.pbForward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbForward.TabIndex = 151
        Me.pbForward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbForward, "Move Forward")
        '
        'tbConfCode
        '
        Me.tbConfCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbConfCode.ForeColor = System.Drawing.Color.Black
        Me.tbConfCode.Location = New System.Drawing.Point(370, 21)
        Me.tbConfCode.Name = "tbConfCode"
        Me.tbConfCode.Size = New System.Drawing.Size(37, 21)
        Me.tbConfCode.TabIndex = 238
        Me.tbConfCode.Text = "Code"
        Me.ToolTip1.SetToolTip(Me.tbConfCode, "Conformation Code")
        '
        'lblVersionNumber
        '
        Me.lblVersionNumber.AutoSize = True
        Me.lblVersionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionNumber.Location = New System.Drawing.Point(9, 535)
        Me.lblVersionNumber.Name = "lblVersionNumber"
        Me.lblVersionNumber.Size = New System.Drawing.Size(106, 16)
        Me.lblVersionNumber.TabIndex = 147
        Me.lblVersionNumber.Text = "Version 1.9o9D2"
        '
        'lblBright
        '
        Me.lblBright.AutoSize = True
        Me.lblBright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblBright.ForeColor = System.Drawing.Color.White
        Me.lblBright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBright.Location = New System.Drawing.Point(357, 507)
        Me.lblBright.Name = "lblBright"
        Me.lblBright.Size = New System.Drawing.Size(75, 15)
        Me.lblBright.TabIndex = 148
        Me.lblBright.Text = "Brightness"
        '
        'TimerGadgets
        '
        Me.TimerGadgets.Interval = 1000
        '
        'timerLights
        '
        Me.timerLights.Interval = 400
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(97, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 31)
        Me.Label12.TabIndex = 149
        Me.Label12.Text = "DEMO"
        Me.Label12.Visible = False
        '
        'btTest
        '
        Me.btTest.BackColor = System.Drawing.Color.Silver
        Me.btTest.Enabled = False
        Me.btTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btTest.ForeColor = System.Drawing.Color.Black
        Me.btTest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btTest.Location = New System.Drawing.Point(603, 326)
        Me.btTest.Name = "btTest"
        Me.btTest.Size = New System.Drawing.Size(75, 26)
        Me.btTest.TabIndex = 171
        Me.btTest.Text = "test"
        Me.btTest.UseVisualStyleBackColor = False
        Me.btTest.Visible = False
        '
        'cbMiniControl
        '
        Me.cbMiniControl.AutoSize = True
        Me.cbMiniControl.Enabled = False
        Me.cbMiniControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbMiniControl.ForeColor = System.Drawing.Color.White
        Me.cbMiniControl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMiniControl.Location = New System.Drawing.Point(20, 72)
        Me.cbMiniControl.Name = "cbMiniControl"
        Me.cbMiniControl.Size = New System.Drawing.Size(104, 19)
        Me.cbMiniControl.TabIndex = 173
        Me.cbMiniControl.Text = "Mini Control"
        Me.cbMiniControl.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(648, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 185
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(630, 199)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 186
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "http://www.help-site.example/help2.htm"
        '
        'lblDemoTime
        '
        Me.lblDemoTime.AutoSize = True
        Me.lblDemoTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDemoTime.Location = New System.Drawing.Point(235, 110)
        Me.lblDemoTime.Name = "lblDemoTime"
        Me.lblDemoTime.Size = New System.Drawing.Size(99, 20)
        Me.lblDemoTime.TabIndex = 189
        Me.lblDemoTime.Text = "Demo Time"
        Me.lblDemoTime.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(516, 274)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 204
        Me.Label14.Text = "Label14"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(516, 294)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 205
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Enabled = False
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(516, 316)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 206
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'lblMAC
        '
        Me.lblMAC.AutoSize = True
        Me.lblMAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMAC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMAC.Location = New System.Drawing.Point(251, 535)
        Me.lblMAC.Name = "lblMAC"
        Me.lblMAC.Size = New System.Drawing.Size(48, 16)
        Me.lblMAC.TabIndex = 208
        Me.lblMAC.Text = "MAC="
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(697, 505)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 26)
        Me.Button5.TabIndex = 209
        Me.Button5.Text = "Debug"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'TimerPaths
        '
        Me.TimerPaths.Interval = 1000
        '
        'cbDisableJoystick
        '
        Me.cbDisableJoystick.AutoSize = True
        Me.cbDisableJoystick.Checked = True
        Me.cbDisableJoystick.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDisableJoystick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbDisableJoystick.ForeColor = System.Drawing.Color.White
        Me.cbDisableJoystick.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbDisableJoystick.Location = New System.Drawing.Point(20, 91)
        Me.cbDisableJoystick.Name = "cbDisableJoystick"
        Me.cbDisableJoystick.Size = New System.Drawing.Size(129, 19)
        Me.cbDisableJoystick.TabIndex = 210
        Me.cbDisableJoystick.Text = "Disable Joystick"
        Me.cbDisableJoystick.UseVisualStyleBackColor = True
        '
        'pbarMotion
        '
        Me.pbarMotion.Location = New System.Drawing.Point(20, 41)
        Me.pbarMotion.MarqueeAnimationSpeed = 1
        Me.pbarMotion.Maximum = 10
        Me.pbarMotion.Name = "pbarMotion"
        Me.pbarMotion.Size = New System.Drawing.Size(127, 10)
        Me.pbarMotion.Step = 1
        Me.pbarMotion.TabIndex = 211
        '
        'tbAudio
        '
        Me.tbAudio.Enabled = False
        Me.tbAudio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbAudio.LargeChange = 1
        Me.tbAudio.Location = New System.Drawing.Point(522, 385)
        Me.tbAudio.Maximum = 5
        Me.tbAudio.Name = "tbAudio"
        Me.tbAudio.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbAudio.Size = New System.Drawing.Size(45, 80)
        Me.tbAudio.TabIndex = 212
        Me.tbAudio.Visible = False
        '
        'lblApproved
        '
        Me.lblApproved.AutoSize = True
        Me.lblApproved.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.18868!, System.Drawing.FontStyle.Bold)
        Me.lblApproved.ForeColor = System.Drawing.Color.White
        Me.lblApproved.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblApproved.Location = New System.Drawing.Point(121, 566)
        Me.lblApproved.Name = "lblApproved"
        Me.lblApproved.Size = New System.Drawing.Size(86, 17)
        Me.lblApproved.TabIndex = 213
        Me.lblApproved.Text = "Approved="
        Me.lblApproved.Visible = False
        '
        'butDebug
        '
        Me.butDebug.BackColor = System.Drawing.Color.Silver
        Me.butDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.butDebug.ForeColor = System.Drawing.Color.Black
        Me.butDebug.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butDebug.Location = New System.Drawing.Point(176, 79)
        Me.butDebug.Name = "butDebug"
        Me.butDebug.Size = New System.Drawing.Size(75, 26)
        Me.butDebug.TabIndex = 132
        Me.butDebug.Text = "Debug"
        Me.butDebug.UseVisualStyleBackColor = False
        Me.butDebug.Visible = False
        '
        'cbTimeLapsed
        '
        Me.cbTimeLapsed.AutoSize = True
        Me.cbTimeLapsed.BackColor = System.Drawing.Color.Transparent
        Me.cbTimeLapsed.Enabled = False
        Me.cbTimeLapsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbTimeLapsed.ForeColor = System.Drawing.Color.White
        Me.cbTimeLapsed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTimeLapsed.Location = New System.Drawing.Point(20, 54)
        Me.cbTimeLapsed.Name = "cbTimeLapsed"
        Me.cbTimeLapsed.Size = New System.Drawing.Size(101, 19)
        Me.cbTimeLapsed.TabIndex = 216
        Me.cbTimeLapsed.Text = "Time Lapse"
        Me.cbTimeLapsed.UseVisualStyleBackColor = False
        '
        'lblRecordStatus2
        '
        Me.lblRecordStatus2.AutoSize = True
        Me.lblRecordStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblRecordStatus2.ForeColor = System.Drawing.Color.White
        Me.lblRecordStatus2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRecordStatus2.Location = New System.Drawing.Point(13, 92)
        Me.lblRecordStatus2.Name = "lblRecordStatus2"
        Me.lblRecordStatus2.Size = New System.Drawing.Size(75, 15)
        Me.lblRecordStatus2.TabIndex = 217
        Me.lblRecordStatus2.Text = "                 "
        Me.lblRecordStatus2.Visible = False
        '
        'ProgressBarBatt
        '
        Me.ProgressBarBatt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBarBatt.Location = New System.Drawing.Point(344, 93)
        Me.ProgressBarBatt.MarqueeAnimationSpeed = 0
        Me.ProgressBarBatt.Maximum = 20
        Me.ProgressBarBatt.Minimum = 1
        Me.ProgressBarBatt.Name = "ProgressBarBatt"
        Me.ProgressBarBatt.Size = New System.Drawing.Size(90, 11)
        Me.ProgressBarBatt.Step = 1
        Me.ProgressBarBatt.TabIndex = 218
        Me.ProgressBarBatt.Tag = "NAV"
        Me.ProgressBarBatt.Value = 20
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PanelStick)
        Me.GroupBox2.Controls.Add(Me.cbMotionDetectOn)
        Me.GroupBox2.Controls.Add(Me.cbMiniControl)
        Me.GroupBox2.Controls.Add(Me.cbTimeLapsed)
        Me.GroupBox2.Controls.Add(Me.cbDisableJoystick)
        Me.GroupBox2.Controls.Add(Me.pbarMotion)
        Me.GroupBox2.Controls.Add(Me.cbStatus)
        Me.GroupBox2.Location = New System.Drawing.Point(277, 243)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(169, 140)
        Me.GroupBox2.TabIndex = 219
        Me.GroupBox2.TabStop = False
        '
        'PanelStick
        '
        Me.PanelStick.Controls.Add(Me.pbStick)
        Me.PanelStick.Location = New System.Drawing.Point(6, 128)
        Me.PanelStick.Name = "PanelStick"
        Me.PanelStick.Size = New System.Drawing.Size(119, 87)
        Me.PanelStick.TabIndex = 228
        Me.PanelStick.Visible = False
        '
        'btReset_Settings
        '
        Me.btReset_Settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReset_Settings.ForeColor = System.Drawing.Color.Black
        Me.btReset_Settings.Location = New System.Drawing.Point(413, 21)
        Me.btReset_Settings.Name = "btReset_Settings"
        Me.btReset_Settings.Size = New System.Drawing.Size(33, 23)
        Me.btReset_Settings.TabIndex = 220
        Me.btReset_Settings.Text = "Reset"
        Me.btReset_Settings.UseVisualStyleBackColor = True
        '
        'TrackBar3
        '
        Me.TrackBar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(254, 79)
        Me.TrackBar3.Minimum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(86, 45)
        Me.TrackBar3.TabIndex = 221
        Me.TrackBar3.Tag = "ZOOM"
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar3.Value = 1
        Me.TrackBar3.Visible = False
        '
        'lblzoom
        '
        Me.lblzoom.AutoSize = True
        Me.lblzoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblzoom.ForeColor = System.Drawing.Color.White
        Me.lblzoom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblzoom.Location = New System.Drawing.Point(272, 113)
        Me.lblzoom.Name = "lblzoom"
        Me.lblzoom.Size = New System.Drawing.Size(47, 15)
        Me.lblzoom.TabIndex = 222
        Me.lblzoom.Text = "ZOOM"
        Me.lblzoom.Visible = False
        '
        'lbltick
        '
        Me.lbltick.AutoSize = True
        Me.lbltick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lbltick.ForeColor = System.Drawing.Color.White
        Me.lbltick.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbltick.Location = New System.Drawing.Point(410, 2)
        Me.lbltick.Name = "lbltick"
        Me.lbltick.Size = New System.Drawing.Size(29, 15)
        Me.lbltick.TabIndex = 223
        Me.lbltick.Text = "tick"
        Me.lbltick.Visible = False
        '
        'timerStick
        '
        '
        'lblmouse
        '
        Me.lblmouse.AutoSize = True
        Me.lblmouse.Enabled = False
        Me.lblmouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lblmouse.ForeColor = System.Drawing.Color.White
        Me.lblmouse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblmouse.Location = New System.Drawing.Point(673, 29)
        Me.lblmouse.Name = "lblmouse"
        Me.lblmouse.Size = New System.Drawing.Size(50, 15)
        Me.lblmouse.TabIndex = 225
        Me.lblmouse.Text = "Mouse"
        Me.lblmouse.Visible = False
        '
        'lbBat
        '
        Me.lbBat.AutoSize = True
        Me.lbBat.Location = New System.Drawing.Point(383, 76)
        Me.lbBat.Name = "lbBat"
        Me.lbBat.Size = New System.Drawing.Size(15, 13)
        Me.lbBat.TabIndex = 227
        Me.lbBat.Text = "%"
        '
        'lbBat2
        '
        Me.lbBat2.AutoSize = True
        Me.lbBat2.Location = New System.Drawing.Point(419, 58)
        Me.lbBat2.Name = "lbBat2"
        Me.lbBat2.Size = New System.Drawing.Size(15, 13)
        Me.lbBat2.TabIndex = 228
        Me.lbBat2.Text = "%"
        Me.lbBat2.Visible = False
        '
        'lbReboot
        '
        Me.lbReboot.AutoSize = True
        Me.lbReboot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReboot.Location = New System.Drawing.Point(104, 124)
        Me.lbReboot.Name = "lbReboot"
        Me.lbReboot.Size = New System.Drawing.Size(29, 16)
        Me.lbReboot.TabIndex = 229
        Me.lbReboot.Text = "RE"
        Me.lbReboot.Visible = False
        '
        'timerReboot
        '
        Me.timerReboot.Interval = 1000
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(174, 112)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 230
        Me.Button6.Text = "ReBoot"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'btTalk
        '
        Me.btTalk.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.btTalk.Enabled = False
        Me.btTalk.ForeColor = System.Drawing.Color.Black
        Me.btTalk.Location = New System.Drawing.Point(367, 113)
        Me.btTalk.Name = "btTalk"
        Me.btTalk.Size = New System.Drawing.Size(75, 23)
        Me.btTalk.TabIndex = 231
        Me.btTalk.Text = "Push to Talk"
        Me.btTalk.UseVisualStyleBackColor = False
        '
        'T1_Elapsed
        '
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(303, 107)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 235
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'pbRovioIcon
        '
        Me.pbRovioIcon.BackColor = System.Drawing.Color.Transparent
        Me.pbRovioIcon.Image = My.Resources.Resources.rovio_icon
        Me.pbRovioIcon.Location = New System.Drawing.Point(119, 260)
        Me.pbRovioIcon.Name = "pbRovioIcon"
        Me.pbRovioIcon.Size = New System.Drawing.Size(39, 41)
        Me.pbRovioIcon.TabIndex = 226
        Me.pbRovioIcon.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.donate
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(351, 385)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(87, 48)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 207
        Me.PictureBox8.TabStop = False
        '
        'pbf
        '
        Me.pbf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbf.Enabled = False
        Me.pbf.Image = CType(resources.GetObject("pbf.Image"), System.Drawing.Image)
        Me.pbf.Location = New System.Drawing.Point(6, 138)
        Me.pbf.Name = "pbf"
        Me.pbf.Size = New System.Drawing.Size(265, 319)
        Me.pbf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbf.TabIndex = 150
        Me.pbf.TabStop = False
        '
        'PBcharge
        '
        Me.PBcharge.ForeColor = System.Drawing.Color.Teal
        Me.PBcharge.Location = New System.Drawing.Point(0, 556)
        Me.PBcharge.Name = "PBcharge"
        Me.PBcharge.Size = New System.Drawing.Size(447, 23)
        Me.PBcharge.TabIndex = 237
        Me.PBcharge.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(375, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 239
        Me.Label2.Text = "Code"
        '
        'frmControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(448, 560)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbConfCode)
        Me.Controls.Add(Me.PBcharge)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.btTalk)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.lbReboot)
        Me.Controls.Add(Me.lbBat2)
        Me.Controls.Add(Me.lbBat)
        Me.Controls.Add(Me.pbRovioIcon)
        Me.Controls.Add(Me.lblmouse)
        Me.Controls.Add(Me.lbltick)
        Me.Controls.Add(Me.lblzoom)
        Me.Controls.Add(Me.TrackBar3)
        Me.Controls.Add(Me.btReset_Settings)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ProgressBarBatt)
        Me.Controls.Add(Me.lblRecordStatus2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.lblApproved)
        Me.Controls.Add(Me.tbAudio)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.lblMAC)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbOpc)
        Me.Controls.Add(Me.lblDemoTime)
        Me.Controls.Add(Me.btCalendarPath)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btPlayPath)
        Me.Controls.Add(Me.btStopPath)
        Me.Controls.Add(Me.btDeletePath)
        Me.Controls.Add(Me.btPausePath)
        Me.Controls.Add(Me.btRecordNewPath)
        Me.Controls.Add(Me.cboPaths)
        Me.Controls.Add(Me.pbObstacle)
        Me.Controls.Add(Me.pbStop)
        Me.Controls.Add(Me.btTest)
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
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btDebug2)
        Me.Controls.Add(Me.butDebug)
        Me.Controls.Add(Me.lblBright)
        Me.Controls.Add(Me.lblVersionNumber)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblLevel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblHeadPosition)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label28RovioStatus)
        Me.Controls.Add(Me.tbBrightness)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblLow)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.ProgressBarNav)
        Me.Controls.Add(Me.ProgressBar1WIFI)
        Me.Controls.Add(Me.butSettings)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.cbShowWeb)
        Me.Controls.Add(Me.txtbxUser)
        Me.Controls.Add(Me.txtbxPassword)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.txtIpAddress)
        Me.Controls.Add(Me.lblRecordStatus)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(700, 40)
        Me.MaximumSize = New System.Drawing.Size(464, 599)
        Me.MinimumSize = New System.Drawing.Size(464, 599)
        Me.Name = "frmControl"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Rovio Commander II"
        Me.ToolTip1.SetToolTip(Me, "Click to Order")
        CType(Me.tbBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbOpc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbObstacle, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.tbAudio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelStick.ResumeLayout(False)
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRovioIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
