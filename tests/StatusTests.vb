Imports Project_Rovio

''' <summary>
''' Checks that status read from the robot server reaches the main window's gadgets, that the
''' tuning, go-home and charge-time settings pass between the settings window and the robot, and
''' that reset reboots the robot once a message box is confirmed. Each test starts with
''' Ui.EnsureLoggedIn, so all of them share one login and the program's default form instances. Form
''' state is read and changed inside Ui.Run on the UI thread. Waits such as PumpUntil run on the
''' test thread, so the program's timers keep ticking in the meantime.
''' </summary>
Public Class StatusTests
    ''' <summary>
    ''' Default instance of the settings window, the same one butSettings shows, so tests see the
    ''' program's own controls.
    ''' </summary>
    Private Shared ReadOnly Property Settings As frmSettings
        Get
            Return Project_Rovio.My.MyProject.Forms.frmSettings
        End Get
    End Property

    <Fact>
    Public Sub TheGadgetsShowTheRobotsStatus()
        Ui.EnsureLoggedIn()
        ' Charging 80 is expected to show as docked and charging with a battery bar of 20, and
        ' WifiSignal 185 is expected to show as wifi bar 3.
        Ui.Robot.Charging = 80
        Ui.Robot.WifiSignal = 185
        ' The status reaches the window asynchronously, so the test waits until both the label and
        ' the wifi bar have changed before it asserts.
        Ui.PumpUntil(Function() Ui.Main.Label28RovioStatus.Text = "Status: Docked & Charging" AndAlso Ui.Main.ProgressBar1WIFI.Value = 3)
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   Assert.Equal("Status: Docked & Charging", f.Label28RovioStatus.Text)
                   Assert.Equal(20, f.ProgressBarBatt.Value)
                   Assert.Equal(3, f.ProgressBar1WIFI.Value)
                   ' Ticking cbStatus must show the status window; the box is unticked again at
                   ' the end so later tests start without that window.
                   f.cbStatus.Checked = True
                   Assert.True(Project_Rovio.My.MyProject.Forms.frmStatusWindow.Visible)
                   f.butDebug.PerformClick()
                   ' The debug window must report the robot's current Battery value after the
                   ' Battery= prefix.
                   Assert.Equal("Battery=" & Ui.Robot.Battery, Project_Rovio.My.MyProject.Forms.frmDebug.Label3.Text)
                   f.cbStatus.Checked = False
               End Sub)
        ' With no charging and a signal of 170, the wifi bar must drop to 1.
        Ui.Robot.Charging = 0
        Ui.Robot.WifiSignal = 170 ' the lowest band's top
        Assert.True(Ui.PumpUntil(Function() Ui.Main.ProgressBar1WIFI.Value = 1))
        ' A signal above the lowest band is set again for the tests that follow.
        Ui.Robot.WifiSignal = 200
    End Sub

    <Fact>
    Public Sub AMissingStatusFieldReadsAsMinusOne()
        Ui.EnsureLoggedIn()
        ' When the status text has no wifi_ss= key, WowweeStringValue must return -1 rather than a
        ' value from another field.
        Ui.Run(Sub() Assert.Equal(-1, Ui.Main.WowweeStringValue("wifi_ss=", "Cmd = nav|battery=110|")))
    End Sub

    <Fact>
    Public Sub TuningIsReadAndAppliedAlsoAfterTheWindowWasClosedAndOpenedAgain()
        Ui.EnsureLoggedIn()
        ' Button5 must read this Forward value of 7 from the robot into the Forward box.
        Ui.Robot.Tuning("Forward") = 7
        Ui.Run(Sub()
                   Ui.Click(Settings.Button5)
                   Assert.Equal(7D, Settings.NumericUpDown2_Forward_Speed.Value)
                   ' The LeftRight value of 3 lives only in the form until btApplyTuning sends it.
                   Settings.NumericUpDown1_LeftRightSpeed.Value = 3
                   ' Clicking butSettings, closing the window and clicking again checks that the
                   ' window reappears and still holds the Forward value of 7 read earlier.
                   Ui.Main.butSettings.PerformClick()
                   Settings.Close()
                   Ui.Main.butSettings.PerformClick()
                   Assert.True(Settings.Visible)
                   Assert.Equal(7D, Settings.NumericUpDown2_Forward_Speed.Value)
                   ' The robot's Forward is changed to 5 before applying, so the result shows
                   ' which side wins: the robot ends with the form's 7 and 3, not 5.
                   Ui.Robot.Tuning("Forward") = 5
                   Ui.Click(Settings.btApplyTuning)
                   Settings.Close()
               End Sub)
        Assert.Equal(3, Ui.Robot.Tuning("LeftRight"))
        Assert.Equal(7, Ui.Robot.Tuning("Forward"))
    End Sub

    <Fact>
    Public Sub TheRobotGoesHomeAtTheBatteryLevelSetAndChargeTimeIsKept()
        Ui.EnsureLoggedIn()
        ' With no charging and Battery 110, a go-home level of 85 must make the program send a
        ' request ending in action=13.
        Ui.Robot.Charging = 0
        Ui.Robot.Battery = 110
        ' Clearing the request log first means only requests made during this test can satisfy the
        ' wait below.
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   Settings.tbGoHomeBatteryLevel.Text = "85"
                   Settings.cbGoHomeBatteryLevel.Checked = True
                   ' A charge time of 2 must give the charge bar a maximum of 120, which is sixty
                   ' times the value entered.
                   Settings.tbCharge.Text = "2"
                   Ui.Click(Settings.btSetChargeTime)
                   Assert.Equal(120, Ui.Main.PBcharge.Maximum)
               End Sub)
        Assert.True(Ui.PumpUntil(Function() Ui.Robot.Requests.Any(Function(r) r.EndsWith("action=13"))))
        ' The go-home rule is switched off before the battery value changes, so later tests run
        ' without it.
        Ui.Run(Sub() Settings.cbGoHomeBatteryLevel.Checked = False)
        Ui.Robot.Battery = 120
        ' Reload rereads the stored settings, so a ChargeValue of 2 shows that btSetChargeTime
        ' saved the value and did not only keep it in memory.
        Ui.Run(Sub() Project_Rovio.My.Settings.Reload())
        Assert.Equal(2, Project_Rovio.My.Settings.ChargeValue)
    End Sub

    <Fact>
    Public Sub ResetRebootsTheRobotAfterOk()
        Ui.EnsureLoggedIn()
        ' The check counts from the current reboot total, so it holds whatever earlier tests did.
        Dim Before = Ui.Robot.Reboots
        Dim Seen As New Collections.Generic.List(Of String)
        ' The timer answers the reset's confirmation with OK; without it the click below would
        ' stay blocked in the modal message box.
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, Seen)
        ' Run returns only after the click handler, including its message box, has finished on the
        ' UI thread.
        Ui.Run(Sub() Ui.Click(Settings.Button4_Reset))
        ' The answering timer belongs to the UI thread, so it is stopped there.
        Ui.Run(Sub() Answering.Stop())
        Assert.Equal(Before + 1, Ui.Robot.Reboots)
    End Sub
