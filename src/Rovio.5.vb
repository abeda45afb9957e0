Partial Public Class Rovio

    ''' <summary>
    ''' The last step of login: brings up the robot's live video in this window. The window's own
    ''' copies of the login's values take Var's, so its requests go to the robot the login reached;
    ''' its login fields show that login and its tuning is read from the robot; then its picture,
    ''' drive and status timers start and the window shows.
    ''' </summary>
    Public Sub VLC()
        IP_Address = Var.IP_Address
        SignOn = Var.SignOn
        invertPic = Var.invertPic
        brightness = Var.brightness
        ' The login fields are copied from the main window's boxes rather than from Var, so they
        ' show exactly what was typed there, the port included.
        txtIpAddress.Text = frmControl.txtIpAddress.Text
        txtPort.Text = frmControl.txtPort.Text
        txtbxUser.Text = frmControl.txtbxUser.Text
        ' PasswordChar is set before the text arrives, so the password is never drawn in plain.
        txtbxPassword.PasswordChar = "*"c
        txtbxPassword.Text = frmControl.txtbxPassword.Text
        ' A direct call rather than PerformClick, so the handler runs even while Button5 is
        ' disabled or hidden.
        Button5_Click(Button5, EventArgs.Empty)
        ' The timers start only after every field above is set, so their first ticks use this
        ' login's values; Show comes last, so the window appears with everything running.
        TimerVideo.Start()
        TimerMove.Start()
        T2.Start()
        Show()
    End Sub

    ''' <summary>
    ''' (Re)starts the capture into the file RecordOn gave the capture control.
    ''' </summary>
    Private Sub restartCamRecord()
        frmVideo.vcx.Connected = True
        frmVideo.vcx.Preview = True
        ' StartCapture's result picks the outcome: -1 and -2 each show their own message and leave
        ' the status label as it was, and any other value shows Recording on the main window.
        Dim start As Integer = frmVideo.vcx.StartCapture()
        If start = -1 Then
            MsgBox("Capture Failure,Video, Audio Compressor not correct or capture file opening")
        ElseIf start = -2 Then
            MsgBox("Capture file not found")
        Else
            frmControl.lblRecordStatus.Text = "Recording"
        End If
    End Sub

    ''' <summary>
    ''' Clears the main window's recording label as well, unlike Pause_Click, which only stops the
    ''' capture.
    ''' </summary>
    Private Sub RestartCamStop()
        frmVideo.vcx.StopCapture()
        frmControl.lblRecordStatus.Text = ""
    End Sub

#Region " Head "
    Private Sub lblHigh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHigh2.Click
        ' drive=11 moves the head to its high position; the main window's pbHeadUp sends the same
        ' code and sets its slider to 3.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=11"
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub

    Private Sub lblMedium2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMedium2.Click
        ' drive=13 is the middle position, the code the main window's pbHeadMiddle sends.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=13"
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub

    Private Sub lblLow2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLow2.Click
        ' drive=12 is the low position, the code the main window's pbHeadDown sends.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=12"
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub

    ' A nudge is one head move followed at once by drive=0, as the joystick buttons do.
    Private Sub lblNudgeUP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNudgeUP2.Click
        frmControl.WowweeRovioRequest(IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=11", "")
        frmControl.WowweeRovioRequest(IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=0", "")
    End Sub

    Private Sub lblNudge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNudge2.Click
        frmControl.WowweeRovioRequest(IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=12", "")
        frmControl.WowweeRovioRequest(IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=0", "")
    End Sub

    ' TrackBar2 runs 1 low, 2 middle, 3 high.
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' Choose is 1-based: Value 1 gives 12 (low), 2 gives 13 and 3 gives 11 (high), which
        ' matches the main window's slider, where 3 is up. A Value outside 1..3 makes Choose
        ' return Nothing, so nothing follows drive=.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & Choose(TrackBar2.Value, 12, 13, 11)
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub

    Private Sub Button11SetHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11SetHome.Click
        ' action=14 is sent at once here, while the main window's pbSetHome_Click sends the same
        ' request only after an OK.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=14"
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub
#End Region

#Region " Extra turns "
    Private Sub PictureBox22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseDown
        ' A press only sets the shared drive state. The main window's timerMove_Tick sends MoveMe
        ' with that state on each tick while Move_Rovio stays 1. The speed comes from the
        ' left/right speed box, which TrackBar1 also sets.
        Mouse_down = 1
        Speed = NumericUpDown1_LeftRightSpeed.Value
        Direction = "105"
        Move_Rovio = 1
    End Sub

    Private Sub PictureBox23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseDown
        Mouse_down = 1
        Speed = NumericUpDown1_LeftRightSpeed.Value
        Direction = "106"
        Move_Rovio = 1
    End Sub

    ''' <summary>
    ''' One handler serves both buttons. Clearing Move_Rovio lets timerMove_Tick send a single
    ''' drive=0 on its next tick. Angle is left as it was, and MoveMe appends it whenever it is not
    ''' empty.
    ''' </summary>
    Private Sub PictureBox22_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseUp, PictureBox23.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
    End Sub
