''' <summary>
''' The debug window: battery, obstacle, LED step, MAC address and firmware version.
''' </summary>
Public Class frmDebug
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label

    Public Sub New()
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Dim y As Integer = 10
        For Each l As System.Windows.Forms.Label In New System.Windows.Forms.Label() {Label3, Label4, Label27, Label29, Label51}
            l.AutoSize = True
            l.Location = New System.Drawing.Point(12, y)
            Me.Controls.Add(l)
            y += 24
        Next
        Me.Label3.Name = "Label3"
        Me.Label4.Name = "Label4"
        Me.Label27.Name = "Label27"
        Me.Label29.Name = "Label29"
        Me.Label51.Name = "Label51"
        Me.ClientSize = New System.Drawing.Size(320, 140)
        Me.Name = "frmDebug"
        Me.Text = "Debug"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
