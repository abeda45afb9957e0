Partial Class Rovio
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rovio))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tab_Drive = New System.Windows.Forms.TabPage
        Me.pbZoomOut = New System.Windows.Forms.PictureBox
        Me.pbZoomIn = New System.Windows.Forms.PictureBox
        Me.lblBumperSticker = New System.Windows.Forms.Label
        Me.lblHeadPosition2 = New System.Windows.Forms.Label
        Me.lblNudgeUP2 = New System.Windows.Forms.Label
        Me.lblNudge2 = New System.Windows.Forms.Label
        Me.lblHigh2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblMedium2 = New System.Windows.Forms.Label
        Me.Label27Time = New System.Windows.Forms.Label
        Me.lblLow2 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label30 = New System.Windows.Forms.Label
        Me.ProgressBarNav = New System.Windows.Forms.ProgressBar
        Me.ProgressBar1WIFI = New System.Windows.Forms.ProgressBar
        Me.Label28RovioStatus = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.ProgressBarBATT = New System.Windows.Forms.ProgressBar
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.tabCamrea = New System.Windows.Forms.TabPage
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label16_FrameRate = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton3_Compression = New System.Windows.Forms.RadioButton
        Me.RadioButton2_Compression = New System.Windows.Forms.RadioButton
        Me.Label16_Compression = New System.Windows.Forms.Label
        Me.RadioButton1_Compression = New System.Windows.Forms.RadioButton
        Me.Label16_Res = New System.Windows.Forms.Label
        Me.Panel1_Resolution = New System.Windows.Forms.Panel
        Me.RadioButton1_Res = New System.Windows.Forms.RadioButton
        Me.RadioButton4_Res = New System.Windows.Forms.RadioButton
        Me.RadioButton2_Res = New System.Windows.Forms.RadioButton
        Me.RadioButton3_Res = New System.Windows.Forms.RadioButton
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.tabVideo = New System.Windows.Forms.TabPage
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.CodecQuality = New System.Windows.Forms.NumericUpDown
        Me.lbCPS = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.lbFPS = New System.Windows.Forms.Label
        Me.txtPicDir = New System.Windows.Forms.TextBox
        Me.cbInvertVideo = New System.Windows.Forms.CheckBox
        Me.btnConfigureDLL = New System.Windows.Forms.Button
        Me.butRestart = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.ChkUseVideoCap = New System.Windows.Forms.CheckBox
        Me.ChkUseAudioCap = New System.Windows.Forms.CheckBox
        Me.cboVideoCompressor = New System.Windows.Forms.ComboBox
        Me.cboAudioCompressor = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label33_Device = New System.Windows.Forms.Label
        Me.cboDevice = New System.Windows.Forms.ComboBox
        Me.cboVideoFormat = New System.Windows.Forms.ComboBox
        Me.cboVideoInput = New System.Windows.Forms.ComboBox
        Me.cboaudioinput = New System.Windows.Forms.ComboBox
        Me.cboaudioinputD = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.tabFeatures = New System.Windows.Forms.TabPage
        Me.cbAutoLogin = New System.Windows.Forms.CheckBox
        Me.cbRunLights = New System.Windows.Forms.CheckBox
        Me.cbBlueLights = New System.Windows.Forms.CheckBox
        Me.cbAudioOn = New System.Windows.Forms.CheckBox
        Me.btFrmDbug = New System.Windows.Forms.Button
        Me.btSecurityOptions = New System.Windows.Forms.Button
        Me.cbSaveUserPassword = New System.Windows.Forms.CheckBox
        Me.tbCharge = New System.Windows.Forms.TextBox
        Me.cbCharge = New System.Windows.Forms.CheckBox
        Me.cbJoyStickMode = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxIRradar = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Button4_Reset = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.tabMotionDetection = New System.Windows.Forms.TabPage
        Me.butSchedule = New System.Windows.Forms.Button
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.cbSecurityCam = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cbSecuritySendEmail = New System.Windows.Forms.CheckBox
        Me.tbSecurityPathVideoFile = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cbSecurityNewFileHr = New System.Windows.Forms.CheckBox
        Me.cbSecurityRecord = New System.Windows.Forms.CheckBox
        Me.cbSecurityShowDetection = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.tbWaitBeforeSendNextPic = New System.Windows.Forms.TextBox
        Me.cbSecurityAudibleOn = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.tbMotionSens = New System.Windows.Forms.TrackBar
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.tabTimers = New System.Windows.Forms.TabPage
        Me.pbScreenSize = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.rbScreen1920x1080 = New System.Windows.Forms.RadioButton
        Me.rbScreen1280x1024 = New System.Windows.Forms.RadioButton
        Me.rbScreen1024x768 = New System.Windows.Forms.RadioButton
        Me.rbScreen800x600 = New System.Windows.Forms.RadioButton
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.tbrMic = New System.Windows.Forms.TrackBar
        Me.tbrSpeaker = New System.Windows.Forms.TrackBar
        Me.cbUseDefaultImage = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.tbxBumperSticker = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cboTextColor = New System.Windows.Forms.ComboBox
        Me.lblColor = New System.Windows.Forms.Label
        Me.cboColor = New System.Windows.Forms.ComboBox
        Me.tabTuning = New System.Windows.Forms.TabPage
        Me.labelTimerLights = New System.Windows.Forms.Label
        Me.hsRunLights = New System.Windows.Forms.HScrollBar
        Me.Label_TimerVideo = New System.Windows.Forms.Label
        Me.labelTimerMove = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.HScrollBarTimerVideo = New System.Windows.Forms.HScrollBar
        Me.HScrollBarTimerMove = New System.Windows.Forms.HScrollBar
        Me.labelTimerGadgets = New System.Windows.Forms.Label
        Me.hsTimerGadgets = New System.Windows.Forms.HScrollBar
        Me.Button11SetHome = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericUpDown8DockingTimeout = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7ManualTurnSpeed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6HomingTurnSpeed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5DriveTurnSpeed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4_ManualDriveSpeed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3_Reverse_Speed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2_Forward_Speed = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1_LeftRightSpeed = New System.Windows.Forms.NumericUpDown
        Me.tabHelp = New System.Windows.Forms.TabPage
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.dbug2 = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btEMAIL = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.labelBrightness = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtbxPassword = New System.Windows.Forms.TextBox
        Me.txtIpAddress = New System.Windows.Forms.TextBox
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.RecordOn = New System.Windows.Forms.Button
        Me.RecordOff = New System.Windows.Forms.Button
        Me.Pause = New System.Windows.Forms.Button
        Me.butResume = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Submit = New System.Windows.Forms.Button
        Me.lblIPaddress = New System.Windows.Forms.Label
        Me.dlgColor = New System.Windows.Forms.ColorDialog
        Me.btnLogin = New System.Windows.Forms.Button
        Me.ckbDefaultMPEG = New System.Windows.Forms.CheckBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TimerMove = New System.Windows.Forms.Timer(Me.components)
        Me.TimerVideo = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBandwidth = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button9 = New System.Windows.Forms.Button
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbSound = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.ckbVideoMode = New System.Windows.Forms.CheckBox
        Me.T2 = New System.Windows.Forms.Timer(Me.components)
        Me.txtbxUser = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cbShowWeb = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TimerLights = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.pbVideo = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.tab_Drive.SuspendLayout()
        CType(Me.pbZoomOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbZoomIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCamrea.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel1_Resolution.SuspendLayout()
        Me.tabVideo.SuspendLayout()
        CType(Me.CodecQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFeatures.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMotionDetection.SuspendLayout()
        CType(Me.tbMotionSens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTimers.SuspendLayout()
        Me.pbScreenSize.SuspendLayout()
        CType(Me.tbrMic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrSpeaker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTuning.SuspendLayout()
        CType(Me.NumericUpDown8DockingTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7ManualTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6HomingTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5DriveTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_ManualDriveSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_Reverse_Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_Forward_Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_LeftRightSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHelp.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pbVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TabControl1.Controls.Add(Me.tab_Drive)
        Me.TabControl1.Controls.Add(Me.tabCamrea)
        Me.TabControl1.Controls.Add(Me.tabVideo)
        Me.TabControl1.Controls.Add(Me.tabFeatures)
        Me.TabControl1.Controls.Add(Me.tabMotionDetection)
        Me.TabControl1.Controls.Add(Me.tabTimers)
        Me.TabControl1.Controls.Add(Me.tabTuning)
        Me.TabControl1.Controls.Add(Me.tabHelp)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabStop = False
        '
        'tab_Drive
        '
        Me.tab_Drive.BackColor = System.Drawing.Color.Gray
        Me.tab_Drive.BackgroundImage = My.Resources.Resources.Rovio5
        resources.ApplyResources(Me.tab_Drive, "tab_Drive")
        Me.tab_Drive.Controls.Add(Me.pbZoomOut)
        Me.tab_Drive.Controls.Add(Me.pbZoomIn)
        Me.tab_Drive.Controls.Add(Me.lblBumperSticker)
        Me.tab_Drive.Controls.Add(Me.lblHeadPosition2)
        Me.tab_Drive.Controls.Add(Me.lblNudgeUP2)
        Me.tab_Drive.Controls.Add(Me.lblNudge2)
        Me.tab_Drive.Controls.Add(Me.lblHigh2)
        Me.tab_Drive.Controls.Add(Me.Label2)
        Me.tab_Drive.Controls.Add(Me.lblMedium2)
        Me.tab_Drive.Controls.Add(Me.Label27Time)
        Me.tab_Drive.Controls.Add(Me.lblLow2)
        Me.tab_Drive.Controls.Add(Me.TrackBar2)
        Me.tab_Drive.Controls.Add(Me.TrackBar1)
        Me.tab_Drive.Controls.Add(Me.Label30)
        Me.tab_Drive.Controls.Add(Me.ProgressBarNav)
        Me.tab_Drive.Controls.Add(Me.ProgressBar1WIFI)
        Me.tab_Drive.Controls.Add(Me.Label28RovioStatus)
        Me.tab_Drive.Controls.Add(Me.Label26)
        Me.tab_Drive.Controls.Add(Me.Label25)
        Me.tab_Drive.Controls.Add(Me.PictureBox10)
        Me.tab_Drive.Controls.Add(Me.PictureBox21)
        Me.tab_Drive.Controls.Add(Me.PictureBox9)
        Me.tab_Drive.Controls.Add(Me.PictureBox20)
        Me.tab_Drive.Controls.Add(Me.PictureBox8)
        Me.tab_Drive.Controls.Add(Me.PictureBox19)
        Me.tab_Drive.Controls.Add(Me.PictureBox18)
        Me.tab_Drive.Controls.Add(Me.ProgressBarBATT)
        Me.tab_Drive.Controls.Add(Me.PictureBox17)
        Me.tab_Drive.Controls.Add(Me.PictureBox16)
        Me.tab_Drive.Controls.Add(Me.PictureBox23)
        Me.tab_Drive.Controls.Add(Me.PictureBox1)
        Me.tab_Drive.Controls.Add(Me.PictureBox15)
        Me.tab_Drive.Controls.Add(Me.PictureBox5)
        Me.tab_Drive.Controls.Add(Me.PictureBox22)
        Me.tab_Drive.Controls.Add(Me.PictureBox3)
        Me.tab_Drive.Controls.Add(Me.PictureBox4)
        Me.tab_Drive.Controls.Add(Me.PictureBox2)
        Me.tab_Drive.Controls.Add(Me.PictureBox12)
        Me.tab_Drive.Controls.Add(Me.PictureBox6)
        Me.tab_Drive.Controls.Add(Me.PictureBox7)
        Me.tab_Drive.Name = "tab_Drive"
        '
        'pbZoomOut
        '
        resources.ApplyResources(Me.pbZoomOut, "pbZoomOut")
        Me.pbZoomOut.Image = My.Resources.Resources.zoom_out
        Me.pbZoomOut.Name = "pbZoomOut"
        Me.pbZoomOut.TabStop = False
        Me.ToolTip2.SetToolTip(Me.pbZoomOut, resources.GetString("pbZoomOut.ToolTip"))
        '
        'pbZoomIn
        '
        resources.ApplyResources(Me.pbZoomIn, "pbZoomIn")
        Me.pbZoomIn.Image = My.Resources.Resources.zoom_in
        Me.pbZoomIn.Name = "pbZoomIn"
        Me.pbZoomIn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.pbZoomIn, resources.GetString("pbZoomIn.ToolTip"))
        '
        'lblBumperSticker
        '
        resources.ApplyResources(Me.lblBumperSticker, "lblBumperSticker")
        Me.lblBumperSticker.BackColor = System.Drawing.Color.Transparent
        Me.lblBumperSticker.ForeColor = System.Drawing.Color.CadetBlue
        Me.lblBumperSticker.Name = "lblBumperSticker"
        '
        'lblHeadPosition2
        '
        resources.ApplyResources(Me.lblHeadPosition2, "lblHeadPosition2")
        Me.lblHeadPosition2.ForeColor = System.Drawing.Color.White
        Me.lblHeadPosition2.Name = "lblHeadPosition2"
        Me.ToolTip2.SetToolTip(Me.lblHeadPosition2, resources.GetString("lblHeadPosition2.ToolTip"))
        '
        'lblNudgeUP2
        '
        resources.ApplyResources(Me.lblNudgeUP2, "lblNudgeUP2")
        Me.lblNudgeUP2.ForeColor = System.Drawing.Color.White
        Me.lblNudgeUP2.Name = "lblNudgeUP2"
        Me.ToolTip2.SetToolTip(Me.lblNudgeUP2, resources.GetString("lblNudgeUP2.ToolTip"))
        '
        'lblNudge2
        '
        resources.ApplyResources(Me.lblNudge2, "lblNudge2")
        Me.lblNudge2.ForeColor = System.Drawing.Color.White
        Me.lblNudge2.Name = "lblNudge2"
        Me.ToolTip2.SetToolTip(Me.lblNudge2, resources.GetString("lblNudge2.ToolTip"))
        '
        'lblHigh2
        '
        resources.ApplyResources(Me.lblHigh2, "lblHigh2")
        Me.lblHigh2.ForeColor = System.Drawing.Color.White
        Me.lblHigh2.Name = "lblHigh2"
        Me.ToolTip2.SetToolTip(Me.lblHigh2, resources.GetString("lblHigh2.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AllowDrop = True
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'lblMedium2
        '
        resources.ApplyResources(Me.lblMedium2, "lblMedium2")
        Me.lblMedium2.ForeColor = System.Drawing.Color.White
        Me.lblMedium2.Name = "lblMedium2"
        Me.ToolTip2.SetToolTip(Me.lblMedium2, resources.GetString("lblMedium2.ToolTip"))
        '
        'Label27Time
        '
        resources.ApplyResources(Me.Label27Time, "Label27Time")
        Me.Label27Time.ForeColor = System.Drawing.Color.White
        Me.Label27Time.Name = "Label27Time"
        '
        'lblLow2
        '
        resources.ApplyResources(Me.lblLow2, "lblLow2")
        Me.lblLow2.ForeColor = System.Drawing.Color.White
        Me.lblLow2.Name = "lblLow2"
        Me.ToolTip2.SetToolTip(Me.lblLow2, resources.GetString("lblLow2.ToolTip"))
        '
        'TrackBar2
        '
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Maximum = 3
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Value = 1
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.BackColor = System.Drawing.Color.DimGray
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Maximum = 5
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 1
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Name = "Label30"
        '
        'ProgressBarNav
        '
        resources.ApplyResources(Me.ProgressBarNav, "ProgressBarNav")
        Me.ProgressBarNav.MarqueeAnimationSpeed = 0
        Me.ProgressBarNav.Maximum = 5
        Me.ProgressBarNav.Minimum = 1
        Me.ProgressBarNav.Name = "ProgressBarNav"
        Me.ProgressBarNav.Step = 1
        Me.ProgressBarNav.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarNav.Tag = "NAV"
        Me.ProgressBarNav.Value = 5
        '
        'ProgressBar1WIFI
        '
        resources.ApplyResources(Me.ProgressBar1WIFI, "ProgressBar1WIFI")
        Me.ProgressBar1WIFI.Maximum = 5
        Me.ProgressBar1WIFI.Minimum = 1
        Me.ProgressBar1WIFI.Name = "ProgressBar1WIFI"
        Me.ProgressBar1WIFI.Step = 1
        Me.ProgressBar1WIFI.Tag = "WIFI"
        Me.ToolTip2.SetToolTip(Me.ProgressBar1WIFI, resources.GetString("ProgressBar1WIFI.ToolTip"))
        Me.ProgressBar1WIFI.Value = 5
        '
        'Label28RovioStatus
        '
        resources.ApplyResources(Me.Label28RovioStatus, "Label28RovioStatus")
        Me.Label28RovioStatus.ForeColor = System.Drawing.Color.White
        Me.Label28RovioStatus.Name = "Label28RovioStatus"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Name = "Label25"
        Me.Label25.Tag = "Test"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Crystal_Clear_app_ktip
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox10, resources.GetString("PictureBox10.ToolTip"))
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox21, resources.GetString("PictureBox21.ToolTip"))
        '
        'PictureBox9
        '
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Image = My.Resources.Resources.stop2_icon1
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox9, resources.GetString("PictureBox9.ToolTip"))
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox20, resources.GetString("PictureBox20.ToolTip"))
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Image = My.Resources.Resources.Crystal_Clear_app_kfm_home
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox8, resources.GetString("PictureBox8.ToolTip"))
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox19, resources.GetString("PictureBox19.ToolTip"))
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox18, resources.GetString("PictureBox18.ToolTip"))
        '
        'ProgressBarBATT
        '
        Me.ProgressBarBATT.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ProgressBarBATT.ForeColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ProgressBarBATT, "ProgressBarBATT")
        Me.ProgressBarBATT.MarqueeAnimationSpeed = 20
        Me.ProgressBarBATT.Maximum = 5
        Me.ProgressBarBATT.Minimum = 1
        Me.ProgressBarBATT.Name = "ProgressBarBATT"
        Me.ProgressBarBATT.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarBATT.Value = 5
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox17, resources.GetString("PictureBox17.ToolTip"))
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox16, resources.GetString("PictureBox16.ToolTip"))
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.InitialImage = My.Resources.Resources._2Blank
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox23, resources.GetString("PictureBox23.ToolTip"))
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = My.Resources.Resources.dot_enabled1
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox15, resources.GetString("PictureBox15.ToolTip"))
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources._2left
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox5, resources.GetString("PictureBox5.ToolTip"))
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Image = My.Resources.Resources._2Blank
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox22, resources.GetString("PictureBox22.ToolTip"))
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources._2Down
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox3, resources.GetString("PictureBox3.ToolTip"))
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources._2_right
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox4, resources.GetString("PictureBox4.ToolTip"))
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.ErrorImage = My.Resources.Resources._1up1
        Me.PictureBox2.Image = My.Resources.Resources._1up1
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.InitialImage = My.Resources.Resources._1up
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox2, resources.GetString("PictureBox2.ToolTip"))
        '
        'PictureBox12
        '
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Image = My.Resources.Resources.RadarImage
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources._2_right
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox6, resources.GetString("PictureBox6.ToolTip"))
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources._2left
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox7, resources.GetString("PictureBox7.ToolTip"))
        '
        'tabCamrea
        '
        Me.tabCamrea.BackColor = System.Drawing.Color.DimGray
        Me.tabCamrea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabCamrea.Controls.Add(Me.CheckBox3)
        Me.tabCamrea.Controls.Add(Me.HScrollBar2)
        Me.tabCamrea.Controls.Add(Me.Label16_FrameRate)
        Me.tabCamrea.Controls.Add(Me.Panel1)
        Me.tabCamrea.Controls.Add(Me.Label16_Res)
        Me.tabCamrea.Controls.Add(Me.Panel1_Resolution)
        Me.tabCamrea.Controls.Add(Me.CheckBox4)
        Me.tabCamrea.Controls.Add(Me.Button1)
        resources.ApplyResources(Me.tabCamrea, "tabCamrea")
        Me.tabCamrea.Name = "tabCamrea"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'HScrollBar2
        '
        resources.ApplyResources(Me.HScrollBar2, "HScrollBar2")
        Me.HScrollBar2.LargeChange = 5
        Me.HScrollBar2.Maximum = 34
        Me.HScrollBar2.Minimum = 1
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Value = 15
        '
        'Label16_FrameRate
        '
        resources.ApplyResources(Me.Label16_FrameRate, "Label16_FrameRate")
        Me.Label16_FrameRate.ForeColor = System.Drawing.Color.White
        Me.Label16_FrameRate.Name = "Label16_FrameRate"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3_Compression)
        Me.Panel1.Controls.Add(Me.RadioButton2_Compression)
        Me.Panel1.Controls.Add(Me.Label16_Compression)
        Me.Panel1.Controls.Add(Me.RadioButton1_Compression)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'RadioButton3_Compression
        '
        resources.ApplyResources(Me.RadioButton3_Compression, "RadioButton3_Compression")
        Me.RadioButton3_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton3_Compression.Name = "RadioButton3_Compression"
        Me.RadioButton3_Compression.TabStop = True
        Me.RadioButton3_Compression.UseVisualStyleBackColor = True
        '
        'RadioButton2_Compression
        '
        resources.ApplyResources(Me.RadioButton2_Compression, "RadioButton2_Compression")
        Me.RadioButton2_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton2_Compression.Name = "RadioButton2_Compression"
        Me.RadioButton2_Compression.UseVisualStyleBackColor = True
        '
        'Label16_Compression
        '
        resources.ApplyResources(Me.Label16_Compression, "Label16_Compression")
        Me.Label16_Compression.ForeColor = System.Drawing.Color.White
        Me.Label16_Compression.Name = "Label16_Compression"
        '
        'RadioButton1_Compression
        '
        resources.ApplyResources(Me.RadioButton1_Compression, "RadioButton1_Compression")
        Me.RadioButton1_Compression.ForeColor = System.Drawing.Color.White
        Me.RadioButton1_Compression.Name = "RadioButton1_Compression"
        Me.RadioButton1_Compression.TabStop = True
        Me.RadioButton1_Compression.UseVisualStyleBackColor = True
        '
        'Label16_Res
        '
        resources.ApplyResources(Me.Label16_Res, "Label16_Res")
        Me.Label16_Res.ForeColor = System.Drawing.Color.White
        Me.Label16_Res.Name = "Label16_Res"
        '
        'Panel1_Resolution
        '
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton1_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton4_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton2_Res)
        Me.Panel1_Resolution.Controls.Add(Me.RadioButton3_Res)
        resources.ApplyResources(Me.Panel1_Resolution, "Panel1_Resolution")
        Me.Panel1_Resolution.Name = "Panel1_Resolution"
        '
        'RadioButton1_Res
        '
        resources.ApplyResources(Me.RadioButton1_Res, "RadioButton1_Res")
        Me.RadioButton1_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton1_Res.Name = "RadioButton1_Res"
        Me.RadioButton1_Res.TabStop = True
        Me.RadioButton1_Res.UseVisualStyleBackColor = True
        '
        'RadioButton4_Res
        '
        resources.ApplyResources(Me.RadioButton4_Res, "RadioButton4_Res")
        Me.RadioButton4_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton4_Res.Name = "RadioButton4_Res"
        Me.RadioButton4_Res.TabStop = True
        Me.RadioButton4_Res.UseVisualStyleBackColor = True
        '
        'RadioButton2_Res
        '
        resources.ApplyResources(Me.RadioButton2_Res, "RadioButton2_Res")
        Me.RadioButton2_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton2_Res.Name = "RadioButton2_Res"
        Me.RadioButton2_Res.TabStop = True
        Me.RadioButton2_Res.UseVisualStyleBackColor = True
        '
        'RadioButton3_Res
        '
        resources.ApplyResources(Me.RadioButton3_Res, "RadioButton3_Res")
        Me.RadioButton3_Res.ForeColor = System.Drawing.Color.White
        Me.RadioButton3_Res.Name = "RadioButton3_Res"
        Me.RadioButton3_Res.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.White
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'tabVideo
        '
        Me.tabVideo.BackColor = System.Drawing.Color.Gray
        Me.tabVideo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabVideo.Controls.Add(Me.Label65)
        Me.tabVideo.Controls.Add(Me.Label64)
        Me.tabVideo.Controls.Add(Me.Label52)
        Me.tabVideo.Controls.Add(Me.CodecQuality)
        Me.tabVideo.Controls.Add(Me.lbCPS)
        Me.tabVideo.Controls.Add(Me.Button14)
        Me.tabVideo.Controls.Add(Me.lbFPS)
        Me.tabVideo.Controls.Add(Me.txtPicDir)
        Me.tabVideo.Controls.Add(Me.cbInvertVideo)
        Me.tabVideo.Controls.Add(Me.btnConfigureDLL)
        Me.tabVideo.Controls.Add(Me.butRestart)
        Me.tabVideo.Controls.Add(Me.Command5)
        Me.tabVideo.Controls.Add(Me.ChkUseVideoCap)
        Me.tabVideo.Controls.Add(Me.ChkUseAudioCap)
        Me.tabVideo.Controls.Add(Me.cboVideoCompressor)
        Me.tabVideo.Controls.Add(Me.cboAudioCompressor)
        Me.tabVideo.Controls.Add(Me.Label39)
        Me.tabVideo.Controls.Add(Me.Label38)
        Me.tabVideo.Controls.Add(Me.Label37)
        Me.tabVideo.Controls.Add(Me.Label36)
        Me.tabVideo.Controls.Add(Me.Label34)
        Me.tabVideo.Controls.Add(Me.Label33)
        Me.tabVideo.Controls.Add(Me.Label33_Device)
        Me.tabVideo.Controls.Add(Me.cboDevice)
        Me.tabVideo.Controls.Add(Me.cboVideoFormat)
        Me.tabVideo.Controls.Add(Me.cboVideoInput)
        Me.tabVideo.Controls.Add(Me.cboaudioinput)
        Me.tabVideo.Controls.Add(Me.cboaudioinputD)
        Me.tabVideo.Controls.Add(Me.Label32)
        resources.ApplyResources(Me.tabVideo, "tabVideo")
        Me.tabVideo.Name = "tabVideo"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Name = "Label52"
        '
        'CodecQuality
        '
        resources.ApplyResources(Me.CodecQuality, "CodecQuality")
        Me.CodecQuality.BackColor = System.Drawing.Color.Silver
        Me.CodecQuality.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.CodecQuality.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CodecQuality.Name = "CodecQuality"
        Me.CodecQuality.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lbCPS
        '
        resources.ApplyResources(Me.lbCPS, "lbCPS")
        Me.lbCPS.ForeColor = System.Drawing.Color.White
        Me.lbCPS.Name = "lbCPS"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'lbFPS
        '
        resources.ApplyResources(Me.lbFPS, "lbFPS")
        Me.lbFPS.ForeColor = System.Drawing.Color.White
        Me.lbFPS.Name = "lbFPS"
        '
        'txtPicDir
        '
        resources.ApplyResources(Me.txtPicDir, "txtPicDir")
        Me.txtPicDir.Name = "txtPicDir"
        '
        'cbInvertVideo
        '
        resources.ApplyResources(Me.cbInvertVideo, "cbInvertVideo")
        Me.cbInvertVideo.ForeColor = System.Drawing.Color.White
        Me.cbInvertVideo.Name = "cbInvertVideo"
        Me.cbInvertVideo.UseVisualStyleBackColor = True
        '
        'btnConfigureDLL
        '
        Me.btnConfigureDLL.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.btnConfigureDLL, "btnConfigureDLL")
        Me.btnConfigureDLL.Name = "btnConfigureDLL"
        Me.btnConfigureDLL.UseVisualStyleBackColor = False
        '
        'butRestart
        '
        Me.butRestart.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.butRestart, "butRestart")
        Me.butRestart.Name = "butRestart"
        Me.butRestart.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Command5, "Command5")
        Me.Command5.Name = "Command5"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'ChkUseVideoCap
        '
        resources.ApplyResources(Me.ChkUseVideoCap, "ChkUseVideoCap")
        Me.ChkUseVideoCap.ForeColor = System.Drawing.Color.White
        Me.ChkUseVideoCap.Name = "ChkUseVideoCap"
        Me.ChkUseVideoCap.UseVisualStyleBackColor = True
        '
        'ChkUseAudioCap
        '
        resources.ApplyResources(Me.ChkUseAudioCap, "ChkUseAudioCap")
        Me.ChkUseAudioCap.ForeColor = System.Drawing.Color.White
        Me.ChkUseAudioCap.Name = "ChkUseAudioCap"
        Me.ChkUseAudioCap.UseVisualStyleBackColor = True
        '
        'cboVideoCompressor
        '
        Me.cboVideoCompressor.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoCompressor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoCompressor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboVideoCompressor, "cboVideoCompressor")
        Me.cboVideoCompressor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoCompressor.Name = "cboVideoCompressor"
        '
        'cboAudioCompressor
        '
        Me.cboAudioCompressor.BackColor = System.Drawing.SystemColors.Window
        Me.cboAudioCompressor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAudioCompressor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAudioCompressor, "cboAudioCompressor")
        Me.cboAudioCompressor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAudioCompressor.Name = "cboAudioCompressor"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Name = "Label33"
        '
        'Label33_Device
        '
        resources.ApplyResources(Me.Label33_Device, "Label33_Device")
        Me.Label33_Device.ForeColor = System.Drawing.Color.White
        Me.Label33_Device.Name = "Label33_Device"
        '
        'cboDevice
        '
        Me.cboDevice.BackColor = System.Drawing.SystemColors.Window
        Me.cboDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboDevice, "cboDevice")
        Me.cboDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDevice.Name = "cboDevice"
        '
        'cboVideoFormat
        '
        Me.cboVideoFormat.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoFormat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboVideoFormat, "cboVideoFormat")
        Me.cboVideoFormat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoFormat.Name = "cboVideoFormat"
        '
        'cboVideoInput
        '
        Me.cboVideoInput.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboVideoInput, "cboVideoInput")
        Me.cboVideoInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoInput.Name = "cboVideoInput"
        '
        'cboaudioinput
        '
        Me.cboaudioinput.BackColor = System.Drawing.SystemColors.Window
        Me.cboaudioinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboaudioinput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboaudioinput, "cboaudioinput")
        Me.cboaudioinput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboaudioinput.Name = "cboaudioinput"
        '
        'cboaudioinputD
        '
        Me.cboaudioinputD.BackColor = System.Drawing.SystemColors.Window
        Me.cboaudioinputD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboaudioinputD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboaudioinputD, "cboaudioinputD")
        Me.cboaudioinputD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboaudioinputD.Name = "cboaudioinputD"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        'tabFeatures
        '
        Me.tabFeatures.BackColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.tabFeatures, "tabFeatures")
        Me.tabFeatures.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabFeatures.Controls.Add(Me.cbAutoLogin)
        Me.tabFeatures.Controls.Add(Me.cbRunLights)
        Me.tabFeatures.Controls.Add(Me.cbBlueLights)
        Me.tabFeatures.Controls.Add(Me.cbAudioOn)
        Me.tabFeatures.Controls.Add(Me.btFrmDbug)
        Me.tabFeatures.Controls.Add(Me.btSecurityOptions)
        Me.tabFeatures.Controls.Add(Me.cbSaveUserPassword)
        Me.tabFeatures.Controls.Add(Me.tbCharge)
        Me.tabFeatures.Controls.Add(Me.cbCharge)
        Me.tabFeatures.Controls.Add(Me.cbJoyStickMode)
        Me.tabFeatures.Controls.Add(Me.CheckBox5)
        Me.tabFeatures.Controls.Add(Me.CheckBoxIRradar)
        Me.tabFeatures.Controls.Add(Me.CheckBox9)
        Me.tabFeatures.Controls.Add(Me.CheckBox8)
        Me.tabFeatures.Controls.Add(Me.Button4_Reset)
        Me.tabFeatures.Controls.Add(Me.Button2)
        Me.tabFeatures.Controls.Add(Me.CheckBox1)
        Me.tabFeatures.Controls.Add(Me.PictureBox11)
        Me.tabFeatures.Name = "tabFeatures"
        '
        'cbAutoLogin
        '
        resources.ApplyResources(Me.cbAutoLogin, "cbAutoLogin")
        Me.cbAutoLogin.ForeColor = System.Drawing.Color.White
        Me.cbAutoLogin.Name = "cbAutoLogin"
        Me.cbAutoLogin.UseVisualStyleBackColor = True
        '
        'cbRunLights
        '
        resources.ApplyResources(Me.cbRunLights, "cbRunLights")
        Me.cbRunLights.ForeColor = System.Drawing.Color.White
        Me.cbRunLights.Name = "cbRunLights"
        Me.cbRunLights.UseVisualStyleBackColor = True
        '
        'cbBlueLights
        '
        resources.ApplyResources(Me.cbBlueLights, "cbBlueLights")
        Me.cbBlueLights.ForeColor = System.Drawing.Color.White
        Me.cbBlueLights.Name = "cbBlueLights"
        Me.cbBlueLights.UseVisualStyleBackColor = True
        '
        'cbAudioOn
        '
        resources.ApplyResources(Me.cbAudioOn, "cbAudioOn")
        Me.cbAudioOn.ForeColor = System.Drawing.Color.White
        Me.cbAudioOn.Name = "cbAudioOn"
        Me.cbAudioOn.UseVisualStyleBackColor = True
        '
        'btFrmDbug
        '
        Me.btFrmDbug.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.btFrmDbug, "btFrmDbug")
        Me.btFrmDbug.Name = "btFrmDbug"
        Me.ToolTip2.SetToolTip(Me.btFrmDbug, resources.GetString("btFrmDbug.ToolTip"))
        Me.btFrmDbug.UseVisualStyleBackColor = False
        '
        'btSecurityOptions
        '
        Me.btSecurityOptions.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.btSecurityOptions, "btSecurityOptions")
        Me.btSecurityOptions.Name = "btSecurityOptions"
        Me.ToolTip2.SetToolTip(Me.btSecurityOptions, resources.GetString("btSecurityOptions.ToolTip"))
        Me.btSecurityOptions.UseVisualStyleBackColor = False
        '
        'cbSaveUserPassword
        '
        resources.ApplyResources(Me.cbSaveUserPassword, "cbSaveUserPassword")
        Me.cbSaveUserPassword.ForeColor = System.Drawing.Color.White
        Me.cbSaveUserPassword.Name = "cbSaveUserPassword"
        Me.cbSaveUserPassword.UseVisualStyleBackColor = True
        '
        'tbCharge
        '
        resources.ApplyResources(Me.tbCharge, "tbCharge")
        Me.tbCharge.Name = "tbCharge"
        Me.ToolTip2.SetToolTip(Me.tbCharge, resources.GetString("tbCharge.ToolTip"))
        '
        'cbCharge
        '
        resources.ApplyResources(Me.cbCharge, "cbCharge")
        Me.cbCharge.ForeColor = System.Drawing.Color.White
        Me.cbCharge.Name = "cbCharge"
        Me.cbCharge.UseVisualStyleBackColor = True
        '
        'cbJoyStickMode
        '
        resources.ApplyResources(Me.cbJoyStickMode, "cbJoyStickMode")
        Me.cbJoyStickMode.ForeColor = System.Drawing.Color.White
        Me.cbJoyStickMode.Name = "cbJoyStickMode"
        Me.cbJoyStickMode.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.White
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBoxIRradar
        '
        resources.ApplyResources(Me.CheckBoxIRradar, "CheckBoxIRradar")
        Me.CheckBoxIRradar.Checked = True
        Me.CheckBoxIRradar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIRradar.ForeColor = System.Drawing.Color.White
        Me.CheckBoxIRradar.Name = "CheckBoxIRradar"
        Me.CheckBoxIRradar.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.White
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.White
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button4_Reset
        '
        Me.Button4_Reset.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button4_Reset, "Button4_Reset")
        Me.Button4_Reset.Name = "Button4_Reset"
        Me.Button4_Reset.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.donate
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'tabMotionDetection
        '
        Me.tabMotionDetection.BackColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.tabMotionDetection, "tabMotionDetection")
        Me.tabMotionDetection.Controls.Add(Me.butSchedule)
        Me.tabMotionDetection.Controls.Add(Me.CheckBox10)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityCam)
        Me.tabMotionDetection.Controls.Add(Me.Label16)
        Me.tabMotionDetection.Controls.Add(Me.cbSecuritySendEmail)
        Me.tabMotionDetection.Controls.Add(Me.tbSecurityPathVideoFile)
        Me.tabMotionDetection.Controls.Add(Me.Label27)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityNewFileHr)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityRecord)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityShowDetection)
        Me.tabMotionDetection.Controls.Add(Me.Label31)
        Me.tabMotionDetection.Controls.Add(Me.tbWaitBeforeSendNextPic)
        Me.tabMotionDetection.Controls.Add(Me.cbSecurityAudibleOn)
        Me.tabMotionDetection.Controls.Add(Me.Label57)
        Me.tabMotionDetection.Controls.Add(Me.tbMotionSens)
        Me.tabMotionDetection.Controls.Add(Me.PictureBox13)
        Me.tabMotionDetection.Name = "tabMotionDetection"
        '
        'butSchedule
        '
        Me.butSchedule.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.butSchedule, "butSchedule")
        Me.butSchedule.ForeColor = System.Drawing.Color.Black
        Me.butSchedule.Name = "butSchedule"
        Me.ToolTip2.SetToolTip(Me.butSchedule, resources.GetString("butSchedule.ToolTip"))
        Me.butSchedule.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.White
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'cbSecurityCam
        '
        resources.ApplyResources(Me.cbSecurityCam, "cbSecurityCam")
        Me.cbSecurityCam.ForeColor = System.Drawing.Color.White
        Me.cbSecurityCam.Name = "cbSecurityCam"
        Me.cbSecurityCam.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'cbSecuritySendEmail
        '
        resources.ApplyResources(Me.cbSecuritySendEmail, "cbSecuritySendEmail")
        Me.cbSecuritySendEmail.ForeColor = System.Drawing.Color.White
        Me.cbSecuritySendEmail.Name = "cbSecuritySendEmail"
        Me.cbSecuritySendEmail.UseVisualStyleBackColor = True
        '
        'tbSecurityPathVideoFile
        '
        resources.ApplyResources(Me.tbSecurityPathVideoFile, "tbSecurityPathVideoFile")
        Me.tbSecurityPathVideoFile.Name = "tbSecurityPathVideoFile"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Name = "Label27"
        '
        'cbSecurityNewFileHr
        '
        resources.ApplyResources(Me.cbSecurityNewFileHr, "cbSecurityNewFileHr")
        Me.cbSecurityNewFileHr.ForeColor = System.Drawing.Color.White
        Me.cbSecurityNewFileHr.Name = "cbSecurityNewFileHr"
        Me.cbSecurityNewFileHr.UseVisualStyleBackColor = True
        '
        'cbSecurityRecord
        '
        resources.ApplyResources(Me.cbSecurityRecord, "cbSecurityRecord")
        Me.cbSecurityRecord.ForeColor = System.Drawing.Color.White
        Me.cbSecurityRecord.Name = "cbSecurityRecord"
        Me.cbSecurityRecord.UseVisualStyleBackColor = True
        '
        'cbSecurityShowDetection
        '
        resources.ApplyResources(Me.cbSecurityShowDetection, "cbSecurityShowDetection")
        Me.cbSecurityShowDetection.ForeColor = System.Drawing.Color.White
        Me.cbSecurityShowDetection.Name = "cbSecurityShowDetection"
        Me.cbSecurityShowDetection.UseVisualStyleBackColor = True
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Name = "Label31"
        '
        'tbWaitBeforeSendNextPic
        '
        resources.ApplyResources(Me.tbWaitBeforeSendNextPic, "tbWaitBeforeSendNextPic")
        Me.tbWaitBeforeSendNextPic.Name = "tbWaitBeforeSendNextPic"
        '
        'cbSecurityAudibleOn
        '
        resources.ApplyResources(Me.cbSecurityAudibleOn, "cbSecurityAudibleOn")
        Me.cbSecurityAudibleOn.ForeColor = System.Drawing.Color.White
        Me.cbSecurityAudibleOn.Name = "cbSecurityAudibleOn"
        Me.cbSecurityAudibleOn.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'tbMotionSens
        '
        resources.ApplyResources(Me.tbMotionSens, "tbMotionSens")
        Me.tbMotionSens.LargeChange = 1
        Me.tbMotionSens.Name = "tbMotionSens"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.donate
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'tabTimers
        '
        Me.tabTimers.BackColor = System.Drawing.Color.DimGray
        Me.tabTimers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabTimers.Controls.Add(Me.pbScreenSize)
        Me.tabTimers.Controls.Add(Me.Label59)
        Me.tabTimers.Controls.Add(Me.Label58)
        Me.tabTimers.Controls.Add(Me.tbrMic)
        Me.tabTimers.Controls.Add(Me.tbrSpeaker)
        Me.tabTimers.Controls.Add(Me.cbUseDefaultImage)
        Me.tabTimers.Controls.Add(Me.Button4)
        Me.tabTimers.Controls.Add(Me.Button8)
        Me.tabTimers.Controls.Add(Me.Label47)
        Me.tabTimers.Controls.Add(Me.tbxBumperSticker)
        Me.tabTimers.Controls.Add(Me.Label28)
        Me.tabTimers.Controls.Add(Me.cboTextColor)
        Me.tabTimers.Controls.Add(Me.lblColor)
        Me.tabTimers.Controls.Add(Me.cboColor)
        resources.ApplyResources(Me.tabTimers, "tabTimers")
        Me.tabTimers.ForeColor = System.Drawing.Color.White
        Me.tabTimers.Name = "tabTimers"
        '
        'pbScreenSize
        '
        Me.pbScreenSize.Controls.Add(Me.Label61)
        Me.pbScreenSize.Controls.Add(Me.rbScreen1920x1080)
        Me.pbScreenSize.Controls.Add(Me.rbScreen1280x1024)
        Me.pbScreenSize.Controls.Add(Me.rbScreen1024x768)
        Me.pbScreenSize.Controls.Add(Me.rbScreen800x600)
        resources.ApplyResources(Me.pbScreenSize, "pbScreenSize")
        Me.pbScreenSize.Name = "pbScreenSize"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'rbScreen1920x1080
        '
        resources.ApplyResources(Me.rbScreen1920x1080, "rbScreen1920x1080")
        Me.rbScreen1920x1080.Name = "rbScreen1920x1080"
        Me.rbScreen1920x1080.TabStop = True
        Me.rbScreen1920x1080.UseVisualStyleBackColor = True
        '
        'rbScreen1280x1024
        '
        resources.ApplyResources(Me.rbScreen1280x1024, "rbScreen1280x1024")
        Me.rbScreen1280x1024.Name = "rbScreen1280x1024"
        Me.rbScreen1280x1024.TabStop = True
        Me.rbScreen1280x1024.UseVisualStyleBackColor = True
        '
        'rbScreen1024x768
        '
        resources.ApplyResources(Me.rbScreen1024x768, "rbScreen1024x768")
        Me.rbScreen1024x768.Name = "rbScreen1024x768"
        Me.rbScreen1024x768.TabStop = True
        Me.rbScreen1024x768.UseVisualStyleBackColor = True
        '
        'rbScreen800x600
        '
        resources.ApplyResources(Me.rbScreen800x600, "rbScreen800x600")
        Me.rbScreen800x600.Name = "rbScreen800x600"
        Me.rbScreen800x600.TabStop = True
        Me.rbScreen800x600.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'tbrMic
        '
        resources.ApplyResources(Me.tbrMic, "tbrMic")
        Me.tbrMic.LargeChange = 3
        Me.tbrMic.Maximum = 31
        Me.tbrMic.Name = "tbrMic"
        Me.tbrMic.Tag = ""
        Me.tbrMic.Value = 15
        '
        'tbrSpeaker
        '
        resources.ApplyResources(Me.tbrSpeaker, "tbrSpeaker")
        Me.tbrSpeaker.LargeChange = 3
        Me.tbrSpeaker.Maximum = 31
        Me.tbrSpeaker.Name = "tbrSpeaker"
        Me.tbrSpeaker.Value = 15
        '
        'cbUseDefaultImage
        '
        resources.ApplyResources(Me.cbUseDefaultImage, "cbUseDefaultImage")
        Me.cbUseDefaultImage.Name = "cbUseDefaultImage"
        Me.cbUseDefaultImage.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'tbxBumperSticker
        '
        resources.ApplyResources(Me.tbxBumperSticker, "tbxBumperSticker")
        Me.tbxBumperSticker.Name = "tbxBumperSticker"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Name = "Label28"
        '
        'cboTextColor
        '
        Me.cboTextColor.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.cboTextColor, "cboTextColor")
        Me.cboTextColor.FormattingEnabled = True
        Me.cboTextColor.Name = "cboTextColor"
        '
        'lblColor
        '
        resources.ApplyResources(Me.lblColor, "lblColor")
        Me.lblColor.ForeColor = System.Drawing.Color.White
        Me.lblColor.Name = "lblColor"
        '
        'cboColor
        '
        Me.cboColor.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.cboColor, "cboColor")
        Me.cboColor.FormattingEnabled = True
        Me.cboColor.Name = "cboColor"
        '
        'tabTuning
        '
        Me.tabTuning.BackColor = System.Drawing.Color.DimGray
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
        Me.tabTuning.Controls.Add(Me.Button6)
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
        resources.ApplyResources(Me.tabTuning, "tabTuning")
        Me.tabTuning.ForeColor = System.Drawing.Color.White
        Me.tabTuning.Name = "tabTuning"
        '
        'labelTimerLights
        '
        resources.ApplyResources(Me.labelTimerLights, "labelTimerLights")
        Me.labelTimerLights.Name = "labelTimerLights"
        '
        'hsRunLights
        '
        resources.ApplyResources(Me.hsRunLights, "hsRunLights")
        Me.hsRunLights.LargeChange = 100
        Me.hsRunLights.Maximum = 1500
        Me.hsRunLights.Minimum = 100
        Me.hsRunLights.Name = "hsRunLights"
        Me.hsRunLights.SmallChange = 100
        Me.hsRunLights.TabStop = True
        Me.hsRunLights.Value = 100
        '
        'Label_TimerVideo
        '
        resources.ApplyResources(Me.Label_TimerVideo, "Label_TimerVideo")
        Me.Label_TimerVideo.Name = "Label_TimerVideo"
        '
        'labelTimerMove
        '
        resources.ApplyResources(Me.labelTimerMove, "labelTimerMove")
        Me.labelTimerMove.Name = "labelTimerMove"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'HScrollBarTimerVideo
        '
        resources.ApplyResources(Me.HScrollBarTimerVideo, "HScrollBarTimerVideo")
        Me.HScrollBarTimerVideo.LargeChange = 100
        Me.HScrollBarTimerVideo.Maximum = 9999
        Me.HScrollBarTimerVideo.Minimum = 1
        Me.HScrollBarTimerVideo.Name = "HScrollBarTimerVideo"
        Me.HScrollBarTimerVideo.SmallChange = 10
        Me.HScrollBarTimerVideo.Value = 1
        '
        'HScrollBarTimerMove
        '
        resources.ApplyResources(Me.HScrollBarTimerMove, "HScrollBarTimerMove")
        Me.HScrollBarTimerMove.LargeChange = 100
        Me.HScrollBarTimerMove.Maximum = 9999
        Me.HScrollBarTimerMove.Minimum = 1
        Me.HScrollBarTimerMove.Name = "HScrollBarTimerMove"
        Me.HScrollBarTimerMove.SmallChange = 10
        Me.HScrollBarTimerMove.Value = 1
        '
        'labelTimerGadgets
        '
        resources.ApplyResources(Me.labelTimerGadgets, "labelTimerGadgets")
        Me.labelTimerGadgets.Name = "labelTimerGadgets"
        '
        'hsTimerGadgets
        '
        resources.ApplyResources(Me.hsTimerGadgets, "hsTimerGadgets")
        Me.hsTimerGadgets.LargeChange = 100
        Me.hsTimerGadgets.Maximum = 9999
        Me.hsTimerGadgets.Minimum = 1
        Me.hsTimerGadgets.Name = "hsTimerGadgets"
        Me.hsTimerGadgets.SmallChange = 100
        Me.hsTimerGadgets.TabStop = True
        Me.hsTimerGadgets.Value = 1
        '
        'Button11SetHome
        '
        Me.Button11SetHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11SetHome.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button11SetHome, "Button11SetHome")
        Me.Button11SetHome.Name = "Button11SetHome"
        Me.Button11SetHome.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'NumericUpDown8DockingTimeout
        '
        resources.ApplyResources(Me.NumericUpDown8DockingTimeout, "NumericUpDown8DockingTimeout")
        Me.NumericUpDown8DockingTimeout.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown8DockingTimeout.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown8DockingTimeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8DockingTimeout.Name = "NumericUpDown8DockingTimeout"
        Me.NumericUpDown8DockingTimeout.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'NumericUpDown7ManualTurnSpeed
        '
        resources.ApplyResources(Me.NumericUpDown7ManualTurnSpeed, "NumericUpDown7ManualTurnSpeed")
        Me.NumericUpDown7ManualTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown7ManualTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown7ManualTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7ManualTurnSpeed.Name = "NumericUpDown7ManualTurnSpeed"
        Me.NumericUpDown7ManualTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown6HomingTurnSpeed
        '
        resources.ApplyResources(Me.NumericUpDown6HomingTurnSpeed, "NumericUpDown6HomingTurnSpeed")
        Me.NumericUpDown6HomingTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown6HomingTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown6HomingTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6HomingTurnSpeed.Name = "NumericUpDown6HomingTurnSpeed"
        Me.NumericUpDown6HomingTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5DriveTurnSpeed
        '
        resources.ApplyResources(Me.NumericUpDown5DriveTurnSpeed, "NumericUpDown5DriveTurnSpeed")
        Me.NumericUpDown5DriveTurnSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown5DriveTurnSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown5DriveTurnSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5DriveTurnSpeed.Name = "NumericUpDown5DriveTurnSpeed"
        Me.NumericUpDown5DriveTurnSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown4_ManualDriveSpeed
        '
        resources.ApplyResources(Me.NumericUpDown4_ManualDriveSpeed, "NumericUpDown4_ManualDriveSpeed")
        Me.NumericUpDown4_ManualDriveSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown4_ManualDriveSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown4_ManualDriveSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4_ManualDriveSpeed.Name = "NumericUpDown4_ManualDriveSpeed"
        Me.NumericUpDown4_ManualDriveSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown3_Reverse_Speed
        '
        resources.ApplyResources(Me.NumericUpDown3_Reverse_Speed, "NumericUpDown3_Reverse_Speed")
        Me.NumericUpDown3_Reverse_Speed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown3_Reverse_Speed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown3_Reverse_Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3_Reverse_Speed.Name = "NumericUpDown3_Reverse_Speed"
        Me.NumericUpDown3_Reverse_Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2_Forward_Speed
        '
        resources.ApplyResources(Me.NumericUpDown2_Forward_Speed, "NumericUpDown2_Forward_Speed")
        Me.NumericUpDown2_Forward_Speed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown2_Forward_Speed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown2_Forward_Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2_Forward_Speed.Name = "NumericUpDown2_Forward_Speed"
        Me.NumericUpDown2_Forward_Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1_LeftRightSpeed
        '
        resources.ApplyResources(Me.NumericUpDown1_LeftRightSpeed, "NumericUpDown1_LeftRightSpeed")
        Me.NumericUpDown1_LeftRightSpeed.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown1_LeftRightSpeed.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown1_LeftRightSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1_LeftRightSpeed.Name = "NumericUpDown1_LeftRightSpeed"
        Me.NumericUpDown1_LeftRightSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tabHelp
        '
        Me.tabHelp.BackColor = System.Drawing.Color.DimGray
        Me.tabHelp.Controls.Add(Me.PictureBox14)
        Me.tabHelp.Controls.Add(Me.Button16)
        resources.ApplyResources(Me.tabHelp, "tabHelp")
        Me.tabHelp.Name = "tabHelp"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.donate
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Label62)
        Me.TabPage1.Controls.Add(Me.dbug2)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label66)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'dbug2
        '
        resources.ApplyResources(Me.dbug2, "dbug2")
        Me.dbug2.ForeColor = System.Drawing.Color.Black
        Me.dbug2.Name = "dbug2"
        Me.dbug2.UseVisualStyleBackColor = True
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Name = "Label53"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Name = "Label55"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'btEMAIL
        '
        Me.btEMAIL.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.btEMAIL, "btEMAIL")
        Me.btEMAIL.ForeColor = System.Drawing.Color.Black
        Me.btEMAIL.Name = "btEMAIL"
        Me.ToolTip2.SetToolTip(Me.btEMAIL, resources.GetString("btEMAIL.ToolTip"))
        Me.btEMAIL.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'HScrollBar1
        '
        resources.ApplyResources(Me.HScrollBar1, "HScrollBar1")
        Me.HScrollBar1.Maximum = 200
        Me.HScrollBar1.Minimum = -200
        Me.HScrollBar1.Name = "HScrollBar1"
        '
        'labelBrightness
        '
        resources.ApplyResources(Me.labelBrightness, "labelBrightness")
        Me.labelBrightness.ForeColor = System.Drawing.Color.White
        Me.labelBrightness.Name = "labelBrightness"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        Me.ToolTip2.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'txtbxPassword
        '
        resources.ApplyResources(Me.txtbxPassword, "txtbxPassword")
        Me.txtbxPassword.Name = "txtbxPassword"
        '
        'txtIpAddress
        '
        resources.ApplyResources(Me.txtIpAddress, "txtIpAddress")
        Me.txtIpAddress.Name = "txtIpAddress"
        '
        'txtPort
        '
        resources.ApplyResources(Me.txtPort, "txtPort")
        Me.txtPort.Name = "txtPort"
        '
        'RecordOn
        '
        Me.RecordOn.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.RecordOn, "RecordOn")
        Me.RecordOn.ForeColor = System.Drawing.Color.Black
        Me.RecordOn.Name = "RecordOn"
        Me.ToolTip2.SetToolTip(Me.RecordOn, resources.GetString("RecordOn.ToolTip"))
        Me.RecordOn.UseVisualStyleBackColor = False
        '
        'RecordOff
        '
        Me.RecordOff.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.RecordOff, "RecordOff")
        Me.RecordOff.ForeColor = System.Drawing.Color.Black
        Me.RecordOff.Name = "RecordOff"
        Me.ToolTip2.SetToolTip(Me.RecordOff, resources.GetString("RecordOff.ToolTip"))
        Me.RecordOff.UseVisualStyleBackColor = False
        '
        'Pause
        '
        Me.Pause.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Pause, "Pause")
        Me.Pause.ForeColor = System.Drawing.Color.Black
        Me.Pause.Name = "Pause"
        Me.ToolTip2.SetToolTip(Me.Pause, resources.GetString("Pause.ToolTip"))
        Me.Pause.UseVisualStyleBackColor = False
        '
        'butResume
        '
        Me.butResume.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.butResume, "butResume")
        Me.butResume.ForeColor = System.Drawing.Color.Black
        Me.butResume.Name = "butResume"
        Me.ToolTip2.SetToolTip(Me.butResume, resources.GetString("butResume.ToolTip"))
        Me.butResume.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'Submit
        '
        Me.Submit.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Submit, "Submit")
        Me.Submit.Name = "Submit"
        Me.Submit.UseVisualStyleBackColor = True
        '
        'lblIPaddress
        '
        resources.ApplyResources(Me.lblIPaddress, "lblIPaddress")
        Me.lblIPaddress.ForeColor = System.Drawing.Color.White
        Me.lblIPaddress.Name = "lblIPaddress"
        '
        'btnLogin
        '
        Me.btnLogin.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.btnLogin, "btnLogin")
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.UseVisualStyleBackColor = False
        '
        'ckbDefaultMPEG
        '
        resources.ApplyResources(Me.ckbDefaultMPEG, "ckbDefaultMPEG")
        Me.ckbDefaultMPEG.ForeColor = System.Drawing.Color.White
        Me.ckbDefaultMPEG.Name = "ckbDefaultMPEG"
        Me.ckbDefaultMPEG.UseVisualStyleBackColor = True
        '
        'TimerMove
        '
        Me.TimerMove.Interval = 300
        '
        'TimerVideo
        '
        Me.TimerVideo.Interval = 300
        '
        'TimerBandwidth
        '
        Me.TimerBandwidth.Interval = 1000
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Name = "Button9"
        Me.ToolTip2.SetToolTip(Me.Button9, resources.GetString("Button9.ToolTip"))
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Checked = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.ToolTip2.SetToolTip(Me.RadioButton2, resources.GetString("RadioButton2.ToolTip"))
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Name = "Button7"
        Me.ToolTip2.SetToolTip(Me.Button7, resources.GetString("Button7.ToolTip"))
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Name = "Button10"
        Me.ToolTip2.SetToolTip(Me.Button10, resources.GetString("Button10.ToolTip"))
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Name = "Label45"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbSound)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.ckbVideoMode)
        Me.GroupBox1.Controls.Add(Me.ckbDefaultMPEG)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'cbSound
        '
        resources.ApplyResources(Me.cbSound, "cbSound")
        Me.cbSound.ForeColor = System.Drawing.Color.White
        Me.cbSound.Name = "cbSound"
        Me.cbSound.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ckbVideoMode
        '
        resources.ApplyResources(Me.ckbVideoMode, "ckbVideoMode")
        Me.ckbVideoMode.ForeColor = System.Drawing.Color.White
        Me.ckbVideoMode.Name = "ckbVideoMode"
        Me.ckbVideoMode.UseVisualStyleBackColor = True
        '
        'T2
        '
        Me.T2.Interval = 500
        '
        'txtbxUser
        '
        resources.ApplyResources(Me.txtbxUser, "txtbxUser")
        Me.txtbxUser.Name = "txtbxUser"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.cbShowWeb)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.CheckBox7)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.txtbxUser)
        Me.Panel2.Controls.Add(Me.txtbxPassword)
        Me.Panel2.Controls.Add(Me.btnLogin)
        Me.Panel2.Controls.Add(Me.txtIpAddress)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.btEMAIL)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtPort)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.RecordOn)
        Me.Panel2.Controls.Add(Me.RecordOff)
        Me.Panel2.Controls.Add(Me.Pause)
        Me.Panel2.Controls.Add(Me.butResume)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Name = "Panel2"
        '
        'cbShowWeb
        '
        resources.ApplyResources(Me.cbShowWeb, "cbShowWeb")
        Me.cbShowWeb.ForeColor = System.Drawing.Color.White
        Me.cbShowWeb.Name = "cbShowWeb"
        Me.cbShowWeb.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        '
        'TimerLights
        '
        Me.TimerLights.Enabled = True
        Me.TimerLights.Interval = 200
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.CausesValidation = False
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'pbVideo
        '
        resources.ApplyResources(Me.pbVideo, "pbVideo")
        Me.pbVideo.Name = "pbVideo"
        Me.pbVideo.TabStop = False
        '
        'Rovio
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.DimGray
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.pbVideo)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.labelBrightness)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "Rovio"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.TabControl1.ResumeLayout(False)
        Me.tab_Drive.ResumeLayout(False)
        Me.tab_Drive.PerformLayout()
        CType(Me.pbZoomOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbZoomIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCamrea.ResumeLayout(False)
        Me.tabCamrea.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel1_Resolution.ResumeLayout(False)
        Me.Panel1_Resolution.PerformLayout()
        Me.tabVideo.ResumeLayout(False)
        Me.tabVideo.PerformLayout()
        CType(Me.CodecQuality, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFeatures.ResumeLayout(False)
        Me.tabFeatures.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMotionDetection.ResumeLayout(False)
        Me.tabMotionDetection.PerformLayout()
        CType(Me.tbMotionSens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTimers.ResumeLayout(False)
        Me.tabTimers.PerformLayout()
        Me.pbScreenSize.ResumeLayout(False)
        Me.pbScreenSize.PerformLayout()
        CType(Me.tbrMic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrSpeaker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTuning.ResumeLayout(False)
        Me.tabTuning.PerformLayout()
        CType(Me.NumericUpDown8DockingTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7ManualTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6HomingTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5DriveTurnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_ManualDriveSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_Reverse_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_Forward_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_LeftRightSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHelp.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pbVideo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
