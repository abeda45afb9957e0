Imports System.IO
Imports System.Net

Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Once a second: the time and date overlay, motion detection, time-lapse pictures and the
    ''' hourly video file. Started by whichever of them is turned on first.
    ''' </summary>
    Private WithEvents TimerCamera As New System.Windows.Forms.Timer With {.Interval = 1000}
    Private LastMotionPicture As Bitmap
    Private LastMailSent As Date
    Private LastTimeLapse As Date
    Private RecordStarted As Date

#Region " Video windows "
    Private Sub ckbDefaultMPEG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbDefaultMPEG.CheckedChanged
        TrackBar3.Visible = ckbDefaultMPEG.Checked
        lblzoom.Visible = ckbDefaultMPEG.Checked
        If ckbDefaultMPEG.Checked Then
            frmJpeg.Show()
        ElseIf Application.OpenForms("frmJpeg") IsNot Nothing Then
            Application.OpenForms("frmJpeg").Close()
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            frmMediaPlayer.Show()
        ElseIf Application.OpenForms("frmMediaPlayer") IsNot Nothing Then
            Application.OpenForms("frmMediaPlayer").Close()
        End If
    End Sub

    ''' <summary>
    ''' Shows the capture window with the device, input, format and compressors chosen on the
    ''' settings' Video tab, and its text overlays.
    ''' </summary>
    Private Sub ckbVideoMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbVideoMode.CheckedChanged
        If ckbVideoMode.Checked Then
            ApplyCaptureChoices()
            frmVideo.vcx.Connected = True
            frmVideo.vcx.Preview = True
            frmVideo.vcx.set_VideoProcAmp(VIDEOCAPXLib.VidCapProcAmpProperty.VidProcAmp_Brightness, Var.brightness)
            SetVideoOverlays()
            frmVideo.Show()
            TimerCamera.Start()
        Else
            frmVideo.vcx.Preview = False
            frmVideo.Hide()
        End If
    End Sub

    Public Sub ApplyCaptureChoices()
        If frmSettings.cboDevice.SelectedIndex >= 0 Then frmVideo.vcx.VideoDeviceIndex = frmSettings.cboDevice.SelectedIndex
        frmVideo.vcx.VideoCodecIndex = If(frmSettings.ChkUseVideoCap.Checked, frmSettings.cboVideoCompressor.SelectedIndex, -1)
        frmVideo.vcx.AudioCodecIndex = If(frmSettings.ChkUseAudioCap.Checked, frmSettings.cboAudioCompressor.SelectedIndex, -1)
    End Sub

    ''' <summary>
    ''' Overlay 3 holds the time and date while cbTimeDateonScreen is ticked. cbTextOverlayOFF
    ''' clears the overlays; the demo notice (overlays 1 and 2) stays unless the program is approved.
    ''' </summary>
    Public Sub SetVideoOverlays()
        Dim Off As Boolean = frmSettings.cbTextOverlayOFF.Checked
        If Off And Var.Approved Then
            frmVideo.vcx.SetTextOverlay(1, "", 0, 0, "Arial", 20, 0, -1)
            frmVideo.vcx.SetTextOverlay(2, "", 0, 0, "Arial", 20, 0, -1)
        End If
        If frmSettings.cbTimeDateonScreen.Checked And Not Off Then
            frmVideo.vcx.SetTextOverlay(3, Now.ToString(), 10, 440, "Arial", 14, RGB(255, 255, 255), -1)
        Else
            frmVideo.vcx.SetTextOverlay(3, "", 10, 440, "Arial", 14, 0, -1)
        End If
    End Sub

    ''' <summary>The robot's own camera page, as an IP camera, in the browser window.</summary>
    Private Sub cbIPcam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIPcam.CheckedChanged
        If cbIPcam.Checked Then
            Browser.Text = "IP Camera " & Var.IP_Address
            Browser.WebBrowser1.Navigate(Var.IP_Address & "/")
            Browser.Show()
        ElseIf Application.OpenForms("Browser") IsNot Nothing Then
            Application.OpenForms("Browser").Close()
        End If
    End Sub

    Private Sub tbBrightness_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBrightness.Scroll
        Var.brightness = tbBrightness.Value
        frmVideo.brightness = tbBrightness.Value
        lblLevel.Text = "" & tbBrightness.Value
        frmSettings.HScrollBar1.Value = tbBrightness.Value
        If ckbVideoMode.Checked Then frmVideo.vcx.set_VideoProcAmp(VIDEOCAPXLib.VidCapProcAmpProperty.VidProcAmp_Brightness, Var.brightness)
        My.Settings.Brightness = tbBrightness.Value
        My.Settings.Save()
    End Sub
#End Region

#Region " Pictures "
    ''' <summary>One picture from the robot's camera, as frmJpeg's loop fetches it.</summary>
    Public Function GetCamPicture() As Bitmap
        Dim request As HttpWebRequest = CType(WebRequest.Create(Var.IP_Address & "/Jpeg/CamImg" & Int(Rnd() * 9999) & ".jpg"), HttpWebRequest)
        SetRovioCredentials2(request)
        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Return New Bitmap(response.GetResponseStream())
        End Using
    End Function

    Private Function SavePicture(ByVal Picture As Image, ByVal Name As String) As String
        Dim FileName As String = Path.Combine(My.Settings.PicDir, Name & Now.ToString("yyyyMMdd_HHmmss") & ".jpg")
        Picture.Save(FileName, Imaging.ImageFormat.Jpeg)
        Return FileName
    End Function

    ''' <summary>Take Photo: the robot mails its picture, and the picture is saved under PicDir.</summary>
    Private Sub pbCamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCamera.Click
        If MsgBox("   E-Mail picture?  ", MsgBoxStyle.OkCancel) = vbOK Then
            WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=26&email=" & Uri.EscapeDataString(frmSettings.tbMailAddress.Text), "")
            SavePicture(GetCamPicture(), "Rovio")
            MsgBox("    Picture Sent.")
        End If
    End Sub

    Private Sub cbTimeLapsed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTimeLapsed.CheckedChanged
        LastTimeLapse = Date.MinValue
        If cbTimeLapsed.Checked Then TimerCamera.Start()
    End Sub

    Private Sub TimerCamera_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCamera.Tick
        If frmVideo.Visible Then SetVideoOverlays()
        If frmVideo.vcx.IsCapturing Then CheckRecordHour(Now)
        ' Time-lapse takes a picture every "Seconds between pics".
        If cbTimeLapsed.Checked AndAlso (Now - LastTimeLapse).TotalSeconds >= Val(frmSettings.tbWaitBeforeSendNextPic.Text) Then
            LastTimeLapse = Now
            SavePicture(GetCamPicture(), "TimeLapse")
        End If
        If cbMotionDetectOn.Checked Then CheckMotion(GetCamPicture())
    End Sub
#End Region

#Region " Motion detection "
    Private Sub cbMotionDetectOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMotionDetectOn.CheckedChanged
        If cbMotionDetectOn.Checked Then MotionDetectONStartUP()
    End Sub

    ''' <summary>
    ''' How much of Picture differs from Before, 0 to 10: the share of a 32 x 24 grid of points
    ''' whose brightness changed by more than 40 of 255.
    ''' </summary>
    Public Function MotionLevel(ByVal Before As Bitmap, ByVal Picture As Bitmap) As Integer
        Dim Changed As Integer
        For x As Integer = 0 To 31
            For y As Integer = 0 To 23
                Dim a As Color = Before.GetPixel(x * Before.Width \ 32, y * Before.Height \ 24)
                Dim b As Color = Picture.GetPixel(x * Picture.Width \ 32, y * Picture.Height \ 24)
                If Math.Abs(a.GetBrightness() - b.GetBrightness()) * 255 > 40 Then Changed = Changed + 1
            Next
        Next
        Return CInt(Math.Ceiling(Changed * 10 / (32 * 24)))
    End Function

    ''' <summary>
    ''' Compares Picture with the previous one. Over the sensitivity (tbMotionSens: left is more
    ''' sensitive) the motion is raised: an e-mailed picture, the alarm and the recording the
    ''' security options ask for. Returns whether it was raised.
    ''' </summary>
    Public Function CheckMotion(ByVal Picture As Bitmap) As Boolean
        Dim Level As Integer = 0
        If LastMotionPicture IsNot Nothing Then Level = MotionLevel(LastMotionPicture, Picture)
        LastMotionPicture = Picture
        If frmSettings.cbSecurityShowDetection.Checked Then
            pbarMotion.Value = Level
            frmSettings.pbarMotion.Value = Level
        End If
        If Level <= frmSettings.tbMotionSens.Value Then Return False

        If frmSettings.cbSecuritySendEmail.Checked AndAlso (Now - LastMailSent).TotalSeconds >= Val(frmSettings.tbWaitBeforeSendNextPic.Text) Then
            LastMailSent = Now
            Picture.Save(Path.Combine(My.Settings.PicDir, "Rovio Email Image.jpg"), Imaging.ImageFormat.Jpeg)
            screencopy()
            If frmSettings.cbSecurityAudibleOn.Checked Then Beep()
        End If
        If frmSettings.cbSecurityRecord.Checked AndAlso Not frmVideo.vcx.IsCapturing Then StartRecording()
        Return True
    End Function
