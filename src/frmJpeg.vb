Imports System.IO
Imports System.Net

Public Class frmJpeg
    ''' <summary>
    ''' Returns a new bitmap holding Source with a see-through white layer (Alpha &gt; 0) or black
    ''' layer (Alpha &lt;= 0) painted over it. For example, Alpha 128 turns a channel value of 100
    ''' into about 100 + 155 * 128/255 = 178, and Alpha -64 turns 200 into about 200 * 191/255 =
    ''' 150. Alpha 0 paints fully transparent black, so the picture is unchanged.
    ''' </summary>
    Private Function Brighten(ByVal Source As Image, ByVal Alpha As Integer) As Bitmap
        ' 例外を発生させる
        If IsNothing(Source) Then
            Throw New NullReferenceException("Sourceに値が設定されていません。")
        End If
        ' The range matches the 0 to 255 alpha that Color.FromArgb accepts once a negative Alpha
        ' has its sign flipped below.
        If Alpha < -255 OrElse 255 < Alpha Then
            Throw New ArgumentException("Alphaは-255 から255 の範囲で指定してください。")
        End If

        ' The layer is painted onto this copy, so the caller's image is never drawn on.
        Dim B As New Bitmap(Source.Width, Source.Height)
        Dim G As Graphics = Graphics.FromImage(B)
        Dim Brush As SolidBrush

        G.DrawImage(Source, New Point(0, 0))

        If Alpha > 0 Then
            '明るくする
            Brush = New SolidBrush(Color.FromArgb(Alpha, 255, 255, 255))
            G.FillRectangle(Brush, Source.GetBounds(GraphicsUnit.Pixel))
        Else
            '暗くする
            Brush = New SolidBrush(Color.FromArgb(-Alpha, 0, 0, 0))
            G.FillRectangle(Brush, Source.GetBounds(GraphicsUnit.Pixel))
        End If

        Brush.Dispose()
        G.Dispose()
        Return B
    End Function

    ''' <summary>
    ''' Returns the middle 1/Factor of Source (ZOOM on the main window), which the picture box
    ''' stretches over its whole size.
    ''' </summary>
    Private Function Zoom(ByVal Source As Image, ByVal Factor As Integer) As Bitmap
        Dim W As Integer = Source.Width \ Factor
        Dim H As Integer = Source.Height \ Factor
        Dim B As New Bitmap(W, H)
        Using G As Graphics = Graphics.FromImage(B)
            G.DrawImage(Source, New Rectangle(0, 0, W, H), New Rectangle((Source.Width - W) \ 2, (Source.Height - H) \ 2, W, H), GraphicsUnit.Pixel)
        End Using
        Return B
    End Function

    Private WithEvents RO As New RovioFunctions

    ''' <summary>
    ''' Releasing a key ends a key drive (frmControl.timerMove then sends one stop) and lets the lights
    ''' timer run again, as in the main and mini windows.
    ''' </summary>
    Private Sub frmJpeg_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Var.Move_Rovio = 0
        Var.key_down = 0
        Var.Direction = "0"
        frmControl.timerLights.Enabled = My.Settings.cbled0
    End Sub

    'This form will override the ProcessCmdKey message which is trapping special keys
    'This way it gets all key presses from the keyboard if you have the mouse pointer focued
    'anywhere on the form. This could be moved to enable form key capture also.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim MessBoxReturn As Integer
        Dim handled As Boolean
        If Var.SignOn = 1 AndAlso Var.UseKeys = True Then
            frmControl.timerLights.Enabled = False
            handled = False
            ' keyData carries modifier flags, so a combination such as Shift+W matches no Case
            ' below and is left unhandled.
            Var.keyDataVal = keyData
            Select Case keyData  'pAs you Click on the form, it will process the key command here
                Case Keys.H
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=13"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    handled = True

                Case Keys.L  'You turn the head light off
                    Dim operation As String
                    operation = "0"
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=19&LIGHT=" & operation

                    'operation = "0" = off   "1" = on
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    handled = True

                ' Q and E send the same Direction and Speed as Left and Right. They differ only in
                ' Angle, 67.5 and 112.5 against 0.
                Case Keys.Q  'you rotate left, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "5"   ' Set Movement Direction
                    Var.Speed = "6"
                    Var.Angle = "67.5"
                    ' These three flags stay at 1 until Enter or End sets them back to 0, which is
                    ' how the move stays locked in between key presses.
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Rotate left by speed"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.E  'you rotate right, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "6"   ' Set Movement Direction
                    Var.Speed = "6"
                    Var.Angle = "112.5"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Rotate right by speed"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.W   'you move forward, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "1"        ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "forward"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.S  'you move back, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "2"   ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "back"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.A  'you move Diagonal Forward Left, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "3"   ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Diagonal forward left"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.D 'you move Diagonal Forward Right, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "4"   ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Diagonal forward right"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.Left  'you move Left Rotation, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "5"
                    Var.Speed = "6"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Rotate left by speed"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.Right 'you move Right Rotation, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "6"
                    Var.Speed = "6"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "Rotate right by speed"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.Up  'you move key forward, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "1"        ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "forward"
                    handled = True
                    frmControl.MoveMe()
                Case Keys.Down  'you move key back, this is the same as Form_Control but here the button is locked in
                    Var.Direction = "2"   ' Set Movement Direction
                    Var.Speed = "1"
                    Var.Angle = "0"
                    Var.Key_move = 1
                    Var.Move_Rovio = 1
                    Var.key_down = 1
                    frmControl.moveRovio = "back"
                    handled = True
                    frmControl.MoveMe()
                ' Enter and End do the same thing: every movement field is zeroed before MoveMe so
                ' that it sends "stop".
                Case Keys.Enter   'if you press the Enter key this will stop all movement so you don't need to keep hitting a key. stopIt
                    Var.Direction = "0"
                    Var.Speed = "0"
                    Var.Angle = "0"
                    Var.Key_move = 0
                    Var.Move_Rovio = 0
                    Var.key_down = 0
                    frmControl.moveRovio = "stop"
                    handled = True
                    frmControl.MoveMe()

                Case Keys.End   'if you press the End key this will stop all movement so you don't need to keep hitting a key. stopIt
                    Var.Direction = "0"
                    Var.Speed = "0"
                    Var.Angle = "0"
                    Var.Key_move = 0
                    Var.Move_Rovio = 0
                    Var.key_down = 0

                    frmControl.moveRovio = "stop"
                    handled = True
                    frmControl.MoveMe()

                Case Keys.PageDown 'if you press the Page Down key this will move your Rovio head down by 1 position
                    '' New Code basic VB for starMovement Down  from my older Rovio shell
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
                    ' drive=0 is always sent straight after the move request, so one press gives
                    ' the single step the key comment describes.
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=12"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=18&drive=0"
                    frmControl.WowweeRovioRequest(Var.Cmd, "")
                    handled = True

                ' The numpad keys set only moveRovio. Direction, Speed, Angle and the flags keep
                ' whatever the last key left in them.
                Case Keys.NumPad9  'you move Diagonal Forward Right
                    frmControl.moveRovio = "Diagonal forward right"
                    handled = True

                    frmControl.MoveMe()
                Case Keys.NumPad7  'you move Diagonal Forward Left
                    frmControl.moveRovio = "Diagonal forward left"
                    handled = True

                    frmControl.MoveMe()
                Case Keys.NumPad1  'you move Diagonal Backward Left
                    frmControl.moveRovio = "Diagonal backward left"
                    handled = True

                    frmControl.MoveMe()
                Case Keys.NumPad3  'you move Diagonal Backward Right
                    frmControl.moveRovio = "Diagonal backward right"
                    handled = True

                    frmControl.MoveMe()
                Case Keys.PageUp 'if you press the Page Up key this will move your Rovio head up by 1 position
                    '' New Code basic VB for starMovement Up  from my older Rovio shell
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
                    handled = True
                Case Keys.F10
                    MessBoxReturn = MsgBox("Do you want to Reset Rovio Commander II? This will close Rovio Commander and fix must run away errors.", vbOKCancel + MsgBoxStyle.SystemModal + vbInformation, "Message Box")

                    ' Auto-login is cleared both on the settings form and in My.Settings, and it
                    ' is saved before Close, so the next start does not sign in by itself. Cancel
                    ' changes nothing.
                    If MessBoxReturn = vbOK Then
                        frmSettings.cbAutoLogin.Checked = 0
                        My.Settings.cbAutoLogin = 0
                        ResetText()
                        My.Settings.Save()
                        Me.Close()
                    End If
                    handled = True

                    handled = True
            End Select

            Return handled
        Else
            frmControl.timerLights.Enabled = My.Settings.cbled0
        End If
    End Function
    Private Sub frmJpeg_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        frmControl.ckbDefaultMPEG.Checked = False

    End Sub
    ''' <summary>
    ''' Stopping the timer here means no fetch starts on a form that is closing.
    ''' </summary>
    Private Sub frmJpeg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        timVideo.Enabled = False
    End Sub

    Private Sub frmJpeg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception from closing the splash screen is ignored, so the load goes on.
        Try
            SplashScreen1.Close()
        Catch ex As Exception
        End Try


        ' The 200 ms interval polls up to 5 pictures a second, whatever the fps setting is. The
        ' first tick cannot run until this handler returns, because both run on the UI thread.
        timVideo.Enabled = True
        ' The saved radio button name maps to ResType 0 to 3. Any other value sends no resolution
        ' request at all.
        If My.Settings.ResRadioButton = "RadioButton1" Then
            Var.Cmd = Var.IP_Address + "/ChangeResolution.cgi?ResType=0"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If
        If My.Settings.ResRadioButton = "RadioButton2" Then
            Var.Cmd = Var.IP_Address + "/ChangeResolution.cgi?ResType=1"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If
        If My.Settings.ResRadioButton = "RadioButton3" Then
            Var.Cmd = Var.IP_Address + "/ChangeResolution.cgi?ResType=2"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If
        If My.Settings.ResRadioButton = "RadioButton4" Then
            Var.Cmd = Var.IP_Address + "/ChangeResolution.cgi?ResType=3"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If

        ' RadioButton1 to 3 map to Ratio 0 to 2. Any other value sends no compression request.
        If My.Settings.ResRadioButton_Compression = "RadioButton1" Then
            Var.Cmd = Var.IP_Address + "/ChangeCompressRatio.cgi?Ratio=0"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If
        If My.Settings.ResRadioButton_Compression = "RadioButton2" Then
            Var.Cmd = Var.IP_Address + "/ChangeCompressRatio.cgi?Ratio=1"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If
        If My.Settings.ResRadioButton_Compression = "RadioButton3" Then
            Var.Cmd = Var.IP_Address + "/ChangeCompressRatio.cgi?Ratio=2"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
        End If

        ' My.Settings.fps must lie within this scroll bar's Minimum and Maximum. Otherwise setting
        ' Value throws before the frame rate is sent.
        frmSettings.HScrollBar2.Value = My.Settings.fps


        Var.Cmd = Var.IP_Address + "/ChangeFramerate.cgi?Framerate=" & My.Settings.fps
        frmControl.WowweeRovioRequest(Var.Cmd, "")
        frmSettings.Label16_FrameRate.Text = "Frame Rate FPS=" & My.Settings.fps

    End Sub


    ''' <summary>
    ''' Size is the outer window size, frame included, not ClientSize. Resize and SizeChanged both
    ''' apply it.
    ''' </summary>
    Private Sub frmJpeg_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        Dim mywidth As Integer
        Dim myheight As Integer
        myheight = Size.Height
        mywidth = Size.Width
        pbVideo.Height = myheight
        pbVideo.Width = mywidth

    End Sub

    Private Sub frmJpeg_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        Dim mywidth As Integer
        Dim myheight As Integer
        myheight = Size.Height
        mywidth = Size.Width
        pbVideo.Height = myheight
        pbVideo.Width = mywidth
    End Sub
    ''' <summary>
    ''' Fetches one JPEG from the robot for each tick, waiting on the UI thread until it arrives.
    ''' Each failure shows a message box and raises Var.counterror. Counting from 0, the sixth
    ''' failure resets the counter and ends the process with End.
    ''' </summary>
    Private Sub timVideo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timVideo.Tick
        'Stream the pictures

        Dim imager As Image

        Randomize()
        Dim kr As Integer = 0
        ' The Integer 1234 becomes the text "1234", so the request goes to Var.IP_Address +
        ' "/Jpeg/CamImg1234.jpg".
        Dim streamrandom As String = 1234

        Try
            Dim address As [String] = Var.IP_Address + "/Jpeg/CamImg" + streamrandom + ".jpg"
            Dim request As HttpWebRequest =
            CType(WebRequest.Create(address), HttpWebRequest)
            ' Credentials have to be set on the request before GetResponse sends it.
            frmControl.SetRovioCredentials2(request)

            Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Try
                Using frame As Image = Image.FromStream(response.GetResponseStream)
                    imager = New Bitmap(frame)
                End Using
            Finally
                response.Close()
            End Try
            pbVideo.SizeMode = PictureBoxSizeMode.StretchImage
            Dim oldImage As Image = pbVideo.Image
            pbVideo.Image = imager
            If oldImage IsNot Nothing Then oldImage.Dispose()

            ' When the slider is at 0, the fetched picture is shown as it came. Any other value
            ' replaces it with the copy made by Brighten.
            If frmControl.tbBrightness.Value <> 0 Then
                pbVideo.Image = Brighten(pbVideo.Image, frmControl.tbBrightness.Value)
                imager.Dispose()
            End If
            If Var.invertPic = 1 Then pbVideo.Image = Rovio.Invert(New Bitmap(pbVideo.Image), False)
            If frmControl.TrackBar3.Value > 1 Then pbVideo.Image = Zoom(pbVideo.Image, frmControl.TrackBar3.Value)
        Catch ex As Exception
            ' Timer VideoTimer continues to update Rovio image 

            ''If you get an error throw it as an MSGBOX and try again by increment value 1
            timVideo.Enabled = False
            MsgBox("Error talking to the Rovio, Timer Video = " & Var.counterror)
            Var.counterror = Var.counterror + 1
            ''If you get an error more than 5 times then Quit APP so it either 
            ''Restarts or you quit all together.
            If Var.counterror > 5 Then
                Var.counterror = 0
                End
            End If
            timVideo.Enabled = True
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Donate.Show()
    End Sub
End Class
