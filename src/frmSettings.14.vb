Partial Public Class frmSettings

    ''' <summary>
    ''' Keeps the robot's care options (scheduled reboot, going home at a battery level) as
    ''' LoadEverythingElse loads them, and starts or stops the reboot timer.
    ''' </summary>
    Private Sub RobotCare_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbReBoot.CheckedChanged, tbReBootTime.TextChanged, cbGoHomeBatteryLevel.CheckedChanged, tbGoHomeBatteryLevel.TextChanged
        If Var.loading = 1 Then Exit Sub
        My.Settings.cbReBoot = cbReBoot.Checked
        My.Settings.RebootTime = Val(tbReBootTime.Text) * 600
        Var.RebootTime = My.Settings.RebootTime
        My.Settings.cbGoHomeBatteryLevel = cbGoHomeBatteryLevel.Checked
        My.Settings.tbGoHomeBatteryLevel = tbGoHomeBatteryLevel.Text
        My.Settings.Save()
        If Var.SignOn = 1 Then frmControl.timerReboot.Enabled = cbReBoot.Checked
    End Sub

End Class
