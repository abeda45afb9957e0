Imports Project_Rovio

Public Class LoginTests
    <Fact>
    Public Sub LoginReadsVersionMacAndTuningAndStartsTheControls()
        Ui.EnsureLoggedIn()
        Dim Sent = Ui.LoginRequests
        Assert.Contains(Sent, Function(r) r.Contains("GetVer.cgi"))
        Assert.Contains(Sent, Function(r) r.Contains("GetMac.cgi"))
        Assert.Contains(Sent, Function(r) r.Contains("action=16"))
        Assert.Contains(Sent, Function(r) r.Contains("action=1"))
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   Assert.False(f.btnLogin.Enabled)
                   Assert.True(f.pbForward.Enabled)
                   Assert.Equal(1, Var.SignOn)
                   Assert.Equal("Rovio Commander II", f.Text)
               End Sub)
    End Sub
End Class

Public Class RequestErrorTests
    <Fact>
    Public Sub AWrongPasswordEndsInTheRetryCancelBox()
        Ui.EnsureLoggedIn()
        Dim Seen As New Collections.Generic.List(Of String)
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.Retry, Seen)
        Ui.Run(Sub()
                   Dim Saved = Var.UserPassword
                   Var.UserPassword = "wrong"
                   Dim Reply As String = "none"
                   Ui.Main.WowweeRovioRequest(Var.IP_Address & "/GetMac.cgi", Reply)
                   Var.UserPassword = Saved
                   Assert.Equal("none", Reply)
               End Sub)
        Ui.Run(Sub() Answering.Stop())
        Assert.Contains(Seen, Function(t) t.Contains("Retry"))
    End Sub
End Class
