Partial Class Rovio
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabHelp As System.Windows.Forms.TabPage
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cbSaveUserPassword As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents btSecurityOptions As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents pbZoomOut As System.Windows.Forms.PictureBox
    Friend WithEvents pbZoomIn As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cbUseDefaultImage As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents tbrMic As System.Windows.Forms.TrackBar
    Friend WithEvents tbrSpeaker As System.Windows.Forms.TrackBar
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarBATT As System.Windows.Forms.ProgressBar
    Friend WithEvents btFrmDbug As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents cbAudioOn As System.Windows.Forms.CheckBox
    Friend WithEvents pbVideo As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tabMotionDetection As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbSecuritySendEmail As System.Windows.Forms.CheckBox
    Friend WithEvents tbSecurityPathVideoFile As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cbSecurityNewFileHr As System.Windows.Forms.CheckBox
    Friend WithEvents cbSecurityRecord As System.Windows.Forms.CheckBox
    Friend WithEvents cbSecurityShowDetection As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tbWaitBeforeSendNextPic As System.Windows.Forms.TextBox
    Friend WithEvents cbSecurityAudibleOn As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents tbMotionSens As System.Windows.Forms.TrackBar
    Friend WithEvents cbSecurityCam As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dbug2 As System.Windows.Forms.CheckBox

End Class
