' Drives the Rovio form's controls: it handles mouse, keyboard, checkbox and scroll-bar events.
' Drive pads and arrow keys send nothing themselves. They only set shared fields such as Speed,
' Direction, Move_Rovio and Mouse_down, and releasing the mouse zeroes them again. Other handlers
' build a URL from IP_Address plus a CGI path and pass it to frmControl.WowweeRovioRequest.
' Recording goes through frmVideo.vcx, chosen values are kept with My.Settings.Save, and a
' bandwidth timer reads netstat output from a temporary file into two labels.
Imports System.IO
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports AxWMPLib

Partial Public Class Rovio
   Inherits System.Windows.Forms.Form

   Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
      ' Releasing any drive pad clears all four shared movement fields together, so no direction
      ' or speed is left behind once Move_Rovio is 0.
      Mouse_down = 0
      Speed = "0"
      Direction = "0"
      Move_Rovio = 0
      PictureBox5.BorderStyle = BorderStyle.FixedSingle
   End Sub

#Region "  Mouse Down Commands "

   'Picture Box commands for left,right,forward and Reverse & Turbo
   Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
      ' The press takes the turning speed from NumericUpDown1_LeftRightSpeed at the moment of the
      ' click, so changing the spinner while the button is held has no effect until the next
      ' press.
      Mouse_down = 1
      Speed = NumericUpDown1_LeftRightSpeed.Value
      Direction = 6
      Move_Rovio = 1
   End Sub

   Private Sub PictureBox6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseUp
      Mouse_down = 0
      Speed = "0"
      Direction = "0"
      Move_Rovio = 0
      PictureBox6.BorderStyle = BorderStyle.FixedSingle
   End Sub

   Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
      ' Same as PictureBox6 except Direction is 5 instead of 6; the Left and Right arrow keys in
      ' ProcessCmdKey set these same two Direction values.
      Mouse_down = 1
      Speed = NumericUpDown1_LeftRightSpeed.Value
      Direction = 5
      Move_Rovio = 1
   End Sub

   Private Sub PictureBox7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseUp
      Mouse_down = 0
      Speed = "0"
      Direction = "0"
      Move_Rovio = 0
      PictureBox7.BorderStyle = BorderStyle.FixedSingle
   End Sub
#End Region

   Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
      ' TextBox1 is the box that Button5_Click fills with the tuning string, so this checkbox only
      ' shows or hides that readout.
      If CheckBox1.Checked = True Then TextBox1.Visible = True
      If CheckBox1.Checked = False Then TextBox1.Visible = False
   End Sub

   'Docking
   Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
      ' The H key in ProcessCmdKey sends this same request.
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
      frmControl.WowweeRovioRequest(Cmd, "")
   End Sub

#Region "  Day and Night Cameras "
   ' Manages the brightness
   Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
      ' The new scroll position goes into the shared brightness field first, so the camera line
      ' below uses the value the user just picked.
      brightness = e.NewValue

      ' The label and the saved setting read frmControl.tbBrightness, a separate control, and not
      ' e.NewValue.
      frmControl.lblLevel.Text = "" & frmControl.tbBrightness.Value

      ' The camera is only adjusted while ckbVideoMode is checked; otherwise only brightness, the
      ' label and the setting change.
      If ckbVideoMode.Checked Then frmVideo.vcx.VideoProcAmp(100) = brightness

      ' Saving on every scroll event writes the settings file once per step of the bar.
      My.Settings.Brightness = frmControl.tbBrightness.Value
      My.Settings.Save()
   End Sub


   'This is the light without flickering
   Private Sub CheckBox2_CheckedChanged(ByVal sender As Object,
   ByVal e As System.EventArgs)
      ' Refresh repaints pbVideo right after the request returns, and it does not wait for a frame
      ' at the new setting.
      Cmd = IP_Address & "/ChangeResolution.cgi?ResType=3"
      frmControl.WowweeRovioRequest(Cmd, "")
      pbVideo.Refresh()
   End Sub
   'This is the light with flickering
   Private Sub CheckBox3_CheckedChanged(ByVal sender As Object,
   ByVal e As System.EventArgs)
      ' Unlike CheckBox2 this also repaints the whole form before repainting pbVideo.
      Cmd = IP_Address & "/ChangeResolution.cgi?ResType=2"
      frmControl.WowweeRovioRequest(Cmd, "")
      Me.Refresh()
      pbVideo.Refresh()
   End Sub
