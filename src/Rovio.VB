Imports Microsoft.Win32
Imports System
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Threading
Imports System.Drawing
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Diagnostics
Imports System.Net.Mail
Imports System.ComponentModel
Imports System.Windows.Forms.Form
Imports VB = Microsoft.VisualBasic
Imports System.Timers
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Runtime.InteropServices.Marshal


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Rovio
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tabVideo As System.Windows.Forms.TabPage
    Friend WithEvents cboaudioinput As System.Windows.Forms.ComboBox
    Friend WithEvents cboaudioinputD As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RecordOn As System.Windows.Forms.Button
    Friend WithEvents RecordOff As System.Windows.Forms.Button
    Friend WithEvents cboVideoInput As System.Windows.Forms.ComboBox
    Friend WithEvents cboDevice As System.Windows.Forms.ComboBox
    Friend WithEvents cboVideoFormat As System.Windows.Forms.ComboBox
    Friend WithEvents Label33_Device As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cboVideoCompressor As System.Windows.Forms.ComboBox
    Friend WithEvents cboAudioCompressor As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ChkUseVideoCap As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUseAudioCap As System.Windows.Forms.CheckBox
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents Pause As System.Windows.Forms.Button
    Friend WithEvents butResume As System.Windows.Forms.Button
    Friend WithEvents butRestart As System.Windows.Forms.Button
    Friend WithEvents Label27Time As System.Windows.Forms.Label
    Friend WithEvents btnConfigureDLL As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents tabFeatures As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents btEMAIL As System.Windows.Forms.Button
    Friend WithEvents Button4_Reset As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lbCPS As System.Windows.Forms.Label
    Friend WithEvents lbFPS As System.Windows.Forms.Label
    Friend WithEvents CodecQuality As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents pbScreenSize As System.Windows.Forms.Panel
    Friend WithEvents rbScreen1920x1080 As System.Windows.Forms.RadioButton
    Friend WithEvents rbScreen1280x1024 As System.Windows.Forms.RadioButton
    Friend WithEvents rbScreen1024x768 As System.Windows.Forms.RadioButton
    Friend WithEvents rbScreen800x600 As System.Windows.Forms.RadioButton
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents cbBlueLights As System.Windows.Forms.CheckBox
    Friend WithEvents TimerLights As System.Windows.Forms.Timer
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbRunLights As System.Windows.Forms.CheckBox
    Friend WithEvents hsRunLights As System.Windows.Forms.HScrollBar
    Friend WithEvents labelTimerLights As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents butSchedule As System.Windows.Forms.Button
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents cbAutoLogin As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents cbSound As System.Windows.Forms.CheckBox
    Friend WithEvents cbShowWeb As System.Windows.Forms.CheckBox
    Friend WithEvents lblNudge2 As System.Windows.Forms.Label
    Friend WithEvents lblHigh2 As System.Windows.Forms.Label
    Friend WithEvents lblMedium2 As System.Windows.Forms.Label
    Friend WithEvents lblLow2 As System.Windows.Forms.Label
    Friend WithEvents lblNudgeUP2 As System.Windows.Forms.Label

