' Drives a robot reached over HTTP at IP_Address from a Windows form. Timers read status values
' from RO into labels and bar gauges, turn joystick, keyboard and picture-box mouse input into
' rev.cgi drive requests, and fetch camera JPEG frames for display with optional zoom, brightening
' and inversion. Input handlers only set the shared fields Mouse_down, key_down, Move_Rovio,
' Direction, Speed and Angle. TimerMove_Tick reads those fields and sends the request, so a drive
' command goes out on each move-timer tick for as long as a flag stays set. Colour choices are
' applied to the form's controls and stored in My.Settings.
Option Explicit On

Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Runtime.InteropServices

Partial Public Class Rovio
    Inherits System.Windows.Forms.Form

#Region "Imaging commands "
    ''' <summary>
    ''' Returns a new bitmap and leaves Source unchanged. It draws Source, then paints a full-size
    ''' rectangle over it: white when Alpha is positive and black otherwise, with opacity |Alpha|.
    ''' For example, Alpha 128 lays white at about half opacity over the picture, and -64 darkens it
    ''' by a quarter. Alpha 0 takes the black branch with opacity 0, so the copy matches the source.
    ''' </summary>
    Private Function Brighten(ByVal Source As Image, ByVal Alpha As Integer) As Bitmap
        '++++++++++++++++++++++++++++++++++++++++
        '++++++++++++++++++++++++++++++++++++++++
        '++ @Name: Brighten
        '++ @Type: Function
        '++ @Description: 画像を明るく透過する
        '++ @Create: 2009/07/04
        '++++++++++++++++++++++++++++++++++++++++
        '++++++++++++++++++++++++++++++++++++++++

        Dim NewImage As Bitmap      '--- 新規作成用 ---'
        Dim gr As Graphics
        Dim brush As SolidBrush

        ' The range check comes before any drawing because Color.FromArgb accepts only 0 to 255
        ' for the alpha it receives as Alpha or -Alpha.
        If IsNothing(Source) Then
            '--- 例外 ---'
            Throw New NullReferenceException("Sourceに値が設定されていません。")
        ElseIf Alpha < -255 OrElse 255 < Alpha Then
            '--- 例外 ---'
            Throw New ArgumentException("Alphaは-255 から255 の範囲で指定してください。")
        Else
            '--- ビットマップの作成 ---'
            NewImage = New Bitmap(Source.Width, Source.Height)

            '--- Graphicsの作成 ---'
            gr = Graphics.FromImage(NewImage)
            ' Drawing at 0,0 on a bitmap of the source's own size copies the whole image before
            ' the tint goes on top.
            gr.DrawImage(Source, New Point(0, 0))

            If Alpha > 0 Then

                '--- Alphaの指定がプラスの時 ---'
                '--- 明るく透過 --- '
                brush = New SolidBrush(Color.FromArgb(Alpha, 255, 255, 255))
                gr.FillRectangle(brush, Source.GetBounds(GraphicsUnit.Pixel))
            Else

                '--- Alphaの指定がマイナスの時 ---'
                '--- 暗く透過 --- '
                brush = New SolidBrush(Color.FromArgb(-Alpha, 0, 0, 0))
                gr.FillRectangle(brush, Source.GetBounds(GraphicsUnit.Pixel))
            End If
            ' The brush and Graphics are released here, but NewImage belongs to the caller, who
            ' must dispose it.
            brush.Dispose()
            gr.Dispose()

            Return NewImage
        End If
    End Function

    ''' <summary>
    ''' Returns True only when URLDownloadToFile reports 0, the Windows success code. Any other
    ''' result leaves the function's default False.
    ''' </summary>
    Public Function DownloadFile(ByVal URL As String, ByVal LocalFilename As String) As Boolean
        Dim lReturn As Long
        lReturn = URLDownloadToFile(0, URL, LocalFilename, 0, 0)

        If lReturn = 0 Then DownloadFile = True
    End Function

