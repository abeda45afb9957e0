Imports Project_Rovio
Imports System.Drawing

''' <summary>The older all-in-one window (class Rovio) that login opens, through its own controls.</summary>
Public Class RovioWindowTests

    ''' <summary>
    ''' Every test here gets the same default Rovio form through My.Forms, so a zoom level, checkbox
    ''' or timer interval that one test changes carries into later tests unless that test puts it
    ''' back.
    ''' </summary>
    Private Shared Function Win() As Rovio
        Return Project_Rovio.My.MyProject.Forms.Rovio
    End Function

    ''' <summary>Calls a control's protected On... method, for the events WinForms can't raise from code.</summary>
    Private Shared Sub Raise(ByVal c As Object, ByVal OnEvent As String, ByVal e As EventArgs)
        ' The On... method is found by name alone among the control's non-public instance methods,
        ' so the name must have a single such overload on that type, or GetMethod cannot choose
        ' one.
        c.GetType().GetMethod(OnEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>
    ''' A single left-button click at (5, 5) with no wheel movement, used for every simulated press
    ''' and release on the pad pictures.
    ''' </summary>
    Private Shared Function Mouse() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    ''' <summary>
    ''' This is a substring test over every request recorded since the last ClearRequests, so
    ''' "drive=1&amp;speed=" also matches "drive=1&amp;speed=10".
    ''' </summary>
    Private Shared Function Sent(ByVal Part As String) As Boolean
        Return Ui.Robot.Requests.Any(Function(r) r.Contains(Part))
    End Function

    <Fact>
    Public Sub OpensAfterLoginWithTheLivePicture()
        Ui.EnsureLoggedIn()
        ' Clearing after login means that only requests made by this test can satisfy Sent.
        Ui.Robot.ClearRequests()
        ' The wait's result is asserted so that a missing camera fetch fails here, with its own
        ' message, and not later at the null image.
        Assert.True(Ui.PumpUntil(Function() Sent("/Jpeg/CamImg")))
        Ui.Run(Sub()
                   Assert.True(Win.Visible)
                   Assert.Equal(Var.IP_Address, Rovio.IP_Address)
                   Assert.NotNull(Win.pbVideo.Image)
               End Sub)
        Assert.True(Sent("/Jpeg/CamImg"))
    End Sub

    <Fact>
    Public Sub CaptureBeforeAPictureIsShownDoesNotFail()
        ' The picture is taken away and then restored inside one Ui.Run, so later tests still find
        ' an image, and the test passes only if the Button1 handler does not throw on a null
        ' image.
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim Shown = Win.pbVideo.Image
                   Win.pbVideo.Image = Nothing
                   Ui.Click(Win.Button1)
                   Win.pbVideo.Image = Shown
               End Sub)
    End Sub

    <Fact>
    Public Sub PadDrivesRotatesAndStops()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Dim Before As IntPtr
        Ui.Run(Sub()
                   ' The handle is read before the press so that the check after it can tell
                   ' whether the press rebuilt the control.
                   Before = Win.PictureBox2.Handle
                   Raise(Win.PictureBox2, "OnMouseDown", Mouse())
                   Assert.Equal(Before, Win.PictureBox2.Handle) ' a window made anew loses the release under Mono
               End Sub)
        ' The wait's result is not asserted here, because the release below must be raised in
        ' every case; the assertion comes after the release, so a failing test never leaves the
        ' pad held down.
        Ui.PumpUntil(Function() Sent("drive=1&speed="))
        Ui.Run(Sub() Raise(Win.PictureBox2, "OnMouseUp", Mouse()))
        Assert.True(Sent("drive=1&speed="))
        Ui.Run(Sub() Raise(Win.PictureBox7, "OnMouseDown", Mouse()))
        Ui.PumpUntil(Function() Sent("drive=5&speed="))
        Ui.Run(Sub()
                   Raise(Win.PictureBox7, "OnMouseUp", Mouse())
                   ' PictureBox9 is pressed and released inside one Ui.Run with no pumping between
                   ' them, and the handle check again makes sure the press did not rebuild the
                   ' control.
                   Before = Win.PictureBox9.Handle
                   Raise(Win.PictureBox9, "OnMouseDown", Mouse())
                   Assert.Equal(Before, Win.PictureBox9.Handle)
                   Raise(Win.PictureBox9, "OnMouseUp", Mouse())
               End Sub)
        Assert.True(Sent("drive=5&speed="))
        ' Both action=33 and action=17 must appear among the recorded requests by now; the test
        ' does not check which press sent which, and And evaluates both Sent calls.
        Assert.True(Sent("action=33") And Sent("action=17"))
        ' After every release the robot's last recorded drive value must be 0, the stopped state.
        Assert.Equal(0, Ui.Robot.Drive)
    End Sub

    <Fact>
    Public Sub KeysDriveAndHeadLightDockFromThePad()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        ' ProcessCmdKey is protected on the form, so the key is delivered by reflection with an
        ' empty Message, as if the form had received the keystroke.
        Dim Key = Sub(k As Keys)
                      Win.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Win, New Object() {New Message(), k})
                  End Sub
        Ui.Run(Sub()
                   Win.Activate()
                   Key(Keys.W)
               End Sub)
        ' Because Sent matches a substring, "speed=1" is also satisfied by speed=10 to speed=19.
        Ui.PumpUntil(Function() Sent("drive=1&speed=1"))
        ' The key-up is raised on the form itself, ending the W press before the assertion.
        Ui.Run(Sub() Raise(Win, "OnKeyUp", New KeyEventArgs(Keys.W)))
        Assert.True(Sent("drive=1&speed=1"))
        Ui.Run(Sub()
                   Raise(Win.lblHigh2, "OnClick", EventArgs.Empty)
                   Assert.Equal(RobotStandIn.RobotServer.HeadUp, Ui.Robot.HeadPosition)
                   ' The light is compared with its earlier state, not with a fixed value, so the
                   ' test holds whatever state earlier tests left.
                   Dim WasOn = Ui.Robot.LightOn
                   Raise(Win.PictureBox10, "OnClick", EventArgs.Empty)
                   Assert.NotEqual(WasOn, Ui.Robot.LightOn)
                   Raise(Win.PictureBox8, "OnClick", EventArgs.Empty)
               End Sub)
        ' The PictureBox8 click must have produced an action=13 request; this is checked once the
        ' UI work is done.
        Assert.True(Sent("action=13"))
    End Sub

    <Fact>
    Public Sub ZoomShowsTheMiddleOfThePicture()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim w = Win()
                   ' Four zoom-in clicks must give zoomValue 4, and the five zoom-out clicks
                   ' further down are one more than needed, so the value must stop at 0 instead of
                   ' going below it.
                   For i = 1 To 4 : Raise(w.pbZoomIn, "OnClick", EventArgs.Empty) : Next
                   Assert.Equal(4, w.zoomValue)
                   ' left quarter red: zoomed 2x the middle half shows, no red at its left edge
                   Dim Pic As New Bitmap(40, 40)
                   Using g = Graphics.FromImage(Pic)
                       g.Clear(Color.Blue)
                       g.FillRectangle(Brushes.Red, 0, 0, 10, 40)
                   End Using
                   ' Invoke returns Object, and it is narrowed to Bitmap here without a cast,
                   ' which compiles only because strict typing is off.
                   Dim Zoomed As Bitmap = w.GetType().GetMethod("ZoomPicture", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, New Object() {Pic})
                   ' The crop is scaled back up to the input width of 40 and not returned at its
                   ' cropped 20 pixels.
                   Assert.Equal(40, Zoomed.Width)
                   ' Blue above 200 is required, not exactly 255, which allows for blending at the
                   ' edge when the picture is scaled.
                   Assert.True(Zoomed.GetPixel(1, 20).B > 200)
                   For i = 1 To 5 : Raise(w.pbZoomOut, "OnClick", EventArgs.Empty) : Next
                   Assert.Equal(0, w.zoomValue)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScreenSizeChoiceSizesTheWindow()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Win.rbScreen1024x768.Checked = True
                   Assert.Equal(New Size(1024, 768), Win.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub RecordOnPauseResumeOff()
        Ui.EnsureLoggedIn()
        ' The "N" format gives 32 hex digits without hyphens, so each run gets a new file in the
        ' temp folder.
        Dim File = IO.Path.Combine(IO.Path.GetTempPath(), "rovio-record-" & Guid.NewGuid().ToString("N") & ".avi")
        ' The answering timer is started before the click, because PerformClick opens the modal
        ' save dialog and does not return until that dialog closes; the timer's ticks run inside
        ' the dialog's message loop.
        Dim Answering = AnswerSaveDialog(File)
        Ui.Run(Sub()
                   Dim w = Win()
                   w.RecordOn.PerformClick()
                   ' The timer is stopped as soon as the click returns, so it cannot answer a
                   ' dialog opened later.
                   Answering.Stop()
                   Assert.Equal(File, Project_Rovio.My.MyProject.Forms.frmVideo.vcx.CapFilename)
                   Assert.False(w.RecordOn.Enabled)
                   ' Pause must stop the capture in frmVideo and enable Resume, and Resume must
                   ' enable Pause again.
                   w.Pause.PerformClick()
                   Assert.False(Project_Rovio.My.MyProject.Forms.frmVideo.vcx.IsCapturing)
                   Assert.True(w.butResume.Enabled)
                   w.butResume.PerformClick()
                   Assert.True(w.Pause.Enabled)
                   ' RecordOff puts the buttons back so that the second recording below can start.
                   w.RecordOff.PerformClick()
                   Assert.True(w.RecordOn.Enabled)
                   Assert.False(w.RecordOff.Enabled)
               End Sub)
        ' Record again and cancel the save dialog: nothing is recorded.
        Dim Cancelling = AnswerSaveDialog(Nothing)
        Ui.Run(Sub()
                   Win.RecordOn.PerformClick()
                   Cancelling.Stop()
                   Assert.False(Project_Rovio.My.MyProject.Forms.frmVideo.vcx.IsCapturing)
                   Assert.True(Win.RecordOn.Enabled)
               End Sub)
    End Sub

    ''' <summary>Answers the save dialogs the window opens from now on (until Stop) with File.</summary>
    Private Shared Function AnswerSaveDialog(ByVal File As String) As System.Windows.Forms.Timer
        Return Ui.Run(Function()
                          ' The timer keeps ticking every 200 ms until the caller stops it; a tick
                          ' with no save dialog open does nothing, so a dialog that opens later is
                          ' still answered.
                          Dim T As New System.Windows.Forms.Timer With {.Interval = 200}
                          AddHandler T.Tick, Sub() SaveAs(File)
                          T.Start()
                          Return T
                      End Function)
    End Function

    ''' <summary>Types File into the open save dialog and presses its Save button (Cancel when File is Nothing).</summary>
    Private Shared Sub SaveAs(ByVal File As String)
        ' OpenForms is copied first, because pressing Save or Cancel closes the dialog and changes
        ' the collection while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The dialog is recognised only by its runtime type name, so a save dialog of any
            ' other type is never answered.
            If f.Visible AndAlso f.GetType().Name = "DialogForm" Then
                Dim All = Descendants(f)
                ' The name box is the first control of exactly type ComboBox whose text has no
                ' "*", which passes over a file-type box showing patterns; First throws if no such
                ' box exists.
                If File IsNot Nothing Then All.First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*")).Text = File
                ' "&" mnemonic markers are removed before comparing, so "&Save" matches "Save".
                All.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = If(File Is Nothing, "Cancel", "Save")).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The list is built depth first, with each control placed just before its own children.
    ''' </summary>
    Private Shared Function Descendants(ByVal c As Control) As Collections.Generic.List(Of Control)
        Dim L As New Collections.Generic.List(Of Control)
        For Each x As Control In c.Controls
            L.Add(x)
            L.AddRange(Descendants(x))
        Next
        Return L
    End Function

    ''' <summary>The red of the older window's picture near its top right corner.</summary>
    Private Shared Function PictureRed() As Integer
        ' This reads the red channel of the pixel three in from the right edge and three down from
        ' the top of the shown picture.
        Return Ui.Run(Function() CType(Win.pbVideo.Image, Bitmap).GetPixel(Win.pbVideo.Image.Width - 3, 3).R)
    End Function

    ''' <summary>The background (30, 40, 60) is brightened by 150 to about 160, and inverted to 225.</summary>
    <Fact>
    Public Sub ItsBrightnessBarBrightensItsOffLabelStopsThatAndInvertPictureInvertsThePicture()
        Ui.EnsureLoggedIn()
        Ui.Robot.LightOn = False ' the stand-in draws a lighter background with the light on
        Ui.Run(Sub()
                   ' Setting Value does not raise Scroll, so an EndScroll event for 150 is raised
                   ' as well; a red anywhere from 140 to 180 is accepted.
                   Win.HScrollBar1.Value = 150
                   Raise(Win.HScrollBar1, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 150))
               End Sub)
        Assert.True(Ui.PumpUntil(Function() PictureRed() >= 140 AndAlso PictureRed() <= 180))
        ' Clicking the brightness label must bring red back under 100, near the unbrightened
        ' background.
        Ui.Run(Sub() Ui.Click(Win.labelBrightness))
        Assert.True(Ui.PumpUntil(Function() PictureRed() < 100))
        Ui.Run(Sub()
                   ' Brightness goes back to 0 before inverting, so the inverted red is 255 - 30 =
                   ' 225, which passes the check of at least 210.
                   Win.HScrollBar1.Value = 0
                   Raise(Win.HScrollBar1, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 0))
                   Win.CheckBox4.Checked = True
               End Sub)
        ' The result is kept and asserted only after unticking, so CheckBox4 is cleared even when
        ' the wait times out.
        Dim Inverted = Ui.PumpUntil(Function() PictureRed() >= 210)
        Ui.Run(Sub() Win.CheckBox4.Checked = False)
        Assert.True(Inverted)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheLoginAndTheRobotsTuningAndItsLoginLogsIn()
        Ui.EnsureLoggedIn()
        ' The Reverse tuning of 4 is set before VLC runs and must appear in
        ' NumericUpDown3_Reverse_Speed.
        Ui.Robot.Tuning("Reverse") = 4
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   Dim w = Win()
                   w.VLC()
                   ' 4D is a Decimal, matching the type of NumericUpDown.Value, so Assert.Equal
                   ' compares Decimals.
                   Assert.Equal(4D, w.NumericUpDown3_Reverse_Speed.Value)
                   Assert.Equal("127.0.0.1", w.txtIpAddress.Text)
                   Assert.Equal(CStr(Ui.Robot.Port), w.txtPort.Text)
                   Assert.Equal(Ui.RobotUser, w.txtbxUser.Text)
                   w.txtbxPassword.Text = Ui.RobotPassword
                   w.btnLogin.PerformClick()
               End Sub)
        Ui.Robot.Tuning("Reverse") = 5
        ' The login from this window must have asked the robot for both GetVer.cgi and GetMac.cgi.
        Assert.True(Sent("GetVer.cgi") And Sent("GetMac.cgi"))
    End Sub

    <Fact>
    Public Sub TheSpeedBarSetsThePadsSpeed()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   ' TrackBar's Scroll is not raised by setting Value, so OnScroll is raised by
                   ' hand before the pad press.
                   Win.TrackBar1.Value = 2
                   Raise(Win.TrackBar1, "OnScroll", EventArgs.Empty)
                   Raise(Win.PictureBox3, "OnMouseDown", Mouse())
               End Sub)
        Ui.PumpUntil(Function() Sent("drive=2&speed=2"))
        ' The release comes before the assertion, so the pad is never left pressed.
        Ui.Run(Sub() Raise(Win.PictureBox3, "OnMouseUp", Mouse()))
        Assert.True(Sent("drive=2&speed=2"))
    End Sub

    ''' <summary>
    ''' Its options that the settings or the main window has under the same name do what those do:
    ''' kept, sent to the robot, or the video window opened.
    ''' </summary>
    <Fact>
    Public Sub ItsSharedOptionsActAsTheSameNamedOnes()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   Dim w = Win()
                   Dim s = Project_Rovio.My.MyProject.Forms.frmSettings
                   ' The new value is the opposite of the settings form's box, so setting it is a
                   ' real change, and it must reach My.Settings at once.
                   w.cbSecurityCam.Checked = Not s.cbSecurityCam.Checked
                   Assert.Equal(w.cbSecurityCam.Checked, Project_Rovio.My.Settings.cbSecurityCam)
                   w.cbSecurityCam.Checked = False
                   ' The "7" typed in this window must appear in frmSettings' box of the same
                   ' name.
                   w.tbWaitBeforeSendNextPic.Text = "7"
                   Assert.Equal("7", s.tbWaitBeforeSendNextPic.Text)
                   w.CheckBoxIRradar.Checked = True ' the click unticks it
                   Raise(w.CheckBoxIRradar, "OnClick", EventArgs.Empty)
                   ' Choosing RadioButton1_Res must send ChangeResolution.cgi with ResType=0, and
                   ' a mic value of 12 must send MicVolume=12.
                   w.RadioButton1_Res.Checked = True
                   w.tbrMic.Value = 12
                   Raise(w.tbrMic, "OnScroll", EventArgs.Empty)
                   ' Ticking CheckBox6 must show frmMediaPlayer, and unticking it must close that
                   ' form, so that it is no longer in OpenForms.
                   w.CheckBox6.Checked = True
                   Assert.True(Project_Rovio.My.MyProject.Forms.frmMediaPlayer.Visible)
                   w.CheckBox6.Checked = False
                   Assert.Null(Application.OpenForms("frmMediaPlayer"))
                   w.RadioButton1_Res.Checked = False
               End Sub)
        Assert.True(Sent("action=19&IR=0"))
        Assert.True(Sent("ChangeResolution.cgi?ResType=0"))
        Assert.True(Sent("MicVolume=12"))
    End Sub

    <Fact>
    Public Sub StatusBarsShowTheRobotsStatus()
        Ui.EnsureLoggedIn()
        ' With wifi at 185 and nav at 11000, the bars must show 3 and 4 once the status poll has
        ' run.
        Ui.Robot.WifiSignal = 185
        Ui.Robot.NavSignal = 11000
        Ui.Run(Sub()
                   ' Setting the scrollbar to 100 with its EndScroll event must set T2 to 100 ms,
                   ' so the poll runs quickly while the test waits.
                   Win.hsTimerGadgets.Value = 100
                   Raise(Win.hsTimerGadgets, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 100))
                   Assert.Equal(100, Win.T2.Interval)
               End Sub)
        Ui.PumpUntil(Function() Win.ProgressBar1WIFI.Value = 3 AndAlso Win.ProgressBarNav.Value = 4)
        Ui.Run(Sub()
                   Assert.Equal(3, Win.ProgressBar1WIFI.Value)
                   Assert.Equal(4, Win.ProgressBarNav.Value)
                   Assert.Equal("Battery=" & Ui.Robot.Battery, Win.Label3.Text)
                   ' T2 goes back to 500 ms, and the signal values are changed again afterwards,
                   ' so later tests no longer see 185 and 11000.
                   Win.T2.Interval = 500
               End Sub)
        Ui.Robot.WifiSignal = 200
        Ui.Robot.NavSignal = 9000
    End Sub

    <Fact>
    Public Sub TuningReadAndApply()
        Ui.EnsureLoggedIn()
        Ui.Robot.Tuning("Forward") = 3
        Ui.Run(Sub()
                   Dim w = Win()
                   w.TabControl1.SelectedTab = w.tabTuning
                   ' Button5 must read the robot's Forward tuning of 3 into the box, and Button6
                   ' must write the changed value of 6 back to the robot.
                   w.Button5.PerformClick()
                   Assert.Equal(3D, w.NumericUpDown2_Forward_Speed.Value)
                   w.NumericUpDown2_Forward_Speed.Value = 6
                   w.Button6.PerformClick()
               End Sub)
        Assert.Equal(6, Ui.Robot.Tuning("Forward"))
    End Sub
End Class
