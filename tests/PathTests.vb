Imports Project_Rovio

Public Class PathTests
    Private Shared ReadOnly Property Settings As Project_Rovio.My.MySettings
        Get
            Return Project_Rovio.My.MySettingsProperty.Settings
        End Get
    End Property

    Private Shared ReadOnly Property Forms As Project_Rovio.My.MyProject.MyForms
        Get
            Return Project_Rovio.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Sent(ByVal Part As String) As Integer
        ' Counts all requests, not only drives, that contain Part anywhere. An example is
        ' Sent("action=7&name=Gate").
        Return Ui.Robot.Requests.Count(Function(r) r.Contains(Part))
    End Function

    ''' <summary>Stores a path on the robot through the program and lists it.</summary>
    Private Shared Sub HavePath(ByVal Name As String)
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Sends the same action=4 request the record form's save sends, with Name
                   ' unencoded in the URL. GetPathStrings then reloads cboPaths from the robot.
                   Ui.Main.WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=4&name=" & Name, "")
                   Ui.Main.GetPathStrings()
               End Sub)
    End Sub

    Private Shared Sub ClearSlots()
        ' Slots 1 to 8 are switched by PlayDateActive and slots 9 and 10 by cbPlayDays. Every
        ' slot's path index goes to -1. The keys are strings, so a misspelt name fails only when
        ' this runs.
        For Slot = 1 To 10
            If Slot <= 8 Then Settings("PlayDateActive" & Slot) = False
            If Slot >= 9 Then Settings("cbPlayDays" & Slot) = False
            Settings("PlayDate" & Slot & "PathIndex") = -1
        Next
        Settings.cbghome = False
        Settings.SentryRotate = False
        Settings.cbLightOn1 = False
    End Sub

    <Fact>
    Public Sub AfterLoginThePathListIsReadAndThePathControlsAreOn()
        Ui.EnsureLoggedIn()
        ' The path list request, action=6, must be part of the login.
        Assert.Contains(Ui.LoginRequests, Function(r) r.EndsWith("action=6"))
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   Assert.True(f.cboPaths.Enabled And f.btRecordNewPath.Enabled And f.btPlayPath.Enabled And f.btCalendarPath.Enabled)
                   Assert.Equal(Ui.Robot.Paths, f.cboPaths.Items.Cast(Of String).ToArray())
                   Dim Fifteen = Enumerable.Range(1, 15).Select(Function(i) "Path" & i).ToArray()
                   ' The reply format is a "Cmd = nav" line, then "responses = 0", then names
                   ' separated by "|". Fifteen names check that the list is not cut short.
                   ' GetPathStrings afterwards restores the robot's real list.
                   f.GetPathSrting("|", "Cmd = nav" & vbLf & "responses = 0|" & String.Join("|", Fifteen))
                   Assert.Equal(Fifteen, f.cboPaths.Items.Cast(Of String).ToArray())
                   Forms.frmCalendarPath.GetPathSrting2("|", "Cmd = nav" & vbLf & "responses = 0|" & String.Join("|", Fifteen))
                   Assert.Equal(Fifteen, Forms.frmCalendarPath.cboPaths10.Items.Cast(Of String).ToArray())
                   f.GetPathStrings()
               End Sub)
    End Sub

    <Fact>
    Public Sub RecordPauseSaveAndAbortAPath()
        Ui.EnsureLoggedIn()
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   ' Each PerformClick runs synchronously inside this one Ui.Run, so the robot's
                   ' state can be asserted between clicks.
                   Ui.Main.btRecordNewPath.PerformClick()
                   Assert.True(Ui.Robot.Recording)
                   Assert.True(Forms.frmRecordPath.Visible)
                   Forms.frmRecordPath.btPausePath.PerformClick()
                   Forms.frmRecordPath.tbPathName.Text = "Porch"
                   Forms.frmRecordPath.btStopPath.PerformClick()
                   Assert.Contains("Porch", Ui.Robot.Paths)
                   Assert.Contains("Porch", Ui.Main.cboPaths.Items.Cast(Of String))
                   Ui.Main.btRecordNewPath.PerformClick()
                   Forms.frmRecordPath.tbAbort.PerformClick()
                   Assert.False(Ui.Robot.Recording)
               End Sub)
        ' Expected in this order: record, pause, save as Porch, list reload, record again, abort.
        ' Requests ending in action=1 are filtered out, and each request is cut from "action=" on,
        ' so host and path do not matter.
        Assert.Equal({"action=2", "action=10", "action=4&name=Porch", "action=6", "action=2", "action=3"},
                     Ui.Robot.Requests.Where(Function(r) r.Contains("action=") And Not r.EndsWith("action=1")).Select(Function(r) r.Substring(r.IndexOf("action="))).ToArray())
        Ui.Run(Sub()
                   Ui.Main.btRecordNewPath.PerformClick()
                   ' Passing means the name reached the robot whole, even though it contains the
                   ' query separator "&" and spaces.
                   Forms.frmRecordPath.tbPathName.Text = "Hall & Stairs"
                   Forms.frmRecordPath.btStopPath.PerformClick()
                   Assert.Contains("Hall & Stairs", Ui.Robot.Paths)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingWithoutANameOffersRetryThenCancelAborts()
        Ui.EnsureLoggedIn()
        Dim Seen As New Collections.Generic.List(Of String)
        Ui.Run(Sub()
                   Ui.Main.btRecordNewPath.PerformClick()
                   Forms.frmRecordPath.tbPathName.Text = ""
               End Sub)
        ' Cleared after the form opens, so the recording start is not counted below.
        Ui.Robot.ClearRequests()
        ' Retry must keep the form open with neither abort (action=3) nor save (action=4) sent.
        ' Cancel must then send exactly one abort and close the form, after two boxes in all.
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.Retry, Seen)
        Ui.Run(Sub()
                   Forms.frmRecordPath.btStopPath.PerformClick()
                   Answering.Stop()
                   Assert.True(Forms.frmRecordPath.Visible)
               End Sub)
        Assert.Equal(0, Sent("action=3") + Sent("action=4"))
        Answering = Ui.AnswerMessageBoxes(DialogResult.Cancel, Seen)
        Ui.Run(Sub()
                   Forms.frmRecordPath.btStopPath.PerformClick()
                   Answering.Stop()
               End Sub)
        Assert.Equal(2, Seen.Count)
        Assert.Equal(1, Sent("action=3"))
        Assert.False(Ui.Robot.Recording)
        Assert.False(Ui.Run(Function() Application.OpenForms.OfType(Of frmRecordPath).Any()))
    End Sub

    <Fact>
    Public Sub ClearAllPathsAsksTwice()
        ' HavePath ensures there is at least one path to clear.
        HavePath("Attic")
        Ui.Robot.ClearRequests()
        Dim Seen As New Collections.Generic.List(Of String)
        ' OK answers both confirmations. Seen.Count of 2 and a single action=21 show the form asks
        ' twice and clears once.
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, Seen)
        Ui.Run(Sub()
                   Ui.Main.btRecordNewPath.PerformClick()
                   Forms.frmRecordPath.btClearAlPaths.PerformClick()
                   Answering.Stop()
                   Assert.Empty(Ui.Main.cboPaths.Items)
                   Forms.frmRecordPath.tbAbort.PerformClick()
               End Sub)
        Assert.Equal(2, Seen.Count)
        Assert.Empty(Ui.Robot.Paths)
        Assert.Equal(1, Sent("action=21"))
    End Sub

    <Fact>
    Public Sub PlayPauseStopAndDeleteTheChosenPath()
        HavePath("Hall")
        Ui.Robot.ClearRequests()
        Ui.Run(Sub()
                   Dim f = Ui.Main
                   ' SelectedItem must equal an item in the list exactly.
                   f.cboPaths.SelectedItem = "Hall"
                   f.btPlayPath.PerformClick()
                   Assert.Equal("Hall", Ui.Robot.Playing)
                   ' RovioPlayStatusCleaned must already show state=1 when the click returns.
                   Assert.Contains("state=1", Var.RovioPlayStatusCleaned)
                   f.btPausePath.PerformClick()
                   Assert.True(Ui.Robot.Paused)
                   f.btStopPath.PerformClick()
                   Assert.Equal("", Ui.Robot.Playing)
                   f.btDeletePath.PerformClick()
                   Assert.DoesNotContain("Hall", Ui.Robot.Paths)
                   Assert.DoesNotContain("Hall", f.cboPaths.Items.Cast(Of String))
               End Sub)
        Assert.Equal(1, Sent("action=7&name=Hall"))
        ' The four buttons together send action=22 exactly three times. The other counts tie each
        ' named action to a single request.
        Assert.Equal(3, Sent("action=22"))
        Assert.Equal(1, Sent("action=9"))
        Assert.Equal(1, Sent("action=5&name=Hall"))
    End Sub

    <Fact>
    Public Sub ASlotSetInTheSentryFormIsShownAgainAfterARestart()
        HavePath("Yard")
        Ui.Run(Sub()
                   ClearSlots()
                   Ui.Main.btCalendarPath.PerformClick()
                   Dim c = Forms.frmCalendarPath
                   Assert.True(c.Visible)
                   ' Hour "7" must come back as "07" after a save, a Close and Settings.Reload.
                   ' That shows the slot was stored, not only kept in the form.
                   c.tbHour3.Text = "7"
                   c.tbMin3.Text = "30"
                   c.numDaysToPlay3.Value = 2
                   c.cboPaths3.SelectedItem = "Yard"
                   c.cbPlayDays3.Checked = True
                   c.btDate3.PerformClick()
                   c.Close()
                   Settings.Reload()
                   Ui.Main.btCalendarPath.PerformClick()
                   c = Forms.frmCalendarPath
                   Assert.Equal("07", c.tbHour3.Text)
                   Assert.Equal("30", c.tbMin3.Text)
                   Assert.Equal(2D, c.numDaysToPlay3.Value)
                   Assert.Equal("Yard", c.cboPaths3.SelectedItem)
                   Assert.True(c.cbPlayDays3.Checked)
                   ' an empty play-minutes box is no time, and the slot is still kept
                   c.tbHour5.Text = "8"
                   ' Hour "8" is saved as "08", and the empty minutes box as "0".
                   c.tbPlayTimeLeft5.Text = ""
                   c.btDate5.PerformClick()
                   Settings.Reload()
                   Assert.Equal("08", Settings.PlayDate5Hour)
                   Assert.Equal("0", Settings.tbPlayTimeLeft5)
                   c.Close()
                   ClearSlots()
               End Sub)
    End Sub

    ''' <summary>Slot N set today to run at Time every day, playing Path.</summary>
    Private Shared Sub SetSlot(ByVal N As Integer, ByVal Time As Date, ByVal Path As String)
        ' Date "MM dd yyyy" and time "00 00 00" use spaces. Hour, Min and Sec are two-digit
        ' 24-hour fields, so 14:05:09 gives "14", "05", "09". playDays of 1 repeats the slot every
        ' day.
        Settings("PlayDate" & N) = Format(Now, "MM dd yyyy")
        Settings("PlayTime" & N) = "00 00 00"
        Settings("PlayDate" & N & "Hour") = Format(Time, "HH")
        Settings("PlayDate" & N & "Min") = Format(Time, "mm")
        Settings("PlayDate" & N & "Sec") = Format(Time, "ss")
        Settings("playDays" & N) = 1D
        Settings("PlayDate" & N & "Path") = Path
        Settings("PlayDateActive" & N) = True
        Settings("tbPlayTimeLeft" & N) = "1"
    End Sub

    ''' <summary>
    ''' Slot 1 (with its light) and slot 9 (every 2 minutes) start in the same minute; each plays
    ''' once, the robot rotates only after the path has stopped, then each slot docks after its own
    ''' time and slot 1 puts its light out. A slot not due does nothing.
    ''' </summary>
    <Fact>
    Public Sub OverlappingSlotsEachRunOnceRotateAfterThePathThenEachDocks()
        HavePath("Gate")
        Ui.Run(Sub()
                   ClearSlots()
                   ' Slot 1 is due now for 0.1 minutes with its light. Slot 9 starts now, repeats
                   ' every 2 minutes and runs 0.15 minutes. Slot 2 is two hours off, so Lane must
                   ' never be requested.
                   SetSlot(1, Now, "Gate")
                   Settings.cbLightOn1 = True
                   Settings.tbPlayTimeLeft1 = "0.1" ' 6 s
                   Settings.PlayDate9 = Format(Now, "MM dd yyyy")
                   Settings.PlayTime9 = Format(Now, "HH mm ss")
                   Settings.PlayDate9Min = "2"
                   Settings.PlayDate9Path = "Gate"
                   Settings.tbPlayTimeLeft9 = "0.15" ' 9 s
                   Settings.cbLightOn9 = False
                   Settings.cbPlayDays9 = True
                   SetSlot(2, Now.AddHours(2), "Lane")
                   Settings.cbghome = True
                   Settings.SentryRotate = True
                   Settings.RotateDelay = 1
               End Sub)
        Ui.Robot.ClearRequests()
        ' Both slots play Gate, so the wait is for exactly two play requests.
        Assert.True(Ui.PumpUntil(Function() Sent("action=7&name=Gate") = 2))
        Ui.Pump(1500)
        Assert.Equal(0, Sent("drive=18")) ' still playing
        ' Playback is ended on the robot's side only. The program must notice it before rotating
        ' and then docking twice.
        Ui.Robot.Playing = ""
        Assert.True(Ui.PumpUntil(Function() Sent("action=13") = 2))
        Ui.Pump(1500)
        Ui.Run(Sub() ClearSlots())
        Dim Requests = Ui.Robot.Requests.ToList()
        Dim FirstRotate = Requests.FindIndex(Function(r) r.Contains("drive=18"))
        ' The first rotate must fall between the last play and the first dock, with both ends
        ' allowed. If no rotate was sent at all, FindIndex gives -1, which is below the range.
        Assert.InRange(FirstRotate, Requests.FindLastIndex(Function(r) r.Contains("action=7&")), Requests.FindIndex(Function(r) r.Contains("action=13")))
        Assert.Equal(2, Sent("action=7&name=Gate"))
        Assert.Equal(0, Sent("name=Lane"))
        ' Only slot 1 has its light, so LIGHT=1 and LIGHT=0 each appear once.
        Assert.Equal(1, Sent("LIGHT=1"))
        Assert.Equal(1, Sent("LIGHT=0"))
        Assert.Equal(2, Sent("action=13"))
    End Sub

    <Fact>
    Public Sub ASlotRunsOnItsSetDayAndEveryNDaysAfterOnly()
        Ui.EnsureLoggedIn()
        Ui.Run(Sub()
                   ' Slot 4 was set ten days ago at 08:00 to repeat every 5 days, so today is due.
                   ' PathSlotDue gives the due time or Date.MinValue. 08:00:30 is within the
                   ' minute, while 08:01 is not. Yesterday, nine days after, is not due either.
                   Dim SetOn = Today.AddDays(-10)
                   SetSlot(4, SetOn.AddHours(8), "Gate")
                   Settings.PlayDate4 = Format(SetOn, "MM dd yyyy")
                   Settings.playDays4 = 5D
                   Dim f = Ui.Main
                   Assert.Equal(Today.AddHours(8), f.PathSlotDue(4, Today.AddHours(8).AddSeconds(30)))
                   Assert.Equal(Date.MinValue, f.PathSlotDue(4, Today.AddHours(8).AddMinutes(1)))
                   Assert.Equal(Date.MinValue, f.PathSlotDue(4, Today.AddDays(-1).AddHours(8)))
                   Assert.Equal(SetOn.AddHours(8), f.PathSlotDue(4, SetOn.AddHours(8)))
                   ' With playDays at 0, only the day the slot was set remains due.
                   Settings.playDays4 = 0D
                   Assert.Equal(Date.MinValue, f.PathSlotDue(4, Today.AddHours(8)))
                   Assert.Equal(SetOn.AddHours(8), f.PathSlotDue(4, SetOn.AddHours(8)))
                   ClearSlots()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLiteEditionKeepsOnlySlotsOneAndNine()
        Ui.EnsureLoggedIn()
        Dim Seen As New Collections.Generic.List(Of String)
        Dim Answering = Ui.AnswerMessageBoxes(DialogResult.OK, Seen)
        Ui.Run(Sub()
                   ' Saved here and restored in Finally, so a failing assert cannot leave the Lite
                   ' state to later tests.
                   Dim Pro = Var.PRO, Demo = Var.demoRC
                   ' As CheckApprovedMAC leaves them for a blocked robot.
                   Var.PRO = False
                   Var.demoRC = False
                   Try
                       ClearSlots()
                       Ui.Main.btCalendarPath.PerformClick()
                       Answering.Stop()
                       Dim c = Forms.frmCalendarPath
                       Assert.True(c.cbPlayDays1.Enabled And c.cbPlayDays9.Enabled)
                       ' In the Lite state only slots 1 and 9 can be switched on.
                       Assert.False(c.cbPlayDays2.Enabled Or c.cbPlayDays8.Enabled Or c.cbPlayDays10.Enabled)
                       c.Close()
                       SetSlot(1, Today.AddHours(9), "Gate")
                       SetSlot(2, Today.AddHours(9), "Gate")
                       Assert.Equal(Today.AddHours(9), Ui.Main.PathSlotDue(1, Today.AddHours(9)))
                       ' PathSlotDue must refuse slot 2 even though its settings equal slot 1's.
                       Assert.Equal(Date.MinValue, Ui.Main.PathSlotDue(2, Today.AddHours(9)))
                       ClearSlots()
                   Finally
                       Var.PRO = Pro
                       Var.demoRC = Demo
                   End Try
               End Sub)
        ' Opening the calendar in the Lite state must show exactly one box.
        Assert.Single(Seen) ' "Some features are disabled. Upgrade to PRO ..."
    End Sub
End Class
