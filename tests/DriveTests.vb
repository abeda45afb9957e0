Imports System.Reflection
Imports Project_Rovio

''' <summary>
''' Driving, head, light and dock from the main window and the mini window, against the robot
''' stand-in: what a user's mouse and keys send.
''' </summary>
Public Class DriveTests

    ''' <summary>Raises a control's protected On... method, as a user's mouse or key would.</summary>
    Private Shared Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        ' Finds the non-public instance method by name whose single parameter has exactly the
        ' runtime type of Args. A MouseEventArgs therefore selects OnMouseDown(MouseEventArgs),
        ' and EventArgs.Empty selects OnClick(EventArgs). If no such overload exists, GetMethod
        ' returns Nothing and the Invoke call throws.
        Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {Args.GetType()}, Nothing).Invoke(Target, New Object() {Args})
    End Sub

    Private Shared Function Left() As MouseEventArgs
        ' Left button, one click, at client point (5,5), no wheel delta. The stick tests set
        ' Cursor.Position separately and do not rely on these coordinates.
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    ''' <summary>
    ''' Presses the control and holds it until Sent holds, then releases it and lets the timers run
    ''' until the stop (drive=0) is sent: as long as the machine takes, not a fixed time.
    ''' </summary>
    Private Shared Sub Hold(ByVal Target As Control, ByVal Sent As Func(Of Boolean))
        ' Press and release go through Ui.Run. The waits between them use Ui.PumpUntil, so the
        ' program's timers keep firing and repeat the drive while the control is held.
        Ui.Run(Sub() Raise(Target, "OnMouseDown", Left()))
        Ui.PumpUntil(Sent)
        Ui.Run(Sub() Raise(Target, "OnMouseUp", Left()))
        ' If(..., "") covers an empty list, where LastOrDefault gives Nothing and EndsWith would
        ' throw. The wait ends only when the latest drive request is a stop, so a repeat sent
        ' after the release keeps it waiting.
        Ui.PumpUntil(Function() If(Drives().LastOrDefault(), "").EndsWith("drive=0"))
    End Sub

    Private Shared Function Count(ByVal Part As String) As Integer
        ' Matches by substring, so callers end Part with "&" or a speed. Without that, "drive=1"
        ' would also count "drive=17" and "drive=18".
        Return Drives().Count(Function(r) r.Contains(Part))
    End Function

    ''' <summary>The drive requests (action 18) the robot received since the last ClearRequests.</summary>
    Private Shared Function Drives() As String()
        ' Keeps only requests carrying action=18 out of everything the robot logged since the last
        ' ClearRequests. Other actions sent meanwhile are dropped.
        Return Ui.Robot.Requests.Where(Function(r) r.Contains("action=18")).ToArray()
    End Function

    Private Shared Function Mini() As frmControlMini
        Return Project_Rovio.My.MyProject.Forms.frmControlMini
    End Function

    Private Shared Sub Start()
        ' Var.gohome is turned off so each test starts with it off. The 300 ms pump lets requests
        ' already under way reach the robot before ClearRequests, so this test does not count
        ' them.
        Ui.EnsureLoggedIn()
        Var.gohome = False
        Ui.Pump(300)
        Ui.Robot.ClearRequests()
    End Sub

    <Theory>
    <InlineData("pbForward", "1", "NumericUpDown2_Forward_Speed")>
    <InlineData("pbReverse", "2", "NumericUpDown3_Reverse_Speed")>
    <InlineData("pbLeft", "3", "")>
    <InlineData("pbRight", "4", "")>
    <InlineData("pbTurnLeft", "5", "NumericUpDown1_LeftRightSpeed")>
    <InlineData("pbTurnRight", "6", "NumericUpDown1_LeftRightSpeed")>
    Public Sub APadButtonDrivesWhileHeldAndReleaseStops(ByVal Button As String, ByVal Drive As String, ByVal SpeedBox As String)
        Start()
        ' The sideways buttons (empty SpeedBox) expect a fixed speed of 6. The others expect the
        ' current value of the named NumericUpDown, searched through frmSettings' whole control
        ' tree on the UI thread. For example, Forward with that box at 3 expects
        ' "drive=1&speed=3".
        Dim Speed = Ui.Run(Function() If(SpeedBox = "", "6", CStr(CType(Project_Rovio.My.MyProject.Forms.frmSettings.Controls.Find(SpeedBox, True)(0), NumericUpDown).Value)))
        ' Two matching requests, not one, prove the drive is repeated while the button is held
        ' rather than sent once on press.
        Hold(Ui.Run(Function() Ui.Main.Controls.Find(Button, True)(0)), Function() Count("drive=" & Drive & "&speed=" & Speed) >= 2)
        Dim Sent = Drives()
        Assert.True(Sent.Count(Function(r) r.Contains("drive=" & Drive & "&speed=" & Speed)) >= 2, String.Join(" ", Sent))
        Assert.EndsWith("drive=0", Sent.Last())
        ' Beyond the request text, the robot's own Drive state must be back at 0.
        Assert.Equal(0, Ui.Robot.Drive)
    End Sub

    <Fact>
    Public Sub StopSendsTheStopActionsAndTheDotsRotateByTheirAngles()
        Start()
        Ui.Run(Sub()
                   ' The two dot clicks account for the drive=18/angle=3 and drive=17/angle=7
                   ' requests asserted below. Which dot sends which is not checked.
                   Raise(Ui.Main.pbDOT1, "OnClick", EventArgs.Empty)
                   Raise(Ui.Main.pbDOT6, "OnClick", EventArgs.Empty)
               End Sub)
        Ui.Run(Sub()
                   ' Press and release are raised back to back with no pump between them. The 300
                   ' ms pump afterwards lets the stop's requests reach the robot.
                   Raise(Ui.Main.pbStop, "OnMouseDown", Left())
                   Raise(Ui.Main.pbStop, "OnMouseUp", Left())
               End Sub)
        Ui.Pump(300)
        ' Reads every request, not only Drives(), because action=33 and action=17 are also
        ' expected.
        Dim Sent = Ui.Robot.Requests
        Assert.Contains(Sent, Function(r) r.EndsWith("drive=18&speed=5&angle=3"))
        Assert.Contains(Sent, Function(r) r.EndsWith("drive=17&speed=5&angle=7"))
        Assert.Contains(Sent, Function(r) r.EndsWith("action=33"))
        Assert.Contains(Sent, Function(r) r.EndsWith("action=17"))
        Assert.Equal(0, Ui.Robot.Drive)
    End Sub

    ''' <summary>Holds Key in the program's window Name (its ProcessCmdKey) and releases it (its KeyUp).</summary>
    <Theory>
    <InlineData("frmControl")>
    <InlineData("frmJpeg")>
    Public Sub AKeyDrivesUntilItIsReleased(ByVal Name As String)
        Start()
        ' Resolves the My.Forms property named Name, so one test covers both windows. It is a
        ' lambda, so each use reads the current default instance again.
        Dim Window = Function() CType(GetType(Project_Rovio.My.MyProject.MyForms).GetProperty(Name).GetValue(Project_Rovio.My.MyProject.Forms), Form)
        Ui.Run(Sub()
                   Dim f = Window()
                   ' ProcessCmdKey is invoked directly with an empty Message and Keys.Left. The
                   ' wait below expects that key to give drive=5 at speed 6.
                   f.GetType().GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {New Message(), Keys.Left})
               End Sub)
        Ui.PumpUntil(Function() Count("drive=5&speed=6") >= 2)
        ' The release arrives through OnKeyUp rather than ProcessCmdKey, so press and release take
        ' separate paths.
        Ui.Run(Sub() Raise(Window(), "OnKeyUp", New KeyEventArgs(Keys.Left)))
        ' Last() would throw on an empty list, but the wait above already guarantees at least two
        ' drive requests.
        Ui.PumpUntil(Function() Drives().Last().EndsWith("drive=0"))
        Dim Sent = Drives()
        Assert.True(Sent.Count(Function(r) r.Contains("drive=5&speed=6")) >= 2, String.Join(" ", Sent))
        Assert.EndsWith("drive=0", Sent.Last())
    End Sub

    <Fact>
    Public Sub TheOnScreenStickDrivesByItsOffsetAndReleaseStops()
        Start()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   ' Unchecking cbDisableJoystick must make the stick's panel visible.
                   f.cbDisableJoystick.Checked = False
                   Assert.True(f.PanelStick.Visible)
                   Assert.True(f.GroupBox2.ClientRectangle.Contains(f.PanelStick.Bounds)) ' whole, not cut off by its group
                   ' the mouse at the top edge of the stick's panel: full speed forward
                   Cursor.Position = f.PanelStick.PointToScreen(New Drawing.Point(f.PanelStick.Width \ 2, 0))
               End Sub)
        ' The stick is expected to read the cursor placed above, not the event's (5,5). The
        ' trailing "&" keeps speed=10 or drive=17 from matching drive=1 at speed 1.
        Hold(Ui.Run(Function() Ui.Main.PanelStick), Function() Count("drive=1&speed=1&") > 0)
        ' The stick is turned off again before the asserts, so later tests do not start with it
        ' active.
        Ui.Run(Sub() Ui.Main.cbDisableJoystick.Checked = True)
        Dim Sent = Drives()
        Assert.Contains(Sent, Function(r) r.Contains("drive=1&speed=1&"))
        Assert.EndsWith("drive=0", Sent.Last())
    End Sub

    <Fact>
    Public Sub DisablingTheStickHidesItAndStopsItsDrive()
        Start()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   f.cbDisableJoystick.Checked = False
                   ' Cursor at the left edge, half height, is expected to give drive=5. Only a
                   ' MouseDown is raised and never a MouseUp, so the stop must come from disabling
                   ' the stick.
                   Cursor.Position = f.PanelStick.PointToScreen(New Drawing.Point(0, f.PanelStick.Height \ 2))
                   Raise(f.PanelStick, "OnMouseDown", Left())
               End Sub)
        Ui.PumpUntil(Function() Count("drive=5&") > 0)
        Ui.Run(Sub() Ui.Main.cbDisableJoystick.Checked = True)
        Ui.PumpUntil(Function() Drives().Last().EndsWith("drive=0"))
        Dim Sent = Drives()
        Assert.Contains(Sent, Function(r) r.Contains("drive=5&"))
        Assert.EndsWith("drive=0", Sent.Last())
        Ui.Run(Sub()
                   ' Disabling must hide the panel, disable pbStick and stop timerStick. All three
                   ' are read on the UI thread.
                   Assert.False(Ui.Main.PanelStick.Visible)
                   Assert.False(Ui.Main.pbStick.Enabled)
                   Assert.False(Ui.Main.timerStick.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheHeadMovesByButtonAndSliderAndTheSliderFollowsTheStatus()
        Start()
        ' Each head assert follows Ui.Run with no pumping, so the request must have reached the
        ' robot before Ui.Run returns.
        Ui.Run(Sub() Raise(Ui.Main.pbHeadUp, "OnClick", EventArgs.Empty))
        Assert.Equal(RobotStandIn.RobotServer.HeadUp, Ui.Robot.HeadPosition)
        Ui.Run(Sub()
                   ' Setting TrackBar.Value in code does not raise Scroll, so OnScroll is raised
                   ' by hand. Value 2 must bring the head to the middle.
                   Ui.Main.TrackBar2.Value = 2
                   Raise(Ui.Main.TrackBar2, "OnScroll", EventArgs.Empty)
               End Sub)
        Assert.Equal(RobotStandIn.RobotServer.HeadMiddle, Ui.Robot.HeadPosition)
        ' the head moved by other means: the status poll shows it
        Ui.Robot.HeadPosition = RobotStandIn.RobotServer.HeadDown
        ' Changed on the robot only. The slider reaching 1 shows the program read the down
        ' position back. Asserting PumpUntil's result turns a timeout into a failure.
        Assert.True(Ui.PumpUntil(Function() Ui.Main.TrackBar2.Value = 1))
    End Sub

    <Fact>
    Public Sub TheLampTogglesAndTheDockButtonsSendHomeAndSetHome()
        Start()
        Dim Seen As New Collections.Generic.List(Of String)
        ' Any message box the lamp or dock buttons show is answered with OK and its text kept in
        ' Seen, instead of blocking the UI thread.
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, Seen)
        Ui.Run(Sub() Raise(Ui.Main.pbLamp, "OnClick", EventArgs.Empty))
        ' The lamp's state before the first click is unknown, so the test records it after one
        ' click and requires the second to flip it. LIGHT=1 and LIGHT=0 must then both appear.
        Dim LightAfterOne = Ui.Robot.LightOn
        Ui.Run(Sub() Raise(Ui.Main.pbLamp, "OnClick", EventArgs.Empty))
        Assert.NotEqual(LightAfterOne, Ui.Robot.LightOn)
        Ui.Run(Sub() Raise(Ui.Main.pbGoHome, "OnClick", EventArgs.Empty))
        Ui.Run(Sub() Raise(Ui.Main.pbSetHome, "OnClick", EventArgs.Empty))
        Ui.Run(Sub() Answering.Stop())
        Dim Sent = Ui.Robot.Requests
        Assert.Contains(Sent, Function(r) r.EndsWith("action=19&LIGHT=1"))
        Assert.Contains(Sent, Function(r) r.EndsWith("action=19&LIGHT=0"))
        Assert.Contains(Sent, Function(r) r.EndsWith("action=13"))
        Assert.Contains(Sent, Function(r) r.EndsWith("action=14"))
    End Sub

    <Fact>
    Public Sub TheMiniWindowOpensDrivesShowsTheStatusAndClosing()
        Start()
        ' Checking cbMiniControl must open the mini window. It is then driven through its own
        ' pbForward with the same Hold.
        Ui.Run(Sub() Ui.Main.cbMiniControl.Checked = True)
        Assert.True(Ui.Run(Function() Mini().Visible))
        Hold(Ui.Run(Function() Mini().pbForward), Function() Count("drive=1&") > 0)
        Assert.Contains(Drives(), Function(r) r.Contains("drive=1&"))
        Assert.EndsWith("drive=0", Drives().Last())
        ' Waits rather than comparing once, because the two status labels may be updated at
        ' different moments.
        Assert.True(Ui.PumpUntil(Function() Ui.Main.Label28RovioStatus.Text = Mini().lbStatus.Text))
        Ui.Run(Sub()
                   Assert.Equal(Ui.Main.ProgressBarNav.Value, Mini().ProgressBarNav.Value)
                   ' Closing the mini window must uncheck cbMiniControl in the main window.
                   Mini().Close()
                   Assert.False(Ui.Main.cbMiniControl.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheOpacitySliderSetsTheWindowsOpacity()
        ' No Start here, because no requests are counted.
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Value 50 must give an opacity of 0.6 to two decimal places. Value 100 is set
                   ' again afterwards, which is what later tests see.
                   Ui.Main.tbOpc.Value = 50
                   Raise(Ui.Main.tbOpc, "OnScroll", EventArgs.Empty)
                   Assert.Equal(0.6, Ui.Main.Opacity, 2)
                   Ui.Main.tbOpc.Value = 100
                   Raise(Ui.Main.tbOpc, "OnScroll", EventArgs.Empty)
               End Sub)
    End Sub

End Class
