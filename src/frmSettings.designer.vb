Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabVideo = New System.Windows.Forms.TabPage
        Me.tbTunerVolume = New System.Windows.Forms.TrackBar
        Me.TunerChannel = New System.Windows.Forms.NumericUpDown
        Me.lblVideoMustBeOn = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tbTunerVolumeFU = New System.Windows.Forms.TrackBar
        Me.rbRenderer4 = New System.Windows.Forms.RadioButton
        Me.rbRenderer3 = New System.Windows.Forms.RadioButton
        Me.rbRenderer2 = New System.Windows.Forms.RadioButton
        Me.rbRenderer1 = New System.Windows.Forms.RadioButton
        Me.cbTextOverlayOFF = New System.Windows.Forms.CheckBox
        Me.lblFrameRate = New System.Windows.Forms.Label
        Me.cboRender = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tbMic = New System.Windows.Forms.TrackBar
        Me.tbSpeaker = New System.Windows.Forms.TrackBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.labelBrightness = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.CodecQuality = New System.Windows.Forms.NumericUpDown
        Me.butSetDir = New System.Windows.Forms.Button
        Me.txtPicDir = New System.Windows.Forms.TextBox
        Me.cbInvertVideo = New System.Windows.Forms.CheckBox
        Me.btnConfigureDLL = New System.Windows.Forms.Button
        Me.butRestart = New System.Windows.Forms.Button
        Me.tbVideoSettings = New System.Windows.Forms.Button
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
        Me.tabCamrea = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.cbInvertJPG = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.tabFeatures = New System.Windows.Forms.TabPage
        Me.buttCpyMac = New System.Windows.Forms.Button
        Me.cbshowpwd = New System.Windows.Forms.CheckBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.tbReBootTime = New System.Windows.Forms.TextBox
        Me.cbReBoot = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.tbGoHomeBatteryLevel = New System.Windows.Forms.TextBox
        Me.cbGoHomeBatteryLevel = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.tbMailAddress3 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.tbMailAddress2 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.tbMailAddress = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.tbGmailUser = New System.Windows.Forms.TextBox
        Me.tbGmailPassword = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.cbLightOffWhenCharging = New System.Windows.Forms.CheckBox
        Me.lblsettingsMAC = New System.Windows.Forms.Label
        Me.lblMac = New System.Windows.Forms.Label
        Me.btRefreshPaths = New System.Windows.Forms.Button
        Me.btSetChargeTime = New System.Windows.Forms.Button
        Me.lblChargeTime = New System.Windows.Forms.Label
        Me.cbShowStatus = New System.Windows.Forms.CheckBox
        Me.cbAutoLogin = New System.Windows.Forms.CheckBox
        Me.cbSaveUserPassword = New System.Windows.Forms.CheckBox
        Me.tbCharge = New System.Windows.Forms.TextBox
        Me.cbCharge = New System.Windows.Forms.CheckBox
        Me.cbJoyStickMode = New System.Windows.Forms.CheckBox
        Me.cbTimeDateonScreen = New System.Windows.Forms.CheckBox
        Me.CheckBoxIRradar = New System.Windows.Forms.CheckBox
        Me.Button4_Reset = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.tabMotionDetection = New System.Windows.Forms.TabPage
        Me.cbMotionDetectOnStartup = New System.Windows.Forms.CheckBox
        Me.pbarMotion = New System.Windows.Forms.ProgressBar
        Me.cbSecurityCam = New System.Windows.Forms.CheckBox
        Me.cbSecuritySendEmail = New System.Windows.Forms.CheckBox
        Me.tbSecurityPathVideoFile = New System.Windows.Forms.TextBox
        Me.tbWaitBeforeSendNextPic = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cbSecurityNewFileHr = New System.Windows.Forms.CheckBox
        Me.cbSecurityRecord = New System.Windows.Forms.CheckBox
        Me.cbSecurityShowDetection = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cbSecurityAudibleOn = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.tbMotionSens = New System.Windows.Forms.TrackBar
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.tabTuning = New System.Windows.Forms.TabPage
        Me.Label35 = New System.Windows.Forms.Label
        Me.btContrast = New System.Windows.Forms.Button
        Me.btBrightness = New System.Windows.Forms.Button
        Me.btNightMode = New System.Windows.Forms.Button
        Me.tbNight = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbContrast = New System.Windows.Forms.TextBox
        Me.cbNightMode = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.tbBright1 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.gbNightMode = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbRovioBrightness = New System.Windows.Forms.TrackBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbBrightnessDefautl6 = New System.Windows.Forms.TextBox
        Me.tbBrightnessDefautl5 = New System.Windows.Forms.TextBox
        Me.tbBrightnessDefautl4 = New System.Windows.Forms.TextBox
        Me.tbBrightnessDefautl3 = New System.Windows.Forms.TextBox
        Me.tbBrightnessDefautl2 = New System.Windows.Forms.TextBox
        Me.tbBrightnessDefautl = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btApplyBrightnessSettings = New System.Windows.Forms.Button
        Me.tbBrightness6 = New System.Windows.Forms.TextBox
        Me.tbBrightness5 = New System.Windows.Forms.TextBox
        Me.tbBrightness4 = New System.Windows.Forms.TextBox
        Me.tbBrightness3 = New System.Windows.Forms.TextBox
        Me.tbBrightness2 = New System.Windows.Forms.TextBox
        Me.tbBrightness1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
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
        Me.btApplyTuning = New System.Windows.Forms.Button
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
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.gbLED = New System.Windows.Forms.GroupBox
        Me.TimerLightsOnMoving = New System.Windows.Forms.CheckBox
        Me.cbPrePat14 = New System.Windows.Forms.CheckBox
        Me.cbPrePat13 = New System.Windows.Forms.CheckBox
        Me.cbPrePat12 = New System.Windows.Forms.CheckBox
        Me.cbPrePat11 = New System.Windows.Forms.CheckBox
        Me.cbPrePat10 = New System.Windows.Forms.CheckBox
        Me.cbPrePat9 = New System.Windows.Forms.CheckBox
        Me.cbPrePat8 = New System.Windows.Forms.CheckBox
        Me.cbPrePat7 = New System.Windows.Forms.CheckBox
        Me.cbPrePat6 = New System.Windows.Forms.CheckBox
        Me.cbPrePat5 = New System.Windows.Forms.CheckBox
        Me.cbPrePat4 = New System.Windows.Forms.CheckBox
        Me.cbPrePat3 = New System.Windows.Forms.CheckBox
        Me.cbPrePat2 = New System.Windows.Forms.CheckBox
        Me.cbPrePat1 = New System.Windows.Forms.CheckBox
        Me.cbPat8 = New System.Windows.Forms.CheckBox
        Me.cbPat7 = New System.Windows.Forms.CheckBox
        Me.cbPat6 = New System.Windows.Forms.CheckBox
        Me.cbPat5 = New System.Windows.Forms.CheckBox
        Me.cbPat4 = New System.Windows.Forms.CheckBox
        Me.cbPat3 = New System.Windows.Forms.CheckBox
        Me.cbPat2 = New System.Windows.Forms.CheckBox
        Me.cbPat1 = New System.Windows.Forms.CheckBox
        Me.tbSq8P7 = New System.Windows.Forms.TextBox
        Me.tbSq8P16 = New System.Windows.Forms.TextBox
        Me.tbSq8P15 = New System.Windows.Forms.TextBox
        Me.tbSq8P14 = New System.Windows.Forms.TextBox
        Me.tbSq8P13 = New System.Windows.Forms.TextBox
        Me.tbSq8P12 = New System.Windows.Forms.TextBox
        Me.tbSq8P11 = New System.Windows.Forms.TextBox
        Me.tbSq8P10 = New System.Windows.Forms.TextBox
        Me.tbSq8P9 = New System.Windows.Forms.TextBox
        Me.tbSq8P8 = New System.Windows.Forms.TextBox
        Me.tbSq8P6 = New System.Windows.Forms.TextBox
        Me.tbSq8P5 = New System.Windows.Forms.TextBox
        Me.tbSq8P4 = New System.Windows.Forms.TextBox
        Me.tbSq8P3 = New System.Windows.Forms.TextBox
        Me.tbSq8P2 = New System.Windows.Forms.TextBox
        Me.tbSq8P1 = New System.Windows.Forms.TextBox
        Me.tbSq7P16 = New System.Windows.Forms.TextBox
        Me.tbSq7P15 = New System.Windows.Forms.TextBox
        Me.tbSq7P14 = New System.Windows.Forms.TextBox
        Me.tbSq7P13 = New System.Windows.Forms.TextBox
        Me.tbSq7P12 = New System.Windows.Forms.TextBox
        Me.tbSq7P11 = New System.Windows.Forms.TextBox
        Me.tbSq7P10 = New System.Windows.Forms.TextBox
        Me.tbSq7P9 = New System.Windows.Forms.TextBox
        Me.tbSq7P8 = New System.Windows.Forms.TextBox
        Me.tbSq7P7 = New System.Windows.Forms.TextBox
        Me.tbSq7P6 = New System.Windows.Forms.TextBox
        Me.tbSq7P5 = New System.Windows.Forms.TextBox
        Me.tbSq7P4 = New System.Windows.Forms.TextBox
        Me.tbSq7P3 = New System.Windows.Forms.TextBox
        Me.tbSq7P2 = New System.Windows.Forms.TextBox
        Me.tbSq7P1 = New System.Windows.Forms.TextBox
        Me.tbSq6P16 = New System.Windows.Forms.TextBox
        Me.tbSq6P15 = New System.Windows.Forms.TextBox
        Me.tbSq6P14 = New System.Windows.Forms.TextBox
        Me.tbSq6P13 = New System.Windows.Forms.TextBox
        Me.tbSq6P12 = New System.Windows.Forms.TextBox
        Me.tbSq6P11 = New System.Windows.Forms.TextBox
        Me.tbSq6P10 = New System.Windows.Forms.TextBox
        Me.tbSq6P9 = New System.Windows.Forms.TextBox
        Me.tbSq6P8 = New System.Windows.Forms.TextBox
        Me.tbSq6P7 = New System.Windows.Forms.TextBox
        Me.tbSq6P6 = New System.Windows.Forms.TextBox
        Me.tbSq6P5 = New System.Windows.Forms.TextBox
        Me.tbSq6P4 = New System.Windows.Forms.TextBox
        Me.tbSq6P3 = New System.Windows.Forms.TextBox
        Me.tbSq6P2 = New System.Windows.Forms.TextBox
        Me.tbSq6P1 = New System.Windows.Forms.TextBox
        Me.tbSq5P16 = New System.Windows.Forms.TextBox
        Me.tbSq5P15 = New System.Windows.Forms.TextBox
        Me.tbSq5P14 = New System.Windows.Forms.TextBox
        Me.tbSq5P13 = New System.Windows.Forms.TextBox
        Me.tbSq5P12 = New System.Windows.Forms.TextBox
        Me.tbSq5P11 = New System.Windows.Forms.TextBox
        Me.tbSq5P10 = New System.Windows.Forms.TextBox
        Me.tbSq5P9 = New System.Windows.Forms.TextBox
        Me.tbSq5P8 = New System.Windows.Forms.TextBox
        Me.tbSq5P7 = New System.Windows.Forms.TextBox
        Me.tbSq5P6 = New System.Windows.Forms.TextBox
        Me.tbSq5P5 = New System.Windows.Forms.TextBox
        Me.tbSq5P4 = New System.Windows.Forms.TextBox
        Me.tbSq5P3 = New System.Windows.Forms.TextBox
        Me.tbSq5P2 = New System.Windows.Forms.TextBox
        Me.tbSq5P1 = New System.Windows.Forms.TextBox
        Me.tbSq4P16 = New System.Windows.Forms.TextBox
        Me.tbSq4P15 = New System.Windows.Forms.TextBox
        Me.tbSq4P14 = New System.Windows.Forms.TextBox
        Me.tbSq4P13 = New System.Windows.Forms.TextBox
        Me.tbSq4P12 = New System.Windows.Forms.TextBox
        Me.tbSq4P11 = New System.Windows.Forms.TextBox
        Me.tbSq4P10 = New System.Windows.Forms.TextBox
        Me.tbSq4P9 = New System.Windows.Forms.TextBox
        Me.tbSq4P8 = New System.Windows.Forms.TextBox
        Me.tbSq4P7 = New System.Windows.Forms.TextBox
        Me.tbSq4P6 = New System.Windows.Forms.TextBox
        Me.tbSq4P5 = New System.Windows.Forms.TextBox
        Me.tbSq4P4 = New System.Windows.Forms.TextBox
        Me.tbSq4P3 = New System.Windows.Forms.TextBox
        Me.tbSq4P2 = New System.Windows.Forms.TextBox
        Me.tbSq4P1 = New System.Windows.Forms.TextBox
        Me.tbSq3P16 = New System.Windows.Forms.TextBox
        Me.tbSq3P15 = New System.Windows.Forms.TextBox
        Me.tbSq3P14 = New System.Windows.Forms.TextBox
        Me.tbSq3P13 = New System.Windows.Forms.TextBox
        Me.tbSq3P12 = New System.Windows.Forms.TextBox
        Me.tbSq3P11 = New System.Windows.Forms.TextBox
        Me.tbSq3P10 = New System.Windows.Forms.TextBox
        Me.tbSq3P9 = New System.Windows.Forms.TextBox
        Me.tbSq3P8 = New System.Windows.Forms.TextBox
        Me.tbSq3P7 = New System.Windows.Forms.TextBox
        Me.tbSq3P6 = New System.Windows.Forms.TextBox
        Me.tbSq3P5 = New System.Windows.Forms.TextBox
        Me.tbSq3P4 = New System.Windows.Forms.TextBox
        Me.tbSq3P3 = New System.Windows.Forms.TextBox
        Me.tbSq3P2 = New System.Windows.Forms.TextBox
        Me.tbSq3P1 = New System.Windows.Forms.TextBox
        Me.cbBlueLightsON = New System.Windows.Forms.CheckBox
        Me.cbBlueLights = New System.Windows.Forms.CheckBox
        Me.tbSq2P16 = New System.Windows.Forms.TextBox
        Me.tbSq2P15 = New System.Windows.Forms.TextBox
        Me.tbSq2P14 = New System.Windows.Forms.TextBox
        Me.tbSq2P13 = New System.Windows.Forms.TextBox
        Me.tbSq2P12 = New System.Windows.Forms.TextBox
        Me.tbSq2P11 = New System.Windows.Forms.TextBox
        Me.tbSq2P10 = New System.Windows.Forms.TextBox
        Me.tbSq2P9 = New System.Windows.Forms.TextBox
        Me.tbSq2P8 = New System.Windows.Forms.TextBox
        Me.tbSq2P7 = New System.Windows.Forms.TextBox
        Me.tbSq2P6 = New System.Windows.Forms.TextBox
        Me.tbSq2P5 = New System.Windows.Forms.TextBox
        Me.tbSq2P4 = New System.Windows.Forms.TextBox
        Me.tbSq2P3 = New System.Windows.Forms.TextBox
        Me.tbSq2P2 = New System.Windows.Forms.TextBox
        Me.tbSq2P1 = New System.Windows.Forms.TextBox
        Me.tbSq1P16 = New System.Windows.Forms.TextBox
        Me.tbSq1P15 = New System.Windows.Forms.TextBox
        Me.tbSq1P14 = New System.Windows.Forms.TextBox
        Me.tbSq1P13 = New System.Windows.Forms.TextBox
        Me.tbSq1P12 = New System.Windows.Forms.TextBox
        Me.tbSq1P11 = New System.Windows.Forms.TextBox
        Me.tbSq1P10 = New System.Windows.Forms.TextBox
        Me.tbSq1P9 = New System.Windows.Forms.TextBox
        Me.tbSq1P8 = New System.Windows.Forms.TextBox
        Me.tbSq1P7 = New System.Windows.Forms.TextBox
        Me.tbSq1P6 = New System.Windows.Forms.TextBox
        Me.tbSq1P5 = New System.Windows.Forms.TextBox
        Me.tbSq1P4 = New System.Windows.Forms.TextBox
        Me.tbSq1P3 = New System.Windows.Forms.TextBox
        Me.tbSq1P2 = New System.Windows.Forms.TextBox
        Me.tbSq1P1 = New System.Windows.Forms.TextBox
        Me.cbLed0 = New System.Windows.Forms.CheckBox
        Me.lblLEDStxt = New System.Windows.Forms.Label
        Me.lblLedTips = New System.Windows.Forms.Label
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar
        Me.tabHelp = New System.Windows.Forms.TabPage
        Me.lblCMDsent = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabVideo.SuspendLayout()
        CType(Me.tbTunerVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TunerChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbTunerVolumeFU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbMic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbSpeaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodecQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCamrea.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel1_Resolution.SuspendLayout()
        Me.tabFeatures.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMotionDetection.SuspendLayout()
        CType(Me.tbMotionSens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTuning.SuspendLayout()
        Me.gbNightMode.SuspendLayout()
        CType(Me.tbRovioBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8DockingTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7ManualTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6HomingTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5DriveTurnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_ManualDriveSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_Reverse_Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_Forward_Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_LeftRightSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbLED.SuspendLayout()
        Me.tabHelp.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Location = New System.Drawing.Point(21, 11)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(827, 704)
        Me.Panel2.TabIndex = 93
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TabControl1.Controls.Add(Me.tabVideo)
        Me.TabControl1.Controls.Add(Me.tabCamrea)
        Me.TabControl1.Controls.Add(Me.tabFeatures)
        Me.TabControl1.Controls.Add(Me.tabMotionDetection)
        Me.TabControl1.Controls.Add(Me.tabTuning)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tabHelp)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(16, 23)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(807, 657)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'tabVideo
        '
        Me.tabVideo.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tabVideo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabVideo.Controls.Add(Me.tbTunerVolume)
        Me.tabVideo.Controls.Add(Me.TunerChannel)
        Me.tabVideo.Controls.Add(Me.lblVideoMustBeOn)
        Me.tabVideo.Controls.Add(Me.GroupBox1)
        Me.tabVideo.Controls.Add(Me.cbTextOverlayOFF)
        Me.tabVideo.Controls.Add(Me.lblFrameRate)
        Me.tabVideo.Controls.Add(Me.cboRender)
        Me.tabVideo.Controls.Add(Me.PictureBox1)
        Me.tabVideo.Controls.Add(Me.tbMic)
        Me.tabVideo.Controls.Add(Me.tbSpeaker)
        Me.tabVideo.Controls.Add(Me.Label2)
        Me.tabVideo.Controls.Add(Me.Label3)
        Me.tabVideo.Controls.Add(Me.Button3)
        Me.tabVideo.Controls.Add(Me.HScrollBar1)
        Me.tabVideo.Controls.Add(Me.labelBrightness)
        Me.tabVideo.Controls.Add(Me.Label65)
        Me.tabVideo.Controls.Add(Me.Label64)
        Me.tabVideo.Controls.Add(Me.Label52)
        Me.tabVideo.Controls.Add(Me.CodecQuality)
        Me.tabVideo.Controls.Add(Me.butSetDir)
        Me.tabVideo.Controls.Add(Me.txtPicDir)
        Me.tabVideo.Controls.Add(Me.cbInvertVideo)
        Me.tabVideo.Controls.Add(Me.btnConfigureDLL)
        Me.tabVideo.Controls.Add(Me.butRestart)
        Me.tabVideo.Controls.Add(Me.tbVideoSettings)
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
        Me.tabVideo.Location = New System.Drawing.Point(4, 25)
        Me.tabVideo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabVideo.Name = "tabVideo"
        Me.tabVideo.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabVideo.Size = New System.Drawing.Size(799, 628)
        Me.tabVideo.TabIndex = 5
        Me.tabVideo.Text = "Video Settings"
        '
        'tbTunerVolume
        '
        Me.tbTunerVolume.LargeChange = 10
        Me.tbTunerVolume.Location = New System.Drawing.Point(568, 53)
        Me.tbTunerVolume.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbTunerVolume.Maximum = 99
        Me.tbTunerVolume.Minimum = 1
        Me.tbTunerVolume.Name = "tbTunerVolume"
        Me.tbTunerVolume.Size = New System.Drawing.Size(139, 56)
        Me.tbTunerVolume.TabIndex = 117
        Me.tbTunerVolume.TickFrequency = 10
        Me.tbTunerVolume.Value = 1
        Me.tbTunerVolume.Visible = False
        '
        'TunerChannel
        '
        Me.TunerChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TunerChannel.Location = New System.Drawing.Point(465, 54)
        Me.TunerChannel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TunerChannel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TunerChannel.Name = "TunerChannel"
        Me.TunerChannel.Size = New System.Drawing.Size(79, 34)
        Me.TunerChannel.TabIndex = 116
        Me.TunerChannel.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.TunerChannel.Visible = False
        '
        'lblVideoMustBeOn
        '
        Me.lblVideoMustBeOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoMustBeOn.ForeColor = System.Drawing.Color.White
        Me.lblVideoMustBeOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVideoMustBeOn.Location = New System.Drawing.Point(485, 282)
        Me.lblVideoMustBeOn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVideoMustBeOn.Name = "lblVideoMustBeOn"
        Me.lblVideoMustBeOn.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblVideoMustBeOn.Size = New System.Drawing.Size(304, 81)
        Me.lblVideoMustBeOn.TabIndex = 115
        Me.lblVideoMustBeOn.Text = "This TAB requires Video Mode to be active to use."
        Me.lblVideoMustBeOn.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbTunerVolumeFU)
        Me.GroupBox1.Controls.Add(Me.rbRenderer4)
        Me.GroupBox1.Controls.Add(Me.rbRenderer3)
        Me.GroupBox1.Controls.Add(Me.rbRenderer2)
        Me.GroupBox1.Controls.Add(Me.rbRenderer1)
        Me.GroupBox1.Location = New System.Drawing.Point(481, 127)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(292, 87)
        Me.GroupBox1.TabIndex = 114
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Video Renderer"
        '
        'tbTunerVolumeFU
        '
        Me.tbTunerVolumeFU.Location = New System.Drawing.Point(64, -47)
        Me.tbTunerVolumeFU.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbTunerVolumeFU.Maximum = 100
        Me.tbTunerVolumeFU.Minimum = 1
        Me.tbTunerVolumeFU.Name = "tbTunerVolumeFU"
        Me.tbTunerVolumeFU.Size = New System.Drawing.Size(45, 56)
        Me.tbTunerVolumeFU.TabIndex = 117
        Me.tbTunerVolumeFU.Tag = "TV Volume"
        Me.tbTunerVolumeFU.TickFrequency = 10
        Me.tbTunerVolumeFU.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tbTunerVolumeFU.Value = 1
        Me.tbTunerVolumeFU.Visible = False
        '
        'rbRenderer4
        '
        Me.rbRenderer4.AutoSize = True
        Me.rbRenderer4.ForeColor = System.Drawing.Color.White
        Me.rbRenderer4.Location = New System.Drawing.Point(157, 48)
        Me.rbRenderer4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbRenderer4.Name = "rbRenderer4"
        Me.rbRenderer4.Size = New System.Drawing.Size(101, 21)
        Me.rbRenderer4.TabIndex = 3
        Me.rbRenderer4.TabStop = True
        Me.rbRenderer4.Text = "Renderer 4"
        Me.rbRenderer4.UseVisualStyleBackColor = True
        '
        'rbRenderer3
        '
        Me.rbRenderer3.AutoSize = True
        Me.rbRenderer3.ForeColor = System.Drawing.Color.White
        Me.rbRenderer3.Location = New System.Drawing.Point(21, 48)
        Me.rbRenderer3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbRenderer3.Name = "rbRenderer3"
        Me.rbRenderer3.Size = New System.Drawing.Size(101, 21)
        Me.rbRenderer3.TabIndex = 2
        Me.rbRenderer3.TabStop = True
        Me.rbRenderer3.Text = "Renderer 3"
        Me.rbRenderer3.UseVisualStyleBackColor = True
        '
        'rbRenderer2
        '
        Me.rbRenderer2.AutoSize = True
        Me.rbRenderer2.ForeColor = System.Drawing.Color.White
        Me.rbRenderer2.Location = New System.Drawing.Point(157, 20)
        Me.rbRenderer2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbRenderer2.Name = "rbRenderer2"
        Me.rbRenderer2.Size = New System.Drawing.Size(67, 21)
        Me.rbRenderer2.TabIndex = 1
        Me.rbRenderer2.TabStop = True
        Me.rbRenderer2.Text = "VMR9"
        Me.rbRenderer2.UseVisualStyleBackColor = True
        '
        'rbRenderer1
        '
        Me.rbRenderer1.AutoSize = True
        Me.rbRenderer1.ForeColor = System.Drawing.Color.White
        Me.rbRenderer1.Location = New System.Drawing.Point(21, 20)
        Me.rbRenderer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbRenderer1.Name = "rbRenderer1"
        Me.rbRenderer1.Size = New System.Drawing.Size(74, 21)
        Me.rbRenderer1.TabIndex = 0
        Me.rbRenderer1.TabStop = True
        Me.rbRenderer1.Text = "Default"
        Me.rbRenderer1.UseVisualStyleBackColor = True
        '
        'cbTextOverlayOFF
        '
        Me.cbTextOverlayOFF.AutoSize = True
        Me.cbTextOverlayOFF.ForeColor = System.Drawing.Color.White
        Me.cbTextOverlayOFF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTextOverlayOFF.Location = New System.Drawing.Point(491, 228)
        Me.cbTextOverlayOFF.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTextOverlayOFF.Name = "cbTextOverlayOFF"
        Me.cbTextOverlayOFF.Size = New System.Drawing.Size(167, 21)
        Me.cbTextOverlayOFF.TabIndex = 113
        Me.cbTextOverlayOFF.Text = "Turn Off Text Overlay"
        Me.cbTextOverlayOFF.UseVisualStyleBackColor = True
        Me.cbTextOverlayOFF.Visible = False
        '
        'lblFrameRate
        '
        Me.lblFrameRate.AutoSize = True
        Me.lblFrameRate.ForeColor = System.Drawing.Color.White
        Me.lblFrameRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFrameRate.Location = New System.Drawing.Point(487, 262)
        Me.lblFrameRate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFrameRate.Name = "lblFrameRate"
        Me.lblFrameRate.Size = New System.Drawing.Size(42, 17)
        Me.lblFrameRate.TabIndex = 112
        Me.lblFrameRate.Text = "FPS="
        '
        'cboRender
        '
        Me.cboRender.BackColor = System.Drawing.SystemColors.Window
        Me.cboRender.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboRender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboRender.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboRender.Location = New System.Drawing.Point(475, 479)
        Me.cboRender.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboRender.Name = "cboRender"
        Me.cboRender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboRender.Size = New System.Drawing.Size(313, 25)
        Me.cboRender.TabIndex = 111
        Me.cboRender.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.donate
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(481, 427)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(151, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 110
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'tbMic
        '
        Me.tbMic.LargeChange = 3
        Me.tbMic.Location = New System.Drawing.Point(601, 276)
        Me.tbMic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMic.Maximum = 31
        Me.tbMic.Name = "tbMic"
        Me.tbMic.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbMic.Size = New System.Drawing.Size(56, 112)
        Me.tbMic.TabIndex = 109
        Me.tbMic.Tag = "Speaker"
        '
        'tbSpeaker
        '
        Me.tbSpeaker.LargeChange = 3
        Me.tbSpeaker.Location = New System.Drawing.Point(529, 276)
        Me.tbSpeaker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSpeaker.Maximum = 31
        Me.tbSpeaker.Name = "tbSpeaker"
        Me.tbSpeaker.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbSpeaker.Size = New System.Drawing.Size(56, 112)
        Me.tbSpeaker.TabIndex = 108
        Me.tbSpeaker.Tag = "Speaker"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(597, 388)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 17)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "MIC"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(520, 388)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 17)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Speaker"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(601, 423)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(151, 33)
        Me.Button3.TabIndex = 103
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1.Location = New System.Drawing.Point(35, 455)
        Me.HScrollBar1.Maximum = 200
        Me.HScrollBar1.Minimum = -200
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HScrollBar1.Size = New System.Drawing.Size(380, 15)
        Me.HScrollBar1.TabIndex = 102
        '
        'labelBrightness
        '
        Me.labelBrightness.AutoSize = True
        Me.labelBrightness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!)
        Me.labelBrightness.ForeColor = System.Drawing.Color.White
        Me.labelBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelBrightness.Location = New System.Drawing.Point(157, 430)
        Me.labelBrightness.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labelBrightness.Name = "labelBrightness"
        Me.labelBrightness.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.labelBrightness.Size = New System.Drawing.Size(90, 26)
        Me.labelBrightness.TabIndex = 101
        Me.labelBrightness.Text = "Brightness "
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(65, 276)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(59, 17)
        Me.Label65.TabIndex = 100
        Me.Label65.Text = "Label65"
        Me.Label65.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(63, 215)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(59, 17)
        Me.Label64.TabIndex = 99
        Me.Label64.Text = "Label64"
        Me.Label64.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(8, 327)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(157, 17)
        Me.Label52.TabIndex = 98
        Me.Label52.Text = "Compression Quality"
        '
        'CodecQuality
        '
        Me.CodecQuality.AutoSize = True
        Me.CodecQuality.BackColor = System.Drawing.Color.Silver
        Me.CodecQuality.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.CodecQuality.Location = New System.Drawing.Point(181, 321)
        Me.CodecQuality.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CodecQuality.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CodecQuality.Name = "CodecQuality"
        Me.CodecQuality.Size = New System.Drawing.Size(68, 22)
        Me.CodecQuality.TabIndex = 97
        Me.CodecQuality.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'butSetDir
        '
        Me.butSetDir.BackColor = System.Drawing.Color.Silver
        Me.butSetDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.butSetDir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butSetDir.Location = New System.Drawing.Point(11, 356)
        Me.butSetDir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butSetDir.Name = "butSetDir"
        Me.butSetDir.Size = New System.Drawing.Size(163, 28)
        Me.butSetDir.TabIndex = 69
        Me.butSetDir.Text = "Set Video Dir"
        Me.butSetDir.UseVisualStyleBackColor = False
        '
        'txtPicDir
        '
        Me.txtPicDir.Enabled = False
        Me.txtPicDir.Location = New System.Drawing.Point(181, 359)
        Me.txtPicDir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPicDir.Name = "txtPicDir"
        Me.txtPicDir.Size = New System.Drawing.Size(275, 22)
        Me.txtPicDir.TabIndex = 68
        Me.txtPicDir.Text = "C:\"
        '
        'cbInvertVideo
        '
        Me.cbInvertVideo.AutoSize = True
        Me.cbInvertVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbInvertVideo.ForeColor = System.Drawing.Color.White
        Me.cbInvertVideo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbInvertVideo.Location = New System.Drawing.Point(299, 327)
        Me.cbInvertVideo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbInvertVideo.Name = "cbInvertVideo"
        Me.cbInvertVideo.Size = New System.Drawing.Size(118, 22)
        Me.cbInvertVideo.TabIndex = 67
        Me.cbInvertVideo.Text = "Invert Video"
        Me.cbInvertVideo.UseVisualStyleBackColor = True
        '
        'btnConfigureDLL
        '
        Me.btnConfigureDLL.BackColor = System.Drawing.Color.Silver
        Me.btnConfigureDLL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.btnConfigureDLL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnConfigureDLL.Location = New System.Drawing.Point(299, 399)
        Me.btnConfigureDLL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnConfigureDLL.Name = "btnConfigureDLL"
        Me.btnConfigureDLL.Size = New System.Drawing.Size(160, 28)
        Me.btnConfigureDLL.TabIndex = 66
        Me.btnConfigureDLL.Text = "Configure DLL"
        Me.btnConfigureDLL.UseVisualStyleBackColor = False
        '
        'butRestart
        '
        Me.butRestart.BackColor = System.Drawing.Color.Silver
        Me.butRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.butRestart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butRestart.Location = New System.Drawing.Point(16, 399)
        Me.butRestart.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butRestart.Name = "butRestart"
        Me.butRestart.Size = New System.Drawing.Size(152, 28)
        Me.butRestart.TabIndex = 65
        Me.butRestart.Text = "Restart Cam"
        Me.butRestart.UseVisualStyleBackColor = False
        '
        'tbVideoSettings
        '
        Me.tbVideoSettings.BackColor = System.Drawing.Color.Silver
        Me.tbVideoSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.tbVideoSettings.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbVideoSettings.Location = New System.Drawing.Point(184, 399)
        Me.tbVideoSettings.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbVideoSettings.Name = "tbVideoSettings"
        Me.tbVideoSettings.Size = New System.Drawing.Size(100, 28)
        Me.tbVideoSettings.TabIndex = 64
        Me.tbVideoSettings.Text = "Settings"
        Me.tbVideoSettings.UseVisualStyleBackColor = False
        '
        'ChkUseVideoCap
        '
        Me.ChkUseVideoCap.AutoSize = True
        Me.ChkUseVideoCap.ForeColor = System.Drawing.Color.White
        Me.ChkUseVideoCap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ChkUseVideoCap.Location = New System.Drawing.Point(145, 257)
        Me.ChkUseVideoCap.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ChkUseVideoCap.Name = "ChkUseVideoCap"
        Me.ChkUseVideoCap.Size = New System.Drawing.Size(266, 21)
        Me.ChkUseVideoCap.TabIndex = 63
        Me.ChkUseVideoCap.Text = "Use Video Compressor when Capture"
        Me.ChkUseVideoCap.UseVisualStyleBackColor = True
        '
        'ChkUseAudioCap
        '
        Me.ChkUseAudioCap.AutoSize = True
        Me.ChkUseAudioCap.ForeColor = System.Drawing.Color.White
        Me.ChkUseAudioCap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ChkUseAudioCap.Location = New System.Drawing.Point(145, 198)
        Me.ChkUseAudioCap.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ChkUseAudioCap.Name = "ChkUseAudioCap"
        Me.ChkUseAudioCap.Size = New System.Drawing.Size(178, 21)
        Me.ChkUseAudioCap.TabIndex = 62
        Me.ChkUseAudioCap.Text = "Turn on Audio Capture."
        Me.ChkUseAudioCap.UseVisualStyleBackColor = True
        '
        'cboVideoCompressor
        '
        Me.cboVideoCompressor.BackColor = System.Drawing.SystemColors.Window
        Me.cboVideoCompressor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVideoCompressor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVideoCompressor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboVideoCompressor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVideoCompressor.Location = New System.Drawing.Point(143, 288)
        Me.cboVideoCompressor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboVideoCompressor.Name = "cboVideoCompressor"
        Me.cboVideoCompressor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboVideoCompressor.Size = New System.Drawing.Size(313, 25)
        Me.cboVideoCompressor.TabIndex = 61
        '
        'cboAudioCompressor
        '
        Me.cboAudioCompressor.BackColor = System.Drawing.SystemColors.Window
        Me.cboAudioCompressor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAudioCompressor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAudioCompressor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.cboAudioCompressor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAudioCompressor.Location = New System.Drawing.Point(143, 228)
        Me.cboAudioCompressor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboAudioCompressor.Name = "cboAudioCompressor"
        Me.cboAudioCompressor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAudioCompressor.Size = New System.Drawing.Size(313, 25)
        Me.cboAudioCompressor.TabIndex = 60
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(12, 274)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 53)
        Me.Label39.TabIndex = 59
        Me.Label39.Text = "Video Compressor"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(9, 215)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(128, 58)
        Me.Label38.TabIndex = 58
        Me.Label38.Text = "Audio Compressor"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.150944!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(11, 166)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
