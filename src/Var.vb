''' <summary>
''' The program's global variables, shared by the forms (used as Var.X and as bare X).
''' </summary>
Public Module Var
    ' Connection to the robot, set at login
    Public IP_Address As String
    Public User_text2 As String
    Public UserName As String
    Public UserPassword As String
    ''' <summary>
    ''' A single command string that the forms' handlers build a request into just before sending
    ''' it.
    ''' </summary>
    Public Cmd As String
    Public im_logon As Boolean
    Public Loaded As Boolean
    Public loading As Integer

    ' Drive state, read by the drive loop (timerMove / MoveMe)
    Public Speed As String
    ''' <summary>
    ''' Direction and Speed are text that frmControl.MoveMe pastes straight into the drive URL; "0"
    ''' for both is the released state.
    ''' </summary>
    Public Direction As String
    ''' <summary>
    ''' MoveMe adds &amp;angle= only when this is not empty; the on-screen stick sets it to "0".
    ''' </summary>
    Public Angle As String
    ''' <summary>
    ''' Set to 1 while a pad button, an extra-turn button or the on-screen stick drives.
    ''' timerMove_Tick sends MoveMe on each tick while this or key_down is 1, then one drive=0.
    ''' </summary>
    Public Move_Rovio As Integer
    Public Mouse_down As Integer
    Public key_down As Integer
    Public Key_move As Integer
    Public keyDataVal As System.Windows.Forms.Keys
    Public SignOn As Integer
    Public UseKeys As Boolean
    Public gohome As Boolean

    ' What the robot reports
    Public LastPathString As String
    Public MacAdress As String
    Public ipMAC As String
    Public RovioVersion As String
    Public RCommander As String
    Public RovioPlayStatus As String
    Public RovioPlayStatusCleaned As String
    Public BattState As Integer
    ''' <summary>
    ''' FeedMini bands this into the mini battery bar: for example, 119 gives 4 and 113 gives 2,
    ''' while 108 or less leaves the bar as it was.
    ''' </summary>
    Public BattVal As Integer
    ''' <summary>
    ''' Separate from RovioFunctions.BatteryState, which GetStatus fills.
    ''' </summary>
    Public BatteryState As Integer

    ' Licence and demo mode
    Public Approved As Boolean
    Public PRO As Boolean
    Public demoRC As Boolean
    Public outoftown As Boolean
    Public BlockAdd As Boolean
    Public expire As Integer = 30
    Public VideoSpeed As Integer
    Public LEDcycle As Integer

    ' Lights
    Public LEDval As Integer
    ''' <summary>
    ''' Indexes 0..17, so eighteen entries.
    ''' </summary>
    Public LEDs(17) As String
    Public cbpat1playtime As Boolean
    Public cbpat2playtime As Boolean
    Public cbpat3playtime As Boolean
    Public cbpat4playtime As Boolean
    Public cbpat5playtime As Boolean
    Public cbpat6playtime As Boolean
    Public cbpat7playtime As Boolean
    Public cbpat8playtime As Boolean
    Public ledShowOn As Boolean
    Public ledLightsOn As Boolean
    Public cbBlueLightsOff As Boolean

    ' Camera and tuning
    Public counterror As Integer
    Public invertPic As Integer
    Public brightness As Integer
    Public LeftRightSpeed As Integer
    Public ForwardSpeed As Integer
    Public ReverseSpeed As Integer
    Public ManuelDriveSpeed As Integer
    Public DriveTurnSpeed As Integer
    Public HomingSpeed As Integer
    Public ManualTrunSpeed As Integer

    ' Paths and schedule
    Public PathTimeLeft As Integer
    ''' <summary>
    ''' Holds hours times 600, so 2 hours is 1200, and timerReboot's one-second ticks reboot after
    ''' 1200 * 6 = 7200 seconds.
    ''' </summary>
    Public RebootTime As Integer
    Public timeOfday1 As Object
    Public timeOfday2 As Object
    Public timeOfday3 As Object
    Public timeOfday4 As Object
    Public timeOfday5 As Object
    Public timeOfday6 As Object
    Public timeOfday7 As Object
    Public timeOfday8 As Object

    ' Bandwidth meter
    Public DnLoad As Long
    Public UpLoad As Long
    Public LastDnload As Long
    Public LastUpLoad As Long
    Public SecondsPassed As Long

    ' Game joystick
    Public CurrentJoyX As Integer
    Public CurrentJoyY As Integer
    Public CurrentJoyU As Integer
    ''' <summary>
    ''' Joystick's ReadJoystick passes this by reference to joyGetPosEx. CurrentJoyX/Y/U are copied
    ''' from it only after a read that succeeds.
    ''' </summary>
    Public MYJOYEX As JOYINFOEX

    Public mycount As Integer
End Module
