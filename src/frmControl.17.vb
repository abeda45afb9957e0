Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While a pad button, a drive key or the on-screen stick holds Move_Rovio (or key_down) at 1,
    ''' sends the drive request every tick (MoveMe); after the release, one stop (drive=0).
    ''' </summary>
    Private Sub timerMove_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerMove.Tick
        Static Moving As Boolean
        If Move_Rovio = 1 Or key_down = 1 Then
            Label28RovioStatus.Text = "Status: Moving"
            MoveMe()
            Moving = True
        ElseIf Moving Then
            Moving = False
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=0"
            WowweeRovioRequest(Cmd, "")
        End If
    End Sub

    Private Sub pbHeadUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadUp.Click, Label4.Click
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=11"
        WowweeRovioRequest(Cmd, "")
        TrackBar2.Value = 3
    End Sub

    Private Sub pbHeadMiddle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadMiddle.Click, Label5.Click
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=13"
        WowweeRovioRequest(Cmd, "")
        TrackBar2.Value = 2
    End Sub

    Private Sub pbHeadDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadDown.Click, Label6.Click
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=12"
        WowweeRovioRequest(Cmd, "")
        TrackBar2.Value = 1
    End Sub

    ''' <summary>
    ''' Moving the head slider moves the head to that level (3 up, 2 middle, 1 down).
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Select Case TrackBar2.Value
            Case 3 : pbHeadUp_Click(sender, e)
            Case 2 : pbHeadMiddle_Click(sender, e)
            Case 1 : pbHeadDown_Click(sender, e)
        End Select
    End Sub

    Private Sub pbSetHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSetHome.Click
        ' Only OK saves the new dock position.
        If MsgBox("Click OK if you want to change your home position.", _
                  MsgBoxStyle.Information + MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal, "Message Box") = vbOK Then
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=14"
            WowweeRovioRequest(Cmd, "")
        End If
    End Sub

    Private Sub tbOpc_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOpc.Scroll
        Me.Opacity = 0.1 + (tbOpc.Value / 100)
    End Sub

    Private Sub cbMiniControl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMiniControl.CheckedChanged
        If cbMiniControl.Checked Then
            frmControlMini.Show()
        Else
            frmControlMini.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Copies the status TimerGadgets_Tick has just shown into the mini window's gadgets while it is
    ''' open. Its battery bar (1..5) uses the bands of the averaged BattVal; full while charging.
    ''' </summary>
    Private Sub FeedMini()
        If Not cbMiniControl.Checked Then Exit Sub
        frmControlMini.lbStatus.Text = Label28RovioStatus.Text
        frmControlMini.ProgressBar1WIFI.Value = ProgressBar1WIFI.Value
        frmControlMini.ProgressBarNav.Value = ProgressBarNav.Value
        frmControlMini.pbObstacle.Visible = RO.ObstacleFlag
        If RO.CurrentlyCharging Then
            frmControlMini.ProgressBarBATT.Value = 5
        ElseIf BattVal > 108 Then
            frmControlMini.ProgressBarBATT.Value = IIf(BattVal >= 122, 5, IIf(BattVal >= 118, 4, IIf(BattVal >= 115, 3, IIf(BattVal >= 112, 2, 1))))
        End If
    End Sub

    ''' <summary>
    ''' Ticked (the default), the on-screen stick is hidden and cannot drive. The stick lies below
    ''' the group's designed height (140), so the group grows over what is below it while the stick
    ''' shows.
    ''' </summary>
    Private Sub cbDisableJoystick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDisableJoystick.CheckedChanged
        PanelStick.Visible = Not cbDisableJoystick.Checked
        GroupBox2.Height = If(cbDisableJoystick.Checked, 140, PanelStick.Bottom + 6)
        GroupBox2.BringToFront()
        pbStick.Enabled = Not cbDisableJoystick.Checked
        If cbDisableJoystick.Checked And timerStick.Enabled Then PanelStick_MouseUp(PanelStick, Nothing)
    End Sub

    Private Sub PanelStick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelStick.MouseDown, pbStick.MouseDown
        Mouse_down = 1
        timerStick.Start()
    End Sub

    Private Sub PanelStick_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelStick.MouseUp, pbStick.MouseUp
        timerStick.Stop()
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbStick.Location = New Point((PanelStick.Width - pbStick.Width) \ 2, (PanelStick.Height - pbStick.Height) \ 2)
    End Sub

    ''' <summary>
    ''' While the stick is held, drives by the mouse's offset from the middle of PanelStick: up and
    ''' down go forward and back, left and right rotate (as the game joystick's X and Y axes); the
    ''' farther out, the faster (speed 9 .. 1). Close to the middle it does not move.
    ''' </summary>
    Private Sub timerStick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerStick.Tick
        Dim P As Point = PanelStick.PointToClient(Control.MousePosition)
        Dim R As Integer = PanelStick.Height \ 2
        Dim dx As Integer = Math.Max(-R, Math.Min(R, P.X - PanelStick.Width \ 2))
        Dim dy As Integer = Math.Max(-R, Math.Min(R, P.Y - R))
        Dim Far As Integer = Math.Max(Math.Abs(dx), Math.Abs(dy))
        pbStick.Location = New Point(PanelStick.Width \ 2 + dx - pbStick.Width \ 2, R + dy - pbStick.Height \ 2)
        If Far < 5 Then
            Direction = "0"
            Move_Rovio = 0
            Exit Sub
        End If
        If Math.Abs(dy) >= Math.Abs(dx) Then
            Direction = IIf(dy < 0, "1", "2")
        Else
            Direction = IIf(dx < 0, "5", "6")
        End If
        Speed = CStr(10 - Math.Ceiling(9 * Far / R))
        Angle = "0"
        Move_Rovio = 1
    End Sub

End Class
