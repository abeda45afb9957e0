''' <summary>
''' Shows an RTSP webcam stream from the saved IP address in MP, playing it on Button1 and copying
''' the player status into Label1 each Timer1 tick.
''' </summary>
Public Class frmMediaPlayer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Label1.Text = MP.status
    End Sub

    Private Sub frmMediaPlayer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MP.URL = "rtsp://" & My.Settings.MyIPaddress & "/webcam"
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
            Me.MP.Ctlcontrols.play()
        
    End Sub
End Class
