''' <summary>
''' The capture-card video window: the VideoCapX control (vcx) and the demo picture over it.
''' </summary>
Public Class frmVideo
    Inherits System.Windows.Forms.Form

    Friend WithEvents vcx As AxVIDEOCAPXLib.AxVideoCapX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public brightness As Integer

    Public Sub New()
        Me.vcx = New AxVIDEOCAPXLib.AxVideoCapX
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        ' Layout is suspended while both controls are placed and sized, then resumed once without
        ' forcing a layout pass. vcx and the client area are both 640x480.
        Me.SuspendLayout()
        Me.vcx.Location = New System.Drawing.Point(0, 0)
        Me.vcx.Name = "vcx"
        Me.vcx.Size = New System.Drawing.Size(640, 480)
        Me.PictureBox1.Image = Global.Project_Rovio.My.Resources.Resources.donate
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.Visible = False
        Me.ClientSize = New System.Drawing.Size(640, 480)
        ' PictureBox1 is added first, so it sits above vcx in the z-order and covers vcx's
        ' top-left corner once it is made visible.
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.vcx)
        Me.Name = "frmVideo"
        Me.Text = "Video"
        Me.ResumeLayout(False)
    End Sub
End Class
