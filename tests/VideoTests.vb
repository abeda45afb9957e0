Imports System.IO
Imports Project_Rovio

''' <summary>
''' Exercises the video, camera and security features of the main and settings windows against the
''' robot server. The features covered are the JPEG window with its brightness and invert
''' processing, the media player, the capture window and its overlay, camera settings, photos, time
''' lapse, hourly recording files and motion detection. Each test builds on the shared login from
''' Ui.EnsureLoggedIn and works on the program's default form instances, so several tests untick
''' boxes or restore values before they end. Form actions run on the UI thread through Ui.Run. Waits
''' for results from timers, the robot or the file system run from the test thread. Saved pictures
''' and videos go to fresh folders from TempDir, so file counts see only the current test's output.
''' </summary>
Public Class VideoTests
    ''' <summary>
    ''' Shortcut to the program's default form instances, the same ones its own code opens.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Project_Rovio.My.MyProject.MyForms
        Get
            Return Project_Rovio.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function TempDir() As String
        ' A new GUID per call gives each test its own empty folder, so a file count cannot pick up
        ' files from another test or an earlier run.
        Dim d = Path.Combine(Path.GetTempPath(), "rovio-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    <Fact>
    Public Sub JpegWindowShowsTheRobotPicturesAndClosingUnticksTheBox()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        ' Ticking ckbDefaultMPEG must open frmJpeg, which fetches pictures from the robot's
        ' /Jpeg/CamImg address; the wait below covers the first picture's arrival.
        Ui.Run(Sub() Ui.Main.ckbDefaultMPEG.Checked = True)
        Ui.PumpUntil(Function() Forms.frmJpeg.pbVideo.Image IsNot Nothing)
        Ui.Run(Sub()
                   Assert.True(Forms.frmJpeg.Visible)
                   Assert.NotNull(Forms.frmJpeg.pbVideo.Image)
                   ' Closing the JPEG window must untick the box that opened it.
                   Forms.frmJpeg.Close()
                   Assert.False(Ui.Main.ckbDefaultMPEG.Checked)
               End Sub)
        Assert.Contains(Ui.Robot.Requests, Function(r) r.Contains("/Jpeg/CamImg"))
    End Sub

    ''' <summary>The background (30, 40, 60) is inverted to 225, brightened by 128 then inverted to about 112.</summary>
    <Fact>
    Public Sub JpegPicturesAreBrightenedAndInverted()
        Ui.EnsureLoggedIn()
        Ui.Robot.LightOn = False ' the stand-in draws a lighter background with the light on
        ' Reads the red channel of one background pixel at (300, 120). When this is called from
        ' the PumpUntil condition it is already on the UI thread, where Invoke runs the function
        ' directly.
        Dim Red = Function() Ui.Run(Function() CType(Forms.frmJpeg.pbVideo.Image, Drawing.Bitmap).GetPixel(300, 120).R)
        Ui.Run(Sub()
                   Ui.Main.tbBrightness.Value = 0
                   Forms.frmSettings.cbInvertVideo.Checked = True
                   Ui.Main.ckbDefaultMPEG.Checked = True
               End Sub)
        ' Each window allows 15 either side of the values in the summary: 225 without brightening,
        ' then 112 with brightness 128.
        Assert.True(Ui.PumpUntil(Function() Forms.frmJpeg.pbVideo.Image IsNot Nothing AndAlso Red() >= 210 AndAlso Red() <= 240))
        Ui.Run(Sub() Ui.Main.tbBrightness.Value = 128)
        Assert.True(Ui.PumpUntil(Function() Red() >= 97 AndAlso Red() <= 127))
        ' Puts brightness, inversion and the JPEG window back as they were, so later tests get
        ' unprocessed pictures.
        Ui.Run(Sub()
                   Ui.Main.tbBrightness.Value = 0
                   Forms.frmSettings.cbInvertVideo.Checked = False
                   Ui.Main.ckbDefaultMPEG.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub MpegBoxOpensThePlayerOnTheRobotsRtspAddress()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Ticking CheckBox6 must point the player at the robot's RTSP webcam address
                   ' built from the login address; Button1 starts it, and the label changes later,
                   ' so the test waits for it.
                   Ui.Main.CheckBox6.Checked = True
                   Assert.Equal("rtsp://127.0.0.1/webcam", Forms.frmMediaPlayer.MP.URL)
                   Forms.frmMediaPlayer.Button1.PerformClick()
               End Sub)
        Assert.True(Ui.PumpUntil(Function() Forms.frmMediaPlayer.Label1.Text = "Playing rtsp://127.0.0.1/webcam"))
        Ui.Run(Sub()
                   Ui.Main.CheckBox6.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub VideoModeShowsTheCaptureWindowWithTheTimeOverlay()
        Ui.EnsureLoggedIn()
        ' Draws the capture control into a 640 by 480 bitmap and counts how many of 200 pixels on
        ' row 450, from x 10 to 209, are brighter than half. With the overlay off the count must
        ' be 0, and with it on more than 0.
        Dim Shot = Function()
                       Dim b As New Drawing.Bitmap(640, 480)
                       Forms.frmVideo.vcx.DrawToBitmap(b, New Drawing.Rectangle(0, 0, 640, 480))
                       Return Enumerable.Range(0, 200).Count(Function(x) b.GetPixel(10 + x, 450).GetBrightness() > 0.5)
                   End Function
        Ui.Run(Sub()
                   Forms.frmSettings.cbTimeDateonScreen.Checked = False
                   Ui.Main.ckbVideoMode.Checked = True
                   Assert.True(Forms.frmVideo.Visible)
                   Assert.Equal(0, Shot())
                   Forms.frmSettings.cbTimeDateonScreen.Checked = True
                   Assert.True(Shot() > 0)
                   Forms.frmSettings.cbTimeDateonScreen.Checked = False
                   Ui.Main.ckbVideoMode.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub InVideoModeTheSettingsBrightnessBarAndItsOffLabelSetTheCaptureBrightness()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim s = Forms.frmSettings
                   ' Reads the brightness that the capture control itself holds, not the form's
                   ' copy.
                   Dim Captured = Function() Forms.frmVideo.vcx.get_VideoProcAmp(VIDEOCAPXLib.VidCapProcAmpProperty.VidProcAmp_Brightness)
                   Ui.Main.ckbVideoMode.Checked = True
                   s.HScrollBar1.Value = 120
                   ' Setting Value does not raise Scroll, so OnScroll is invoked with an EndScroll
                   ' event to run the handler as a finished drag would.
                   GetType(HScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.HScrollBar1, {New ScrollEventArgs(ScrollEventType.EndScroll, 120)})
                   Assert.Equal(120, Captured())
                   ' Clicking the label must zero the capture brightness, the video window's
                   ' brightness field and the saved Brightness setting, which Reload rereads from
                   ' storage.
                   Ui.Click(s.labelBrightness)
                   Assert.Equal(0, Captured())
                   Assert.Equal(0, Forms.frmVideo.brightness)
                   Project_Rovio.My.MySettings.Default.Reload()
                   Assert.Equal(0, Project_Rovio.My.MySettings.Default.Brightness)
                   Ui.Main.ckbVideoMode.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub CameraSettingsReachTheRobot()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Setting a TrackBar's Value raises no Scroll event, so OnScroll is invoked
                   ' after it to run the handlers that send the value to the robot.
                   Dim Scroll = Sub(t As TrackBar, v As Integer)
                                    t.Value = v
                                    GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
                                End Sub
                   Scroll(Forms.frmSettings.tbRovioBrightness, 4)
                   Scroll(Forms.frmSettings.tbMic, 20)
                   Scroll(Forms.frmSettings.tbSpeaker, 7)
                   Forms.frmSettings.tbContrast.Text = "40"
                   ' Raises the button's protected OnClick directly, as a user's click would.
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.frmSettings.btContrast, {EventArgs.Empty})
                   ' Changing the check state must send night mode to the robot, which records it
                   ' as FF.
                   Forms.frmSettings.cbNightMode.Checked = True
               End Sub)
        Assert.Equal(4, Ui.Robot.Brightness)
        Assert.Equal(20, Ui.Robot.MicVolume)
        Assert.Equal(7, Ui.Robot.SpeakerVolume)
        Assert.Equal("40", Ui.Robot.Camera("Contrast"))
        Assert.Equal("FF", Ui.Robot.Camera("NightMode"))
    End Sub

    <Fact>
    Public Sub TakePhotoHasTheRobotMailItAndSavesThePicture()
        Ui.EnsureLoggedIn()
        Dim Dir = TempDir()
        ' The answering timer closes any message box the photo shows with OK; the texts collected
        ' are not checked.
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, New Collections.Generic.List(Of String))
        Ui.Run(Sub()
                   Project_Rovio.My.MySettingsProperty.Settings.PicDir = Dir
                   Forms.frmSettings.tbMailAddress.Text = "owner@mail.example"
                   ' Clicking the camera picture must make the robot mail the photo to the address
                   ' in tbMailAddress and must save one .jpg in PicDir.
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ui.Main.pbCamera, {EventArgs.Empty})
               End Sub)
        Ui.Run(Sub() Answering.Stop())
        Assert.Equal("owner@mail.example", Ui.Robot.LastEmail)
        Assert.Single(Directory.GetFiles(Dir, "*.jpg"))
    End Sub

    <Fact>
    Public Sub TimeLapseSavesPicturesAtTheInterval()
        Ui.EnsureLoggedIn()
        Dim Dir = TempDir()
        ' Lists the time-lapse pictures by write time, oldest first, so the gap between the first
        ' two can be measured.
        Dim Pictures = Function() Directory.GetFiles(Dir, "TimeLapse*.jpg").Select(Function(f) File.GetLastWriteTime(f)).OrderBy(Function(t) t).ToArray()
        Ui.Run(Sub()
                   Project_Rovio.My.MySettingsProperty.Settings.PicDir = Dir
                   ' The wait between pictures is set to 2 seconds, the gap checked below.
                   Forms.frmSettings.tbWaitBeforeSendNextPic.Text = "2"
                   Ui.Main.cbTimeLapsed.Checked = True
               End Sub)
        ' Two pictures are the fewest from which a gap can be measured.
        Assert.True(Ui.PumpUntil(Function() Pictures().Length >= 2))
        Ui.Run(Sub() Ui.Main.cbTimeLapsed.Checked = False)
        Dim Saved = Pictures()
        Assert.True((Saved(1) - Saved(0)).TotalSeconds >= 1.9) ' at most one picture each 2 s
        ' Waits 1.5 seconds after unticking; if saving went on, a new picture would appear within
        ' that time.
        Ui.Pump(1500)
        Assert.Equal(Saved.Length, Pictures().Length) ' none after unticking
    End Sub

    ''' <summary>Rule: a recording goes on in a new file when the hour changes, only when that is set.</summary>
    <Fact>
    Public Sub RecordingStartsANewFileEveryHourWhenSet()
        Ui.EnsureLoggedIn()
        ' Runs once with the hourly setting on and once with it off, each time with a fresh
        ' folder.
        For Each Hourly In {True, False}
            Dim Dir = TempDir()
            Ui.Run(Sub()
                       Forms.frmSettings.tbSecurityPathVideoFile.Text = Dir
                       Forms.frmSettings.cbSecurityNewFileHr.Checked = Hourly
                       Ui.Main.StartRecording()
                       ' Passing a time one hour ahead makes the program see an hour change
                       ' without waiting. With the hourly setting on it must open a second .avi,
                       ' giving 2 files instead of 1.
                       Ui.Main.CheckRecordHour(Now.AddHours(1))
                       ' Stops the capture, so the next pass and later tests start without a
                       ' running recording.
                       Forms.frmVideo.vcx.StopCapture()
                   End Sub)
            Assert.Equal(If(Hourly, 2, 1), Directory.GetFiles(Dir, "*.avi").Length)
        Next
    End Sub

    ''' <summary>
    ''' Builds a 320 by 240 picture in the given background colour with a white Square by Square
    ''' block at the top left; a Square of 0 draws no block.
    ''' </summary>
    Private Shared Function Picture(ByVal Background As Drawing.Color, ByVal Square As Integer) As Drawing.Bitmap
        Dim b As New Drawing.Bitmap(320, 240)
        Using g = Drawing.Graphics.FromImage(b)
            g.Clear(Background)
            g.FillRectangle(Drawing.Brushes.White, 0, 0, Square, Square)
        End Using
        Return b
    End Function

    ''' <summary>
    ''' Rule: pictures that differ past the sensitivity raise the motion (a mail with the picture to
    ''' the local mail server the account names); pictures that differ less do not.
    ''' </summary>
    <Fact>
    Public Sub MotionOverTheSensitivityMailsThePictureAndBelowItDoesNot()
        Ui.EnsureLoggedIn()
        ' Binding to port 0 lets the system choose a free port, which is read and then released
        ' for the mail server to use.
        Dim L As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        L.Start()
        Dim Port = CType(L.LocalEndpoint, Net.IPEndPoint).Port
        L.Stop()
        ' Starts Python's aiosmtpd as a local mail server that prints each message it receives.
        ' The -u option turns off output buffering so lines arrive at once, and -n keeps the
        ' server from switching user.
        Dim Smtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Received As New Text.StringBuilder
        ' Output lines arrive on another thread, so the buffer is locked both here and where it is
        ' read.
        AddHandler Smtp.OutputDataReceived, Sub(s, e)
                                                SyncLock Received
                                                    Received.AppendLine(e.Data)
                                                End SyncLock
                                            End Sub
        Smtp.BeginOutputReadLine()
        ' Gives the mail server time to start listening before the program tries to send.
        Threading.Thread.Sleep(1500)
        Try
            Ui.Run(Sub()
                       Project_Rovio.My.MySettingsProperty.Settings.PicDir = TempDir()
                       ' The account names the local server's host and port, so the mail goes to
                       ' the server started above.
                       Forms.frmSettings.tbGmailUser.Text = "robot@127.0.0.1:" & Port
                       Forms.frmSettings.tbMailAddress.Text = "owner@mail.example"
                       ' A wait of 0 lets the motion mail go out at once.
                       Forms.frmSettings.tbWaitBeforeSendNextPic.Text = "0"
                       Forms.frmSettings.tbMotionSens.Value = 2
                       Forms.frmSettings.cbSecuritySendEmail.Checked = True
                       Forms.frmSettings.cbSecurityShowDetection.Checked = True
                       ' The first picture only sets the starting point for comparison; its result
                       ' is not checked.
                       Ui.Main.CheckMotion(Picture(Drawing.Color.Black, 0))
                       ' 40 x 40 of 320 x 240 changes 2 in 100 points: level 1
                       Assert.False(Ui.Main.CheckMotion(Picture(Drawing.Color.Black, 40)))
                       ' The grey background changes at least 75,200 of the 76,800 points, far
                       ' past sensitivity 2, so motion must be reported and the motion bar must
                       ' reach 10.
                       Assert.True(Ui.Main.CheckMotion(Picture(Drawing.Color.Gray, 40)))
                       Assert.Equal(10, Ui.Main.pbarMotion.Value)
                       ' Mailing is switched off again so later motion checks send nothing.
                       Forms.frmSettings.cbSecuritySendEmail.Checked = False
                   End Sub)
            ' Leaves time for the mail to reach the server and be printed before the output is
            ' checked.
            Threading.Thread.Sleep(1000)
            SyncLock Received
                Assert.Contains("Subject: Rovio Commander Picture", Received.ToString())
                Assert.Contains("owner@mail.example", Received.ToString())
                Assert.Contains("Rovio Email Image.jpg", Received.ToString())
            End SyncLock
        Finally
            ' Killing the server in Finally stops it even when an assertion fails.
            Smtp.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub MotionDetectBoxComparesTheRobotsPictures()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub() Ui.Main.cbMotionDetectOn.Checked = True)
        ' Motion detection must fetch at least two camera pictures from the robot, since a
        ' comparison needs two.
        Assert.True(Ui.PumpUntil(Function() Ui.Robot.Requests.Count(Function(r) r.Contains("/Jpeg/CamImg")) >= 2))
        Ui.Run(Sub() Ui.Main.cbMotionDetectOn.Checked = False)
    End Sub

    ''' <summary>Talk and mute use Windows libraries; without them the program goes on.</summary>
    <Fact>
    Public Sub TalkAndMuteDoNotFailWithoutWindowsSound()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   ' A left-button press at (5, 5) stands for the user's press and release on the
                   ' talk button.
                   Dim Args As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                   GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.btTalk, {Args})
                   GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.btTalk, {Args})
                   ' Toggling cbSound twice runs the mute handler both ways and leaves the box as
                   ' it was found.
                   f.cbSound.Checked = Not f.cbSound.Checked
                   f.cbSound.Checked = Not f.cbSound.Checked
               End Sub)
    End Sub
End Class
