' Re-enables the control form's driving, camera, head, lamp, home and dot buttons, its mode
' checkboxes, its settings group and the settings form's tabs, alongside an empty LoadOnce
' routine.
Imports System.DirectoryServices
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only sets Enabled to True; GroupBox1 matters because a disabled container also blocks its
    ''' child controls.
    ''' </summary>
    Private Sub Enable_Buttons()
        ' Accessing My.Forms creates frmSettings' default instance if none exists yet.
        My.Forms.frmSettings.TabControl1.Enabled = True
        GroupBox1.Enabled = True
        butSettings.Enabled = True
        pbCamera.Enabled = True
        pbDOT1.Enabled = True
        pbDOT2.Enabled = True
        pbDOT3.Enabled = True
        pbDOT4.Enabled = True
        pbDOT5.Enabled = True
        pbDOT6.Enabled = True
        pbDOT7.Enabled = True
        pbForward.Enabled = True
        pbGoHome.Enabled = True
        pbGoHome.Enabled = True
        pbHeadDown.Enabled = True
        pbHeadMiddle.Enabled = True
        pbHeadUp.Enabled = True
        pbLamp.Enabled = True
        pbLeft.Enabled = True
        pbReverse.Enabled = True
        pbRight.Enabled = True
        pbSetHome.Enabled = True
        pbStop.Enabled = True
        pbTurnLeft.Enabled = True
        pbTurnRight.Enabled = True
        cbMotionDetectOn.Enabled = True
        cbTimeLapsed.Enabled = True
        cbMiniControl.Enabled = True
    End Sub

    ''' <summary>
    ''' Its body is empty, so calling it has no effect.
    ''' </summary>
    Private Sub LoadOnce()
    End Sub

End Class