#End Region

#Region "   Capture and Save Image "
   Private Sub Button1_Click(ByVal sender As Object,
   ByVal e As System.EventArgs) Handles Button1.Click
      'Initializing the picture box image to a local variable in Visual Basic for image processing before it is saved as a jpeg
      Dim pictureBitmap As Image
      ' With no image shown yet there is nothing to save. Each snapshot overwrites the same file.
      pictureBitmap = pbVideo.Image
      If pictureBitmap Is Nothing Then Return

      'Saving the image that is being captured from the Picture Box to the root drive C:\ as filename.jpg using format Jpeg or MIME format
      pictureBitmap.Save("C:\filename.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)

   End Sub
#End Region

#Region "  Light with Flickers "
   'Tools to disable flickers of lights on Rovio
   Private Sub Button2_Click(ByVal sender As Object,
   ByVal e As System.EventArgs)
      ' The picture box is fixed at 352 by 288 pixels before the ResType=2 request is sent.
      pbVideo.Size = New System.Drawing.Size(352, 288)
      Cmd = IP_Address & "/ChangeResolution.cgi?ResType=2"
      frmControl.WowweeRovioRequest(Cmd, "")
      pbVideo.Refresh()
   End Sub

#End Region

#Region "   Turns Light ON and OFF "
   'When light bulb of Rovio is clicked outline is made around it '
   'or this is a 1 when it is on for a high output on the command line to turn it off and on'
   Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
      ' The border style of PictureBox10 is the only record of the light state: None means off and
      ' Fixed3D means on.
      Dim LightOn As String = "0"
      ' A click turns None into Fixed3D and sends LIGHT=1, and turns Fixed3D into None and sends
      ' LIGHT=0. Any other border style leaves the box unchanged and still sends LIGHT=0.
      If PictureBox10.BorderStyle = BorderStyle.None Then
         PictureBox10.BorderStyle = BorderStyle.Fixed3D : LightOn = "1"
      ElseIf PictureBox10.BorderStyle = BorderStyle.Fixed3D Then
         PictureBox10.BorderStyle = BorderStyle.None : LightOn = "0"
      End If
      ' The L key in ProcessCmdKey repeats this toggle and request, so both paths share the same
      ' border-based state.
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=" & LightOn
      frmControl.WowweeRovioRequest(Cmd, "")
   End Sub
#End Region

#Region "   Move Rovio With Arrows/ Keys "
   Public Sub moveRovio()
   End Sub
 
#End Region

#Region " Turning the Brightness Control ON and OFF "

   Private Sub labelBrightness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labelBrightness.Click

      frmControl.tbBrightness.Value = 0

      frmControl.lblLevel.Text = "Off" & frmControl.tbBrightness.Value
      brightness = 0

      If ckbVideoMode.Checked Then frmVideo.vcx.VideoProcAmp(100) = brightness

   End Sub

#End Region

#Region "   Invert Picture Horizontally"
   Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

      If CheckBox4.Checked = True Then invertPic = 1

      If CheckBox4.Checked = False Then invertPic = 0

   End Sub

#End Region
   'ProcessCmdKey extra moved in switch 
   Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
        ByVal keyData As System.Windows.Forms.Keys) As Boolean

      If SignOn = 1 Then
         Dim value As Boolean = False
         ' Label15 is also the bandwidth Transmit label, so a key press overwrites it until the
         ' next timer tick. CStr gives the numeric key code, e.g. W shows keyData=87.
         Label15.Text = "keyData=" & CStr(keyData)

         ' keyData includes modifier flags, so Shift+W or Ctrl+W does not match Keys.W and falls
         ' through with value False.
         Select Case keyData

            Case Keys.H
               'Docking
               If TabControl1.Focus Then
                  Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
                  frmControl.WowweeRovioRequest(Cmd, "")
               End If
               value = True
            Case Keys.L
               'Lights
               If TabControl1.Focus Then
                  Dim LightOn As String = "0"
                  If PictureBox10.BorderStyle = BorderStyle.None Then
                     PictureBox10.BorderStyle = BorderStyle.Fixed3D : LightOn = "1"
                  ElseIf PictureBox10.BorderStyle = BorderStyle.Fixed3D Then
                     PictureBox10.BorderStyle = BorderStyle.None : LightOn = "0"
                  End If
                  Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=" & LightOn
                  frmControl.WowweeRovioRequest(Cmd, "")
               End If
               value = True

            Case Keys.Q
               ' Focus is a method call: it tries to move input focus to the control and returns
               ' whether that worked, so each branch also shifts focus. Q checks the form itself,
               ' while every other key checks TabControl1.
               If Me.Focus Then
                  ' Q and E set the same Direction and Speed as the Left and Right arrows; they
                  ' differ only in the Angle they store.
                  Direction = 5 : Speed = 6
                  Angle = "67.5" : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.E
               If TabControl1.Focus Then
                  Direction = 6 : Speed = 6
                  Angle = "112.5" : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.W
               'Rovio Faster
               If TabControl1.Focus Then
                  Direction = 1 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.S
               'Rovio Faster Reverse
               If TabControl1.Focus Then
                  Direction = 2 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.A
               If TabControl1.Focus Then
                  Direction = 3 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.D
               If TabControl1.Focus Then
                  Direction = 4 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.Left
               If TabControl1.Focus Then
                  Direction = 5 : Speed = 6
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.Right
               If TabControl1.Focus Then
                  Direction = 6 : Speed = 6
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.Up
               'Rovio Faster
               If TabControl1.Focus Then
                  Direction = 1 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
            Case Keys.Down
               'Rovio Faster Reverse
               If TabControl1.Focus Then
                  Direction = 2 : Speed = 1
                  Angle = 0 : Key_move = 1 : Move_Rovio = 1 : key_down = 1
               End If
               value = True
         End Select

         ' Returning True marks the key as handled, so listed keys are not passed on to focused
         ' controls such as text boxes.
         Return value
      End If

   End Function

   Private Sub TextOnImage(ByVal OldImage As String, ByVal NewImage As String, ByVal Text As String, _
    ByVal Format As System.Drawing.Imaging.ImageFormat, _
    ByVal Font As System.Drawing.Font, _
    ByVal Color As System.Drawing.Color, ByVal Position As System.Drawing.Point)

      ' Image.FromFile keeps OldImage open while the image object lives, so NewImage should name a
      ' different file.
      Dim MyImage As System.Drawing.Image = Image.FromFile(OldImage)
      Dim MyBrush As New System.Drawing.SolidBrush(Color)
      Dim MyBitmap As System.Drawing.Bitmap
      Dim MyGraphic As System.Drawing.Graphics
      Dim MySize As System.Drawing.Size
      MySize.Height = MyImage.Height
      MySize.Width = MyImage.Width
      ' Copying into a new Bitmap of the same size gives a drawable surface even when the source
      ' format does not allow a Graphics object.
      MyBitmap = New System.Drawing.Bitmap(MyImage, MySize)
      MyGraphic = System.Drawing.Graphics.FromImage(MyBitmap)
      ' Position is the top-left corner of the text in image pixels, measured from the image's
      ' top-left.
      MyGraphic.DrawString(Text, Font, MyBrush, Position)
      MyBitmap.Save(NewImage, Format)
      MyGraphic.Dispose()
      MyBitmap.Dispose()

   End Sub

   'Browser
   Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      Browser.Show()
   End Sub

   ''' <summary>
   ''' Each channel takes two digits, so R=255, G=0, B=10 gives "#FF000A".
   ''' </summary>
   Private Function GetHexColor(ByVal colorObj As System.Drawing.Color) As String
      Return "#" & colorObj.R.ToString("X2") & colorObj.G.ToString("X2") & colorObj.B.ToString("X2")
   End Function

   ' Moving by pressing the button on the gui
   Private Sub PictureBox9_MouseDown(ByVal sender As Object,
   ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
      ' Holding this pad sets Direction 0 at Speed 1 and sends two requests, action 33 and then
      ' action 17, in that order.
      Mouse_down = 1
      Speed = 1
      Direction = 0
      Move_Rovio = 1
      ' The request goes out at once, unlike the other drive pads, which only set the shared
      ' fields.
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=33"
      frmControl.WowweeRovioRequest(Cmd, "")
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=17"
      frmControl.WowweeRovioRequest(Cmd, "")
   End Sub

   Private Sub PictureBox9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseHover
   End Sub

   Private Sub PictureBox9_MouseUp(ByVal sender As Object,
   ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseUp
      Mouse_down = 0
      Speed = "0"
      Direction = "0"
      Move_Rovio = 0
      PictureBox9.BorderStyle = BorderStyle.FixedSingle

      ' Release sends the same action 33 then 17 pair as the press, after the movement fields are
      ' cleared.
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=33"
      frmControl.WowweeRovioRequest(Cmd, "")
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=17"
      frmControl.WowweeRovioRequest(Cmd, "")

   End Sub

#Region "   Reset Rovio "
   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
   End Sub

   Private Sub Button4_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4_Reset.Click
      ' Reboot.cgi is requested with no confirmation; one click sends it.
      Cmd = IP_Address & "/Reboot.cgi"
      frmControl.WowweeRovioRequest(Cmd, "")
   End Sub
#End Region

#Region " Timers Display and Setting"
   Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
      If CheckBox8.Checked = True Then
         ' Turning the timer on also shows the Receive and Transmit labels. The labels keep their
         ' last text while hidden.
         TimerBandwidth.Enabled = True
         Label14.Visible = True : Label15.Visible = True
      End If
      If CheckBox8.Checked = False Then
         TimerBandwidth.Enabled = False
         Label14.Visible = False : Label15.Visible = False
      End If
   End Sub

   Private Sub TimerBandwidth_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
      Dim all As String
      Dim SplitLoad(2) As String
      Dim a As Integer

      ' The loop always runs once: it exits with Exit Do on success or Exit Sub on any exception,
      ' so no tick retries.
      Do While True
         Try
            all = ""
            ' Shell waits for netstat to finish writing the file. Any exception while opening or
            ' reading ends this tick, and the next tick reads again.
            Shell("cmd.exe /C netstat -e> ""C:\Load.tmp""", AppWinStyle.Hide, True)
            ' Lines are stored from index 1 up to 12; a file longer than twelve lines raises an
            ' index exception, which the Catch turns into an early exit.
            Dim temp(12) As String
            FileOpen(2, "c:\Load.tmp", OpenMode.Input)
            While Not EOF(2)
               a = a + 1
               temp(a) = LineInput(2)
               all = all + temp(a)
            End While
            ' FileClose with no arguments closes every file opened with FileOpen, including file
            ' number 2.
            FileClose()
            Exit Do
         Catch ex As Exception
            FileClose()
            Exit Sub
         End Try
      Loop

      ' Splitting on "Bytes" puts the text after the first occurrence in SplitLoad(1); with no
      ' such word there is only one element and the tick ends.
      SplitLoad = Split(all, "Bytes")
      If SplitLoad.Length < 2 Then Exit Sub

      ' Mid takes characters 14 to 30 as the received total and 31 to 46 as the sent total, so the
      ' counters must sit in those fixed columns of netstat's output.
      DnLoad = Int(Mid(SplitLoad(1), 14, 17))
      UpLoad = Int(Mid(SplitLoad(1), 31, 16))

      ' Each rate is the change since the last tick, divided by 1000, truncated, then times 8. A
      ' rise of 250000 bytes gives Int(250) * 8 = 2000 kb/s.
      Label14.Text = "Receive=" & (Int((DnLoad - LastDnload) / 1000) * 8) & " kb/s"
      Label15.Text = "Transmit=" & (Int((UpLoad - LastUpLoad) / 1000) * 8) & " kb/s"

      ' The current totals become the baseline for the next tick; they are only stored when both
      ' labels were written.
      SecondsPassed = SecondsPassed + 1
      LastDnload = DnLoad
      LastUpLoad = UpLoad
   End Sub
   Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged

      ' The two If blocks are exclusive, so each change shows or hides all six labels and
      ' btFrmDbug together.
      If CheckBox9.Checked = True Then
         Label7.Visible = True
         Label9.Visible = True
         Label10.Visible = True
         Label11.Visible = True
         Label12.Visible = True
         Label13.Visible = True
         btFrmDbug.Visible = True

      End If

      If CheckBox9.Checked = False Then
         Label7.Visible = False
         Label9.Visible = False
         Label10.Visible = False
         Label11.Visible = False
         Label12.Visible = False
         Label13.Visible = False
         btFrmDbug.Visible = False
      End If

   End Sub

   'Allows changing the fps from the gui 
   'http://192.168.1.133/ChangeFramerate.cgi?Framerate=1
   Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
      ' Each scroll step sends one framerate request, so dragging the bar sends one request per
      ' intermediate value.
      Cmd = IP_Address & "/ChangeFramerate.cgi?Framerate=" & CStr(HScrollBar2.Value)
      frmControl.WowweeRovioRequest(Cmd, "")
      ' Str puts a leading space before positive numbers, so a value of 5 shows as "Frame Rate
      ' (fps)= 5".
      Label16_FrameRate.Text = "Frame Rate (fps)=" & Str(HScrollBar2.Value)
   End Sub

   'Added 11-20-09 Set preferred fps
   Private Sub Label16_FrameRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16_FrameRate.Click
      'http://192.168.1.133/ChangeFramerate.cgi?Framerate=1
      Cmd = IP_Address & "/ChangeFramerate.cgi?Framerate=" & CStr(My.Settings.fps)
      ' The saved fps is sent before the bar moves; if it lies outside the bar's Minimum to
      ' Maximum, setting Value below throws after the request has gone out.
      frmControl.WowweeRovioRequest(Cmd, "")
      ' Setting Value in code does not raise the Scroll event, so HScrollBar2_Scroll does not send
      ' the framerate a second time.
      HScrollBar2.Value = My.Settings.fps
      Label16_FrameRate.Text = "Frame Rate (fps)=" & Str(HScrollBar2.Value)
   End Sub
#End Region

#Region " Left and Right Turning Speeds "
   'Provides insight into commands for movement   
   Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
      ' action=16 is sent first, then the eight values are read from RO and copied into the
      ' spinners in the same order they are listed.
      Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=16"
      frmControl.WowweeRovioRequest(Cmd, "")
      RO.GetTunning()
      TextBox1.Text = RO.LastTuningString
      ' Assigning NumericUpDown.Value throws if a value lies outside that spinner's Minimum and
      ' Maximum, which stops the remaining assignments.
      NumericUpDown1_LeftRightSpeed.Value = RO.LeftRight
      NumericUpDown2_Forward_Speed.Value = RO.Forward
      NumericUpDown3_Reverse_Speed.Value = RO.Reverse
      NumericUpDown4_ManualDriveSpeed.Value = RO.ManDrive
      NumericUpDown5DriveTurnSpeed.Value = RO.DriveTurn
      NumericUpDown6HomingTurnSpeed.Value = RO.HomingTurn
      NumericUpDown7ManualTurnSpeed.Value = RO.ManTurn
      NumericUpDown8DockingTimeout.Value = RO.DockTimeout
   End Sub

   Private Sub PictureBox13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

   End Sub

   Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
      ' The query string is built one value at a time, and each value is checked right after it is
      ' appended. The first zero shows the message and ends the handler with nothing sent.
      Dim SetTuning As String = "&LeftRight=" & NumericUpDown1_LeftRightSpeed.Value
      ' With all eight values nonzero, e.g. 5 each, SetTuning becomes
      ' "&LeftRight=5&Forward=5&Reverse=5&ManDrive=5&DriveTurn=5&HomingTurn=5&ManTurn=5&DockTimeout=5".
      If NumericUpDown1_LeftRightSpeed.Value = 0 Then
         MsgBox("Zero Values means no movement, Please change value")
      Else
         SetTuning = SetTuning & "&Forward=" & NumericUpDown2_Forward_Speed.Value
         If NumericUpDown2_Forward_Speed.Value = 0 Then
            MsgBox("Zero Values means no movement, Please change value")
         Else
            SetTuning = SetTuning & "&Reverse=" & NumericUpDown3_Reverse_Speed.Value
            If NumericUpDown3_Reverse_Speed.Value = 0 Then
               MsgBox("Zero Values means no movement, Please change value")
            Else
               SetTuning = SetTuning & "&ManDrive=" & NumericUpDown4_ManualDriveSpeed.Value
               If NumericUpDown4_ManualDriveSpeed.Value = 0 Then
                  MsgBox("Zero Values means no movement, Please change value")
               Else
                  SetTuning = SetTuning & "&DriveTurn=" & NumericUpDown5DriveTurnSpeed.Value
                  If NumericUpDown5DriveTurnSpeed.Value = 0 Then
                     MsgBox("Zero Values means no movement, Please change value")
                  Else
                     SetTuning = SetTuning & "&HomingTurn=" & NumericUpDown6HomingTurnSpeed.Value
                     If NumericUpDown6HomingTurnSpeed.Value = 0 Then
                        MsgBox("Zero Values means no movement, Please change value")
                     Else
                        SetTuning = SetTuning & "&ManTurn=" & NumericUpDown7ManualTurnSpeed.Value
                        If NumericUpDown7ManualTurnSpeed.Value = 0 Then
                           MsgBox("Zero Values means no movement, Please change value")
                        Else
                           SetTuning = SetTuning & "&DockTimeout=" & NumericUpDown8DockingTimeout.Value
                           If NumericUpDown8DockingTimeout.Value = 0 Then
                              MsgBox("Zero Values means no movement, Please change value")
                           Else
                              ' Only here, after all eight checks pass, is the action=15 request
                              ' sent with the full parameter string appended.
                              Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=15" & SetTuning
                              frmControl.WowweeRovioRequest(Cmd, "")
                           End If
                        End If
                     End If
                  End If
               End If
            End If
         End If
      End If
   End Sub
#End Region

#Region "  Fiddle with colors, not used"
   Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
   End Sub
#End Region

#Region " Start Recording "
   Private Sub RecordOn_Click() Handles RecordOn.Click
      'Update for Public Image Rec
      Debug.Print("1.Am I capturing?" & frmVideo.vcx.IsCapturing)
      Debug.Print("1.Am I connected?" & frmVideo.vcx.Connected)

      ' When PicMode is 1 the dialog and codec setup are skipped and the code goes straight to
      ' restartCamRecord.
      If PicMode <> 1 Then
         frmVideo.vcx.VideoCodecIndex = cboVideoCompressor.SelectedIndex
         frmVideo.vcx.AudioCodecIndex = cboAudioCompressor.SelectedIndex
         SaveFileDialog1.Filter = "Avi file (*.avi) | *.avi"          'Recording audio and video '
         Dim start As Integer = SaveFileDialog1.ShowDialog()
         ' ShowDialog returns 1 for OK. On cancel or an empty name nothing is recorded.
         If start = 1 And SaveFileDialog1.FileName <> "" Then
            ' The file name, the 30 allocation and ManualRecord are set before the buttons are
            ' swapped, so RecordOff is only enabled once a target file is chosen.
            frmVideo.vcx.CapFilename = SaveFileDialog1.FileName         ' starts the capture when the Start command is clicked
            frmVideo.vcx.AllocCapFile(30) 'alloc 30 mb there, was over writing files
            ManualRecord = True
            If (start = -1) Then 'failure
               MsgBox("Capture Failure,Video, Audio Compressor not correct or capture file opening")
               Return
            ElseIf start = -2 Then ' no file name specified
               MsgBox("Capture file not found")
               Return
            End If
            RecordOn.BackColor.Equals("OrangeRed")         'setting the colors of Capture and stopCapture command buttons
            RecordOn.Enabled = False
            RecordOff.Enabled = True
         Else
            Return
         End If
      End If
      Debug.Print("2.Am I capturing?" & frmVideo.vcx.IsCapturing)

      ' Both the PicMode 1 path and a completed dialog reach restartCamRecord; a cancelled dialog
      ' returns before it.
      frmVideo.vcx.DebugMode = 1
      restartCamRecord()

   End Sub

   Private Sub RecordJoy()
      If PicMode <> 1 Then
         If rec = True Then
            frmVideo.vcx.VideoCodecIndex = cboVideoCompressor.SelectedIndex
            frmVideo.vcx.AudioCodecIndex = cboAudioCompressor.SelectedIndex
            ' The name is built from PicDir and the current time to the second, so two starts in
            ' the same second produce the same file name.
            frmVideo.vcx.CapFilename = My.Settings.PicDir & "\RecJoy" & Format(Now, "yyyyMMdd_HHmmss") & ".avi"

            ' Connected and Preview are set before StartCapture so that capture begins on a
            ' running device.
            frmVideo.vcx.Connected = True
            frmVideo.vcx.Preview = True
            ' A return of -1 or -2 shows a message and leaves the Record buttons unchanged.
            Dim start As Integer = CInt(frmVideo.vcx.StartCapture)
            If start = -1 Then 'failure
               MsgBox("Capture Failure,Video, Audio Compressor not correct or capture file opening")
               Return
            ElseIf start = -2 Then ' no file name specified
               MsgBox("Capture file not found")
               Return
            End If
            RecordOn.BackColor.Equals("OrangeRed")         'setting the colors of Capture and stopCapture command buttons
            RecordOn.Enabled = False
            RecordOff.Enabled = True

         Else
            ' When rec is False this branch only resets PicMode and the buttons; it starts or
            ' stops no capture itself.
            PicMode = 0

            RecordOn.Enabled = True
            RecordOff.Enabled = False
            RecordOn.BackColor.Equals("OldLace")         'setting the colors of Capture and stopCapture command buttons
         End If

      End If
   End Sub

   Public Sub ControlCap()
      Dim dr As Integer
      Dim VideoCompressor As String = ""
      Dim VideoCompressorFormat As String = ""
      Dim AudioCompressor As String = ""
      Dim AudioCompressorFormat As String = ""
      Dim FileExtension As String = ""
      Dim CapWidth As String = ""

      ' The current device index is read and written back unchanged unless it is -1, so a device
      ' is only reselected when one is already set.
      dr = frmVideo.vcx.VideoDeviceIndex

      If dr <> -1 Then frmVideo.vcx.VideoDeviceIndex = dr

   End Sub


#End Region

   Private Sub RecordOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordOff.Click
      PicMode = 0
      ' Stopping also turns off security recording in the checkbox, the shared field and the saved
      ' settings, so it stays off at the next start.
      cbSecurityRecord.Checked = False
      SecurityRecordSecurityVideo = False
      My.Settings.SecurityRecordSecurityVideo = False
      My.Settings.Save()
      frmControl.lblRecordStatus.Text = ""

      RecordOn.Enabled = True
      RecordOff.Enabled = False
      RecordOn.BackColor.Equals("OldLace")
      ManualRecord = False
      ' RestartCamStop runs last, after every flag and button state is reset.
      RestartCamStop()

   End Sub


   'Tool To Display Compressor Properties and get it from Device
   Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
      ' The crossbar dialog is shown first, and the message box follows once it returns.
      frmVideo.vcx.ShowVideoCrossbarDlg()
      MsgBox("No property page")
   End Sub

End Class
