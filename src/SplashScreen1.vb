''' <summary>
''' The splash shown after login (unless BlockAdd). It closes itself after three seconds, or
''' when frmJpeg loads.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    ''' <summary>
    ''' The 3000 ms are counted from Load, where the timer is started, not from construction.
    ''' </summary>
    Private WithEvents CloseTimer As New System.Windows.Forms.Timer With {.Interval = 3000}

    Public Sub New()
        Me.ApplicationTitle = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.Label
        ' Layout is held until both labels are added, then resumed without forcing an immediate
        ' layout pass.
        Me.SuspendLayout()
        Me.ApplicationTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Version.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientSize = New System.Drawing.Size(400, 200)
        ' Fill is added before Bottom because docking works from the last control in the
        ' collection. Version therefore takes the bottom strip first, and the title fills the
        ' rest.
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.Version)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "SplashScreen1"
        Me.ResumeLayout(False)
    End Sub

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = "Version " & My.Application.Info.Version.ToString
        CloseTimer.Start()
    End Sub

    Private Sub CloseTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseTimer.Tick
        ' Stopped before closing so the tick cannot run again on a closing form.
        CloseTimer.Stop()
        Close()
    End Sub
End Class
