''' <summary>
''' Where the demo's donate pictures lead: the same notice the demo video overlay shows.
''' </summary>
Public Class Donate
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Public Sub New()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Text = "Please visit www.robot-control.example to Donate."
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Donate"
        Me.Text = "Donate"
    End Sub
End Class