#Region " Global Variables "

    Public zoomValue As Integer

    Public PathVideoFile As String
    Public NewFileHr As Boolean
    Public cbRecordIsOn As Boolean
    Public fname As String
    Public oldHour As String
    Public SecurityCamOn As Boolean
    Public SecurityAudibleOn As Boolean
    Public SecuritySendEmail As Boolean
    Public SecurityDelaySendPic As Boolean
    Public SecurityShowDetection As Boolean
    Public SecurityRecordSecurityVideo As Boolean
    Public SecurityNewFileEveryHour As Boolean
    Public SecurityPathToSaveVideo As String
    Public SecuritySensitivityValue As Integer
    Public Securityfname As String
    Public SecurityDelaySeconds As Integer
    Public MousePositionx As Integer 'Lastlocation of M
    Public MousePositiony As Integer 'Lastlocation of M
    Public MotionDetected As Boolean
    Public atime As String
    Public TurnLightsOFF As Boolean
    Public rbScreenSize As String

    Public cbBlueLightsOff As Boolean
    Public VideoFormatSizeW As Integer 'used for mpeg4
    Public VideoFormatSizeH As Integer 'used for mpeg4
    Public running As Integer
    Public badCodec As Boolean
    Public ManualRecord As Boolean
    Public im_logon As Boolean
    Public piczoom As Boolean
    Public driveBackGroundImage As String
    Public UseDefaultImage As Boolean
    Public zoom As Integer
    Public zoom2 As Integer
    Public VideoDeviceNum As Integer
    Public bm1 As Bitmap
    Public bm2 As Bitmap
    Public Sensitivity As Integer ' 1 = 10 2=20 3=30 4=40 5 = 50
    Public ObjectSize As Integer
    Public loading As Integer


    '''''''''''''''''''''''
    ''''SHARED VARIABLES'''
    '''''''''''''''''''''''
    Public Shared IP_Address As String
    Public Shared Cmd As String
    Public Shared HeadValue As Integer ' Head Position Higher is up


    '''''Control Variables
    Public OverRide As Integer ' In Safe Mode 1= No Sensors
    Public UpLoad As Long
    Public DnLoad As Long
    Public LastDnload As Long
    Public LastUpLoad As Long
    Public SecondsPassed As Long
    Public deviceIndex As Integer
    Public PassBy As Integer ' Variable used to skip certain code in some events
    Public brightness As Integer 'Value used to set the brightness of the camera Shared
    Public PicMode As Integer 'Set timing between pictures 0=500ms 1=1000ms 2=2000ms
    Public SecurityCount As Integer
    Public bright_off As Integer ' Camera has bright on/off So we need to know status
    Public Mouse_down As Integer ' Records if the user is holding down the mouse button
    Public Speed As String 'Straight Slow Medium
    Public Move_Rovio As Integer '0 = stopped 1 = moving
    Public Direction As String 'Forward Back Arc LeftArcForward LeftArcReverse RightArcForward RightArcReverse Left Right
    Public MPEGon As String 'Is MPEG playing or not
    Public StreamVideo As Integer 'Passed to MPEG Form indicates if video is playing or not
    Public ost As Boolean ' Used to stop/start the timer
    Public Head As Integer ' X- Higher is up and Y is horizontal
    Public Angle As String ' Used to store angle of head movement


    ''''''''''''''''''''''''
    ''''Charging Station'''
    ''''''''''''''''''''''''
    Public ChargeValue As Integer
    Public charging As Integer

    ''''''''''''''''
    '''Log Report'''
    ''''''''''''''''
    Public R_Status As String '0 = Stopped 1 = Running 2= restart
    'R_Status is used as a way to store what actions happen during a run of the program

    ''''''''''''''''''
    ''''''''''''''''''
    Public ChargerTime As Integer
    Public ChargeOn As Integer
    Public X As Integer
    Public i As Integer

    '''''''''''''''''''
    '''''''''''''''''''
    Public UserText As String
    Public User_text1 As String
    Public User_text2 As String
    Public User_text3 As String
    Public User_text4 As String
    Public User_text5 As String
    Public User_text6 As String
    Public User_text7 As String
    Public User_text8 As String
    Public User_text9 As String
    Public User_text10 As String
    Public User_text11 As String
    Public User_text12 As String

    '''''''keyboard 
    Public Key_move As String 'Takes ASCII letter and converts it to a command
    Public key_down As Integer
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' UserName and Password are passed to the mpeg files
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public UserName As String
    Public UserPassword As String
    Public Cam_Arm_Pos As String

    ''Lights Both blue light and signal lights
    Public Lights_on As Integer

    Public ShowVer As Integer

    ''''''''''''
    Public invertPic As Integer

    '''''''''''
    Public SecurityCamAudible As Boolean
    Private e_value As String
    Public bgColor As Color 'Color used for graphical background
    Public tbMotionSensValue As Integer
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   FORM COLORS  either white or black
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public txtColor As Color

    Public SignOn As Integer
    Public VideoCompressorIndex As Integer
    Public strVideoCompressor As String


#End Region

    Public rec As Boolean ' used to halt the passing of commands
    Public PicDir As String
    Public cbPassword As Boolean
    Public SecRecordIsOn As Boolean
    Public siteName As String
    Public RovioIP As String
    Public RovioPort As Integer
    Public RovioPorts As String
    Public RovioPorts2 As String
    Public LastStatusString As String 'the raw last stats string from rovio
    Public DefaultMovementSpeed As Integer

#Region " Voice Recognition "

    Public Event RecognizedPhrase As RecognizedPhraseEventHandler

    Public Event UnRecognizedPhrase As UnRecognizedPhraseEventHandler

#End Region

    Public cbRecordOn As Boolean
    Public MotionSens As Integer
    Public ShowDetection As Boolean

#Region "IMAGE PROCESS" '- 27 06 2009

    Private Const PICTUREBOX_WIDTH As Integer = 640 ' Set the width for picturebox
    Private Const PICTUREBOX_HEIGHT As Integer = 480 ' Set the height for picturebox
    Private Const THUMBNAIL_MIN_SIZE As Integer = 64 ' Set the thumbnail size
    Private IsFitForZoomIn As Boolean ' Check filename extension
    Private imgUndo As Image ' Set the undo image
    Private intVal As Integer
    Dim CurrentFilename As String
#End Region ' - 27 06 2009

#Region "Global"

    Public Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)

    Public Declare Function GetPixel Lib "gdi32" Alias "GetPixel" ( _
    ByVal hdc As IntPtr, _
    ByVal x As Integer, _
    ByVal y As Integer _
    ) As Integer

    ' Returns: Nonzero if successful, or 0 otherwise.
    Public Declare Function SetPixelV Lib "gdi32" Alias "SetPixelV" ( _
    ByVal hdc As IntPtr, _
    ByVal x As Integer, _
    ByVal y As Integer, _
    ByVal crColor As Integer) As Integer


    Public Declare Function DeleteObject Lib "gdi32.dll" (ByVal hObject As IntPtr) As Boolean

    Private oldbh As IntPtr


#End Region

    Private fs1 As System.IO.FileStream

#Region "  URLDownloadToFile "
    ' function to download a file from the internet
    Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As IntPtr, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Integer, ByVal lpfnCB As IntPtr) As Integer
#End Region

#Region "Timers"

    Public WithEvents T1 As System.Timers.Timer 'Timer used to send commands to the Rovio

#End Region


End Class
