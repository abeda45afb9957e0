' Loads stored values into the settings form and turns each edit on it into changes in shared
' state, saved settings and requests to the device at Var.IP_Address. The brightness and
' frame-rate scroll bars push every new value to other forms, to Var, to My.Settings (saved on
' each event) and, for brightness, to the capture control frmVideo.vcx. GetTuning and the Button5
' handler send an action=16 request, call RO.GetTunning, and copy RO's eight values into the
' spinners and then into Var. btApplyTuning does the reverse: it rejects any zero spinner, then
' sends all eight values in one action=15 query. LoadLEDS only reads settings into controls; it
' never writes them back.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies 128 pattern text boxes (8 rows × 16), 8 cbPat and 14 cbPrePat check boxes from the
    ''' matching My.Settings entries. Each control name matches its setting name apart from letter
    ''' case, so adding a control means adding both the setting and a line here.
    ''' </summary>
    Sub LoadLEDS()
        tbSq1P1.Text = My.Settings.tbsq1p1
        tbSq1P2.Text = My.Settings.tbsq1p2
        tbSq1P3.Text = My.Settings.tbsq1p3
        tbSq1P4.Text = My.Settings.tbsq1p4
        tbSq1P5.Text = My.Settings.tbsq1p5
        tbSq1P6.Text = My.Settings.tbsq1p6
        tbSq1P7.Text = My.Settings.tbsq1p7
        tbSq1P8.Text = My.Settings.tbsq1p8
        tbSq1P9.Text = My.Settings.tbsq1p9
        tbSq1P10.Text = My.Settings.tbsq1p10
        tbSq1P11.Text = My.Settings.tbsq1p11
        tbSq1P12.Text = My.Settings.tbsq1p12
        tbSq1P13.Text = My.Settings.tbsq1p13
        tbSq1P14.Text = My.Settings.tbsq1p14
        tbSq1P15.Text = My.Settings.tbsq1p15
        tbSq1P16.Text = My.Settings.tbsq1p16

        tbSq2P1.Text = My.Settings.tbsq2p1
        tbSq2P2.Text = My.Settings.tbsq2p2
        tbSq2P3.Text = My.Settings.tbsq2p3
        tbSq2P4.Text = My.Settings.tbsq2p4
        tbSq2P5.Text = My.Settings.tbsq2p5
        tbSq2P6.Text = My.Settings.tbsq2p6
        tbSq2P7.Text = My.Settings.tbsq2p7
        tbSq2P8.Text = My.Settings.tbsq2p8
        tbSq2P9.Text = My.Settings.tbsq2p9
        tbSq2P10.Text = My.Settings.tbsq2p10
        tbSq2P11.Text = My.Settings.tbsq2p11
        tbSq2P12.Text = My.Settings.tbsq2p12
        tbSq2P13.Text = My.Settings.tbsq2p13
        tbSq2P14.Text = My.Settings.tbsq2p14
        tbSq2P15.Text = My.Settings.tbsq2p15
        tbSq2P16.Text = My.Settings.tbsq2p16

        tbSq3P1.Text = My.Settings.tbsq3p1
        tbSq3P2.Text = My.Settings.tbsq3p2
        tbSq3P3.Text = My.Settings.tbsq3p3
        tbSq3P4.Text = My.Settings.tbsq3p4
        tbSq3P5.Text = My.Settings.tbsq3p5
        tbSq3P6.Text = My.Settings.tbsq3p6
        tbSq3P7.Text = My.Settings.tbsq3p7
        tbSq3P8.Text = My.Settings.tbsq3p8
        tbSq3P9.Text = My.Settings.tbsq3p9
        tbSq3P10.Text = My.Settings.tbsq3p10
        tbSq3P11.Text = My.Settings.tbsq3p11
        tbSq3P12.Text = My.Settings.tbsq3p12
        tbSq3P13.Text = My.Settings.tbsq3p13
        tbSq3P14.Text = My.Settings.tbsq3p14
        tbSq3P15.Text = My.Settings.tbsq3p15
        tbSq3P16.Text = My.Settings.tbsq3p16

        tbSq4P1.Text = My.Settings.tbsq4p1
        tbSq4P2.Text = My.Settings.tbsq4p2
        tbSq4P3.Text = My.Settings.tbsq4p3
        tbSq4P4.Text = My.Settings.tbsq4p4
        tbSq4P5.Text = My.Settings.tbsq4p5
        tbSq4P6.Text = My.Settings.tbsq4p6
        tbSq4P7.Text = My.Settings.tbsq4p7
        tbSq4P8.Text = My.Settings.tbsq4p8
        tbSq4P9.Text = My.Settings.tbsq4p9
        tbSq4P10.Text = My.Settings.tbsq4p10
        tbSq4P11.Text = My.Settings.tbsq4p11
        tbSq4P12.Text = My.Settings.tbsq4p12
        tbSq4P13.Text = My.Settings.tbsq4p13
        tbSq4P14.Text = My.Settings.tbsq4p14
        tbSq4P15.Text = My.Settings.tbsq4p15
        tbSq4P16.Text = My.Settings.tbsq4p16

        tbSq5P1.Text = My.Settings.tbsq5p1
        tbSq5P2.Text = My.Settings.tbsq5p2
        tbSq5P3.Text = My.Settings.tbsq5p3
        tbSq5P4.Text = My.Settings.tbsq5p4
        tbSq5P5.Text = My.Settings.tbsq5p5
        tbSq5P6.Text = My.Settings.tbsq5p6
        tbSq5P7.Text = My.Settings.tbsq5p7
        tbSq5P8.Text = My.Settings.tbsq5p8
        tbSq5P9.Text = My.Settings.tbsq5p9
        tbSq5P10.Text = My.Settings.tbsq5p10
        tbSq5P11.Text = My.Settings.tbsq5p11
        tbSq5P12.Text = My.Settings.tbsq5p12
        tbSq5P13.Text = My.Settings.tbsq5p13
        tbSq5P14.Text = My.Settings.tbsq5p14
        tbSq5P15.Text = My.Settings.tbsq5p15
        tbSq5P16.Text = My.Settings.tbsq5p16

        tbSq6P1.Text = My.Settings.tbsq6p1
        tbSq6P2.Text = My.Settings.tbsq6p2
        tbSq6P3.Text = My.Settings.tbsq6p3
        tbSq6P4.Text = My.Settings.tbsq6p4
        tbSq6P5.Text = My.Settings.tbsq6p5
        tbSq6P6.Text = My.Settings.tbsq6p6
        tbSq6P7.Text = My.Settings.tbsq6p7
        tbSq6P8.Text = My.Settings.tbsq6p8
        tbSq6P9.Text = My.Settings.tbsq6p9
        tbSq6P10.Text = My.Settings.tbsq6p10
        tbSq6P11.Text = My.Settings.tbsq6p11
        tbSq6P12.Text = My.Settings.tbsq6p12
        tbSq6P13.Text = My.Settings.tbsq6p13
        tbSq6P14.Text = My.Settings.tbsq6p14
        tbSq6P15.Text = My.Settings.tbsq6p15
        tbSq6P16.Text = My.Settings.tbsq6p16

        tbSq7P1.Text = My.Settings.tbsq7p1
        tbSq7P2.Text = My.Settings.tbsq7p2
        tbSq7P3.Text = My.Settings.tbsq7p3
        tbSq7P4.Text = My.Settings.tbsq7p4
        tbSq7P5.Text = My.Settings.tbsq7p5
        tbSq7P6.Text = My.Settings.tbsq7p6
        tbSq7P7.Text = My.Settings.tbsq7p7
        tbSq7P8.Text = My.Settings.tbsq7p8
        tbSq7P9.Text = My.Settings.tbsq7p9
        tbSq7P10.Text = My.Settings.tbsq7p10
        tbSq7P11.Text = My.Settings.tbsq7p11
        tbSq7P12.Text = My.Settings.tbsq7p12
        tbSq7P13.Text = My.Settings.tbsq7p13
        tbSq7P14.Text = My.Settings.tbsq7p14
        tbSq7P15.Text = My.Settings.tbsq7p15
        tbSq7P16.Text = My.Settings.tbsq7p16

        tbSq8P1.Text = My.Settings.tbsq8p1
        tbSq8P2.Text = My.Settings.tbsq8p2
        tbSq8P3.Text = My.Settings.tbsq8p3
        tbSq8P4.Text = My.Settings.tbsq8p4
        tbSq8P5.Text = My.Settings.tbsq8p5
        tbSq8P6.Text = My.Settings.tbsq8p6
        tbSq8P7.Text = My.Settings.tbsq8p7
        tbSq8P8.Text = My.Settings.tbsq8p8
        tbSq8P9.Text = My.Settings.tbsq8p9
        tbSq8P10.Text = My.Settings.tbsq8p10
        tbSq8P11.Text = My.Settings.tbsq8p11
        tbSq8P12.Text = My.Settings.tbsq8p12
        tbSq8P13.Text = My.Settings.tbsq8p13
        tbSq8P14.Text = My.Settings.tbsq8p14
        tbSq8P15.Text = My.Settings.tbsq8p15
        tbSq8P16.Text = My.Settings.tbsq8p16

        cbPat1.Checked = My.Settings.cbPat1
        cbPat2.Checked = My.Settings.cbPat2
        cbPat3.Checked = My.Settings.cbPat3
        cbPat4.Checked = My.Settings.cbPat4
        cbPat5.Checked = My.Settings.cbPat5
        cbPat6.Checked = My.Settings.cbPat6
        cbPat7.Checked = My.Settings.cbPat7
        cbPat8.Checked = My.Settings.cbPat8

        cbPrePat1.Checked = My.Settings.cbPrePat1
        cbPrePat2.Checked = My.Settings.cbPrePat2
        cbPrePat3.Checked = My.Settings.cbPrePat3
        cbPrePat4.Checked = My.Settings.cbPrePat4
        cbPrePat5.Checked = My.Settings.cbPrePat5
        cbPrePat6.Checked = My.Settings.cbPrePat6
        cbPrePat7.Checked = My.Settings.cbPrePat7
        cbPrePat8.Checked = My.Settings.cbPrePat8
        cbPrePat9.Checked = My.Settings.cbPrePat9
        cbPrePat10.Checked = My.Settings.cbPrePat10
        cbPrePat11.Checked = My.Settings.cbPrePat11
        cbPrePat12.Checked = My.Settings.cbPrePat12
        cbPrePat13.Checked = My.Settings.cbPrePat13
        cbPrePat14.Checked = My.Settings.cbPrePat14
    End Sub

    ''' <summary>
    ''' The two checks cover both states, so the status window is shown on every check and closed on
    ''' every uncheck.
    ''' </summary>
    Private Sub cbShowStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowStatus.CheckedChanged
        If cbShowStatus.Checked = True Then : frmStatusWindow.Show()
        End If
        If cbShowStatus.Checked = False Then : frmStatusWindow.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sends one slider value to five places on every Scroll event, including each step of a drag.
    ''' For example, a value of 40 sets both brightness fields to 40, lblLevel to "40" and this
    ''' label to "Brightness 40".
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        frmVideo.brightness = HScrollBar1.Value
        Var.brightness = HScrollBar1.Value
        frmControl.lblLevel.Text = "" & HScrollBar1.Value
        frmControl.tbBrightness.Value = HScrollBar1.Value
        labelBrightness.Text = "Brightness " & HScrollBar1.Value

        ' The capture device is only changed while video mode is on. Otherwise the value is just
        ' stored and waits in Var.brightness.
        If frmControl.ckbVideoMode.Checked = True Then
            frmVideo.vcx.set_VideoProcAmp(VIDEOCAPXLib.VidCapProcAmpProperty.VidProcAmp_Brightness, Var.brightness)
        End If

        ' The value is saved on every Scroll event, so the last position survives even if the form
        ' is never closed normally.
        My.Settings.Brightness = HScrollBar1.Value
        My.Settings.Save()
    End Sub

    Private Sub labelBrightness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labelBrightness.Click
        ' Assigning Value does not raise Scroll, so the brightness and its setting are set to 0 here.
        HScrollBar1.Value = 0
        frmVideo.brightness = 0
        Var.brightness = 0

        frmControl.tbBrightness.Value = 0
        ' Gives "Brightness Off  0", because the scroll bar was just set to 0.
        labelBrightness.Text = "Brightness Off  " & HScrollBar1.Value

        If frmControl.ckbVideoMode.Checked = True Then
            frmVideo.vcx.set_VideoProcAmp(VIDEOCAPXLib.VidCapProcAmpProperty.VidProcAmp_Brightness, Var.brightness)
        End If
        My.Settings.Brightness = 0
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Maps the check box to an integer flag in Var: 1 when checked, 0 when unchecked.
    ''' </summary>
    Private Sub cbInvertJPG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInvertJPG.CheckedChanged
        If cbInvertJPG.Checked = True Then
            Var.invertPic = 1
        End If
        If cbInvertJPG.Checked = False Then
            Var.invertPic = 0
        End If

    End Sub

    Private Sub Button4_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4_Reset.Click
        Dim X As Integer

        ' MsgBox returns a MsgBoxResult. OK is 1 and Cancel is 2, so only OK goes on to the
        ' reboot.
        X = MsgBox("Click OK if you want to Reset your Rovio. Reseting your Rovio will also close Rovio Commander II.", _
                    MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal + MsgBoxStyle.Information, "Message Box")

        If X = 1 Then
            ' The reboot request goes out first. After that, capture is stopped and settings are
            ' saved before the video form and this form are torn down.
            Var.Cmd = Var.IP_Address & "/Reboot.cgi"
            frmControl.WowweeRovioRequest(Var.Cmd, "")

            ' Capture is stopped before frmVideo is disposed, while vcx is still usable.
            frmVideo.vcx.StopCapture()
            My.Settings.Save()
            frmVideo.Dispose()
            frmVideo.Close()
            Me.Close()
            Close()
        End If

    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        ' Builds a URL such as "<IP>/ChangeFramerate.cgi?Framerate=15" from the current slider
        ' value and sends it on every Scroll event.
        Var.Cmd = Var.IP_Address & "/ChangeFramerate.cgi?Framerate=" & HScrollBar2.Value
        frmControl.WowweeRovioRequest(Var.Cmd, "")

        ' Str() puts a leading space before non-negative numbers, so 15 shows as "Frame Rate
        ' (fps)= 15".
        Label16_FrameRate.Text = "Frame Rate (fps)=" & Str(HScrollBar2.Value)
        My.Settings.fps = HScrollBar2.Value
        My.Settings.Save()
    End Sub

    Private Sub Label16_FrameRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16_FrameRate.Click

        ' Sends the saved rate again rather than the slider's value, so the device gets back in
        ' step with My.Settings.fps.
        Var.Cmd = Var.IP_Address & "/ChangeFramerate.cgi?Framerate=" & My.Settings.fps
        frmControl.WowweeRovioRequest(Var.Cmd, "")

        ' Setting Value in code does not raise Scroll, so this line sends no second request and
        ' does not save again.
        HScrollBar2.Value = My.Settings.fps
        Label16_FrameRate.Text = "Frame Rate (fps)=" & Str(HScrollBar2.Value)

    End Sub

    ''' <summary>
    ''' Same steps as GetTuning, but with no user-name check, so a click always asks the device for
    ''' its tuning.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=16"
        frmControl.WowweeRovioRequest(Var.Cmd, "")
        ' RO.GetTunning is called right after the action=16 request; the eight RO members read
        ' below are used after this call.
        RO.GetTunning()
        frmStatusWindow.tbStatusWindow.Text = RO.LastTuningString

        ' Each value must lie within its spinner's Minimum and Maximum, or assigning Value throws
        ' ArgumentOutOfRangeException.
        NumericUpDown1_LeftRightSpeed.Value = RO.LeftRight
        NumericUpDown2_Forward_Speed.Value = RO.Forward
        NumericUpDown3_Reverse_Speed.Value = RO.Reverse
        NumericUpDown4_ManualDriveSpeed.Value = RO.ManDrive
        NumericUpDown5DriveTurnSpeed.Value = RO.DriveTurn
        NumericUpDown6HomingTurnSpeed.Value = RO.HomingTurn
        NumericUpDown7ManualTurnSpeed.Value = RO.ManTurn
        NumericUpDown8DockingTimeout.Value = RO.DockTimeout

        ' Var's speeds are copied back from the spinners, not from RO, so Var holds whatever the
        ' spinners accepted. The docking timeout stays only in its spinner.
        Var.LeftRightSpeed = NumericUpDown1_LeftRightSpeed.Value
        Var.ForwardSpeed = NumericUpDown2_Forward_Speed.Value
        Var.ReverseSpeed = NumericUpDown3_Reverse_Speed.Value
        Var.ManuelDriveSpeed = NumericUpDown4_ManualDriveSpeed.Value
        Var.DriveTurnSpeed = NumericUpDown5DriveTurnSpeed.Value
        Var.HomingSpeed = NumericUpDown6HomingTurnSpeed.Value
        Var.ManualTrunSpeed = NumericUpDown7ManualTurnSpeed.Value
    End Sub

    ''' <summary>
    ''' Returns at once when the stored user name is "cam", leaving the spinners and Var unchanged.
    ''' Otherwise it does the same as the Button5 handler.
    ''' </summary>
    Public Sub GetTuning()
        If My.Settings.UserName = "cam" Then
            Exit Sub
        End If

        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=16"
        frmControl.WowweeRovioRequest(Var.Cmd, "")
        RO.GetTunning()
        frmStatusWindow.tbStatusWindow.Text = RO.LastTuningString

        NumericUpDown1_LeftRightSpeed.Value = RO.LeftRight
        NumericUpDown2_Forward_Speed.Value = RO.Forward
        NumericUpDown3_Reverse_Speed.Value = RO.Reverse
        NumericUpDown4_ManualDriveSpeed.Value = RO.ManDrive
        NumericUpDown5DriveTurnSpeed.Value = RO.DriveTurn
        NumericUpDown6HomingTurnSpeed.Value = RO.HomingTurn
        NumericUpDown7ManualTurnSpeed.Value = RO.ManTurn
        NumericUpDown8DockingTimeout.Value = RO.DockTimeout

        Var.LeftRightSpeed = NumericUpDown1_LeftRightSpeed.Value
        Var.ForwardSpeed = NumericUpDown2_Forward_Speed.Value
        Var.ReverseSpeed = NumericUpDown3_Reverse_Speed.Value
        Var.ManuelDriveSpeed = NumericUpDown4_ManualDriveSpeed.Value
        Var.DriveTurnSpeed = NumericUpDown5DriveTurnSpeed.Value
        Var.HomingSpeed = NumericUpDown6HomingTurnSpeed.Value
        Var.ManualTrunSpeed = NumericUpDown7ManualTurnSpeed.Value
    End Sub

    Private Sub btApplyTuning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btApplyTuning.Click

        ' Each pair appends one "&Name=value" and then rejects a zero. Every check runs before
        ' anything is sent, so a single zero cancels the whole request and leaves Var unchanged.
        Dim s As String = "&LeftRight=" & NumericUpDown1_LeftRightSpeed.Value
        If NumericUpDown1_LeftRightSpeed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&Forward=" & NumericUpDown2_Forward_Speed.Value
        If NumericUpDown2_Forward_Speed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&Reverse=" & NumericUpDown3_Reverse_Speed.Value
        If NumericUpDown3_Reverse_Speed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&ManDrive=" & NumericUpDown4_ManualDriveSpeed.Value
        If NumericUpDown4_ManualDriveSpeed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&DriveTurn=" & NumericUpDown5DriveTurnSpeed.Value
        If NumericUpDown5DriveTurnSpeed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&HomingTurn=" & NumericUpDown6HomingTurnSpeed.Value
        If NumericUpDown6HomingTurnSpeed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&ManTurn=" & NumericUpDown7ManualTurnSpeed.Value
        If NumericUpDown7ManualTurnSpeed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        s = s & "&DockTimeout=" & NumericUpDown8DockingTimeout.Value
        ' A zero docking timeout is rejected with the same message as the speeds.
        If NumericUpDown8DockingTimeout.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
            Exit Sub
        End If

        ' Gives for example
        ' "<IP>/rev.cgi?Cmd=nav&action=15&LeftRight=5&Forward=5&…&DockTimeout=30", with the keys
        ' in the order they were appended.
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=15" & s
        frmControl.WowweeRovioRequest(Var.Cmd, "")

        ' Var is updated only after the request has been sent, and only for the seven speeds.
        Var.LeftRightSpeed = NumericUpDown1_LeftRightSpeed.Value
        Var.ForwardSpeed = NumericUpDown2_Forward_Speed.Value
        Var.ReverseSpeed = NumericUpDown3_Reverse_Speed.Value
        Var.ManuelDriveSpeed = NumericUpDown4_ManualDriveSpeed.Value
        Var.DriveTurnSpeed = NumericUpDown5DriveTurnSpeed.Value
        Var.HomingSpeed = NumericUpDown6HomingTurnSpeed.Value
        Var.ManualTrunSpeed = NumericUpDown7ManualTurnSpeed.Value

    End Sub

    ''' <summary>
    ''' Shows the message first and then opens the capture control's crossbar dialog. MsgBox is
    ''' modal, so the dialog appears only after the message is dismissed.
    ''' </summary>
    Private Sub tbVideoSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVideoSettings.Click
        MsgBox("There are no Settings for your Rovio.  Please use Configure DLL for the Rovio.")
        frmVideo.vcx.ShowVideoCrossbarDlg()
    End Sub


End Class
