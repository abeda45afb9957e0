Partial Public Class Rovio

    Public Sub VLC()
    End Sub

    Private Sub restartCamRecord()
    End Sub

    Private Sub RestartCamStop()
    End Sub

End Class
