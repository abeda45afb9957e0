''' <summary>
''' Drives path recording on the remote device by sending nav commands through
''' frmControl.WowweeRovioRequest, each built from Var.IP_Address into the shared Var.Cmd. While the
''' form is open, TimerPathRecord blinks an indicator. Stopping with a name saves the path, aborting
''' cancels it, and pausing sends its own action. Saving a path and clearing all paths both call
''' frmControl.GetPathStrings afterward to refresh the path list.
''' </summary>
Public Class frmRecordPath

    Private Sub btStopPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStopPath.Click
        'Save Path file name.
        Dim response As Integer
        If Me.tbPathName.Text = "" Then
            response = MsgBox("You did not enter a file name, Please enter a file name or click abort", _
            MsgBoxStyle.Information + MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "Message Box")
            ' MsgBox returns 4 for Retry, which leaves the form open so a name can be typed; any
            ' other reply (Cancel is 2) falls through and aborts the recording.
            If response = 4 Then Exit Sub ''Retry was pressed.

            Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=3"
            frmControl.WowweeRovioRequest(Var.Cmd, "")
            Me.Close()
            Exit Sub

        End If
        ' The name is percent-escaped so spaces or symbols cannot break the query string, for
        ' example "my path" becomes my%20path.
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=4&name=" + System.Uri.EscapeDataString(Me.tbPathName.Text)
        frmControl.WowweeRovioRequest(Var.Cmd, "")

        frmControl.GetPathStrings()
        TimerPathRecord.Enabled = False
        Me.Close()
    End Sub

    Private Sub frmRecordPath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerPathRecord.Enabled = True
    End Sub

    Private Sub tbAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAbort.Click
        ''Abort path Script.
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=3"
        frmControl.WowweeRovioRequest(Var.Cmd, "")
        TimerPathRecord.Enabled = False
        Me.Close()
    End Sub

    Private Sub btPausePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPausePath.Click
        ''Pause Recording path Script.
        Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=10"
        frmControl.WowweeRovioRequest(Var.Cmd, "")

    End Sub

    Private Sub TimerPathRecord_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPathRecord.Tick
        ' Flipping visibility on each tick makes the indicator flash; Load enables the timer and
        ' both closing paths disable it.
        Me.pbPathRecordIndicator.Visible = Not Me.pbPathRecordIndicator.Visible
    End Sub

    Private Sub btClearAlPaths_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClearAlPaths.Click
        Dim response As Integer
        response = MsgBox("Are you sure you Want to Deleted all Paths on your Rovio?", MsgBoxStyle.Information + MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal, "Message Box")
        ' MsgBox returns 1 for OK, and both prompts must return it before the delete-all command
        ' is sent.
        If response = 1 Then
            response = MsgBox("ARE YOU REALLY sure you want to Deleted all Paths on your Rovio?", MsgBoxStyle.Information + MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal, "Message Box")
            If response = 1 Then
                Var.Cmd = Var.IP_Address + "/rev.cgi?Cmd=nav&action=21"
                frmControl.WowweeRovioRequest(Var.Cmd, "")
                frmControl.GetPathStrings()
            End If
        End If

    End Sub

  
End Class
