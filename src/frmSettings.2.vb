' Declares the settings form's combo box and label fields, each WithEvents so methods of the class
' can handle their events through Handles clauses.
Option Explicit On
Imports System.Drawing
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic
Imports System
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' These fields are Public, so other code can reach the controls directly, and each holds
    ''' Nothing until a control is assigned.
    ''' </summary>
    Public WithEvents cboVideoCompressor As System.Windows.Forms.ComboBox
    Public WithEvents cboAudioCompressor As System.Windows.Forms.ComboBox
    Public WithEvents cboDevice As System.Windows.Forms.ComboBox
    Public WithEvents cboVideoFormat As System.Windows.Forms.ComboBox
    Public WithEvents cboVideoInput As System.Windows.Forms.ComboBox
    Public WithEvents cboaudioinput As System.Windows.Forms.ComboBox
    Public WithEvents cboaudioinputD As System.Windows.Forms.ComboBox
    Public WithEvents Label32 As System.Windows.Forms.Label
#End Region

End Class
