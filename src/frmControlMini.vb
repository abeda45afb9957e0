''' <summary>
''' Gives a compact remote-control panel for the robot, turning key presses, mouse presses and
''' clicks into rev.cgi command URLs built on Var.IP_Address and passed to
''' frmControl.WowweeRovioRequest. One-shot actions send a request at once: head position, lamp,
''' home, stop, small fixed turns and a photo. Held movement works differently: a key or mouse press
''' only sets the shared Direction, Speed, Angle, Move_Rovio and key_down values, and no drive
''' request for them is sent from here. Releasing the key or button clears those values again. While
''' a key is handled, frmControl.timerLights is disabled, and it is restored from My.Settings.cbled0
''' afterwards.
''' </summary>
Public Class frmControlMini

    Public opV As Integer

    ''' <summary>
    ''' Releasing any key zeroes the shared movement values so held-key motion set in ProcessCmdKey
    ''' ends. If gohome is True, the flag is only cleared and everything else is left untouched for
    ''' this one release, including the light timer. Otherwise frmControl.timerLights is re-enabled
    ''' according to the cbled0 setting, undoing the disable done in ProcessCmdKey.
    ''' </summary>
    Private Sub frmControlMini_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If gohome = True Then
            gohome = False
            Exit Sub
        End If

        Move_Rovio = 0
        key_down = 0
        Mouse_down = 0
        Direction = "0"
        Move_Rovio = 0
        pbStop.BorderStyle = BorderStyle.Fixed3D
        pbStop.BorderStyle = BorderStyle.None
        frmControl.timerLights.Enabled = My.Settings.cbled0
    End Sub

    ''' <summary>
    ''' Only HeadState is read from this instance, by the PageUp and PageDown cases, to pick which
    ''' position frmControl.TrackBar2 shows.
    ''' </summary>
    Private WithEvents RO As New RovioFunctions

    ''' <summary>
    ''' Runs before the focused control gets the key. Keys are handled only when SignOn is 1 and
    ''' Me.Focus, which tries to focus the form, reports success. A True return marks the key as
    ''' consumed, so only the keys in the Select are swallowed and all others continue to normal
    ''' processing.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If SignOn = 1 AndAlso Me.Focus Then
            frmControl.timerLights.Enabled = False
            Dim keyFound As Boolean = False
            ' Keeps the raw key, modifiers included, so with Shift or Ctrl held the keyData no
            ' longer equals any Case value and nothing matches.
            keyDataVal = keyData
            Select Case keyData

                ' Same request as pbGoHome: action 13 is sent immediately.
                Case Keys.H
                    Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=13"
                    frmControl.WowweeRovioRequest(Cmd, "")
                    keyFound = True
                ' Sends LIGHT=0 every time; the toggling that pbLamp does is not repeated here.
                Case Keys.L
                    Dim ToggleLight As String = "0"
                    Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=19&LIGHT=" + ToggleLight
                    frmControl.WowweeRovioRequest(Cmd, "")
                    keyFound = True

                ' Q and E set directions 5 and 6 at speed 6 with angles 67.5 and 112.5. Like every
                ' movement case, this only raises Key_move, Move_Rovio and key_down to 1 and sends
                ' no request; KeyUp lowers them again.
                Case Keys.Q
                    Direction = "5"
                    Speed = "6"
                    Angle = "67.5"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.E
                    Direction = "6"
                    Speed = "6"
                    Angle = "112.5"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                ' W, S, A and D map to directions 1 to 4 at speed 1 with angle 0, the same
                ' directions used by pbForward, pbReverse, pbLeft and pbRight.
                Case Keys.W
                    Direction = "1"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.S
                    Direction = "2"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.A
                    Direction = "3"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True


                Case Keys.D
                    Direction = "4"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True


                ' The Left and Right arrows use directions 5 and 6 at speed 6, matching pbTurnLeft
                ' and pbTurnRight, while Up and Down repeat W and S.
                Case Keys.Left
                    Direction = "5"
                    Speed = "6"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.Right
                    Direction = "6"
                    Speed = "6"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.Up
                    Direction = "1"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                Case Keys.Down
                    Direction = "2"
                    Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    keyFound = True

                ' Enter and End both zero every movement value. They stop held motion without
                ' sending a request, unlike pbStop.
                Case Keys.Enter
                    Direction = "0"
                    Speed = "0"
                    Var.Angle = "0"
                    Var.Key_move = 0
                    Var.Move_Rovio = 0
                    Var.key_down = 0
                    keyFound = True
                Case Keys.End
                    Direction = "0"
                    Speed = "0"
                    Var.Angle = "0"
                    Var.Key_move = 0
                    Var.Move_Rovio = 0
                    Var.key_down = 0
                    keyFound = True

                ' Picks the slider position from HeadState before moving the head. For example,
                ' 100 gives 3, 130 gives 2 and 160 gives 1, and 190 or more also ends at 1. It
                ' then sends drive=12, the same value pbHeadDown uses, followed by drive=0.
                Case Keys.PageDown
                    If RO.HeadState <= 115 Then
                        frmControl.TrackBar2.Value = 3
                    End If

                    If RO.HeadState >= 116 And RO.HeadState <= 140 Then
                        frmControl.TrackBar2.Value = 2
                    End If
                    If RO.HeadState >= 141 Then
                        frmControl.TrackBar2.Value = 1
                    End If
                    If RO.HeadState >= 190 Then
                        frmControl.TrackBar2.Value = 1
                    End If

                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=12"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=0"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    keyFound = True

                ' Same mapping as PageDown except the middle band reaches 150. Because the tests
                ' run in sequence, a HeadState of 145 first sets 2 and is then overwritten to 1 by
                ' the next test, so 141 to 150 end at 1. It sends drive=11, the value pbHeadUp
                ' uses, then drive=0.
                Case Keys.PageUp
                    If RO.HeadState <= 115 Then
                        frmControl.TrackBar2.Value = 3
                    End If

                    If RO.HeadState >= 116 And RO.HeadState <= 150 Then
                        frmControl.TrackBar2.Value = 2
                    End If
                    If RO.HeadState >= 141 Then
                        frmControl.TrackBar2.Value = 1
                    End If
                    If RO.HeadState >= 190 Then
                        frmControl.TrackBar2.Value = 1
                    End If

                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=11"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=0"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    keyFound = True

            End Select
            Return keyFound
        Else
            frmControl.timerLights.Enabled = My.Settings.cbled0
        End If


    End Function

    ''' <summary>
    ''' Each movement button follows the same pattern. MouseDown sets Mouse_down and Move_Rovio to 1
    ''' with a direction and speed, and a Fixed3D border shows it as pressed. MouseUp resets speed
    ''' and direction to "0" and the border to None. Forward speed is taken from the settings form's
    ''' forward NumericUpDown.
    ''' </summary>
    Private Sub pbForward_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbForward.MouseDown
        Mouse_down = 1
        Speed = frmSettings.NumericUpDown2_Forward_Speed.Value
        Direction = "1"
        Move_Rovio = 1
        pbForward.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbForward_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbForward.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbForward.BorderStyle = BorderStyle.None
    End Sub
    Private Sub pbReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbReverse.Click
    End Sub
    Private Sub pbReverse_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbReverse.MouseDown
        Mouse_down = 1
        ' Reverse speed comes from the settings form's reverse NumericUpDown, and direction is 2.
        Speed = frmSettings.NumericUpDown3_Reverse_Speed.Value
        Direction = "2"
        Move_Rovio = 1
        pbReverse.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbReverse_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbReverse.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbReverse.BorderStyle = BorderStyle.None
    End Sub
    Private Sub pbRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRight.Click
    End Sub
    ''' <summary>
    ''' Side movement uses a fixed speed of "6" instead of a settings value; right is direction 4
    ''' and left is direction 3.
    ''' </summary>
    Private Sub pbRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbRight.MouseDown
        Mouse_down = 1
        Speed = "6"
        Direction = "4"
        Move_Rovio = 1
        pbRight.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbRight.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbRight.BorderStyle = BorderStyle.None
    End Sub
    Private Sub pbLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbLeft.Click
    End Sub
    Private Sub pbLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbLeft.MouseDown
        Mouse_down = 1
        Speed = "6"
        Direction = "3"
        Move_Rovio = 1
        pbLeft.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbLeft.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbLeft.BorderStyle = BorderStyle.None
    End Sub
    Private Sub pbTurnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTurnRight.Click
    End Sub
    Private Sub pbTurnRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnRight.MouseDown
        Mouse_down = 1
        ' Both turn buttons share the settings form's left/right speed control; right is direction
        ' 6 and left is direction 5.
        Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
        Direction = "6"
        Move_Rovio = 1
        pbTurnRight.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbTurnRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnRight.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbTurnRight.BorderStyle = BorderStyle.None
    End Sub
    Private Sub pbTurnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTurnLeft.Click
    End Sub
    Private Sub pbTurnLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnLeft.MouseDown
        Mouse_down = 1
        Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
        Direction = "5"
        Move_Rovio = 1
        pbTurnLeft.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub pbTurnLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnLeft.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        pbTurnLeft.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' The DOT buttons send a single turn request at speed 5 instead of setting held-motion state.
    ''' DOT1 to DOT4 use drive=18 with angles 3, 7, 11 and 15.7. DOT5 to DOT7 mirror them with
    ''' drive=17 and angles 11, 7 and 3. For example, DOT4 builds
    ''' "/rev.cgi?Cmd=nav&amp;action=18&amp;drive=18&amp;speed=5&amp;angle=15.7". Angle and Speed
    ''' are left as empty strings after the request.
    ''' </summary>
    Private Sub pbDOT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT1.Click
        Var.Angle = "3"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT2.Click
        Var.Angle = "7"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT3.Click
        Var.Angle = "11"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT4.Click
        Var.Angle = "15.7"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT5.Click
        Var.Angle = "11"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT6.Click
        Var.Angle = "7"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    Private Sub pbDOT7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT7.Click
        Var.Angle = "3"
        Var.Speed = "5"
        Var.Cmd = Var.IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Angle = ""
        Var.Speed = ""
    End Sub
    ''' <summary>
    ''' The border style doubles as the lamp state. None becomes Fixed3D and sends LIGHT=1, and
    ''' Fixed3D becomes None and sends LIGHT=0. Any other border style leaves the border unchanged
    ''' and sends LIGHT=0.
    ''' </summary>
    Private Sub pbLamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLamp.Click
        Dim ToggleLight As String = "0"
        If pbLamp.BorderStyle = BorderStyle.None Then
            pbLamp.BorderStyle = BorderStyle.Fixed3D
            ToggleLight = "1"
        ElseIf pbLamp.BorderStyle = BorderStyle.Fixed3D Then
            pbLamp.BorderStyle = BorderStyle.None
            ToggleLight = "0"
        End If
        Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=19&LIGHT=" + ToggleLight
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub
    ''' <summary>
    ''' The three head buttons send drive=12, 13 and 11 and set TrackBar2 to 1, 2 and 3
    ''' respectively. This is the same value-to-position pairing that PageDown and PageUp rely on.
    ''' </summary>
    Private Sub pbHeadDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadDown.Click
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=12"
        frmControl.WowweeRovioRequest(Cmd, "")
        frmControl.TrackBar2.Value = 1
    End Sub
    Private Sub pbHeadMiddle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadMiddle.Click
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=13"
        frmControl.WowweeRovioRequest(Cmd, "")
        frmControl.TrackBar2.Value = 2
    End Sub
    Private Sub pbHeadUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHeadUp.Click
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=11"
        frmControl.WowweeRovioRequest(Cmd, "")
        frmControl.TrackBar2.Value = 3
    End Sub
    ''' <summary>
    ''' Nothing is sent unless the user picks OK. The action 26 request carries an email parameter,
    ''' and the "Picture Sent." box is then shown whatever WowweeRovioRequest did.
    ''' </summary>
    Private Sub pbCamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCamera.Click
        Dim intResponse As Integer
        intResponse = MsgBox("   E-Mail picture?  ", MsgBoxStyle.OkCancel)
        If intResponse = vbOK Then
            frmControl.WowweeRovioRequest(Var.IP_Address + "/rev.cgi?Cmd=nav&action=26&email=photos@mail.example", "")
            MsgBox("    Picture Sent." + vbCrLf + CStr(0))
        End If
    End Sub
    ''' <summary>
    ''' A system-modal OK/Cancel prompt guards action 14, so the stored home position changes only
    ''' after confirmation. Going home is action 13, in pbGoHome and on the H key.
    ''' </summary>
    Private Sub pbSetHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSetHome.Click
        Dim inti As Integer
        inti = MsgBox("Click OK if you want to change your home position.", _
                  MsgBoxStyle.Information + MsgBoxStyle.OkCancel + _
                   MsgBoxStyle.SystemModal, "Message Box")

        ' Test for OK button selected.
        If inti = vbOK Then
            Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=14"
            frmControl.WowweeRovioRequest(Cmd, "")
        End If
    End Sub
    Private Sub pbGoHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbGoHome.Click
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=13"
        frmControl.WowweeRovioRequest(Cmd, "")
    End Sub
    ''' <summary>
    ''' Clears Mouse_down, Direction and Move_Rovio like a MouseUp, but leaves Speed at "5" rather
    ''' than "0". The border is pressed while two requests are sent in order, action 33 then action
    ''' 17, and released afterwards.
    ''' </summary>
    Private Sub pbStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbStop.Click
        Var.Mouse_down = 0
        Var.Speed = "5"
        Var.Direction = "0"
        Var.Move_Rovio = 0

        pbStop.BorderStyle = BorderStyle.Fixed3D
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=33"
        frmControl.WowweeRovioRequest(Cmd, "")
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=17"
        frmControl.WowweeRovioRequest(Cmd, "")
        pbStop.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Opacity is offset by 0.1 so the lowest slider value still leaves the form visible. For
    ''' example, a value of 50 gives 0.1 + 0.5 = 0.6.
    ''' </summary>
    Private Sub tbOpc_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOpc.Scroll
        Me.Opacity = 0.1 + (tbOpc.Value / 100)
    End Sub

    Private Sub frmControlMini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Unchecks cbMiniControl on the main form so its checkbox stays in step after this window
    ''' closes.
    ''' </summary>
    Private Sub frmControlMini_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmControl.cbMiniControl.Checked = False
    End Sub
End Class
