Imports System.Security.Cryptography

Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The key CheckApprovedMAC looks an address up by: Base64 of the MD5 of its text (UTF-16).
    ''' </summary>
    Public Function GenerateHash(ByVal SourceText As String) As String
        Using Md5 As New MD5CryptoServiceProvider()
            Return Convert.ToBase64String(Md5.ComputeHash(System.Text.Encoding.Unicode.GetBytes(SourceText)))
        End Using
    End Function

    ''' <summary>
    ''' Sets the robot control going after login: key control and the status gadgets.
    ''' </summary>
    Private Sub Rovio_Main()
        Var.SignOn = 1
        Var.UseKeys = True
        TimerGadgets.Start()
    End Sub

    ''' <summary>
    ''' Sends one drive request from Var.Direction, Var.Speed and Var.Angle (as set by the pad, the
    ''' keys or frmJpeg). moveRovio names the move.
    ''' </summary>
    Public Sub MoveMe()
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & Direction & "&speed=" & Speed
        If Angle <> "" Then Cmd = Cmd & "&angle=" & Angle
        WowweeRovioRequest(Cmd, "")
    End Sub

    Private Sub MotionDetectONStartUP()
    End Sub

    Public Sub SendSMTP8(ByVal a1 As String, ByVal a2 As String, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String, ByVal Subject As String, ByVal Body As String, ByVal MailTo As String, ByVal Attachment As String)
    End Sub

End Class
