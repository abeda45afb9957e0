' Declares the settings window as a Windows Forms form: its tabs, sliders, text boxes, check
' boxes, radio buttons and buttons, plus a RovioFunctions instance and two public fields. Every
' control is held in a Friend WithEvents field, so handler methods can bind to its events through
' Handles clauses. The imports bring in interop, threading and the RovioCommands members so that
' code in this class can use those names unqualified. No control is created or placed in this
' file, so each field stays Nothing until something assigns it a new control.
#Region "Imports"
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Project_Rovio.RovioCommands
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly, not only from this form.
    ''' WithEvents means that assigning a different control to one of these fields moves every
    ''' Handles-bound handler from the old control to the new one. Assigning Nothing leaves the
    ''' handlers attached to no control.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabVideo As System.Windows.Forms.TabPage
    Friend WithEvents tbMic As System.Windows.Forms.TrackBar
    Friend WithEvents tbSpeaker As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents labelBrightness As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CodecQuality As System.Windows.Forms.NumericUpDown
    Friend WithEvents butSetDir As System.Windows.Forms.Button
    Friend WithEvents txtPicDir As System.Windows.Forms.TextBox
    Friend WithEvents cbInvertVideo As System.Windows.Forms.CheckBox
    Friend WithEvents btnConfigureDLL As System.Windows.Forms.Button
    Friend WithEvents butRestart As System.Windows.Forms.Button
    Friend WithEvents tbVideoSettings As System.Windows.Forms.Button
    Friend WithEvents ChkUseVideoCap As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUseAudioCap As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label33_Device As System.Windows.Forms.Label
    Friend WithEvents tabCamrea As System.Windows.Forms.TabPage
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label16_FrameRate As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The three compression radio buttons are declared next to Panel1. Radio buttons that share
    ''' one parent container are mutually exclusive, so if they sit in that panel, checking one
    ''' unchecks the other two.
    ''' </summary>
    Friend WithEvents RadioButton3_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents Label16_Compression As System.Windows.Forms.Label
    Friend WithEvents RadioButton1_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents Label16_Res As System.Windows.Forms.Label
    Friend WithEvents Panel1_Resolution As System.Windows.Forms.Panel
    ''' <summary>
    ''' Only two resolution radio buttons are declared here, named 1 and 4, next to
    ''' Panel1_Resolution. The resolution choice therefore has these two buttons to read from.
    ''' </summary>
    Friend WithEvents RadioButton1_Res As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4_Res As System.Windows.Forms.RadioButton
    Friend WithEvents tbMailAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents tbMailAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents tbGoHomeBatteryLevel As System.Windows.Forms.TextBox
    Friend WithEvents cbGoHomeBatteryLevel As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents tbReBootTime As System.Windows.Forms.TextBox
    Friend WithEvents cbReBoot As System.Windows.Forms.CheckBox
    Friend WithEvents tbContrast As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tbBright1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents tbNight As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btBrightness As System.Windows.Forms.Button
    Friend WithEvents btNightMode As System.Windows.Forms.Button
    Friend WithEvents btContrast As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cbshowpwd As System.Windows.Forms.CheckBox
    Friend WithEvents buttCpyMac As System.Windows.Forms.Button

    ''' <summary>
    ''' The New clause builds one RovioFunctions object as each frmSettings instance is constructed,
    ''' so two open settings forms never share it. WithEvents also lets handlers subscribe to any
    ''' events that RovioFunctions raises.
    ''' </summary>
    Friend WithEvents RO As New RovioFunctions
    ''' <summary>
    ''' Public, so other forms can read or write it directly. Like any String field, it is Nothing
    ''' until assigned, so code reading it must handle that case.
    ''' </summary>
    Public BrightnessString As String
    ''' <summary>
    ''' An Integer field that starts at 0 for each new form and stays there until some code assigns
    ''' it. Being Public, it can be set from outside the form.
    ''' </summary>
    Public frmSettingLoading As Integer
End Class
