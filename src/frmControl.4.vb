' Polls the device's status on each TimerGadgets tick and maps the raw readings onto labels,
' progress bars and the head trackbar. It also turns mouse presses, clicks and keys into movement
' requests. Button press handlers only set the shared fields Mouse_down, Speed, Direction and
' Move_Rovio, and release handlers zero them. ProcessCmdKey sets the same fields and then calls
' MoveMe, or builds rev.cgi command strings and sends them through WowweeRovioRequest. Mouse_down
' links the two paths, because the tick leaves the status label alone while a button is held.
' timerLights is switched off while keys are processed and restored from the cbled0 setting on
' key-up. A second timer handler parses netstat byte counters.
Partial Public Class frmControl
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Declared WithEvents so Tick handlers can attach to it. ProcessCmdKey disables it, and
  ''' frmControl_KeyUp re-enables it according to My.Settings.cbled0.
  ''' </summary>
  Public WithEvents timerLights As System.Windows.Forms.Timer

  Private Sub TimerGadgets_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerGadgets.Tick
    ' Called before any RO property is read, so every value used below comes from the same status
    ' refresh.
    RO.GetStatus()
    BattState = RO.BatteryState
    frmStatusWindow.tbStatusWindow.Text = RO.LastStatusString
    frmDebug.Label3.Text = "Battery=" & BattState
    frmDebug.Label4.Text = IIf(RO.ObstacleFlag, "OBSTACLE", "No obstacle")

    ' While a drive button is held (Mouse_down = 1), the status label keeps its last text and only
    ' the bars below are refreshed.
    If Mouse_down <> 1 Then
      '**********************************************************************************
      'STATUS OF ROVIO
      If RO.ChargingState = 80 Then
        Me.Label28RovioStatus.Text = "Status: Docked & Charging"
      End If
      If (RO.ChargingState > 50 And RO.ChargingState < 80) Then
        Me.Label28RovioStatus.Text = "Status: Docked not Charging"
      End If
      If RO.ChargingState < 50 Then
        Me.Label28RovioStatus.Text = "Status: Roaming"
      End If
      ' Checked last, so a False StatusSM overrides whichever charging text was set just above.
      If Not RO.StatusSM Then
        Me.Label28RovioStatus.Text = "Status: Going Home"
      End If
    End If
    '***********************************************************************************

    Dim nowCharg As String = ""
    Dim chargCha As String = ""
    nowCharg = RO.CurrentlyCharging

    ' Static locals keep their values across ticks. vals is filled at indices 1 to 5, and index 0
    ' is never written.
    Static vals(5) As Integer
    Static NowInMin As Integer
    Static battTotal As Integer

    ' NowInMin counts ticks from 1 to 5 and is reset to 0 at 5, so the index into vals never
    ' passes 5.
    NowInMin = NowInMin + 1
    vals(NowInMin) = BattState
    battTotal = battTotal + vals(NowInMin)
    Debug.Print("Now=" & Now & "bat=" & vals(NowInMin) & " For " & NowInMin)

    ' Every fifth tick BattVal becomes the average of the last five readings. For example, 110,
    ' 111, 112, 113 and 114 give a total of 560, and 560 / 5 = 112. Between those ticks BattVal
    ' keeps its last average.
    If NowInMin = 5 Then

      BattVal = battTotal / 5
      NowInMin = 0
      battTotal = 0
    End If

    ' While charging, the bar shows full (20) whatever the average is. The bands below apply only
    ' when not charging.
    If RO.CurrentlyCharging Then ProgressBarBatt.Value = 20
    If (Not (RO.CurrentlyCharging)) Then

      ' BattVal bands map to 4, 8, 12, 16 and 20; for example, BattVal 116 gives 12. A BattVal of
      ' 108 or lower matches no band, so the bar keeps its previous value.
      If BattVal > 108 And BattVal < 112 Then
        ProgressBarBatt.Value = 4
      End If

      If BattVal >= 112 And BattVal < 115 Then
        ProgressBarBatt.Value = 8
      End If
      If (BattVal >= 115 And BattVal <= 117) Then
        ProgressBarBatt.Value = 12
      End If
      If (BattVal >= 118 And BattVal < 122) Then
        ProgressBarBatt.Value = 16
      End If
      If BattVal >= 122 Then
        ProgressBarBatt.Value = 20
      End If

    End If

    pbObstacle.Visible = RO.ObstacleFlag

    'SIGNAL STRENGTH--------------------------------------------

    ProgressBar1WIFI.Value = 5

    ' The WiFi bar was set to 5 just above, and one of these bands then overrides it. For example,
    ' a strength of 185 falls in 181–190 and gives 3, and anything under 171 gives 1.
    If RO.WiFiSignalStrength < 171 Then
      ProgressBar1WIFI.Value = 1
    End If

    If RO.WiFiSignalStrength >= 171 And RO.WiFiSignalStrength < 181 Then
      ProgressBar1WIFI.Value = 2
    End If

    If RO.WiFiSignalStrength >= 181 And RO.WiFiSignalStrength < 191 Then
      ProgressBar1WIFI.Value = 3
    End If

    If RO.WiFiSignalStrength >= 191 And RO.WiFiSignalStrength < 201 Then
      ProgressBar1WIFI.Value = 4
    End If

    If RO.WiFiSignalStrength >= 201 Then
      ProgressBar1WIFI.Value = 5
    End If

    'NAV STRENGTH
    If RO.NavSignalStrength < 2000 Then ProgressBarNav.Value = 1
    ' Readings under 4000 all give 1. From 4000 each band of about 3000 adds one, so 8500 gives 3
    ' and 13000 or more gives 5.
    If RO.NavSignalStrength >= 2000 And RO.NavSignalStrength < 4000 Then ProgressBarNav.Value = 1
    If RO.NavSignalStrength >= 4000 And RO.NavSignalStrength < 7000 Then ProgressBarNav.Value = 2
    If RO.NavSignalStrength >= 7000 And RO.NavSignalStrength < 10000 Then ProgressBarNav.Value = 3
    If RO.NavSignalStrength >= 10000 And RO.NavSignalStrength < 13000 Then ProgressBarNav.Value = 4
    If RO.NavSignalStrength >= 13000 Then ProgressBarNav.Value = 5

    'HEAD POSITION (TrackBar2: 3 up, 2 middle, 1 down)
    If RO.HeadState <= 115 Then TrackBar2.Value = 3
    ' HeadState of 115 or less maps to 3, 116–140 to 2, and 141 or more to 1. For example, 130
    ' moves the trackbar to 2.
    If (RO.HeadState >= 116 And RO.HeadState <= 140) Then TrackBar2.Value = 2
    If RO.HeadState >= 141 Then TrackBar2.Value = 1
    ' Runs after every control above has been updated for this tick.
    FeedMini()
  End Sub

  Private Sub frmControl_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    ' The capture is stopped before the settings are saved and the form is closed.
    If frmVideo.vcx.IsCapturing() Then
      frmVideo.vcx.StopCapture()
    End If
    My.Settings.Save()
    Close()
  End Sub

  Private Sub frmControl_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

  End Sub

  ''' <summary>
  ''' The direction codes these handlers set are 1 for pbForward, 2 for pbReverse, 3 for pbLeft, 4
  ''' for pbRight, 5 for pbTurnLeft and 6 for pbTurnRight. Forward, reverse and turn speeds come
  ''' from numeric controls on frmSettings.
  ''' </summary>
  Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbForward.MouseDown
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown2_Forward_Speed.Value
    Direction = "1"
    Move_Rovio = 1
  End Sub

  Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbReverse.MouseDown
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown3_Reverse_Speed.Value
    Direction = "2"
    Move_Rovio = 1
  End Sub

  ''' <summary>
  ''' Every MouseUp handler restores the same idle state: Mouse_down and Move_Rovio are 0, and Speed
  ''' and Direction are "0".
  ''' </summary>
  Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbReverse.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbForward.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  ''' <summary>
  ''' The sideways buttons use a fixed Speed of "6" instead of a settings value.
  ''' </summary>
  Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbRight.MouseDown
    Mouse_down = 1
    Speed = "6"
    Direction = "4"
    Move_Rovio = 1
  End Sub

  Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbRight.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbLeft.MouseDown
    Mouse_down = 1
    Speed = "6"
    Direction = "3"
    Move_Rovio = 1
  End Sub

  Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbLeft.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnRight.MouseDown
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
    Direction = "6"
    Move_Rovio = 1

  End Sub

  Private Sub PictureBox6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnRight.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnLeft.MouseDown
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
    Direction = "5"
    Move_Rovio = 1
  End Sub

  Private Sub PictureBox7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbTurnLeft.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbGoHome.Click
    ' Sends the same action=13 command as the H key in ProcessCmdKey.
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
    WowweeRovioRequest(Cmd, "")

  End Sub

  ''' <summary>
  ''' Has no Handles clause, so it runs only if wired elsewhere. It requests ResType=3 and repaints
  ''' the video picture box.
  ''' </summary>
  Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Cmd = IP_Address & "/ChangeResolution.cgi?ResType=3"
    WowweeRovioRequest(Cmd, "")
    frmJpeg.pbVideo.Refresh()
  End Sub

  Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Cmd = IP_Address & "/ChangeResolution.cgi?ResType=2"
    WowweeRovioRequest(Cmd, "")
    Me.Refresh()
    frmJpeg.pbVideo.Refresh()
  End Sub

  Private Sub btSnapShot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' The picture box is resized to 352×288 before the ResType=2 request is sent.
    frmJpeg.pbVideo.Size = New System.Drawing.Size(352, 288)
    Cmd = IP_Address & "/ChangeResolution.cgi?ResType=2"
    WowweeRovioRequest(Cmd, "")
    frmJpeg.pbVideo.Refresh()
  End Sub

  Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLamp.Click
    Dim Light As String = "0"
    ' The border records the light state, as in the mini window: a click toggles it.
    If pbLamp.BorderStyle = BorderStyle.None Then Light = "1"
    ' The new border shows the new state: Fixed3D when the light is being switched on, None when
    ' off.
    pbLamp.BorderStyle = IIf(Light = "1", BorderStyle.Fixed3D, BorderStyle.None)
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=" & Light
    WowweeRovioRequest(Cmd, "")
  End Sub

  Public Sub moveRovio2()
    ' Sets the movement flags only. Nothing is sent from here.
    Move_Rovio = 1
    key_down = 1

  End Sub

  Private Sub frmControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

  End Sub

  Private Sub Rovio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

  End Sub

  Private Sub frmControl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    ' A set gohome flag makes this handler skip one key release, clearing the flag so the next
    ' release is handled.
    If gohome = True Then
      gohome = False
      Exit Sub
    End If
    Move_Rovio = 0
    key_down = 0
    Mouse_down = 0
    Direction = "0"
    Move_Rovio = 0

    ' The border is set and then reset within the same handler, so it ends up as None.
    pbStop.BorderStyle = BorderStyle.Fixed3D
    pbStop.BorderStyle = BorderStyle.None

    ' Restores the timer that ProcessCmdKey disabled, using the saved cbled0 setting.
    timerLights.Enabled = My.Settings.cbled0

  End Sub

  Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

    ' Keys are handled here only when SignOn is 1 and UseKeys is True. In any other case the
    ' function runs to its end without a Return, so it yields False and the key is not marked as
    ' handled.
    If SignOn = 1 Then
      If UseKeys = True Then
        timerLights.Enabled = False

        Dim bHandled As Boolean = False
        ' Stores the raw key in the shared keyDataVal before dispatching on it.
        keyDataVal = keyData
        Dim Light As String
        Select Case keyData
          Case Keys.H

            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
            WowweeRovioRequest(Cmd, "")
            bHandled = True

          ' Always sends LIGHT=0, so this key only switches the light off. The pbLamp border is
          ' not updated.
          Case Keys.L

            Light = "0"
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=" & Light
            WowweeRovioRequest(Cmd, "")
            bHandled = True

          ' Q and E rotate with Speed "6" and set Angle to 67.5 or 112.5, while the arrow-key
          ' rotations below use Angle "0".
          Case Keys.Q
            Direction = "5"
            Speed = "6"
            Angle = "67.5"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Rotate left by speed"
            bHandled = True
            MoveMe()
          Case Keys.E
            Direction = "6"
            Speed = "6"
            Angle = "112.5"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Rotate right by speed"

            bHandled = True
            MoveMe()
          ' Driving keys (W, S, A, D, Up, Down) use Speed "1", while the rotation keys use "6".
          ' Each sets Direction, the movement flags and a moveRovio text, then calls MoveMe.
          Case Keys.W
            Direction = "1"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "forward"
            bHandled = True
            MoveMe()
          Case Keys.S
            Direction = "2"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "back"
            bHandled = True
            MoveMe()
          Case Keys.A
            Direction = "3"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Diagonal forward left"
            bHandled = True
            MoveMe()
          Case Keys.D
            Direction = "4"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Diagonal forward right"
            bHandled = True
            MoveMe()
          Case Keys.Left
            Direction = "5"
            Speed = "6"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Rotate left by speed"
            bHandled = True
            MoveMe()

          Case Keys.Right
            Direction = "6"
            Speed = "6"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "Rotate right by speed"

            bHandled = True
            MoveMe()

          Case Keys.Up
            Direction = "1"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "forward"
            bHandled = True
            MoveMe()
          Case Keys.Down
            Direction = "2"
            Speed = "1"
            Angle = "0"
            Key_move = 1
            Move_Rovio = 1
            key_down = 1
            moveRovio = "back"
            bHandled = True
            MoveMe()
          ' Enter and End both clear every movement field and set moveRovio to "stop" before
          ' calling MoveMe.
          Case Keys.Enter
            Direction = "0"
            Speed = "0"
            Angle = "0"
            Key_move = 0
            Move_Rovio = 0
            key_down = 0
            moveRovio = "stop"
            bHandled = True
            MoveMe()

          Case Keys.End
            Direction = "0"
            Speed = "0"
            Angle = "0"
            Key_move = 0
            Move_Rovio = 0
            key_down = 0
            moveRovio = "stop"
            bHandled = True
            MoveMe()
          Case Keys.PageDown
            ' The trackbar is set from the HeadState of the last status poll. A value of 190 or
            ' more already matched the ≥141 line, so the next line gives the same 1.
            If RO.HeadState <= 115 Then TrackBar2.Value = 3
            If (RO.HeadState >= 116 And RO.HeadState <= 140) Then TrackBar2.Value = 2
            If RO.HeadState >= 141 Then TrackBar2.Value = 1
            If RO.HeadState >= 190 Then TrackBar2.Value = 1
            ' A drive=12 request is followed immediately by a drive=0 request.
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=12"

            WowweeRovioRequest(Cmd, "")
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=0"

            WowweeRovioRequest(Cmd, "")
            bHandled = True

          Case Keys.NumPad9
            ' The NumPad keys change only moveRovio. Direction, Speed and Angle keep whatever the
            ' last key or button left in them when MoveMe runs.
            moveRovio = "Diagonal forward right"

            bHandled = True
            MoveMe()

          Case Keys.NumPad7
            moveRovio = "Diagonal forward left"

            bHandled = True
            MoveMe()
          Case Keys.NumPad1
            moveRovio = "Diagonal backward left"

            bHandled = True
            MoveMe()
          Case Keys.NumPad3
            moveRovio = "Diagonal backward right"

            bHandled = True
            MoveMe()

          Case Keys.PageUp
            If RO.HeadState <= 115 Then TrackBar2.Value = 3
            ' Here the middle band reaches 150, but the next line's ≥141 test runs after it, so
            ' any value from 141 to 150 still ends at 1.
            If (RO.HeadState >= 116 And RO.HeadState <= 150) Then TrackBar2.Value = 2
            If RO.HeadState >= 141 Then TrackBar2.Value = 1
            If RO.HeadState >= 190 Then TrackBar2.Value = 1
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=11"

            WowweeRovioRequest(Cmd, "")
            ' PageUp sets bHandled, so it returns True after both head requests.
            Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=0"

            WowweeRovioRequest(Cmd, "")
            bHandled = True
          Case Keys.F10
            Dim Result As Integer = MsgBox("Do you want to Reset Rovio Commander II? This will close Rovio Commander and fix must run away errors.", MsgBoxStyle.SystemModal Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Message Box")
            ' MsgBox returns 1 for OK. Auto-login is cleared on both the form and the saved
            ' setting before My.Settings.Save and Close.
            If Result = 1 Then
              frmSettings.cbAutoLogin.Checked = False
              My.Settings.cbAutoLogin = False
              resetfields()
              resetleds()
              Me.ResetText()
              My.Settings.Save()
              Close()
            End If
            bHandled = True
            bHandled = True

        End Select
        ' True for every listed key. Any other key returns False, so normal processing continues;
        ' the timer then stays off until the next key-up.
        Return bHandled
      End If
    End If

    ' Reached only when the SignOn or UseKeys check fails, and it restores the timer from the
    ' setting.
    timerLights.Enabled = My.Settings.cbled0

  End Function

  Private Function GetHexColor(ByVal colorObj As System.Drawing.Color) As String
    ' Builds an uppercase #RRGGBB string from two hex digits per channel; for example, R=255,
    ' G=128, B=0 gives "#FF8000".
    Return "#" & colorObj.R.ToString("X2") & colorObj.G.ToString("X2") & colorObj.B.ToString("X2")

  End Function

  Private Sub PictureBox9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbStop.MouseDown
    ' Both press and release of pbStop send action=33 and then action=17. The press also sets
    ' Move_Rovio to 1 with Direction "0" and Speed "1".
    Mouse_down = 1
    Speed = "1"
    Direction = "0"
    Move_Rovio = 1
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=33"
    WowweeRovioRequest(Cmd, "")
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=17"
    WowweeRovioRequest(Cmd, "")
  End Sub

  Private Sub PictureBox9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub PictureBox9_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbStop.MouseUp
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=33"
    WowweeRovioRequest(Cmd, "")
    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=17"
    WowweeRovioRequest(Cmd, "")
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  ''' <summary>
  ''' Runs netstat -e into a temporary file, joins its lines into one string, and reads the download
  ''' and upload counters from fixed columns after the first "Bytes".
  ''' </summary>
  Private Sub TimerBandwidth_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Dim i1 As Integer

    Dim retdata As String
    Dim length As Long
    Dim temp1(2) As String
    While True
      ' Any exception while reading ends this tick, and the next tick reads again. The loop
      ' ends after one read completes without an exception.
      Try
        retdata = ""

        ' Shell runs netstat and waits for it to finish.
        Shell("cmd.exe /C netstat -e> ""C:\Load.tmp""", vbHide, True)
        ' Lines are stored from index 1, because i1 starts at 0 and is incremented first. A
        ' thirteenth line would be out of range and fall into the Catch, which ends the tick.
        Dim inputData(12) As String
        FileOpen(2, "c:\Load.tmp", OpenMode.Input)
        While Not EOF(2)
          i1 += 1
          inputData(i1) = LineInput(2)
          retdata = retdata & inputData(i1)
        End While
        ' FileClose with no arguments closes every file opened with FileOpen, including file
        ' number 2.
        FileClose() 'close all files
      Catch ex As Exception

        FileClose() 'close all files
        Exit Sub

      End Try

      Exit While
    End While

    temp1 = Split(retdata, "Bytes")
    ' If the output has no "Bytes" text, the split yields a single part and the tick ends without
    ' changing the counters.
    If temp1.Length < 2 Then Exit Sub

    ' Takes 17 characters from position 14 and 16 characters from position 31 of the text after
    ' "Bytes". Int then converts each piece to a whole number.
    DnLoad = Int(Mid(temp1(1), 14, 17))

    UpLoad = Int(Mid(temp1(1), 31, 16))

    ' Counts successful parses, one per tick that gets this far.
    SecondsPassed = SecondsPassed + 1

    LastDnload = DnLoad
    LastUpLoad = UpLoad

  End Sub

  Private Sub PictureBox13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub RecordJoy()

  End Sub

  Public Sub ControlCap()

    Dim retdata As String = ""
    Dim strSettings As String = ""
    Dim strParam As String = ""
    Dim pi As Integer = -1
    Dim i As Integer = 0

    ' Reads the capture device index and writes it back only when it is not -1.
    pi = frmVideo.vcx.VideoDeviceIndex()

    If pi <> -1 Then
      frmVideo.vcx.VideoDeviceIndex = pi
    End If

  End Sub

  Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT1.Click
    ' pbDOT1 to pbDOT4 send drive=18 at speed 5 with angles 3, 7, 11 and 15.7. Angle and Speed are
    ' then emptied, so the shared fields do not keep these values.
    Angle = "3"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT2.Click
    Angle = "7"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT3.Click
    Angle = "11"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT4.Click
    Angle = "15.7"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""

  End Sub

  ''' <summary>
  ''' The drive=17 handlers for pbDOT7, pbDOT6, pbDOT5 and PictureBox1_Click_1 use the same speed
  ''' and the angles 3, 7, 11 and 15.7, and also empty Angle and Speed afterwards.
  ''' </summary>
  Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT7.Click
    Angle = "3"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT6.Click
    Angle = "7"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDOT5.Click
    Angle = "11"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Angle = "15.7"
    Speed = "5"

    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=17&speed=" & Speed & "&angle=" & Angle
    WowweeRovioRequest(Cmd, "")
    Angle = ""
    Speed = ""
  End Sub

  Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Shows the capture control and stops timVideo before adding a green "TIME" text overlay.
    frmVideo.vcx.Visible = True

    Dim nRes As Integer

    frmJpeg.timVideo.Enabled = False
    nRes = frmVideo.vcx.SetTextOverlay(0, "TIME", 12, 0, "Arial", 12, RGB(0, 250, 0), -1)

  End Sub

  ''' <summary>
  ''' Not wired by a Handles clause. It uses Direction codes 105 (here) and 106 (PictureBox23), with
  ''' the left/right speed from frmSettings.
  ''' </summary>
  Private Sub PictureBox22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
    Direction = "105"
    Move_Rovio = 1
  End Sub

  Private Sub PictureBox22_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Mouse_down = 0
    Speed = "0"
    Direction = "0"
    Move_Rovio = 0
  End Sub

  Private Sub PictureBox23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Mouse_down = 1
    Speed = frmSettings.NumericUpDown1_LeftRightSpeed.Value
    Direction = "106"
    Move_Rovio = 1
  End Sub

End Class
