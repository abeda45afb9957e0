Partial Class Rovio
    Inherits System.Windows.Forms.Form

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabCamrea As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents TimerMove As System.Windows.Forms.Timer
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Public WithEvents TimerVideo As System.Windows.Forms.Timer
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents labelBrightness As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tab_Drive As System.Windows.Forms.TabPage
    Friend WithEvents tabTimers As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TimerBandwidth As System.Windows.Forms.Timer
    Friend WithEvents RadioButton4_Res As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3_Res As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_Res As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_Res As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1_Resolution As System.Windows.Forms.Panel
    Friend WithEvents Label16_Res As System.Windows.Forms.Label
    Friend WithEvents Label16_FrameRate As System.Windows.Forms.Label
    Friend WithEvents Label16_Compression As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_Compression As System.Windows.Forms.RadioButton
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents tabTuning As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8DockingTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7ManualTurnSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6HomingTurnSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5DriveTurnSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4_ManualDriveSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3_Reverse_Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2_Forward_Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1_LeftRightSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

End Class