End Class

''' <summary>
''' Checks the main window's settings, reset and close buttons against the stored application
''' settings.
''' </summary>
Public Class MainButtonTests
    <Fact>
    Public Sub SettingsOpensResetClearsAndCloseSaves()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   f.butSettings.PerformClick()
                   Assert.True(Project_Rovio.My.MyProject.Forms.frmSettings.Visible)
                   Project_Rovio.My.MyProject.Forms.frmSettings.Hide()
                   ' Both flags are set to true first, so the reset has something to clear.
                   Project_Rovio.My.Settings.cbPrePat1 = True
                   Project_Rovio.My.Settings.cbAutoLogin = True
                   f.btReset_Settings.PerformClick()
                   Assert.False(Project_Rovio.My.Settings.cbPrePat1)
                   Assert.False(Project_Rovio.My.Settings.cbAutoLogin)
                   ' A separate frmControl is closed instead of the default one, because the other
                   ' tests keep using the default instance.
                   Dim Other As New frmControl()
                   Other.Show()
                   Project_Rovio.My.Settings.ConfCode = "kept"
                   ' Closing must dispose the window and save the settings, so the ConfCode set
                   ' just before it must survive Reload.
                   Other.btClose.PerformClick()
                   Assert.True(Other.IsDisposed)
                   Project_Rovio.My.Settings.Reload()
                   Assert.Equal("kept", Project_Rovio.My.Settings.ConfCode)
                   ' Empties ConfCode in memory so later tests do not start with the value set
                   ' here.
                   Project_Rovio.My.Settings.ConfCode = ""
               End Sub)
    End Sub
End Class
