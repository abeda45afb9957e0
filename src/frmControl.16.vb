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
    ''' Sets the robot control going after login: key control, the status gadgets, the reboot
    ''' schedule and the path controls with the robot's path list.
    ''' </summary>
    Private Sub Rovio_Main()
        Var.SignOn = 1
        Var.UseKeys = True
        TimerGadgets.Start()
        timerReboot.Enabled = My.Settings.cbReBoot
        cboPaths.Enabled = True
        btRecordNewPath.Enabled = True
        btPlayPath.Enabled = True
        btPausePath.Enabled = True
        btStopPath.Enabled = True
        btDeletePath.Enabled = True
        btCalendarPath.Enabled = True
        GetPathStrings()
    End Sub

    ''' <summary>
    ''' Fills the login boxes from the settings saved at the last login (the password only when it
    ''' is to be kept) and logs in at once when auto-login is on.
    ''' </summary>
    Private Sub frmControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Settings.MyIPaddress <> "" Then txtIpAddress.Text = My.Settings.MyIPaddress
        If My.Settings.MyPort <> "" Then txtPort.Text = My.Settings.MyPort
        If My.Settings.UserName <> "" Then txtbxUser.Text = My.Settings.UserName
        If My.Settings.ConfCode <> "" Then tbConfCode.Text = My.Settings.ConfCode
        If My.Settings.cbPassword And My.Settings.UserPassword <> "" Then
            txtbxPassword.PasswordChar = "*"c
            txtbxPassword.Text = My.Settings.UserPassword
        End If
        If My.Settings.cbAutoLogin Then autologin()
    End Sub

    Private Sub butSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSettings.Click
        frmSettings.Show()
    End Sub

    Private Sub btClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btClose.Click
        My.Settings.Save()
        Close()
    End Sub

    ''' <summary>
    ''' Resets the light settings as the user name "reset" does (the window then shows no preset
    ''' ticked) and turns auto-login off.
    ''' </summary>
    Private Sub btReset_Settings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btReset_Settings.Click
        frmSettings.cbAutoLogin.Checked = False
        My.Settings.cbAutoLogin = False
        resetleds()
        resetfields()
        My.Settings.Save()
    End Sub

    Private Sub PictureBox8_Donate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Donate.Show()
    End Sub

    Private Sub Debug_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDebug.Click, Button5.Click, btDebug2.Click
        frmDebug.Show()
    End Sub

    Private Sub cbStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbStatus.CheckedChanged
        frmSettings.cbShowStatus.Checked = cbStatus.Checked
    End Sub

    ''' <summary>
    ''' Reboots the robot every tbReBootTime hours (RebootTime holds the hours times 600; the timer
    ''' ticks each second).
    ''' </summary>
    Private Sub timerReboot_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerReboot.Tick
        Static Seconds As Integer
        Seconds = Seconds + 1
        If RebootTime > 0 And Seconds >= RebootTime * 6 Then
            Seconds = 0
            WowweeRovioRequest(IP_Address & "/Reboot.cgi", "")
        End If
    End Sub

    ''' <summary>
    ''' Sends the robot home once when the battery (ProgressBarBatt, in percent of its Maximum)
    ''' falls to the level set, and counts the charge time on PBcharge while it charges.
    ''' </summary>
    Private Sub BatteryLevel_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerGadgets.Tick
        Static SentHome As Boolean
        Dim Percent As Integer = ProgressBarBatt.Value * 100 \ ProgressBarBatt.Maximum
        If RO.CurrentlyCharging Then
            SentHome = False
            If My.Settings.ChargeOn And PBcharge.Value < PBcharge.Maximum Then PBcharge.Value = PBcharge.Value + 1
        ElseIf My.Settings.cbGoHomeBatteryLevel And Not SentHome And Percent <= Val(My.Settings.tbGoHomeBatteryLevel) Then
            SentHome = True
            WowweeRovioRequest(IP_Address & "/rev.cgi?Cmd=nav&action=13", "")
        End If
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