#End Region

#Region " Zoom and screen size "
    ' Each step in shows a centre part of the picture one quarter smaller, stretched to the box.
    Private Sub pbZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbZoomIn.Click
        ' zoomValue stays within 0..8. ZoomPicture divides by 4 + zoomValue, so 0 shows the whole
        ' picture and 8 shows one third of each side.
        If zoomValue < 8 Then zoomValue = zoomValue + 1
    End Sub

    Private Sub pbZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbZoomOut.Click
        If zoomValue > 0 Then zoomValue = zoomValue - 1
    End Sub

    Private Function ZoomPicture(ByVal Source As Image) As Image
        ' For a 640 x 480 picture at zoomValue 4: w = 640*4\8 = 320 and h = 240, so the 320 x 240
        ' part starting at (160, 120) is drawn over the full 640 x 480, a 2x zoom. On odd sizes
        ' the integer division drops the remainder.
        Dim w As Integer = Source.Width * 4 \ (4 + zoomValue)
        Dim h As Integer = Source.Height * 4 \ (4 + zoomValue)
        ' Each call returns a new bitmap of the source's size; the source is only read, and both
        ' bitmaps stay with the caller.
        Dim Zoomed As New Bitmap(Source.Width, Source.Height)
        Using g As Graphics = Graphics.FromImage(Zoomed)
            g.DrawImage(Source, New Rectangle(0, 0, Source.Width, Source.Height), (Source.Width - w) \ 2, (Source.Height - h) \ 2, w, h, GraphicsUnit.Pixel)
        End Using
        Return Zoomed
    End Function

    ' The window takes the size the button names, e.g. rbScreen1024x768 gives 1024 x 768.
    Private Sub rbScreen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbScreen800x600.CheckedChanged, rbScreen1024x768.CheckedChanged, rbScreen1280x1024.CheckedChanged, rbScreen1920x1080.CheckedChanged
        ' sender is read late-bound as a radio button. Every change also fires for the button
        ' being unticked, and that call leaves here.
        If Not sender.Checked Then Exit Sub
        ' "rbScreen" is 8 characters, so Mid from 9 gives for example "1024x768"; Split then gives
        ' "1024" and "768", which late-bound conversion turns into the width and height.
        rbScreenSize = Mid(sender.Name, 9)
        Me.Size = New Size(Split(rbScreenSize, "x")(0), Split(rbScreenSize, "x")(1))
    End Sub
#End Region

#Region " Record pause and resume "
    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        ' Only stops the capture, so the main window's label still shows its text, unlike
        ' RestartCamStop; the buttons swap so that only Resume can be pressed.
        frmVideo.vcx.StopCapture()
        Pause.Enabled = False
        butResume.Enabled = True
    End Sub

    Private Sub butResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butResume.Click
        ' Pause is enabled again whatever StartCapture returned; a failure shows only
        ' restartCamRecord's message.
        restartCamRecord()
        Pause.Enabled = True
        butResume.Enabled = False
    End Sub
#End Region

#Region " Timers and the other settings tabs "
    Private Sub HScrollBarTimerMove_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarTimerMove.Scroll
        ' The new interval takes effect at once, even while the timer runs, and the label shows
        ' the value now in use.
        TimerMove.Interval = HScrollBarTimerMove.Value
        labelTimerMove.Text = "Timer2 Move " & CStr(TimerMove.Interval)
    End Sub

    Private Sub HScrollBarTimerVideo_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarTimerVideo.Scroll
        TimerVideo.Interval = HScrollBarTimerVideo.Value
        Label_TimerVideo.Text = "Timer3 Video " & CStr(TimerVideo.Interval)
    End Sub

    Private Sub hsTimerGadgets_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsTimerGadgets.Scroll
        ' T2 is the status timer that VLC starts; TimerLights below is only retimed here, not
        ' started.
        T2.Interval = hsTimerGadgets.Value
        labelTimerGadgets.Text = "Gadgets " & CStr(T2.Interval)
    End Sub

    Private Sub hsRunLights_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsRunLights.Scroll
        TimerLights.Interval = hsRunLights.Value
        labelTimerLights.Text = "Lights " & CStr(TimerLights.Interval)
    End Sub

    Private Sub CodecQuality_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodecQuality.ValueChanged
        frmVideo.vcx.VideoCodecQuality = CodecQuality.Value
    End Sub

    Private Sub tbxBumperSticker_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxBumperSticker.TextChanged
        ' The sticker label follows each keystroke.
        lblBumperSticker.Text = tbxBumperSticker.Text
    End Sub

    Private Sub btFrmDbug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFrmDbug.Click
        frmDebug.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        frmRovioHelp.Show()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click, PictureBox13.Click, PictureBox14.Click
        ' The three donate pictures share this handler and open the same default Donate window;
        ' calling Show on one that is already open leaves it open.
        Donate.Show()
    End Sub