#End Region

#Region " Recording "
    ''' <summary>
    ''' The video file for Time in the security video folder (else PicDir). With a new file every
    ''' hour the name carries the hour.
    ''' </summary>
    Public Function RecordFileName(ByVal Time As Date) As String
        Dim Folder As String = frmSettings.tbSecurityPathVideoFile.Text
        If Folder = "" Then Folder = My.Settings.PicDir
        Return Path.Combine(Folder, "Rovio" & Time.ToString(If(frmSettings.cbSecurityNewFileHr.Checked, "yyyyMMdd_HH00", "yyyyMMdd_HHmmss")) & ".avi")
    End Function

    Public Sub StartRecording()
        RecordStarted = Now
        frmVideo.vcx.CapFilename = RecordFileName(RecordStarted)
        frmVideo.vcx.AllocCapFile(30)
        frmVideo.vcx.Connected = True
        If frmVideo.vcx.StartCapture() <> 0 Then
            lblRecordStatus.Text = "Capture failure"
            Exit Sub
        End If
        lblRecordStatus.Text = "Recording"
        TimerCamera.Start()
    End Sub

    ''' <summary>With a new file every hour, a recording started in an earlier hour goes on in a new file.</summary>
    Public Sub CheckRecordHour(ByVal Time As Date)
        If Not frmSettings.cbSecurityNewFileHr.Checked Then Exit Sub
        If Time.Date = RecordStarted.Date And Time.Hour = RecordStarted.Hour Then Exit Sub
        frmVideo.vcx.StopCapture()
        RecordStarted = Time
        frmVideo.vcx.CapFilename = RecordFileName(Time)
        frmVideo.vcx.StartCapture()
    End Sub
#End Region

#Region " Sound "
    ''' <summary>
    ''' Push to talk: records the PC microphone while the button is down, then sends the recording
    ''' to the robot's speaker.
    ''' </summary>
    Private Sub btTalk_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btTalk.MouseDown
        Try
            mciSendString("open new type waveaudio alias talk", Nothing, 0, 0)
            mciSendString("set talk bitspersample 16 channels 1 samplespersec 8000", Nothing, 0, 0)
            mciSendString("record talk", Nothing, 0, 0)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException Or TypeOf ex Is EntryPointNotFoundException
            ' no Windows sound library on this machine: nothing to record
        End Try
    End Sub

    Private Sub btTalk_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btTalk.MouseUp
        Dim FileName As String = Path.Combine(Path.GetTempPath(), "RovioTalk.wav")
        Try
            mciSendString("stop talk", Nothing, 0, 0)
            mciSendString("save talk """ & FileName & """", Nothing, 0, 0)
            mciSendString("close talk", Nothing, 0, 0)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException Or TypeOf ex Is EntryPointNotFoundException
            Exit Sub
        End Try
        If Not File.Exists(FileName) Then Exit Sub
        Dim request As HttpWebRequest = CType(WebRequest.Create(Var.IP_Address & "/GetAudio.cgi"), HttpWebRequest)
        SetRovioCredentials2(request)
        request.Method = "POST"
        request.ContentType = "audio/wav"
        Dim Sound As Byte() = File.ReadAllBytes(FileName)
        request.ContentLength = Sound.Length
        Using s As Stream = request.GetRequestStream()
            s.Write(Sound, 0, Sound.Length)
        End Using
        request.GetResponse().Close()
    End Sub

    ''' <summary>Mute toggles the PC's sound, so it is sent on every change of the box.</summary>
    Private Sub cbSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSound.CheckedChanged
        My.Settings.cbSound = cbSound.Checked
        Try
            SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Catch ex As Exception When TypeOf ex Is DllNotFoundException Or TypeOf ex Is EntryPointNotFoundException
            ' no Windows user library on this machine: no system mute
        End Try
    End Sub
#End Region

End Class
