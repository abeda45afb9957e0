' Decides at startup whether the running machine gets full or restricted mode by matching the
' MacAdress string against a fixed list of literals, then sets up the forms to match.
' CheckApprovedMAC5 first sets the shared flags Approved, PRO and Var.demoRC from the list, then
' lets a stored user name override them, and only then calls Rovio_Main, so that call sees the
' final flags. In restricted mode it lowers expire, VideoSpeed and LEDcycle by one, shows the
' remaining count on two forms and writes a two-line overlay on the video control. In either mode
' it then starts the movement and path timers, loads tuning through the settings form, sets the
' window title from PRO and, if the stored option asks for it, turns on motion detection.
Imports System.DirectoryServices
Imports System.Security.Principal
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects MacAdress and lblMAC.Text to be filled before it runs. It writes Approved, PRO and
    ''' Var.demoRC and changes controls on frmSettings, frmJpeg and frmVideo through their default
    ''' instances, so those forms must be usable when it is called. Each call in restricted mode
    ''' lowers expire, VideoSpeed and LEDcycle again, so calling it twice uses up two steps.
    ''' </summary>
    Sub CheckApprovedMAC5()
        '******* Approved MAC addresses ********
        Select Case MacAdress
            ' Every entry from here through the "a1" rows sets both Approved and PRO to True. The
            ' list has no entry that grants one flag without the other.
            Case "0001361D9773"
                Approved = True : PRO = True
            Case "0001361EBB04"
                Approved = True : PRO = True
            Case "0001361EBE07"
                Approved = True : PRO = True
            Case "0024B2CB8DCC8"
                Approved = True : PRO = True
            Case "000136235240"
                Approved = True : PRO = True
            Case "0001361DC439"
                Approved = True : PRO = True
            Case "000136235248"
                Approved = True : PRO = True
            Case "0001361DE9F0"
                Approved = True : PRO = True
            Case "0001361DB9FD"
                Approved = True : PRO = True
            Case "0001361DB155"
                Approved = True : PRO = True
            Case "0001361DE698"
                Approved = True : PRO = True
            Case "0001361DABEC"
                Approved = True : PRO = True
            Case "0001361DE4AA"
                Approved = True : PRO = True
            Case "0001361DC9A0"
                Approved = True : PRO = True
            Case "000136226DB3"
                Approved = True : PRO = True
            Case "0001361DF296"
                Approved = True : PRO = True
            Case "000136226E67"
                Approved = True : PRO = True
            Case "0001361DEA7D"
                Approved = True : PRO = True
            Case "000136228007"
                Approved = True : PRO = True
            Case "0001361DD604"
                Approved = True : PRO = True
            Case "0001361DE112"
                Approved = True : PRO = True
            Case "0001361DA0E7"
                Approved = True : PRO = True
            Case "0001361DBEEA"
                Approved = True : PRO = True
            Case "0001362338A7"
                Approved = True : PRO = True
            Case "0001361DDB1D"
                Approved = True : PRO = True
            Case "0001361DE562"
                Approved = True : PRO = True
            Case "000136226DC7"
                Approved = True : PRO = True
            Case "0001361DE38A"
                Approved = True : PRO = True
            Case "000136234DFE"
                Approved = True : PRO = True
            Case "0001361ECCE4"
                Approved = True : PRO = True
            Case "0001361DE507"
                Approved = True : PRO = True
            Case "0001361DEAEB"
                Approved = True : PRO = True
            Case "0001361DE286"
                Approved = True : PRO = True
            Case "000136228BD9"
                Approved = True : PRO = True
            Case "0001361D9D68"
                Approved = True : PRO = True
            Case "0001361DA052"
                Approved = True : PRO = True
            Case "0001362337A3"
                Approved = True : PRO = True
            Case "0001361DADCA"
                Approved = True : PRO = True
            Case "0001361DE20C"
                Approved = True : PRO = True
            Case "0001361DC63D"
                Approved = True : PRO = True
            Case "000136236E17"
                Approved = True : PRO = True
            Case "0001361DCFE4"
                Approved = True : PRO = True
            Case "000136234DCC"
                Approved = True : PRO = True
            Case "0001361DE387"
                Approved = True : PRO = True
            Case "000136234F3F"
                Approved = True : PRO = True
            Case "000136227EA2"
                Approved = True : PRO = True
            Case "0001361EC9A5"
                Approved = True : PRO = True
            Case "0001361DA0F8"
                Approved = True : PRO = True
            Case "0001361DD6ED"
                Approved = True : PRO = True
            Case "0001361DE5D6"
                Approved = True : PRO = True
            Case "000136235622"
                Approved = True : PRO = True
            Case "0001361DF5E1"
                Approved = True : PRO = True
            Case "0001361EC40E"
                Approved = True : PRO = True
            Case "0001361DA062"
                Approved = True : PRO = True
            Case "0001361DE5B5"
                Approved = True : PRO = True
            Case "0001361EC739"
                Approved = True : PRO = True
            Case "000136233AAF"
                Approved = True : PRO = True
            Case "0001361DC4E2"
                Approved = True : PRO = True
            Case "000136234A0B"
                Approved = True : PRO = True
            Case "0001361DF614"
                Approved = True : PRO = True
            Case "0001361DF411"
                Approved = True : PRO = True
            Case "0001361DAD9F"
                Approved = True : PRO = True
            Case "000136226CA5"
                Approved = True : PRO = True
            Case "0001361EC9DD"
                Approved = True : PRO = True
            Case "00013623457F"
                Approved = True : PRO = True
            Case "000136228641"
                Approved = True : PRO = True
            Case "00000002FE01"
                Approved = True : PRO = True
            Case "0001362353C6"
                Approved = True : PRO = True
            Case "0001361DE517"
                Approved = True : PRO = True
            Case "0001361DA96E"
                Approved = True : PRO = True
            Case "000136234D63"
                Approved = True : PRO = True
            Case "000136237634"
                Approved = True : PRO = True
            Case "0001362344DC"
                Approved = True : PRO = True
            Case "000136234908"
                Approved = True : PRO = True
            Case "0001361DC6F2"
                Approved = True : PRO = True
            Case "0001361DE68A"
                Approved = True : PRO = True
            Case "0001361DB971"
                Approved = True : PRO = True
            Case "0001361EBB03"
                Approved = True : PRO = True
            Case "0001361DF643"
                Approved = True : PRO = True
            Case "0001361EC148"
                Approved = True : PRO = True
            Case "0001361DF45C"
                Approved = True : PRO = True
            Case "0001361DBCAC"
                Approved = True : PRO = True
            Case "00013623505B"
                Approved = True : PRO = True
            Case "000136227E3E"
                Approved = True : PRO = True
            Case "0001361D999E"
                Approved = True : PRO = True
            Case "000136234441"
                Approved = True : PRO = True
            Case "00013622895D"
                Approved = True : PRO = True
            Case "000136227D44"
                Approved = True : PRO = True
            Case "0001361DA091"
                Approved = True : PRO = True
            Case "0001362278A5"
                Approved = True : PRO = True
            Case "0001361D9E74"
                Approved = True : PRO = True
            Case "000136236C6F"
                Approved = True : PRO = True
            Case "000136233A13"
                Approved = True : PRO = True
            Case "00013623751B"
                Approved = True : PRO = True
            Case "0001361DBBBA"
                Approved = True : PRO = True
            Case "000136235505"
                Approved = True : PRO = True
            Case "0001362366C9"
                Approved = True : PRO = True
            Case "0001362278FD"
                Approved = True : PRO = True
            Case "0001361ECBB8"
                Approved = True : PRO = True
            Case "00013623426B"
                Approved = True : PRO = True
            Case "0001361EC3E7"
                Approved = True : PRO = True
            Case "00013623449B"
                Approved = True : PRO = True
            Case "0001361D9E2D"
                Approved = True : PRO = True
            Case "0001361D9C58"
                Approved = True : PRO = True
            Case "000136226746"
                Approved = True : PRO = True
            Case "0001361DC50C"
                Approved = True : PRO = True
            Case "0001361DC7D4"
                Approved = True : PRO = True
            Case "0001361D9995"
                Approved = True : PRO = True
            Case "000136234772"
                Approved = True : PRO = True
            Case "000136227D0A"
                Approved = True : PRO = True
            Case "000136228474"
                Approved = True : PRO = True
            Case "0001361DB3E9"
                Approved = True : PRO = True
            Case "000136233C37"
                Approved = True : PRO = True
            Case "0001361DD386"
                Approved = True : PRO = True
            Case "0001362343E0"
                Approved = True : PRO = True
            Case "0001361EC95D"
                Approved = True : PRO = True
            Case "00013623445F"
                Approved = True : PRO = True
            Case "000136234118"
                Approved = True : PRO = True
            Case "0001361DBD3A"
                Approved = True : PRO = True
            Case "0001361DEECF"
                Approved = True : PRO = True
            Case "000136233995"
                Approved = True : PRO = True
            Case "0001361DDBDB"
                Approved = True : PRO = True
            Case "000136228700"
                Approved = True : PRO = True
            Case "0001362346CD"
                Approved = True : PRO = True
            Case "0001361EC130"
                Approved = True : PRO = True
            Case "0001361DDBDB"
                Approved = True : PRO = True
            Case "000136233754"
                Approved = True : PRO = True
            Case "0001361DBC11"
                Approved = True : PRO = True
            Case "00013623433F"
                Approved = True : PRO = True
            Case "000136234FBF"
                Approved = True : PRO = True
            Case "0001361EBD8F"
                Approved = True : PRO = True
            Case "000136233FE6"
                Approved = True : PRO = True
            Case "0001362289CE"
                Approved = True : PRO = True
            Case "000136233BC4"
                Approved = True : PRO = True
            Case "0001361DEDEE"
                Approved = True : PRO = True
            Case "000136226712"
                Approved = True : PRO = True
            Case "00013623687B"
                Approved = True : PRO = True
            Case "000136234524"
                Approved = True : PRO = True
            Case "000136226760"
                Approved = True : PRO = True
            Case "000136235323"
                Approved = True : PRO = True
            Case "0001361DE0E6"
                Approved = True : PRO = True
            Case "00013622878F"
                Approved = True : PRO = True
            Case "0001361DAA9D"
                Approved = True : PRO = True
            Case "0001361DC307"
                Approved = True : PRO = True
            Case "0001361DB1A1"
                Approved = True : PRO = True
            Case "0001361DEB7C"
                Approved = True : PRO = True
            Case "000136233A3E"
                Approved = True : PRO = True
            Case "000136227C6C"
                Approved = True : PRO = True
            Case "0001361DD55F"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "a1"
                Approved = True : PRO = True
            Case "0001361D9A6C"
                Approved = True : PRO = True
            ' This entry is matched on purpose but sets both flags to False. Unlike Case Else it
            ' does not set Var.demoRC or show the message, so Var.demoRC keeps whatever value it
            ' already had.
            Case "0001361D9E6D"
                Approved = False : PRO = False
            ' Any value not listed above lands here, including an empty MacAdress.
            Case Else
                ' Comparison binds tighter than Not, so this reads Not (Var.outoftown = True).
                ' When outoftown is True, Approved, PRO and Var.demoRC all keep their earlier
                ' values and no message appears.
                If Not Var.outoftown = True Then
                    Approved = False
                    PRO = False
                    Var.demoRC = True
                    ' The message shows lblMAC.Text, not MacAdress, so it is only meaningful if
                    ' the label already shows the address being checked.
                    MsgBox("Your MAC address " & lblMAC.Text & " was not found. Press OK to continue Demo Mode.")
                End If
        End Select

        ' Runs after the list lookup, so a matching stored user name overrides every result above,
        ' including the explicit False entry and the demo setting from Case Else. In a single-line
        ' If the colon-separated statements all belong to Then, so all three assignments happen
        ' only on a match.
        If My.Settings.UserName = "cam" Then Approved = True : PRO = True : Var.demoRC = False


        ' Called after the flags are final and before the controls below are toggled.
        Rovio_Main()
        ' Approved alone picks the form setup. PRO is read only later, for the title, and the two
        ' can differ when the outoftown path leaves earlier values in place.
        If Approved = False Then
            frmSettings.PictureBox1.Visible = True
            frmSettings.PictureBox2.Visible = True
            frmSettings.PictureBox3.Visible = True
            frmSettings.PictureBox11.Visible = True
            frmSettings.PictureBox13.Visible = True
            frmSettings.PictureBox14.Visible = True
            frmSettings.PictureBox4.Visible = True
            frmJpeg.PictureBox1.Visible = True
            frmVideo.PictureBox1.Visible = True
            lblMAC.Visible = True
            Label12.Visible = True

            ' Lowered once per call with no lower bound and no action here when it reaches zero.
            ' For example, expire = 10 becomes 9, and because Str puts a leading space before
            ' non-negative numbers the label reads "Time Left  9" with two spaces.
            expire -= 1

            ' Both values step down together with expire on each restricted-mode call and are
            ' never reset in this method.
            VideoSpeed -= 1
            LEDcycle -= 1

            ' The same Str(expire) text goes to this form's label and to the frmJpeg title bar, so
            ' both show the same count.
            lblDemoTime.Text = "Time Left " & Str(expire)
            frmJpeg.Text = " Demo Time Left " & Str(expire)
            frmJpeg.lblJpegDemo.Visible = True
            lblDemoTime.Visible = True

            ' Uses overlay slots 1 and 2 at the same x of 40, with y values of 80 and 120, so the
            ' second line sits 40 units under the first. Both lines use the same font, size and
            ' RGB(250, 250, 0) colour.
            frmVideo.vcx.SetTextOverlay(1, "Please visit www.donation-page.example", 40, 80, "Arial", 20, RGB(250, 250, 0), -1)
            frmVideo.vcx.SetTextOverlay(2, "to Donate.", 40, 120, "Arial", 20, RGB(250, 250, 0), -1)



        Else
            ' Hides the same controls the other branch shows. It does not touch lblDemoTime,
            ' frmJpeg.lblJpegDemo, frmJpeg.Text or the two video overlays, so anything an earlier
            ' restricted-mode call set on those stays as it was.
            Label12.Visible = False
            frmSettings.PictureBox1.Visible = False
            frmSettings.PictureBox2.Visible = False
            frmSettings.PictureBox3.Visible = False
            frmSettings.PictureBox11.Visible = False
            frmSettings.PictureBox13.Visible = False
            frmSettings.PictureBox14.Visible = False
            frmSettings.PictureBox4.Visible = False
            frmJpeg.PictureBox1.Visible = False
            frmVideo.PictureBox1.Visible = False
            lblMAC.Visible = False
            Label12.Visible = False
        End If
        ' Both timers start in either mode and only after the visibility setup, so their first
        ' ticks see the final flags and controls. Calling Start on a timer that is already running
        ' leaves it running.
        timerMove.Start()

        TimerPaths.Start()

        ' Runs in both modes after the timers are started.
        frmSettings.GetTuning()
        ' The title depends on PRO, not Approved, which matters when the outoftown path leaves the
        ' two flags with different values.
        If PRO = True Then
            Me.Text = "Rovio Commander II "
        Else : Me.Text = "Rovio Commander II Lite"
        End If

        ' Single-line If, so all three statements run only when the stored option is True. Both
        ' checkboxes are set before MotionDetectONStartUP is called, so the settings form and this
        ' form already show motion detection as on when it starts.
        If My.Settings.cbMotionDetectOnStartup = True Then frmSettings.cbMotionDetectOnStartup.Checked = True : cbMotionDetectOn.Checked = True : MotionDetectONStartUP()

    End Sub

End Class
