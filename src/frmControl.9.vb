' Runs the main control form's login sequence and reads identity details from the device. A manual
' or automatic login copies the connection fields into the saved settings and shared globals, then
' builds IP_Address from the settings pieces. Only after that does it query the device version,
' the MAC address and the MAC approval, because GetVersion builds its request URL from IP_Address.
' The string-scanning functions pull fixed-width substrings out of device responses and store them
' in shared fields such as RCommander and RovioVersion instead of returning them.
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

#Region " Upload FTP"


    Sub GetIPaddress()

        FnCleanString(LastPathString)
        frmDebug.Label29.Text = "MAC Address is " + LastPathString

        frmSettings.lblMac.Text = LastPathString

        ' Mid is 1-based, so this keeps 12 characters starting at the 7th; for a 20-character
        ' value that is characters 7 to 18, and shorter input yields fewer characters.
        MacAdress = (Mid((MacAdress), 7, 12))


    End Sub

    ''' <summary>
    ''' Checks every position for "http" and appends the 26 characters starting at each match; the
    ''' result goes to the shared RCommander field, not to the function's return value.
    ''' </summary>
    Public Function FnCleanStringIPaddress(ByVal pString As String) As String  'Get RCommander IP address
        Dim I, Leg As Integer
        Dim ReturnString As String
        ReturnString = ""

        Leg = Len(pString)

        For I = 1 To Leg

            ' Mid past the end of the string returns only what remains, so a match near the end
            ' contributes fewer than 26 characters.
            If Mid(pString, I, 4) = "http" Then
                If Mid(pString, I, 13) = "http://www.w3" = False Then
                    ReturnString = ReturnString + Mid(pString, I, 26)

                End If

            End If

        Next
        RCommander = ReturnString

    End Function

    ''' <summary>
    ''' Uses the same scan for "Revision:"; each match adds up to 26 characters to RovioVersion, so
    ''' two matches give a concatenated string.
    ''' </summary>
    Public Function FnCleanStringVersion(ByVal pString As String) As String
        Dim I, Leg As Integer
        Dim ReturnString As String
        ReturnString = ""

        Leg = Len(pString)

        For I = 1 To Leg

            If Mid(pString, I, 9) = "Revision:" Then
                ReturnString = ReturnString + Mid(pString, I, 26)

            End If

        Next

        RovioVersion = ReturnString

    End Function

    Sub GetVersion()
        ' For the user "cam" no request is made and RovioVersion keeps its previous value.
        If UserName = "cam" Then
            Exit Sub
        End If
        Try
            ' The response lands in LastPathString, which GetPathSrting reprocesses with ":"
            ' before the revision scan reads it.
            WowweeRovioRequest(IP_Address + "/GetVer.cgi", LastPathString)
            GetPathSrting(":", LastPathString)
            FnCleanStringVersion(LastPathString)
            frmDebug.Label51.Text = "Version=" + RovioVersion
            frmSettings.lblMac.Text = LastPathString
            ' Skips "Revision:" and the character after it, keeping characters 11 to 16; for
            ' example "Revision: 5.03b" becomes "5.03b".
            RovioVersion = (Mid((RovioVersion), 11, 6))
        Catch ex As Exception
            ' Any exception in the sequence shows this message, and End then terminates the whole
            ' application.
            MsgBox("Rovio is not responding.  Please check your User Name, Password, IP and Port.  If these are correct then power cycle your Rovio.")
            End

        End Try
    End Sub
    ''' <summary>
    ''' Repeats GetVersion step for step, as does GetVersion4.
    ''' </summary>
    Sub GetVersion3()
        If UserName = "cam" Then
            Exit Sub
        End If
        Try
            WowweeRovioRequest(IP_Address + "/GetVer.cgi", LastPathString)
            GetPathSrting(":", LastPathString)
            FnCleanStringVersion(LastPathString)
            frmDebug.Label51.Text = "Version=" + RovioVersion
            frmSettings.lblMac.Text = LastPathString
            RovioVersion = (Mid((RovioVersion), 11, 6))
        Catch ex As Exception
            MsgBox("Rovio is not responding.  Please check your User Name, Password, IP and Port.  If these are correct then power cycle your Rovio.")
            End
        End Try
    End Sub

    Sub GetVersion4()
        If UserName = "cam" Then
            Exit Sub
        End If
        Try
            WowweeRovioRequest(IP_Address + "/GetVer.cgi", LastPathString)
            GetPathSrting(":", LastPathString)
            FnCleanStringVersion(LastPathString)
            frmDebug.Label51.Text = "Version=" + RovioVersion
            frmSettings.lblMac.Text = LastPathString
            RovioVersion = (Mid((RovioVersion), 11, 6))
        Catch ex As Exception
            MsgBox("Rovio is not responding.  Please check your User Name, Password, IP and Port.  If these are correct then power cycle your Rovio.")
            End
        End Try
    End Sub

#End Region
#Region "Login"
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click


        Cursor = Cursors.WaitCursor

        ' Loaded stays False until the whole login sequence completes at the end of this handler.
        Loaded = False
        Me.Text = "Rovio Commander II is Loading"
        ' The user name "reset" clears LEDs and fields and closes the form without logging in.
        If txtbxUser.Text = "reset" Then
            resetleds()
            resetfields()
            Me.Close()
            Exit Sub
        End If

        Enable_Buttons()

        Me.Text = "Rovio Commander II is Loading."
        btnLogin.Enabled = False


        LoadEverythingElse()

        Me.Text = "Rovio Commander II is Loading.."
        LoadOnce()

        Me.Text = "Rovio Commander II is Loading..."

        txtbxPassword.PasswordChar = "*"c


        ' save the settings 1st time
        My.Settings.MyIPaddress = txtIpAddress.Text
        My.Settings.MyPort = txtPort.Text
        My.Settings.UserName = txtbxUser.Text
        My.Settings.ConfCode = tbConfCode.Text

        UserName = txtbxUser.Text

        ' A password still equal to the placeholder text "Password" counts as untouched, so the
        ' saved password and UserPassword keep their earlier values.
        If txtbxPassword.Text = "Password" Then
            ' do nothing
        Else
            My.Settings.UserPassword = txtbxPassword.Text
            UserPassword = txtbxPassword.Text
        End If

        im_logon = True
        My.Settings.Save()


        If My.Settings.MyIPaddress = "192.168.1.25" Or My.Settings.MyIPaddress = "192.168.1.26" Or My.Settings.MyIPaddress = "192.168.1.27" Then
            cbStatus.Visible = True
        End If

        cbStatus.Visible = True


        ' The user name "debug" reveals the debug button.
        If UserName = "debug" Then
            butDebug.Visible = True
        End If

        ' IP_Address must be assembled before GetVersion runs, because that request appends
        ' "/GetVer.cgi" to it.
        User_text2 = My.Settings.PreFix + My.Settings.MyIPaddress + My.Settings.TIE + My.Settings.MyPort + My.Settings.AftPort
        IP_Address = User_text2


        GetVersion()

        Me.Text = "Rovio Commander II is Loading...."
        GetMac()
        Me.Text = "Rovio Commander II is Loading...."


        CheckApprovedMAC()
        Me.Text = "Rovio Commander II is Loading...."

        Loaded = True


        Me.Text = "Rovio Commander II"
        Cursor = Cursors.Arrow

    End Sub
#End Region
#Region " Login Auto"
    ''' <summary>
    ''' Follows the manual login path but skips the reset check, LoadOnce, the title progress steps
    ''' and the debug button, and marks auto-login as checked in frmSettings.
    ''' </summary>
    Private Sub autologin()


        Cursor = Cursors.WaitCursor

        Me.Text = "Rovio Commander II is Loading..."

        Enable_Buttons()

        LoadEverythingElse()


        txtbxPassword.PasswordChar = "*"c


        ' save the settings 1st time
        My.Settings.MyIPaddress = txtIpAddress.Text
        My.Settings.MyPort = txtPort.Text
        My.Settings.UserName = txtbxUser.Text
        My.Settings.ConfCode = tbConfCode.Text

        UserName = txtbxUser.Text

        If txtbxPassword.Text = "Password" Then
            ' do nothing
        Else
            My.Settings.UserPassword = txtbxPassword.Text
            UserPassword = txtbxPassword.Text
        End If

        User_text2 = My.Settings.PreFix + My.Settings.MyIPaddress + My.Settings.TIE + My.Settings.MyPort + My.Settings.AftPort
        IP_Address = User_text2

        im_logon = True

        My.Settings.Save()

        'Show the status box only for the testing ip address
        If My.Settings.MyIPaddress = "203.0.113.56" Then
            cbStatus.Visible = True
        End If



        frmSettings.cbAutoLogin.Checked = True

        GetVersion()

        GetMac()

        CheckApprovedMAC()

        ' Loaded is set only after the version, MAC and approval steps have run.
        Loaded = True


        Cursor = Cursors.Arrow


    End Sub
#End Region

End Class
