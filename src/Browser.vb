''' <summary>
''' A plain web browser window.
''' </summary>
Public Class Browser
    Inherits System.Windows.Forms.Form

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    Public Sub New()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        ' Dock Fill keeps the browser covering the whole client area, 800 x 600 at the start, as
        ' the window is resized.
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "Browser"
        Me.Text = "Browser"
    End Sub
End Class
