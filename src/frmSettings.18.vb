Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Camera settings on the robot "
    ''' <summary>
    ''' Scroll is raised for every step the bar moves, so each step sends its own request. With the
    ''' bar at 6 the command is IP_Address followed by /ChangeBrightness.cgi?Brightness=6. Var.Cmd
    ''' is shared, and each of these handlers overwrites it before sending.
    ''' </summary>
    Private Sub tbRovioBrightness_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRovioBrightness.Scroll
        Var.Cmd = Var.IP_Address & "/ChangeBrightness.cgi?Brightness=" & tbRovioBrightness.Value
        frmControl.WowweeRovioRequest(Var.Cmd, "")
    End Sub

    ''' <summary>
    ''' Sends the same command as the scroll handler, so the current bar value can be sent again
    ''' without moving the bar. Like the scroll handlers, it stores nothing in My.Settings.
    ''' </summary>
    Private Sub btApplyBrightnessSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btApplyBrightnessSettings.Click
        Var.Cmd = Var.IP_Address & "/ChangeBrightness.cgi?Brightness=" & tbRovioBrightness.Value
        frmControl.WowweeRovioRequest(Var.Cmd, "")
    End Sub

    ''' <summary>
    ''' This is Friend rather than Private, so other code in the assembly can call it directly to
    ''' send the current volume.
    ''' </summary>
    Friend Sub tbSpeaker_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSpeaker.Scroll
        Var.Cmd = Var.IP_Address & "/ChangeSpeakerVolume.cgi?SpeakerVolume=" & tbSpeaker.Value
        frmControl.WowweeRovioRequest(Var.Cmd, "")
    End Sub

    Friend Sub tbMic_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMic.Scroll
        Var.Cmd = Var.IP_Address & "/ChangeMicVolume.cgi?MicVolume=" & tbMic.Value
        frmControl.WowweeRovioRequest(Var.Cmd, "")
    End Sub

    ''' <summary>The "BETA" camera values: two hex digits each, sent as they are and kept.</summary>
    Private Sub btBrightness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBrightness.Click
        ' The text box text goes into the query as typed, with no check or escaping, so it must
        ' already be the two hex digits; "80" sends SetCamera.cgi?Brightness=80. The setting is
        ' written and saved only after the request call returns.
        frmControl.WowweeRovioRequest(Var.IP_Address & "/SetCamera.cgi?Brightness=" & tbBright1.Text, "")
        My.Settings.tbBright1 = tbBright1.Text
        My.Settings.Save()
    End Sub

    Private Sub btContrast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btContrast.Click
        frmControl.WowweeRovioRequest(Var.IP_Address & "/SetCamera.cgi?Contrast=" & tbContrast.Text, "")
        My.Settings.tbContrast = tbContrast.Text
        My.Settings.Save()
    End Sub

    Private Sub btNightMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNightMode.Click
        frmControl.WowweeRovioRequest(Var.IP_Address & "/SetCamera.cgi?NightMode=" & tbNight.Text, "")
        My.Settings.tbNight = tbNight.Text
        My.Settings.Save()
    End Sub

    ''' <summary>Night mode off is 00, on is FF.</summary>
    Private Sub cbNightMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNightMode.CheckedChanged
        ' The text is set before the click handler runs because that handler reads tbNight.Text.
        ' CheckedChanged is also raised when code changes Checked, and each such change sends and
        ' saves the value too.
        tbNight.Text = If(cbNightMode.Checked, "FF", "00")
        btNightMode_Click(sender, e)
    End Sub
#End Region

#Region " Video and capture "
    Private Sub cbInvertVideo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInvertVideo.CheckedChanged
        ' Setting cbInvertJPG.Checked raises that box's own CheckedChanged whenever the value
        ' actually changes.
        cbInvertJPG.Checked = cbInvertVideo.Checked
    End Sub

    Private Sub cboDevice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDevice.SelectedIndexChanged, cboVideoCompressor.SelectedIndexChanged, cboAudioCompressor.SelectedIndexChanged, ChkUseVideoCap.CheckedChanged, ChkUseAudioCap.CheckedChanged
        ' One handler serves five controls, so any change in device, compressor or capture choice
        ' reapplies them all. The exception is while frmSettingLoading is 1, so filling the
        ' controls does not apply each half-set value.
        If frmSettingLoading = 1 Then Exit Sub
        frmControl.ApplyCaptureChoices()
    End Sub

    Private Sub cbTimeDateonScreen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTimeDateonScreen.CheckedChanged, cbTextOverlayOFF.CheckedChanged
        If frmSettingLoading = 1 Then Exit Sub
        ' Only cbTimeDateonScreen is stored. A cbTextOverlayOFF change uses this handler just to
        ' save and refresh the overlays, and its own value is not written here.
        My.Settings.ost = cbTimeDateonScreen.Checked
        My.Settings.Save()
        frmControl.SetVideoOverlays()
    End Sub

    Private Sub butSetDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSetDir.Click
        Dim Dialog As New FolderBrowserDialog With {.SelectedPath = My.Settings.PicDir}
        ' Cancel leaves both the text box and the saved folder as they were.
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtPicDir.Text = Dialog.SelectedPath
        My.Settings.PicDir = Dialog.SelectedPath
        My.Settings.Save()
    End Sub
#End Region

#Region " Motion detection "
    Private Sub cbMotionDetectOnStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMotionDetectOnStartup.CheckedChanged
        My.Settings.cbMotionDetectOnStartup = cbMotionDetectOnStartup.Checked
        My.Settings.Save()
    End Sub

    Private Sub tbSecurityPathVideoFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSecurityPathVideoFile.Click
        Dim Dialog As New FolderBrowserDialog With {.SelectedPath = tbSecurityPathVideoFile.Text}
        ' The chosen folder goes only into the text box; nothing is saved here.
        If Dialog.ShowDialog() = DialogResult.OK Then tbSecurityPathVideoFile.Text = Dialog.SelectedPath
    End Sub
#End Region

End Class
