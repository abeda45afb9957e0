<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJpeg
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
        Me.components = New System.ComponentModel.Container
        Me.timVideo = New System.Windows.Forms.Timer(Me.components)
        Me.lblJpegDemo = New System.Windows.Forms.Label
        Me.pbVideo = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.pbVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timVideo
        '
        Me.timVideo.Interval = 200
        '
        'lblJpegDemo
        '
        Me.lblJpegDemo.BackColor = System.Drawing.Color.Silver
        Me.lblJpegDemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJpegDemo.ForeColor = System.Drawing.Color.Blue
        Me.lblJpegDemo.Location = New System.Drawing.Point(10, 31)
        Me.lblJpegDemo.Name = "lblJpegDemo"
        Me.lblJpegDemo.Size = New System.Drawing.Size(483, 103)
        Me.lblJpegDemo.TabIndex = 93
        Me.lblJpegDemo.Text = "DEMO Please Donate at www.donate-site.example"
        Me.lblJpegDemo.Visible = False
        '
        'pbVideo
        '
        Me.pbVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbVideo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbVideo.Location = New System.Drawing.Point(0, 0)
        Me.pbVideo.Name = "pbVideo"
        Me.pbVideo.Size = New System.Drawing.Size(320, 240)
        Me.pbVideo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVideo.TabIndex = 92
        Me.pbVideo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Project_Rovio.My.Resources.Resources.donate
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(459, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(153, 95)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 111
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'frmJpeg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblJpegDemo)
        Me.Controls.Add(Me.pbVideo)
        Me.Location = New System.Drawing.Point(20, 40)
        Me.Name = "frmJpeg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "JPEG Window"
        CType(Me.pbVideo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbVideo As System.Windows.Forms.PictureBox
    Friend WithEvents timVideo As System.Windows.Forms.Timer
    Friend WithEvents lblJpegDemo As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
