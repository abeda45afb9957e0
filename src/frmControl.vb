' Designer half of a Windows Forms window: it declares the form's controls as WithEvents fields, a
' few shared fields, and Win32 entry points for drawing, messaging, downloading and MCI audio.
' Dispose releases the designer's component container and then the form itself.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Net.IPAddress
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Text
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field unhooks any Handles-clause handlers from the
    ''' old instance and hooks them to the new one. Each field stays Nothing until assigned, and
    ''' Friend access lets any code in the assembly reach it.
    ''' </summary>
    Friend WithEvents pbRight As System.Windows.Forms.PictureBox
    Friend WithEvents pbReverse As System.Windows.Forms.PictureBox
    Friend WithEvents pbLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pbTurnRight As System.Windows.Forms.PictureBox
    Friend WithEvents pbTurnLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDOT7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadDown As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadMiddle As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeadUp As System.Windows.Forms.PictureBox
    Friend WithEvents pbCamera As System.Windows.Forms.PictureBox
    Friend WithEvents pbLamp As System.Windows.Forms.PictureBox
    Friend WithEvents pbGoHome As System.Windows.Forms.PictureBox
    Friend WithEvents pbSetHome As System.Windows.Forms.PictureBox
    Friend WithEvents btTest As System.Windows.Forms.Button
    Friend WithEvents pbStop As System.Windows.Forms.PictureBox
    Friend WithEvents cbMiniControl As System.Windows.Forms.CheckBox
    Friend WithEvents pbObstacle As System.Windows.Forms.PictureBox
    Friend WithEvents cboPaths As System.Windows.Forms.ComboBox
    Friend WithEvents btRecordNewPath As System.Windows.Forms.Button
    Friend WithEvents btPausePath As System.Windows.Forms.Button
    Friend WithEvents btDeletePath As System.Windows.Forms.Button
    Friend WithEvents btStopPath As System.Windows.Forms.Button
    Friend WithEvents btPlayPath As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btCalendarPath As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lblDemoTime As System.Windows.Forms.Label
    Friend WithEvents tbOpc As System.Windows.Forms.TrackBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMAC As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents cbBoost As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can touch controls
    ''' directly but block the form while they run.
    ''' </summary>
    Friend WithEvents TimerPaths As System.Windows.Forms.Timer
    Friend WithEvents cbDisableJoystick As System.Windows.Forms.CheckBox
    Friend WithEvents pbarMotion As System.Windows.Forms.ProgressBar
    Friend WithEvents tbAudio As System.Windows.Forms.TrackBar
    Friend WithEvents lblApproved As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents butDebug As System.Windows.Forms.Button
    Friend WithEvents cbTimeLapsed As System.Windows.Forms.CheckBox
    Friend WithEvents lblRecordStatus2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarBatt As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btReset_Settings As System.Windows.Forms.Button
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents lblzoom As System.Windows.Forms.Label
    Friend WithEvents lbltick As System.Windows.Forms.Label
    Friend WithEvents timerStick As System.Windows.Forms.Timer
    Friend WithEvents lblmouse As System.Windows.Forms.Label
    Friend WithEvents pbStick As System.Windows.Forms.PictureBox
    Friend WithEvents PanelStick As System.Windows.Forms.Panel
    Friend WithEvents pbRovioIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lbBat As System.Windows.Forms.Label
    Friend WithEvents lbBat2 As System.Windows.Forms.Label
    Friend WithEvents cbIPcam As System.Windows.Forms.CheckBox
    Friend WithEvents lbReboot As System.Windows.Forms.Label
    Friend WithEvents timerReboot As System.Windows.Forms.Timer
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btTalk As System.Windows.Forms.Button
    Friend WithEvents T1_Elapsed As System.Windows.Forms.Timer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PBcharge As System.Windows.Forms.ProgressBar
    Friend WithEvents tbConfCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' This field is public and has no initializer, so it reads as Nothing until some code assigns
    ''' it.
    ''' </summary>
    Public moveRovio As String

    ''' <summary>
    ''' This field starts as Nothing and is public, so any code can open, replace or read the stream
    ''' through it.
    ''' </summary>
    Public fs1 As IO.FileStream

    ' We need a second system timer T1. 

    Private oldbh As IntPtr
    Private xState As MyState
    ''' <summary>
    ''' As an Integer with no initializer, this field starts at 0.
    ''' </summary>
    Private MaximumBytesToWrite As Integer
    ''' <summary>
    ''' This field is Nothing until a MemoryStream is assigned.
    ''' </summary>
    Private ms1 As System.IO.MemoryStream

    ''' <summary>
    ''' Calling this blocks the calling thread for the given milliseconds. On the UI thread it also
    ''' stops message processing, so the form stops repainting for that time.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

#Region "Aero"

    '------------
    ' API support
    '------------
    Public Declare Function GetPixel Lib "gdi32" (ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer) As Integer
    ''' <summary>
    ''' GetPixel and SetPixelV work on a device-context handle with COLORREF values laid out as
    ''' &amp;H00BBGGRR. SetPixelV returns nonzero on success.
    ''' </summary>
    Public Declare Function SetPixelV Lib "gdi32" (ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal crColor As Integer) As Integer
    ''' <summary>
    ''' This frees a GDI object, such as an HBITMAP from Bitmap.GetHbitmap, which the garbage
    ''' collector does not reclaim. It returns False if the handle is invalid or still selected into
    ''' a DC.
    ''' </summary>
    Public Declare Function DeleteObject Lib "gdi32.dll" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' The WM_APPCOMMAND command code goes in the high word of lParam. Mute is command 8, so 8
    ''' shifted left 16 bits gives &amp;H80000, ready to pass as lParam.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const WM_APPCOMMAND As Integer = &H319

    ''' <summary>
    ''' SendMessageW is synchronous and returns only after the target window's procedure handles the
    ''' message. Its IntPtr parameters keep it pointer-sized on both 32- and 64-bit processes.
    ''' </summary>
    Declare Function SendMessageW Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    ''' <summary>
    ''' The ANSI alias marshals both strings in the system code page, so characters outside it are
    ''' lost. The function returns an HRESULT, where 0 means the file was written.
    ''' </summary>
    Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As IntPtr, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Integer, ByVal lpfnCB As IntPtr) As Integer
    ''' <summary>
    ''' lpstrReturnString must be a preallocated String at least uReturnLength characters long to
    ''' receive text. A return of 0 means success, and any other value is an MCI error code.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that MyBase.Dispose runs even if disposing the components throws.
        Try
            ' components is Nothing when the designer created no container-owned components.
            ' Managed members are disposed only when disposing is True, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
