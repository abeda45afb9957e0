<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatusWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbStatusWindow = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tbStatusWindow
        '
        Me.tbStatusWindow.BackColor = System.Drawing.Color.Black
        Me.tbStatusWindow.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbStatusWindow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbStatusWindow.Location = New System.Drawing.Point(14, 21)
        Me.tbStatusWindow.Multiline = True
        Me.tbStatusWindow.Name = "tbStatusWindow"
        Me.tbStatusWindow.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbStatusWindow.Size = New System.Drawing.Size(558, 290)
        Me.tbStatusWindow.TabIndex = 0
        '
        'frmStatusWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 323)
        Me.Controls.Add(Me.tbStatusWindow)
        Me.Name = "frmStatusWindow"
        Me.Text = "Rovio Status"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbStatusWindow As System.Windows.Forms.TextBox
End Class