#End Region

    ''' <summary>
    ''' Changes the passed bitmap in place, one GetPixel/SetPixel pair per pixel, and returns that
    ''' same object. Each channel c becomes 255 - c. For example, ARGB (255,10,200,0) becomes
    ''' (255,245,55,255), or (0,245,55,255) when InvertAlpha is True.
    ''' </summary>
    Shared Function Invert(ByVal image As Bitmap, ByVal InvertAlpha As Boolean) As Bitmap
        Dim x As Integer
        Dim y As Integer
        For x = 0 To image.Width - 1
            For y = 0 To image.Height - 1
                Dim pixelColor As Color = image.GetPixel(x, y)
                Dim newColor As Color
                If InvertAlpha Then
                    newColor = Color.FromArgb(
                     255 - pixelColor.A,
                     255 - pixelColor.R,
                     255 - pixelColor.G,
                     255 - pixelColor.B)
                Else
                    newColor = Color.FromArgb(
                     pixelColor.A,
                     255 - pixelColor.R,
                     255 - pixelColor.G,
                     255 - pixelColor.B)
                End If
                image.SetPixel(x, y, newColor)

            Next y
        Next x
        Return image
    End Function
#Region "Timers"
    ''' <summary>
    ''' Runs on each T2 tick. It refreshes the status text, battery, obstacle, Wi-Fi and navigation
    ''' gauges from values read from RO, and advances the PassBy counter.
    ''' </summary>
    Private Sub TimerGadgets_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.Tick
        Dim BAT As Integer
        Dim AVG As Integer
        RO.GetStatus()
        TextBox1.Text = RO.LastStatusString
        Label3.Text = "Battery=" & CStr(RO.BatteryState)
        Label4.Text = IIf(RO.ObstacleFlag, "OBSTACLE", "No obstacle")

        ' The status label is left alone while Mouse_down is 1, so "Status: Moving" set by
        ' TimerMove_Tick stays visible. The checks run in order, so a False StatusSM overrides the
        ' charging text. A ChargingState of exactly 50 matches no branch and keeps the previous
        ' text.
        If Mouse_down <> 1 Then
            If RO.ChargingState = 80 Then
                Label28RovioStatus.Text = "Status: Docked & Charging"
            End If
            If (RO.ChargingState > 50 And RO.ChargingState < 80) Then
                Label28RovioStatus.Text = "Status: Docked not Charging"
            End If
            If RO.ChargingState < 50 Then
                Label28RovioStatus.Text = "Status: Roaming"
            End If
            If RO.StatusSM = False Then
                Label28RovioStatus.Text = "Status: Going Home"
            End If
        End If


        Dim MaxPayloadAttempt As Integer

        Dim PayloadResult As String = ""
        Dim OpCode As String
        ' These Static locals survive between ticks and hold a running five-reading battery
        ' sample. arr is used at indexes 1 to 5.
        Static rcvBuffer As String
        Dim Charging As Boolean = RO.CurrentlyCharging
        Static arr(5) As Integer
        Dim value As Integer
        Static iMax As Integer, count As Integer

        ' The battery reading is added to the sum first. Then, on every fifth tick, AVG becomes
        ' the mean and the sample restarts. For example, readings 110, 112, 114, 116 and 118 sum
        ' to 570, giving AVG 114. On the other four ticks AVG stays 0, so no band below matches
        ' and the bar keeps its value.
        value = CInt(RO.BatteryState)

        count += 1
        arr(count) = value

        iMax += arr(count)
        Debug.Print("bat=" & arr(count) & " For " & count)
        If count = 5 Then
            Dim average As Double = iMax / 5
            ' Assigning the Double to an Integer rounds to the nearest value, with halves going to
            ' the even number, so 117.5 becomes 118.
            AVG = average
            count = 0
            iMax = 0
        End If

        ' While charging, the bar is reset to range 1..5 and shown full. The Minimum and Maximum
        ' set here are also the range the uncharged bands below rely on.
        If RO.CurrentlyCharging Then
            ProgressBarBATT.Value = 1
            ProgressBarBATT.Style = ProgressBarStyle.Blocks
            ProgressBarBATT.ForeColor = Color.DarkBlue
            Me.ProgressBarBATT.Name = "ProgressBarBATT"
            ProgressBarBATT.TabIndex = 0
            ProgressBarBATT.Minimum = 1
            ProgressBarBATT.Maximum = 5
            ProgressBarBATT.Value = 5
        End If
        If Not RO.CurrentlyCharging Then
            ProgressBarBATT.Style = ProgressBarStyle.Blocks

            ' The bands map AVG 109–111 to 1, 112–114 to 2, 115–117 to 3, 118–121 to 4 and 122 and
            ' above to 5. An average of 108 or less changes nothing.
            If AVG > 108 And AVG < 112 Then
                ProgressBarBATT.Value = 1
            End If
            If AVG >= 112 And AVG < 115 Then
                ProgressBarBATT.Value = 2
            End If
            If AVG >= 115 And AVG <= 117 Then
                ProgressBarBATT.Value = 3
            End If
            If AVG >= 118 And AVG < 122 Then
                ProgressBarBATT.Value = 4
            End If
            If AVG >= 122 Then
                ProgressBarBATT.Value = 5
            End If
        End If
        ' The picture box is shown only while the obstacle flag reads as True.
        If (RO.ObstacleFlag.ToString = True) Then
            PictureBox12.Visible = True
        Else
            PictureBox12.Visible = False
        End If
        ' Wi-Fi bands: 170 or less gives 1, 171-180 gives 2, 181-190 gives 3, 191-200 gives 4, and
        ' 201 or more gives 5.
        ProgressBar1WIFI.Value = 5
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


        ' The navigation bands map below 4000 to 1, 4000–6999 to 2, 7000–9999 to 3, 10000–12999 to
        ' 4 and 13000 and above to 5. For example, 8500 gives 3.
        If RO.NavSignalStrength < 2000 Then
            ProgressBarNav.Value = 1
        End If
        If RO.NavSignalStrength >= 2000 And RO.NavSignalStrength < 4000 Then
            ProgressBarNav.Value = 1
        End If
        If RO.NavSignalStrength >= 4000 And RO.NavSignalStrength < 7000 Then
            ProgressBarNav.Value = 2
        End If
        If RO.NavSignalStrength >= 7000 And RO.NavSignalStrength < 10000 Then
            ProgressBarNav.Value = 3
        End If
        If RO.NavSignalStrength >= 10000 And RO.NavSignalStrength < 13000 Then
            ProgressBarNav.Value = 4
        End If
        If RO.NavSignalStrength >= 13000 Then
            ProgressBarNav.Value = 5
        End If

        'Schedule Record ON
        If RecordOn.Enabled = False Then

            ' While RecordOn is disabled, PassBy cycles 1, 2, 1, 2 across ticks, because 2 is
            ' reset to 0 before the increment.
            If PassBy = 2 Then
                PassBy = 0
            End If
            PassBy = PassBy + 1


        End If

    End Sub

    ''' <summary>
    ''' Holding any key sets both flags, and TimerMove_Tick keeps sending the current Direction and
    ''' Speed until Rovio_KeyUp clears them.
    ''' </summary>
    Private Sub Rovio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Move_Rovio = 1
        key_down = 1

    End Sub

    Private Sub Rovio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub Rovio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Move_Rovio = 0
        key_down = 0
    End Sub

    ''' <summary>
    ''' Applies bgColor to the backgrounds of the form and each tab page. It applies txtColor to the
    ''' labels and check boxes, or radio buttons in the two panels, that sit directly in each listed
    ''' container. Controls nested one level deeper are not visited. Both colours are then saved.
    ''' </summary>
    Private Sub ColorChanges()
        Me.BackColor = bgColor
        bgColor = bgColor
        ' GroupBox1's own fore colour is set here whenever a label is found directly on the form.
        For Each ctrl As Control In Controls
            If TypeOf ctrl Is Label Then
                Debug.Print(ctrl.Name)
                ctrl.ForeColor = txtColor
                Me.GroupBox1.ForeColor = txtColor
            End If
        Next

        For Each lbl As Control In Me.GroupBox1.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.GroupBox1.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next


        For Each lbl As Control In Me.tab_Drive.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tab_Drive.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next


        For Each lbl As Control In Me.tabCamrea.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabCamrea.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next

        For Each lbl As Control In Me.tabFeatures.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabFeatures.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next
        For Each lbl As Control In Me.tabTimers.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabTimers.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next


        For Each lbl As Control In Me.tabTuning.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabTuning.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next
        For Each lbl As Control In Me.tabVideo.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabVideo.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next
        For Each lbl As Control In Me.tabHelp.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.tabHelp.Controls
            If TypeOf chk Is CheckBox Then

                chk.ForeColor = txtColor

            End If
        Next

        For Each lbl As Control In Me.Panel1.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.Panel1.Controls
            If TypeOf chk Is RadioButton Then

                chk.ForeColor = txtColor

            End If
        Next

        For Each lbl As Control In Me.Panel1_Resolution.Controls
            If TypeOf lbl Is Label Then
                Debug.Print(lbl.Name)
                lbl.ForeColor = txtColor

            End If
        Next
        For Each chk As Control In Me.Panel1_Resolution.Controls
            If TypeOf chk Is RadioButton Then

                chk.ForeColor = txtColor

            End If
        Next
        tab_Drive.BackColor = bgColor
        tabCamrea.BackColor = bgColor
        tabVideo.BackColor = bgColor
        tabTimers.BackColor = bgColor
        tabTuning.BackColor = bgColor
        tabFeatures.BackColor = bgColor
        tabHelp.BackColor = bgColor
        ' Saving right away keeps the chosen colours even if the program ends without a normal
        ' settings save.
        My.Settings.MybgColor = bgColor
        My.Settings.MytxtColor = txtColor

        My.Settings.Save()

    End Sub


    ''' <summary>
    ''' Runs on each TimerMove tick and shows the current time. When no mouse or key drive is
    ''' active, it polls the joystick and turns its axes and buttons into Direction, Speed and
    ''' Angle. It then sends a drive request whenever Move_Rovio or key_down is 1.
    ''' </summary>
    Private Sub TimerMove_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMove.Tick
        Label27Time.Text = CStr(Now)


        ' The joystick is ignored while a picture-box press or key holds the robot, so mouse and
        ' keyboard commands win over the stick.
        If Mouse_down <> 1 AndAlso key_down <> 1 Then
            PollJoystick()

            Move_Rovio = 0
            ' Nothing is sent when the joystick cannot start or both axes read exactly 0.
            If StartJoystick(0) = False Then

            ElseIf CurrentJoyY = 0 And CurrentJoyX = 0 Then

            Else
                ' Readings in 30001–35999 on both axes count as the centred stick and stop
                ' movement.
                If CurrentJoyY > 30000 And CurrentJoyY < 36000 Then
                    If CurrentJoyX > 30000 And CurrentJoyX < 36000 Then
                        Direction = "0"
                        Speed = "0"
                        Angle = "0"
                        Move_Rovio = 0

                    End If
                End If
                If Move_Rovio <> 1 Then

                    ' Only full deflection, 0 or 65535, drives. Y is tested first, so forward or
                    ' back wins over a simultaneous full sideways push. Full Y gives direction 1
                    ' or 2 at speed 1, and full X gives 5 or 6 at speed 6.
                    If CurrentJoyY = 0 Then

                        Direction = "1"
                        Speed = "1"
                        Angle = "0"
                        Move_Rovio = 1

                    ElseIf CurrentJoyY = 65535 Then
                        Direction = "2"
                        Speed = "1"
                        Angle = "0"
                        Move_Rovio = 1

                    ElseIf CurrentJoyX = 0 Then
                        Direction = "5"
                        Speed = "6"
                        Angle = "0"
                        Move_Rovio = 1

                    ElseIf CurrentJoyX = 65535 Then
                        Direction = "6"
                        Move_Rovio = 1
                        Speed = "6"
                        Angle = "0"

                    Else
                        If CurrentJoyX > 10000 Or CurrentJoyX < 50000 Or CurrentJoyY > 10000 Or CurrentJoyY < 50000 Then

                            Direction = "0"
                            Move_Rovio = 0 'Do not move loop
                            Angle = "0"
                        End If


                        ' The U axis is read only when neither X nor Y is at an extreme, and its
                        ' ends give directions 3 and 4.
                        If CurrentJoyU = 0 Then

                            Direction = "3"
                            Speed = "1"
                            Angle = "0"
                            Move_Rovio = 1
                        ElseIf CurrentJoyU = 65535 Then
                            Direction = "4"
                            Speed = "1"
                            Angle = "0"
                            Move_Rovio = 1

                        Else
                            If CurrentJoyU > 10000 Or CurrentJoyU < 50000 Or CurrentJoyU > 10000 Or CurrentJoyU < 50000 Then

                                Direction = "0"
                                Move_Rovio = 0
                                Angle = "0"
                            End If

                            ' dwButtons is compared with =, so a button acts only when pressed
                            ' alone. Pressing two at once matches nothing.
                            ' The current light state is read from the PictureBox10 border, which
                            ' also shows the new state. The Sleep blocks the UI thread for 100 ms.
                            If MYJOYEX.dwButtons = 2 Then 'Light Button 12
                                ' LIGHT is declared as a String, so the 0 and 1 assigned here end
                                ' up as the text "0" or "1" in the request URL.
                                Dim LIGHT As String
                                LIGHT = 0
                                If PictureBox10.BorderStyle = BorderStyle.None Then
                                    PictureBox10.BorderStyle = BorderStyle.Fixed3D
                                    LIGHT = 1
                                    Threading.Thread.Sleep(100)
                                Else
                                    If PictureBox10.BorderStyle = BorderStyle.Fixed3D Then
                                        PictureBox10.BorderStyle = BorderStyle.None
                                        LIGHT = 0
                                        Threading.Thread.Sleep(100)

                                    End If
                                End If
                                Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=" & LIGHT
                                frmControl.WowweeRovioRequest(Cmd, "")
                            End If


                            ' Each camera-head press sends the move code and then drive 0 right
                            ' after it, so the head moves only briefly per tick. Up needs
                            ' HeadState of at least 75, and down needs at most 90.
                            If MYJOYEX.dwButtons = 8 Then 'Pointer Cam UP - Button 8
                                If RO.HeadState >= 75 Then
                                    Cam_Arm_Pos = "11"
                                    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & Cam_Arm_Pos

                                    frmControl.WowweeRovioRequest(Cmd, "")
                                    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & 0
                                    frmControl.WowweeRovioRequest(Cmd, "")
                                End If
                            Else
                                If MYJOYEX.dwButtons = 4 Then 'Pointer Cam DOWN - Button 6 
                                    If RO.HeadState <= 90 Then

                                        Cam_Arm_Pos = "12"
                                        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & Cam_Arm_Pos
                                        frmControl.WowweeRovioRequest(Cmd, "")
                                        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=" & 0
                                        frmControl.WowweeRovioRequest(Cmd, "")

                                    End If

                                Else
                                    ' Button value 64 sends action 13, with no drive values.
                                    If MYJOYEX.dwButtons = 64 Then 'Home
                                        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
                                        frmControl.WowweeRovioRequest(Cmd, "")

                                    End If
                                End If
                            End If

                        End If
                    End If
                End If
            End If

        End If

        ' Once a command is pending, Mouse_down is forced to 1 so the next tick skips the joystick
        ' and TimerGadgets_Tick leaves the status label showing "Moving".
        If Move_Rovio = 1 Or key_down = 1 Then
            Mouse_down = 1
            If Mouse_down = 1 Then
                Label28RovioStatus.Text = "Status: Moving"
            End If

            ' With an empty Angle, the request omits the angle and Mouse_down stays 1. With any
            ' Angle, including the "0" set by the joystick path, the angle is sent and Mouse_down
            ' is cleared so the joystick is polled again next tick.
            If Angle = "" Then
                Cmd = IP_Address & "rev.cgi?Cmd=nav&action=18&drive=" & Direction & "&speed=" & Speed
                frmControl.WowweeRovioRequest(Cmd, "")

            Else
                Cmd = IP_Address & "rev.cgi?Cmd=nav&action=18&drive=" & Direction & "&speed=" & Speed & "&angle=" & Angle
                frmControl.WowweeRovioRequest(Cmd, "")
                Mouse_down = 0
            End If
            ' Directions 106 and 105 also send an action 19 request with Left/Right values 2 and 5
            ' swapped between them.
            If Direction = "106" Then
                Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&Left=2&Right=5&Rear=0"
                frmControl.WowweeRovioRequest(Cmd, "")

                ' This empty loop spins the UI thread for 160 ms after the extra request, and the
                ' form does not respond during that time.
                Dim endTime160 As DateTime = Now.AddMilliseconds(160)
                Do
                Loop Until Now > endTime160
            End If


            If Direction = "105" Then
                Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&Left=5&Right=2&Rear=0"
                frmControl.WowweeRovioRequest(Cmd, "")
                Dim endTime160 As DateTime = Now.AddMilliseconds(160)
                Do
                Loop Until Now > endTime160
            End If

        End If

    End Sub


#End Region


#Region "Timers"


    ''' <summary>
    ''' Runs on each TimerVideo tick unless PicMode is None. It downloads one camera frame, shows it
    ''' in pbVideo, then applies zoom, brightening and inversion in that order. Finally it reports
    ''' both timer intervals.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerVideo.Tick
        If PicMode <> PictureMode.None Then
            Dim Encoding As String
            Dim df As Image
            Dim request As System.Net.HttpWebRequest
            Dim response As System.Net.HttpWebResponse


            ' Int(Rnd() * 9999) yields 0 to 9998, so most ticks request a differently named file
            ' from the same Jpeg path.
            Randomize()
            Dim RandomNumber As Integer = Int(Rnd() * 9999)

            Dim URL As String

            Encoding = CStr(RandomNumber)

            URL = IP_Address & "/Jpeg/CamImg" & Encoding & ".jpg"

            Dim ImageName As String


            ImageName = "PictureBox1"
            request = CType(System.Net.WebRequest.Create(URL), System.Net.HttpWebRequest)
            frmControl.SetRovioCredentials2(request)
            response = CType(request.GetResponse, System.Net.HttpWebResponse)
            ' The decoded frame is copied into a new Bitmap before the Using block disposes it and
            ' the response is closed. A GDI+ image read from a stream needs that stream open as
            ' long as the image is used.
            Using frame As Image = Image.FromStream(response.GetResponseStream())
                df = New Bitmap(frame)
            End Using

            response.Close()


            pbVideo.SizeMode = PictureBoxSizeMode.StretchImage
            ' The previous frame is disposed only after pbVideo points at the new one, so the box
            ' never holds a disposed image.
            Dim oldFrame As Image = pbVideo.Image
            pbVideo.Image = df
            If oldFrame IsNot Nothing Then oldFrame.Dispose()
            If zoomValue > 0 Then pbVideo.Image = ZoomPicture(df)

            ' Brighten throws when brightness is outside -255..255, and that exception would leave
            ' this tick's handler.
            If HScrollBar1.Value = 0 Then
            Else
                pbVideo.Image = Brighten(pbVideo.Image, brightness)
                df.Dispose()
            End If

            ' When inversion is on, the currently shown image is disposed right after InvertColors
            ' produces its replacement.
            If invertPic = 1 Then

                Dim shown As Image = pbVideo.Image
                pbVideo.Image = InvertColors(pbVideo.Image)
                shown.Dispose()

            End If
            labelTimerMove.Text = "Timer2 Move " & CStr(TimerMove.Interval)
            Label_TimerVideo.Text = "Timer3 Video " & CStr(TimerVideo.Interval)

        End If
    End Sub
#End Region

    ''' <summary>
    ''' A press only sets the shared fields. TimerMove_Tick sends forward drive (direction 1) at the
    ''' NumericUpDown2 speed on each tick until the matching MouseUp resets them.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        Mouse_down = 1


        Speed = NumericUpDown2_Forward_Speed.Value
        Direction = 1
        Move_Rovio = 1

    End Sub

    ''' <summary>
    ''' Works like the forward button but sets direction 2 with the reverse speed from
    ''' NumericUpDown3.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        Mouse_down = 1
        Speed = NumericUpDown3_Reverse_Speed.Value
        Direction = 2
        Move_Rovio = 1
    End Sub

    ''' <summary>
    ''' Releasing the button clears all drive fields, so the next TimerMove tick sends nothing. The
    ''' border goes back to FixedSingle.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0

        PictureBox3.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0

        PictureBox2.BorderStyle = BorderStyle.FixedSingle

    End Sub

    ''' <summary>
    ''' Sets direction 4 at fixed speed 6, which TimerMove_Tick keeps sending until MouseUp.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        Mouse_down = 1
        Speed = 6
        Direction = 4
        Move_Rovio = 1
    End Sub

    Private Sub PictureBox4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        Mouse_down = 0
        Speed = "0"
        Direction = "0"
        Move_Rovio = 0
        PictureBox4.BorderStyle = BorderStyle.FixedSingle

    End Sub

    ''' <summary>
    ''' Sets direction 3 at fixed speed 6. It stays in effect until something else resets Mouse_down
    ''' and Move_Rovio.
    ''' </summary>
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        Mouse_down = 1
        Speed = 6
        Direction = 3
        Move_Rovio = 1
    End Sub


End Class
