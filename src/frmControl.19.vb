Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ' The seconds of play time each schedule slot that started has left (Nothing = none counting
    ' down), and the start of the occurrence each slot last ran for.
    Private PathSlotTimeLeft(10) As Integer?
    Private PathSlotRan(10) As Date

    Private Sub btRecordNewPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRecordNewPath.Click
        ' The robot records the drive from here on; frmRecordPath saves, pauses or aborts it.
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=2"
        WowweeRovioRequest(Cmd, "")
        frmRecordPath.Show()
    End Sub

    Private Sub btPlayPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPlayPath.Click
        If cboPaths.SelectedIndex < 0 Then Exit Sub
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=7&name=" & System.Uri.EscapeDataString(cboPaths.Text)
        WowweeRovioRequest(Cmd, "")
        RovioPlayBackStatus()
    End Sub

    Private Sub btPausePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPausePath.Click
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=10"
        WowweeRovioRequest(Cmd, "")
        RovioPlayBackStatus()
    End Sub

    Private Sub btStopPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStopPath.Click
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=9"
        WowweeRovioRequest(Cmd, "")
        RovioPlayBackStatus()
    End Sub

    Private Sub btDeletePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDeletePath.Click
        If cboPaths.SelectedIndex < 0 Then Exit Sub
        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=5&name=" & System.Uri.EscapeDataString(cboPaths.Text)
        WowweeRovioRequest(Cmd, "")
        GetPathStrings()
    End Sub

    Private Sub btCalendarPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCalendarPath.Click
        frmCalendarPath.Show()
    End Sub

    ''' <summary>
    ''' Ticks every second once login (CheckApprovedMAC) has started it. Each tick counts down the
    ''' play time of every slot that runs (each then docks and puts its own light out as set; the
    ''' robot rotates on patrol meanwhile), and starts each schedule slot that is due, once per
    ''' occurrence.
    ''' </summary>
    Private Sub TimerPaths_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPaths.Tick
        Dim Rotate As Boolean
        For Slot As Integer = 1 To 10
            If PathSlotTimeLeft(Slot).HasValue Then
                PathSlotTimeLeft(Slot) = PathSlotTimeLeft(Slot) - 1
                ' Rotates every RotateDelay seconds, but only once the path has stopped playing.
                If PathSlotTimeLeft(Slot) > 0 And My.Settings.SentryRotate And My.Settings.RotateDelay > 0 AndAlso PathSlotTimeLeft(Slot) Mod My.Settings.RotateDelay = 0 Then Rotate = True
                If PathSlotTimeLeft(Slot) <= 0 Then
                    If My.Settings.cbghome Then
                        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=13"
                        WowweeRovioRequest(Cmd, "")
                    End If
                    If My.Settings("cbLightOn" & Slot) Then
                        Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=0"
                        WowweeRovioRequest(Cmd, "")
                    End If
                    PathSlotTimeLeft(Slot) = Nothing
                End If
            End If
        Next
        If Rotate Then
            RovioPlayBackStatus()
            If InStr(RovioPlayStatusCleaned, "state=1") = 0 Then
                Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=18&drive=18&speed=5"
                WowweeRovioRequest(Cmd, "")
            End If
        End If

        For Slot As Integer = 1 To 10
            Dim Due As Date = PathSlotDue(Slot, Now)
            If Due <> Nothing And Due <> PathSlotRan(Slot) Then
                PathSlotRan(Slot) = Due
                If My.Settings("cbLightOn" & Slot) Then
                    Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=19&LIGHT=1"
                    WowweeRovioRequest(Cmd, "")
                End If
                Cmd = IP_Address & "/rev.cgi?Cmd=nav&action=7&name=" & System.Uri.EscapeDataString(My.Settings("PlayDate" & Slot & "Path") & "")
                WowweeRovioRequest(Cmd, "")
                PathSlotTimeLeft(Slot) = CInt(Val(My.Settings("tbPlayTimeLeft" & Slot)) * 60) 'minutes to seconds
            End If
        Next
    End Sub

    ''' <summary>
    ''' The start of the schedule slot's occurrence when Time lies in its first minute, else
    ''' Nothing. Slots 1-8 run at their HH:MM:SS every # days counted from the day they were set
    ''' (0 = only that day), slots 9 and 10 every # minutes from the moment they were set. As in
    ''' frmCalendarPath_Load, the Lite edition keeps only slots 1 and 9.
    ''' </summary>
    Public Function PathSlotDue(ByVal Slot As Integer, ByVal Time As Date) As Date
        Dim SetAt, Start As Date
        If Not PRO And Not demoRC And Slot <> 1 And Slot <> 9 Then Return Nothing
        If Not Date.TryParseExact(My.Settings("PlayDate" & Slot) & " " & My.Settings("PlayTime" & Slot), "MM dd yyyy HH mm ss", Nothing, Globalization.DateTimeStyles.None, SetAt) Then Return Nothing
        If Slot <= 8 Then
            Dim Days As Integer = (Time.Date - SetAt.Date).Days
            Dim Every As Integer = My.Settings("playDays" & Slot)
            If Not My.Settings("PlayDateActive" & Slot) Or Days < 0 Or (Every = 0 And Days > 0) Then Return Nothing
            If Every > 0 AndAlso Days Mod Every <> 0 Then Return Nothing
            Start = Time.Date.AddHours(Val(My.Settings("PlayDate" & Slot & "Hour"))).AddMinutes(Val(My.Settings("PlayDate" & Slot & "Min"))).AddSeconds(Val(My.Settings("PlayDate" & Slot & "Sec")))
        Else
            Dim Every As Integer = Val(My.Settings("PlayDate" & Slot & "Min"))
            If Not My.Settings("cbPlayDays" & Slot) Or Every < 1 Or Time < SetAt Then Return Nothing
            Start = SetAt.AddMinutes(Every * Math.Floor((Time - SetAt).TotalMinutes / Every))
        End If
        If Time < Start Or Time >= Start.AddMinutes(1) Then Return Nothing
        Return Start
    End Function

End Class
