Partial Public Class Rovio

    Public Sub VLC()
    End Sub

    ''' <summary>
    ''' (Re)starts the capture into the file RecordOn gave the capture control.
    ''' </summary>
    Private Sub restartCamRecord()
        frmVideo.vcx.Connected = True
        frmVideo.vcx.Preview = True
        Dim start As Integer = frmVideo.vcx.StartCapture()
        If start = -1 Then
            MsgBox("Capture Failure,Video, Audio Compressor not correct or capture file opening")
        ElseIf start = -2 Then
            MsgBox("Capture file not found")
        Else
            frmControl.lblRecordStatus.Text = "Recording"
        End If
    End Sub

    Private Sub RestartCamStop()
        frmVideo.vcx.StopCapture()
        frmControl.lblRecordStatus.Text = ""
    End Sub

End Class