#End Region

#Region " Login, speed and the options shared with the main and settings windows "
    ''' <summary>
    ''' Logs in with this window's fields through the main window's login.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        ' The main window does the actual login, so this window's fields are copied into its boxes
        ' first and its login reads them as if they had been typed there.
        frmControl.txtIpAddress.Text = txtIpAddress.Text
        frmControl.txtPort.Text = txtPort.Text
        frmControl.txtbxUser.Text = txtbxUser.Text
        frmControl.txtbxPassword.Text = txtbxPassword.Text
        ' PerformClick raises Click only on a button that can be selected, so it is enabled first,
        ' whatever state the main window left it in.
        frmControl.btnLogin.Enabled = True
        frmControl.btnLogin.PerformClick()
    End Sub

    ''' <summary>
    ''' The speed bar sets the speed the pad's forward, reverse and side buttons send.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' All three speed boxes take the bar's value. Setting a NumericUpDown outside its
        ' Minimum..Maximum throws, so the boxes' range must cover the bar's.
        NumericUpDown1_LeftRightSpeed.Value = TrackBar1.Value
        NumericUpDown2_Forward_Speed.Value = TrackBar1.Value
        NumericUpDown3_Reverse_Speed.Value = TrackBar1.Value
    End Sub

    ' IR and the mic and speaker bars act through the settings window's own controls and handlers.
    Private Sub CheckBoxIRradar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIRradar.Click
        ' Setting Checked in code raises CheckedChanged but not Click, so the settings window's
        ' Click handler is called directly to act on the new state.
        frmSettings.CheckBoxIRradar.Checked = CheckBoxIRradar.Checked
        frmSettings.CheckBoxIRradar_Click(sender, e)
    End Sub

    Private Sub tbrMic_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrMic.Scroll
        ' Setting Value in code raises ValueChanged, not Scroll, hence the direct call to the
        ' settings window's Scroll handler; the speaker bar below works the same way.
        frmSettings.tbMic.Value = tbrMic.Value
        frmSettings.tbMic_Scroll(sender, e)
    End Sub

    Private Sub tbrSpeaker_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrSpeaker.Scroll
        frmSettings.tbSpeaker.Value = tbrSpeaker.Value
        frmSettings.tbSpeaker_Scroll(sender, e)
    End Sub

    ''' <summary>
    ''' An option of this window that the settings or the main window has under the same name and
    ''' kind hands its value to that control, whose own handler keeps, sends or opens what it does.
    ''' </summary>
    Private Sub SharedOption_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CheckBox2.Click, cbAutoLogin.CheckedChanged, cbBlueLights.CheckedChanged, cbCharge.CheckedChanged, _
        cbInvertVideo.CheckedChanged, cbJoyStickMode.CheckedChanged, cbSaveUserPassword.CheckedChanged, _
        cbSecurityAudibleOn.CheckedChanged, cbSecurityCam.CheckedChanged, cbSecurityNewFileHr.CheckedChanged, _
        cbSecurityRecord.CheckedChanged, cbSecuritySendEmail.CheckedChanged, cbSecurityShowDetection.CheckedChanged, _
        tbCharge.TextChanged, tbSecurityPathVideoFile.TextChanged, tbWaitBeforeSendNextPic.TextChanged, _
        tbMotionSens.Scroll, RadioButton1_Res.CheckedChanged, _
        cbSound.CheckedChanged, ckbDefaultMPEG.CheckedChanged, ckbVideoMode.CheckedChanged, CheckBox6.CheckedChanged
        ' Controls.Find searches nested containers by Name. A namesake in the settings window is
        ' preferred, and the main window is tried only when there is none; a name found in neither
        ' makes the (0) index throw.
        Dim Found = frmSettings.Controls.Find(sender.Name, True)
        Dim Same As Object = If(Found.Length > 0, Found(0), frmControl.Controls.Find(sender.Name, True)(0))
        ' Sender and target are late-bound Objects, so the sender's kind picks the property to
        ' copy, and the target is taken to be of the same kind.
        If TypeOf sender Is TextBox Then
            Same.Text = sender.Text
        ElseIf TypeOf sender Is TrackBar Then
            Same.Value = sender.Value
        ElseIf TypeOf sender Is RadioButton Then
            ' The settings window's resolution buttons act on Click.
            If sender.Checked Then InvokeOnClick(Same, e)
        Else
            ' Check boxes land here, CheckBox2 too, although it is handled on Click. Setting
            ' Checked on the target raises its CheckedChanged, though not its Click.
            Same.Checked = sender.Checked
        End If
    End Sub
#End Region

End Class
