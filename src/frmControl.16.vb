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

    ''' <summary>
    ''' Starts motion detection: the next picture from the robot is the one later pictures are
    ''' compared with.
    ''' </summary>
    Private Sub MotionDetectONStartUP()
        LastMotionPicture = Nothing
        TimerCamera.Start()
    End Sub

    ''' <summary>
    ''' Mails Attachment to MailTo and the settings' "EMAIL To" addresses. Empty arguments come from
    ''' the settings' e-mail fields: the account (tbGmailUser) is the sender and names the mail
    ''' server (smtp.gmail.com for a Gmail account, else the host[:port] after its "@").
    ''' </summary>
    Public Sub SendSMTP8(ByVal FromAddress As String, ByVal FromName As String, ByVal Server As String, ByVal Port As String, ByVal User As String, ByVal Password As String, ByVal Subject As String, ByVal Body As String, ByVal MailTo As String, ByVal Attachment As String)
        If User = "" Then User = frmSettings.tbGmailUser.Text
        If Password = "" Then Password = frmSettings.tbGmailPassword.Text
        Dim Host As String = User.Substring(User.IndexOf("@") + 1)
        If Server = "" Then Server = If(Host = "gmail.com", "smtp.gmail.com", Host.Split(":"c)(0))
        If Port = "" Then Port = If(Host = "gmail.com", "587", If(Host.Contains(":"), Host.Split(":"c)(1), "25"))
        If FromAddress = "" Then FromAddress = User.Split(":"c)(0)
        Using Mail As New System.Net.Mail.MailMessage()
            Mail.From = New System.Net.Mail.MailAddress(FromAddress, FromName)
            For Each Address As String In New String() {MailTo, frmSettings.tbMailAddress.Text, frmSettings.tbMailAddress2.Text, frmSettings.tbMailAddress3.Text}
                If Address.Contains("@") And Address <> "YourName@gmail.com" Then Mail.To.Add(Address)
            Next
            Mail.Subject = Subject
            Mail.Body = Body
            If IO.File.Exists(Attachment) Then Mail.Attachments.Add(New System.Net.Mail.Attachment(Attachment))
            Using Smtp As New System.Net.Mail.SmtpClient(Server, CInt(Port))
                Smtp.EnableSsl = Server = "smtp.gmail.com"
                Smtp.Credentials = New System.Net.NetworkCredential(User.Split(":"c)(0), Password)
                Smtp.Send(Mail)
            End Using
        End Using
    End Sub

End Class
