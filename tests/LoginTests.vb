Imports Project_Rovio

Public Class LoginTests
    <Fact>
    Public Sub LoginReadsVersionMacAndTuningAndStartsTheControls()
        ' Uses Ui.LoginRequests rather than Robot.Requests, since other tests clear the robot's
        ' list.
        Ui.EnsureLoggedIn()
        Dim Sent = Ui.LoginRequests
        Assert.Contains(Sent, Function(r) r.Contains("GetVer.cgi"))
        Assert.Contains(Sent, Function(r) r.Contains("GetMac.cgi"))
        Assert.Contains(Sent, Function(r) r.Contains("action=16"))
        ' EndsWith, because Contains("action=1") would also match action=16 or action=18.
        Assert.Contains(Sent, Function(r) r.EndsWith("action=1"))
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   Assert.False(f.btnLogin.Enabled)
                   Assert.True(f.pbForward.Enabled)
                   Assert.Equal(1, Var.SignOn)
                   Assert.True(Var.PRO)
                   Assert.Equal("020000000001", Var.MacAdress)
                   ' Trim allows for padding around the title.
                   Assert.Equal("Rovio Commander II", f.Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLicenceCheckRefusesTheBlockedAddressItLists()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   Dim Own = Var.MacAdress
                   ' A listed MAC must switch to the Lite state: PRO and Approved false, the Lite
                   ' title, and a visible demo time label.
                   Var.MacAdress = "0001361D9E6D"
                   f.CheckApprovedMAC()
                   Assert.False(Var.PRO)
                   Assert.False(Var.Approved)
                   Assert.Equal("Rovio Commander II Lite", f.Text)
                   Assert.StartsWith("Time Left", f.lblDemoTime.Text)
                   Assert.True(f.lblDemoTime.Visible)
                   Var.MacAdress = Own
                   ' With the real MAC restored, a second call must set PRO again, so the check
                   ' can run more than once.
                   f.CheckApprovedMAC()
                   Assert.True(Var.PRO)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSplashTheLicenceCheckShowsClosesByItself()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' The check shows SplashScreen1. The wait allows up to 6000 ms for it to leave
                   ' Application.OpenForms with nothing in the test closing it.
                   Ui.Main.CheckApprovedMAC()
                   Assert.True(Project_Rovio.My.MyProject.Forms.SplashScreen1.Visible)
               End Sub)
        Assert.True(Ui.PumpUntil(Function() Application.OpenForms("SplashScreen1") Is Nothing, 6000))
    End Sub

    <Fact>
    Public Sub TheNextStartFillsTheLoginBoxesAndLogsInWhenAutoLoginIsOn()
        Ui.EnsureLoggedIn()
        ' Cleared so the request checked at the end can only come from the new form.
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   ' Reload drops unsaved changes first. The IP and port asserts below come from
                   ' what the earlier login saved.
                   Project_Rovio.My.Settings.Reload()
                   Project_Rovio.My.Settings.cbPassword = True
                   Project_Rovio.My.Settings.UserPassword = Ui.RobotPassword ' as the login saved it
                   Project_Rovio.My.Settings.cbAutoLogin = True
                   ' A new frmControl, not the default instance, reads the saved settings when
                   ' Show raises its Load. Auto login is switched off again before Close so later
                   ' forms do not log in on their own.
                   Dim f As New frmControl()
                   f.Show()
                   Assert.Equal("127.0.0.1", f.txtIpAddress.Text)
                   Assert.Equal(CStr(Ui.Robot.Port), f.txtPort.Text)
                   Assert.Equal(Ui.RobotUser, f.txtbxUser.Text)
                   Assert.Equal(Ui.RobotPassword, f.txtbxPassword.Text)
                   Project_Rovio.My.Settings.cbAutoLogin = False
                   f.Close()
               End Sub)
        ' A GetMac request after the clear shows auto login ran.
        Assert.Contains(Ui.Robot.Requests, Function(r) r.Contains("GetMac.cgi"))
    End Sub
End Class

Public Class RequestErrorTests
    <Fact>
    Public Sub AStoppedRobotEndsInTheRetryCancelBoxAndRetrySendsTheRequestAgain()
        Ui.EnsureLoggedIn()
        Dim Seen As New Collections.Generic.List(Of String)
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.Retry, Seen)
        Dim Reply As String = "none"
        Ui.Run(Sub()
                   Var.UserPassword = "wrong" ' the robot refuses until the password is right again
                   Project_Rovio.My.MyProject.Forms.Rovio.TimerVideo.Enabled = False ' its picture timer has no error path
               End Sub)
        ' The request is started from a separate thread, so this thread stays free to pump and to
        ' restore the password. The call returns only after a retry succeeds, and Reply should
        ' then hold the robot's answer.
        Dim Asking As New Threading.Thread(Sub() Ui.Run(Sub() Ui.Main.WowweeRovioRequest(Var.IP_Address & "/GetMac.cgi", Reply)))
        Asking.Start()
        ' Once the first box appears, the password is put right, so the Retry answer resends with
        ' it. Join allows up to 20 s.
        Ui.PumpUntil(Function() Seen.Count > 0)
        Ui.Run(Sub() Var.UserPassword = Ui.RobotPassword)
        Assert.True(Asking.Join(20000))
        Ui.Run(Sub() Project_Rovio.My.MyProject.Forms.Rovio.TimerVideo.Enabled = True)
        Ui.Run(Sub() Answering.Stop())
        Assert.Contains(Seen, Function(t) t.Contains("Retry"))
        ' Reply starts as "none", so a call that returned without filling it fails here.
        Assert.Equal("MAC = " & Ui.Robot.Mac, Reply)
    End Sub
End Class
