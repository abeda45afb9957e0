' Declares the fields of a Windows Forms form: numbered rows of hour, minute, second and
' play-time-left text boxes, light, record and play-days check boxes, path combo boxes and date
' buttons, plus rotate-delay controls. The constructor calls InitializeComponent to build the
' controls. Dispose releases the component container before the base form disposes. The
' RovioFunctions and frmControl fields are created with each form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCalendarPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container released by Dispose; it can be Nothing, so Dispose checks for that before
    ''' releasing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events. The numeric suffix groups
    ''' controls by row, so tbHour8 and tbMin8 belong to row 8.
    ''' </summary>
    Friend WithEvents tbMin8 As System.Windows.Forms.TextBox
    Friend WithEvents tbHour8 As System.Windows.Forms.TextBox
    Friend WithEvents tbSec1 As System.Windows.Forms.TextBox
    Friend WithEvents tbMin1 As System.Windows.Forms.TextBox
    Friend WithEvents tbHour1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSecurityTime As System.Windows.Forms.Label
    Friend WithEvents cbLightOn8 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLightOn1 As System.Windows.Forms.CheckBox
    Friend WithEvents tbPathToSaveVideoFile As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cbLightOn9 As System.Windows.Forms.CheckBox
    Friend WithEvents tbMin9 As System.Windows.Forms.TextBox
    Friend WithEvents cbRecord9 As System.Windows.Forms.CheckBox
    Friend WithEvents cbPlayDays9 As System.Windows.Forms.CheckBox
    Friend WithEvents cboPaths9 As System.Windows.Forms.ComboBox
    Friend WithEvents btDate9 As System.Windows.Forms.Button
    Friend WithEvents cbLightOn10 As System.Windows.Forms.CheckBox
    Friend WithEvents tbMin10 As System.Windows.Forms.TextBox
    Friend WithEvents cbRecord10 As System.Windows.Forms.CheckBox
    Friend WithEvents cbPlayDays10 As System.Windows.Forms.CheckBox
    Friend WithEvents cboPaths10 As System.Windows.Forms.ComboBox
    Friend WithEvents btDate10 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltime2play1 As System.Windows.Forms.Label
    Friend WithEvents lbltime2play2 As System.Windows.Forms.Label
    Friend WithEvents tbPlayTimeLeft1 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft8 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft7 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft6 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft5 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft4 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft3 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbPlayTimeLeft9 As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayTimeLeft10 As System.Windows.Forms.TextBox
    Friend WithEvents cbSentryRotate As System.Windows.Forms.CheckBox
    Friend WithEvents tbRotateDelay As System.Windows.Forms.TextBox
    Friend WithEvents btSetRotateDelay As System.Windows.Forms.Button

    ''' <summary>
    ''' Each form constructs its own RovioFunctions and frmControl here, before InitializeComponent
    ''' runs. RC is therefore a new frmControl instance, not any form that is already open.
    ''' WithEvents lets handlers respond to events these objects raise.
    ''' </summary>
    Private WithEvents RO As New RovioFunctions
    Private WithEvents RC As New frmControl
    ''' <summary>
    ''' These strings have no initializer, so they hold Nothing until code assigns them.
    ''' </summary>
    Public playtimestring As String
    Public tbPathToSaveVideoFileName As String
    Public path As String

    ''' <summary>
    ''' Until InitializeComponent runs, every control field is Nothing, so no control can be used
    ''' before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if releasing the components throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), not when
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
