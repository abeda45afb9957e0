Imports Project_Rovio

''' <summary>
''' The settings window and the robot's lights, used through frmSettings' own controls while
''' logged in to the robot stand-in.
''' </summary>
Public Class SettingsTests
    ''' <summary>
    ''' This is the fixed start of every LED request; the tests compare only what follows it, such
    ''' as "120000".
    ''' </summary>
    Private Const Led As String = "mcu?parameters=114D4D00010053485254000100011A"

    Private Shared ReadOnly Property Settings As Project_Rovio.My.MySettings
        Get
            Return Project_Rovio.My.MySettings.Default
        End Get
    End Property

    Private Shared ReadOnly Property Form As frmSettings
        Get
            Return Project_Rovio.My.MyProject.Forms.frmSettings
        End Get
    End Property

    ''' <summary>The LED requests the robot received, from "mcu?" on.</summary>
    Private Shared Function Leds() As String()
        ' Each matching request is cut to begin at the prefix, so a full request URL becomes Led
        ' followed by its step part; the results are whole strings, in the order the requests were
        ' recorded.
        Return Ui.Robot.Requests.Where(Function(r) r.Contains(Led)).Select(Function(r) r.Substring(r.IndexOf(Led))).ToArray()
    End Function

    ''' <summary>A user's click or scroll: the control's protected OnClick / OnScroll.</summary>
    Private Shared Sub Raise(ByVal C As Control, ByVal Name As String, ByVal E As EventArgs)
        ' The overload is chosen by the runtime type of E, so a ScrollEventArgs reaches
        ' OnScroll(ScrollEventArgs) and EventArgs.Empty reaches OnClick(EventArgs).
        C.GetType().GetMethod(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Type() {E.GetType()}, Nothing).Invoke(C, New Object() {E})
    End Sub

    ''' <summary>Logged in, no preset or user pattern chosen, fast LEDs, robot off its dock.</summary>
    Private Shared Sub LightsReady()
        Ui.EnsureLoggedIn()
        Ui.Robot.Charging = 0
        Ui.PumpUntil(Function() Project_Rovio.RovioCommands.RovioFunctions.ChargingState = 0) ' the status poll has seen it
        Ui.Run(Sub()
                   ' All 14 presets and 8 user patterns are cleared by their setting names, so a
                   ' choice left by an earlier test cannot come through; each name must exist
                   ' among the settings.
                   For N As Integer = 1 To 14
                       Settings("cbPrePat" & N) = False
                   Next
                   For N As Integer = 1 To 8
                       Settings("cbPat" & N) = False
                   Next
                   Form.TimerLightsOnMoving.Checked = False
                   Form.cbLed0.Checked = False
                   ' A scroll to 100 sets the LED timer speed, and the sequence test expects
                   ' timerLights at 100 ms from it.
                   Raise(Form.HScrollBar4, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 100))
               End Sub)
        ' Requests sent during setup are cleared, so that Leds() sees only what the test itself
        ' causes.
        Ui.Robot.ClearRequests()
    End Sub

    <Fact>
    Public Sub APresetIsChosenAloneKeptAndSentAsItsLedRequest()
        LightsReady()
        Ui.Run(Sub()
                   ' Clicking preset 12 and then preset 3 must leave only preset 3 ticked, with
                   ' cbLed0 ticked as well.
                   Raise(Form.cbPrePat12, "OnClick", EventArgs.Empty)
                   Raise(Form.cbPrePat3, "OnClick", EventArgs.Empty)
                   Assert.False(Form.cbPrePat12.Checked)
                   Assert.True(Form.cbLed0.Checked)
                   ' Reload rereads the stored values and drops unsaved changes, so the checks
                   ' that follow prove the choice was saved.
                   Settings.Reload()
                   Assert.True(Settings.cbPrePat3 And Settings.cbled0)
                   Assert.False(Settings.cbPrePat12)
               End Sub)
        ' Preset 3 starts with "120000".
        Assert.True(Ui.PumpUntil(Function() Leds().Contains(Led & "120000")))
    End Sub

    <Fact>
    Public Sub ASequenceStepIsKeptAsTypedAndReplayedAtTheChosenSpeed()
        LightsReady()
        Ui.Run(Sub()
                   Form.tbSq8P1.Text = "3C"
                   ' The second step is not hex; the test still expects the first step, "3C", to
                   ' be replayed.
                   Form.tbSq8P2.Text = "xx"
                   Raise(Form.cbPat8, "OnClick", EventArgs.Empty)
                   ' Turning the LEDs on must run Ui.Main.timerLights at the 100 ms set by
                   ' LightsReady.
                   Form.cbLed0.Checked = True
                   Assert.Equal(100, Ui.Main.timerLights.Interval)
                   Settings.Reload()
                   Assert.Equal("3C", Settings.tbsq8p1)
                   Assert.True(Settings.cbPat8)
               End Sub)
        Assert.True(Ui.PumpUntil(Function() Leds().Contains(Led & "3C0000")))
    End Sub

    <Fact>
    Public Sub TheLedsGoOffWhileDrivingWhenAsked()
        LightsReady()
        Ui.Run(Sub()
                   Raise(Form.cbPrePat3, "OnClick", EventArgs.Empty)
                   ' TimerLightsOnMoving with Var.Move_Rovio at 1 makes the app act as if the
                   ' robot were driving.
                   Form.TimerLightsOnMoving.Checked = True
                   Var.Move_Rovio = 1
               End Sub)
        ' Preset 3 has no step 000000: an off request is the rule for driving.
        Dim Off = Ui.PumpUntil(Function() Leds().Contains(Led & "000000"))
        Ui.Run(Sub()
                   Var.Move_Rovio = 0
                   Form.TimerLightsOnMoving.Checked = False
               End Sub)
        Assert.True(Off)
    End Sub

    ''' <summary>
    ''' A robot that takes the request and never answers: the tick gives up soon, one "Lost
    ''' connection" box stands while later ticks wait, and after OK the lights run on.
    ''' </summary>
    <Fact>
    Public Sub ASilentRobotGetsOneLostConnectionBoxAndTheLightsRunOnAfterOk()
        LightsReady()
        Ui.PumpUntil(Function() Application.OpenForms("SplashScreen1") Is Nothing, 6000) ' under Mono a box keeps the login's splash from closing
        ' Port 0 lets the system choose a free port; the listener is never accepted from or read,
        ' so the app's connections open but get no answer.
        Dim Silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Silent.Start()
        ' The real address is saved so that it can be restored before the box is answered.
        Dim Address = Ui.Run(Function() Var.IP_Address)
        ' This counts the visible forms whose type name is MessageBoxForm.
        Dim Boxes = Function() Ui.Run(Function() Application.OpenForms.Cast(Of Form).Count(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
        Ui.Run(Sub()
                   Raise(Form.cbPrePat3, "OnClick", EventArgs.Empty)
                   Ui.Main.TimerGadgets.Enabled = False ' the status polls would ask the silent robot too
                   Project_Rovio.My.MyProject.Forms.Rovio.T2.Enabled = False
                   Var.IP_Address = "http://127.0.0.1:" & CType(Silent.LocalEndpoint, Net.IPEndPoint).Port & "/"
               End Sub)
        Dim Started = Now
        ' A box must appear within 10 seconds of the switch; the clock check is made as well as
        ' the wait's own timeout.
        Dim Shown = Ui.PumpUntil(Function() Boxes() > 0, 10000) AndAlso Now < Started.AddSeconds(10)
        ' Three more seconds let later ticks run, and exactly one box must still be standing, so
        ' the waiting ticks do not stack more boxes.
        Ui.Pump(3000)
        Dim Standing = Boxes()
        ' The address is restored before OK, so the ticks after the box reach the real robot
        ' again, and preset 3's request must be sent again.
        Ui.Run(Sub() Var.IP_Address = Address)
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, New Collections.Generic.List(Of String))
        Dim RunOn = Ui.PumpUntil(Function() Leds().Contains(Led & "120000"))
        Ui.Run(Sub()
                   Answering.Stop()
                   Form.cbLed0.Checked = False
                   Ui.Main.TimerGadgets.Enabled = True
                   Project_Rovio.My.MyProject.Forms.Rovio.T2.Enabled = True
               End Sub)
        ' The listener is stopped only after the timers and the LEDs are back to normal.
        Silent.Stop()
        Assert.True(Shown)
        Assert.Equal(1, Standing)
        Assert.True(RunOn)
    End Sub

    <Fact>
    Public Sub BlueLightsOffAndOnAreSentAndKept()
        LightsReady()
        Ui.Run(Sub()
                   Form.cbBlueLights.Checked = True
                   Settings.Reload()
                   Assert.True(Settings.cbBlueLightsOff)
                   Form.cbBlueLights.Checked = False
                   Form.cbBlueLightsON.Checked = True
                   Settings.Reload()
                   Assert.True(Settings.cbBlueLightsON)
                   Assert.False(Settings.cbled0)
                   Form.cbBlueLightsON.Checked = False
               End Sub)
        ' The four box changes above must produce exactly these four LED requests, in this order,
        ' and nothing else may send one.
        Assert.Equal({Led & "000000", Led & "ff0000", Led & "ff0000", Led & "000000"}, Leds())
    End Sub

    <Fact>
    Public Sub ResetSettingsClearsEverySequenceAndPresetAndTheWindowShowsNoPreset()
        LightsReady()
        Ui.Run(Sub()
                   Form.tbSq5P4.Text = "aa"
                   Raise(Form.cbPrePat14, "OnClick", EventArgs.Empty)
                   ' The box is ticked directly after the click, so it is surely checked before
                   ' the reset, whatever state the click left.
                   Form.cbPrePat14.Checked = True
                   ' The main window's reset must empty the sequence text and leave the preset,
                   ' cbled0 and cbAutoLogin all false, both in the settings and on the form.
                   Ui.Main.btReset_Settings.PerformClick()
                   Assert.Equal("", Settings.tbsq5p4)
                   Assert.False(Settings.cbPrePat14 Or Settings.cbled0 Or Settings.cbAutoLogin)
                   Assert.False(Form.cbPrePat14.Checked)
                   Settings.Reload()
               End Sub)
    End Sub

    <Fact>
    Public Sub RobotOptionsReachTheRobotAndAreKept()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   ' The box is ticked before the click; after the click the robot must have IR
                   ' off and cbIRon must be stored as false.
                   Form.CheckBoxIRradar.Checked = True
                   Raise(Form.CheckBoxIRradar, "OnClick", EventArgs.Empty)
                   Raise(Form.Button11SetHome, "OnClick", EventArgs.Empty)
                   Form.cbJoyStickMode.Checked = True
                   ' The value 7 must reach Var.LeftRightSpeed at once, without a save.
                   Form.NumericUpDown1_LeftRightSpeed.Value = 7
                   Assert.Equal(7, Var.LeftRightSpeed)
                   Settings.Reload()
                   Assert.False(Settings.cbIRon)
                   Assert.True(Settings.cbJoyStick)
                   Form.cbJoyStickMode.Checked = False
               End Sub)
        Assert.False(Ui.Robot.IrOn)
        Assert.True(Ui.Robot.HomeSet)
        ' Some request must end in exactly "rev.cgi?Cmd=nav&action=14".
        Assert.Contains(Ui.Robot.Requests, Function(r) r.EndsWith("rev.cgi?Cmd=nav&action=14"))
    End Sub

    <Fact>
    Public Sub TimerSpeedsAreKeptAndAStoredSpeedOutOfRangeIsClamped()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Raise(Form.HScrollBarTimerMove, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 300))
                   Assert.Equal(300, Ui.Main.timerMove.Interval)
                   ' CheckBox2 must force timerMove to 10 ms, while the stored value stays at the
                   ' 300 chosen by the scroll.
                   Form.CheckBox2.Checked = True
                   Assert.Equal(10, Ui.Main.timerMove.Interval)
                   Form.CheckBox2.Checked = False
                   Settings.Reload()
                   Assert.Equal(300, Settings.HScrollBarTimerMove)
                   ' A stored value of 5 must appear as 10 when a new frmSettings loads; the extra
                   ' form is disposed by Using.
                   Settings.HScrollBarTimerMove = 5
                   Using F As New frmSettings()
                       Assert.Equal(10, F.HScrollBarTimerMove.Value)
                   End Using
                   ' The scroll puts the stored timer speed back to 200 for later tests.
                   Raise(Form.HScrollBarTimerMove, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 200))
                   ' A charge time below 0 is refused.
                   Form.tbCharge.Text = "-5"
                   ' The refused "-5" must be replaced in the box by the stored ChargeValue.
                   Raise(Form.btSetChargeTime, "OnClick", EventArgs.Empty)
                   Assert.Equal(CStr(Settings.ChargeValue), Form.tbCharge.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramOptionsAreKeptAfterAReload()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   For Each Box In {Form.cbAutoLogin, Form.cbSaveUserPassword, Form.cbMotionDetectOnStartup, Form.cbTimeDateonScreen, Form.cbSecurityCam}
                       Box.Checked = False ' so that ticking it is a change whatever an earlier test left
                       Box.Checked = True
                   Next
                   ' Unticking password saving after ticking it must clear both cbPassword and the
                   ' stored UserPassword.
                   Form.cbSaveUserPassword.Checked = False
                   Form.txtPicDir.Text = "/tmp/pictures"
                   Form.tbMailAddress2.Text = "me@mail.example"
                   Form.CodecQuality.Value = 50
                   Settings.Reload()
                   Assert.True(Settings.cbAutoLogin And Settings.cbMotionDetectOnStartup And Settings.ost And Settings.cbSecurityCam)
                   Assert.False(Settings.cbPassword)
                   Assert.Equal("", Settings.UserPassword)
                   Assert.Equal("/tmp/pictures", Settings.PicDir)
                   Assert.Equal("me@mail.example", Settings.tbMailAddress2)
                   ' CodecQuality at 50 must reach frmVideo's vcx.VideoCodecQuality.
                   Assert.Equal(50, Project_Rovio.My.MyProject.Forms.frmVideo.vcx.VideoCodecQuality)
                   Form.cbAutoLogin.Checked = False
                   Form.cbMotionDetectOnStartup.Checked = False
                   Form.cbSecurityCam.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub SetKeepsItsEmailFieldAndResetVideoPutsTheVideoTimerBack()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Each stored value is emptied in memory first, so after Reload only the click
                   ' on Button9 or Button4 can have saved the typed text.
                   Form.tbMailAddress3.Text = "guard@mail.example"
                   Settings.tbMailAddress3 = ""
                   Ui.Click(Form.Button9)
                   Form.tbGmailUser.Text = "robot@127.0.0.1:2525"
                   Settings.tbGmailUser = ""
                   Ui.Click(Form.Button4)
                   Settings.Reload()
                   Assert.Equal("guard@mail.example", Settings.tbMailAddress3)
                   Assert.Equal("robot@127.0.0.1:2525", Settings.tbGmailUser)
                   ' A scroll to 900 sets frmJpeg's video timer, and Button2 must put it back to
                   ' 200 both on the timer and in the stored settings.
                   Raise(Form.HScrollBarTimerVideo, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 900))
                   Assert.Equal(900, Project_Rovio.My.MyProject.Forms.frmJpeg.timVideo.Interval)
                   Ui.Click(Form.Button2)
                   Assert.Equal(200, Project_Rovio.My.MyProject.Forms.frmJpeg.timVideo.Interval)
                   Settings.Reload()
                   Assert.Equal(200, Settings.HScrollBarTimerVideo)
               End Sub)
    End Sub

    ''' <summary>
    ''' The capture device, compressor choice and overlay switch kept from an earlier run are put
    ''' back while the settings window is made at the next login; the login goes on.
    ''' </summary>
    <Fact>
    Public Sub AKeptCaptureChoiceDoesNotStopTheNextLogin()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   ' The capture choices are stored first; disposing the default frmSettings makes
                   ' My.Forms build a new one at its next use, as on a fresh start.
                   Settings.cboDevice = 0
                   Settings.ChkUseVideoCap = True
                   Settings.cbTextOverlayOFF = True
                   Form.Dispose() ' as at a new start: no settings window yet
                   ' A new frmControl logs in, and during that login the settings form must be
                   ' built with the stored device and capture choices.
                   Dim f As New frmControl()
                   f.Show()
                   f.txtbxPassword.Text = Ui.RobotPassword
                   f.btnLogin.PerformClick()
                   Assert.Equal(0, Form.cboDevice.SelectedIndex)
                   Assert.True(Form.ChkUseVideoCap.Checked)
                   Form.ChkUseVideoCap.Checked = False
                   Form.cbTextOverlayOFF.Checked = False
                   f.Close()
               End Sub)
        ' The login went on: GetVer.cgi and action=16 must both have been requested.
        Assert.Contains(Ui.Robot.Requests, Function(r) r.Contains("GetVer.cgi"))
        Assert.Contains(Ui.Robot.Requests, Function(r) r.Contains("action=16"))
    End Sub

    <Fact>
    Public Sub StickersLeadToDonateAndTheMacIsCopied()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Donate is closed after each sticker, so the next Visible check cannot be met
                   ' by the window the previous sticker opened.
                   For Each Sticker In New Control() {Form.PictureBox13, Ui.Main.PictureBox8}
                       Raise(Sticker, "OnClick", EventArgs.Empty)
                       Assert.True(Project_Rovio.My.MyProject.Forms.Donate.Visible)
                       Project_Rovio.My.MyProject.Forms.Donate.Close()
                   Next
                   Raise(Form.buttCpyMac, "OnClick", EventArgs.Empty)
                   ' The robot's MAC must be on the clipboard as twelve characters without
                   ' separators.
                   Assert.Equal("020000000001", Clipboard.GetText())
               End Sub)
    End Sub
End Class
