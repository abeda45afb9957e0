Imports Project_Rovio

Public Class LoginTests
    <Fact>
    Public Sub LoginReadsVersionMacAndTuningAndStartsTheControls()
        Ui.Robot.ClearRequests()
        Ui.Login()
        Ui.Pump(1500)
        Dim Sent = Ui.Robot.Requests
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
