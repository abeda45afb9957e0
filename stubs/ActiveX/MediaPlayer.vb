' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which cannot be had
' here. A plain Control with the members the program calls: it takes a URL, "plays" it on
' Ctlcontrols.play() and reports its status; it decodes no stream.

Namespace WMPLib
    Public Class WMPControls
        Private ReadOnly Player As AxWMPLib.AxWindowsMediaPlayer
        Friend Sub New(ByVal Player As AxWMPLib.AxWindowsMediaPlayer)
            Me.Player = Player
        End Sub
        Public Sub play()
            Player.status = If(Player.URL = "", "Ready", "Playing " & Player.URL)
            Player.Invalidate()
        End Sub
    End Class
End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property URL As String = ""
        Public Property status As String = "Ready"
        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        Public Sub New()
            Ctlcontrols = New WMPLib.WMPControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(status, Font, Brushes.White, 4, 4)
        End Sub
    End Class

End Namespace
