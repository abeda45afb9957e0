' Decides whether this machine gets the full feature set by matching its MAC address against a
' fixed list, then arranges the user interface around that result. CheckApprovedMAC4 writes the
' shared flags Var.Approved, Var.PRO and Var.demoRC, then lets a saved user-name setting override
' them. Only after the flags are final does it call Rovio_Main, switch the demo overlays on
' frmSettings, frmJpeg and frmVideo, start the movement and path timers, load tuning and set the
' window title. Every later step reads the flags or depends on them, so they must be settled first
' and the order of these calls should be kept.
Imports System.Text
Imports PC = System.Text.ASCIIEncoding
Imports System.IO.Ports
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Var.MacAdress, Var.outoftown and My.Settings.UserName, and sets Var.Approved, Var.PRO
    ''' and sometimes Var.demoRC. Everything after the Select runs on every call, whatever the match
    ''' result. In demo mode each call therefore also uses up one unit of each demo counter, so
    ''' calling it more than once at startup shortens the demo.
    ''' </summary>
    Sub CheckApprovedMAC4()
        ' Select Case runs only the first Case whose literal equals the address string, and then
        ' leaves the block. The address therefore has to be held in exactly the same text form as
        ' these literals, as hexadecimal digits with no separators, or it falls through to Case
        ' Else.
        Select Case Var.MacAdress
            ' Each listed address grants approval and the full edition together, so no branch
            ' leaves one of these two flags set and the other cleared.
            Case "0001361D9773"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EBB04"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EBE07"
                Var.Approved = True
                Var.PRO = True
            Case "0024B2CB8DCC8"
                Var.Approved = True
                Var.PRO = True
            Case "000136235240"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC439"
                Var.Approved = True
                Var.PRO = True
            Case "000136235248"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE9F0"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DB9FD"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DB155"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE698"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DABEC"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE4AA"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC9A0"
                Var.Approved = True
                Var.PRO = True
            Case "000136226DB3"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF296"
                Var.Approved = True
                Var.PRO = True
            Case "000136226E67"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DEA7D"
                Var.Approved = True
                Var.PRO = True
            Case "000136228007"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DD604"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE112"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA0E7"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DBEEA"
                Var.Approved = True
                Var.PRO = True
            Case "0001362338A7"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DDB1D"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE562"
                Var.Approved = True
                Var.PRO = True
            Case "000136226DC7"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE38A"
                Var.Approved = True
                Var.PRO = True
            Case "000136234DFE"
                Var.Approved = True
                Var.PRO = True
            Case "0001361ECCE4"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE507"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DEAEB"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE286"
                Var.Approved = True
                Var.PRO = True
            Case "000136228BD9"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9D68"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA052"
                Var.Approved = True
                Var.PRO = True
            Case "0001362337A3"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DADCA"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE20C"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC63D"
                Var.Approved = True
                Var.PRO = True
            Case "000136236E17"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DCFE4"
                Var.Approved = True
                Var.PRO = True
            Case "000136234DCC"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE387"
                Var.Approved = True
                Var.PRO = True
            Case "000136234F3F"
                Var.Approved = True
                Var.PRO = True
            Case "000136227EA2"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC9A5"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA0F8"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DD6ED"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE5D6"
                Var.Approved = True
                Var.PRO = True
            Case "000136235622"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF5E1"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC40E"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA062"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE5B5"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC739"
                Var.Approved = True
                Var.PRO = True
            Case "000136233AAF"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC4E2"
                Var.Approved = True
                Var.PRO = True
            Case "000136234A0B"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF614"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF411"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DAD9F"
                Var.Approved = True
                Var.PRO = True
            Case "000136226CA5"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC9DD"
                Var.Approved = True
                Var.PRO = True
            Case "00013623457F"
                Var.Approved = True
                Var.PRO = True
            Case "000136228641"
                Var.Approved = True
                Var.PRO = True
            Case "00000002FE01"
                Var.Approved = True
                Var.PRO = True
            Case "0001362353C6"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE517"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA96E"
                Var.Approved = True
                Var.PRO = True
            Case "000136234D63"
                Var.Approved = True
                Var.PRO = True
            Case "000136237634"
                Var.Approved = True
                Var.PRO = True
            Case "0001362344DC"
                Var.Approved = True
                Var.PRO = True
            Case "000136234908"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC6F2"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE68A"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DB971"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EBB03"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF643"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC148"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DF45C"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DBCAC"
                Var.Approved = True
                Var.PRO = True
            Case "00013623505B"
                Var.Approved = True
                Var.PRO = True
            Case "000136227E3E"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D999E"
                Var.Approved = True
                Var.PRO = True
            Case "000136234441"
                Var.Approved = True
                Var.PRO = True
            Case "00013622895D"
                Var.Approved = True
                Var.PRO = True
            Case "000136227D44"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DA091"
                Var.Approved = True
                Var.PRO = True
            Case "0001362278A5"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9E74"
                Var.Approved = True
                Var.PRO = True
            Case "000136236C6F"
                Var.Approved = True
                Var.PRO = True
            Case "000136233A13"
                Var.Approved = True
                Var.PRO = True
            Case "00013623751B"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DBBBA"
                Var.Approved = True
                Var.PRO = True
            Case "000136235505"
                Var.Approved = True
                Var.PRO = True
            Case "0001362366C9"
                Var.Approved = True
                Var.PRO = True
            Case "0001362278FD"
                Var.Approved = True
                Var.PRO = True
            Case "0001361ECBB8"
                Var.Approved = True
                Var.PRO = True
            Case "00013623426B"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC3E7"
                Var.Approved = True
                Var.PRO = True
            Case "00013623449B"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9E2D"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9C58"
                Var.Approved = True
                Var.PRO = True
            Case "000136226746"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC50C"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC7D4"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9995"
                Var.Approved = True
                Var.PRO = True
            Case "000136234772"
                Var.Approved = True
                Var.PRO = True
            Case "000136227D0A"
                Var.Approved = True
                Var.PRO = True
            Case "000136228474"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DB3E9"
                Var.Approved = True
                Var.PRO = True
            Case "000136233C37"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DD386"
                Var.Approved = True
                Var.PRO = True
            Case "0001362343E0"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC95D"
                Var.Approved = True
                Var.PRO = True
            Case "00013623445F"
                Var.Approved = True
                Var.PRO = True
            Case "000136234118"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DBD3A"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DEECF"
                Var.Approved = True
                Var.PRO = True
            Case "000136233995"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DDBDB"
                Var.Approved = True
                Var.PRO = True
            Case "000136228700"
                Var.Approved = True
                Var.PRO = True
            Case "0001362346CD"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EC130"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DDBDB"
                Var.Approved = True
                Var.PRO = True
            Case "000136233754"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DBC11"
                Var.Approved = True
                Var.PRO = True
            Case "00013623433F"
                Var.Approved = True
                Var.PRO = True
            Case "000136234FBF"
                Var.Approved = True
                Var.PRO = True
            Case "0001361EBD8F"
                Var.Approved = True
                Var.PRO = True
            Case "000136233FE6"
                Var.Approved = True
                Var.PRO = True
            Case "0001362289CE"
                Var.Approved = True
                Var.PRO = True
            Case "000136233BC4"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DEDEE"
                Var.Approved = True
                Var.PRO = True
            Case "000136226712"
                Var.Approved = True
                Var.PRO = True
            Case "00013623687B"
                Var.Approved = True
                Var.PRO = True
            Case "000136234524"
                Var.Approved = True
                Var.PRO = True
            Case "000136226760"
                Var.Approved = True
                Var.PRO = True
            Case "000136235323"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DE0E6"
                Var.Approved = True
                Var.PRO = True
            Case "00013622878F"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DAA9D"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DC307"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DB1A1"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DEB7C"
                Var.Approved = True
                Var.PRO = True
            Case "000136233A3E"
                Var.Approved = True
                Var.PRO = True
            Case "000136227C6C"
                Var.Approved = True
                Var.PRO = True
            Case "0001361DD55F"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "a1"
                Var.Approved = True
                Var.PRO = True
            Case "0001361D9A6C"
                Var.Approved = True
                Var.PRO = True
            ' This is the one listed address that is refused. It clears both flags but, unlike
            ' Case Else, it neither sets Var.demoRC nor shows the not-found message, so demoRC
            ' keeps whatever value it had before this call.
            Case "0001361D9E6D"
                Var.Approved = False
                Var.PRO = False
            ' An unlisted address changes state only when Var.outoftown is False. When it is True,
            ' the empty Then branch leaves Approved, PRO and demoRC at their earlier values, so
            ' the result then depends on whatever set them before this call.
            Case Else
                If Var.outoftown = True Then
                Else : Var.Approved = False
                    Var.PRO = False
                    Var.demoRC = True
                    ' The message quotes lblMAC.Text, not Var.MacAdress, so it shows whatever the
                    ' label holds at this moment. MsgBox is modal, so the rest of startup,
                    ' including Rovio_Main and the timers, waits until the user presses OK.
                    MsgBox("Your MAC address " & lblMAC.Text & " was not found. Press OK to continue Demo Mode.")
                End If


        End Select
        ' This check runs after the Select, so a matching saved user name overrides every branch
        ' above. That includes the refused address and the demo path, and it also clears
        ' Var.demoRC.
        If My.Settings.UserName = "cam" Then
            Var.Approved = True
            Var.PRO = True
            Var.demoRC = False
        End If
        ' Rovio_Main is reached only after the approval flags have their final values for this
        ' call, including the user-name override.
        Rovio_Main()
        ' Var.Approved, not Var.PRO, chooses which set of controls is shown here. Var.PRO
        ' separately chooses the window title further down, so the two can disagree when the
        ' out-of-town path left them at different earlier values.
        If Var.Approved = False Then


            ' Demo mode makes these PictureBoxes on the settings form visible. The approved branch
            ' below hides the same seven boxes.
            frmSettings.PictureBox1.Visible = True
            frmSettings.PictureBox2.Visible = True
            frmSettings.PictureBox3.Visible = True
            frmSettings.PictureBox11.Visible = True
            frmSettings.PictureBox13.Visible = True
            frmSettings.PictureBox14.Visible = True
            frmSettings.PictureBox4.Visible = True

            ' The snapshot and video forms each get their PictureBox1 shown in demo mode.
            frmJpeg.PictureBox1.Visible = True
            frmVideo.PictureBox1.Visible = True

            ' The MAC label and Label12 are shown only in demo mode, so the user can see which
            ' address failed to match.
            lblMAC.Visible = True
            Label12.Visible = True


            ' Each demo-mode call lowers these three counters by one, and nothing here stops them
            ' at zero, so enough calls take them negative. For example, Var.expire at 10 becomes
            ' 9. Str(9) returns " 9", with a leading space held for the sign, so the label reads
            ' "Time Left  9" with two spaces.
            Var.expire = Var.expire - 1
            Var.VideoSpeed = Var.VideoSpeed - 1
            Var.LEDcycle = Var.LEDcycle - 1
            lblDemoTime.Text = "Time Left " & Str(Var.expire)
            ' The snapshot form's title bar repeats the same remaining count, with the same
            ' leading space from Str.
            frmJpeg.Text = " Demo Time Left " & Str(Var.expire)
            ' The demo label on the snapshot form and lblDemoTime are made visible only in this
            ' branch. The approved branch does not hide them again.
            frmJpeg.lblJpegDemo.Visible = True
            lblDemoTime.Visible = True
            ' Overlay slots 1 and 2 of the video control each get one line of text. Both lines use
            ' the same left position of 40, vertical positions 80 and 120, Arial at size 20, and
            ' the colour RGB(250, 250, 0).
            frmVideo.vcx.SetTextOverlay(1, "Please visit www.robot-remote.example", 40, 80, "Arial", 20, RGB(250, 250, 0), True)
            frmVideo.vcx.SetTextOverlay(2, "to Donate.", 40, 120, "Arial", 20, RGB(250, 250, 0), True)
        Else
            ' The approved branch hides the same settings-form, snapshot and video PictureBoxes
            ' that the demo branch shows. A control added to one branch needs adding to the other,
            ' or it stays in its old state when approval changes.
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

            ' The MAC label is hidden once the address is accepted, because it is only needed to
            ' show an unmatched address.
            lblMAC.Visible = False
            Label12.Visible = False

        End If
        ' Both timers start in either mode, and only after the flags and control visibility are
        ' settled.
        timerMove.Start()
        TimerPaths.Start()

        ' Tuning is loaded from the settings form on every call, whatever the approval outcome.
        Call frmSettings.GetTuning()
        ' The title follows Var.PRO alone. An approved machine gets the full title and any other
        ' gets the Lite title, unless the out-of-town path left PRO set from an earlier value.
        If Var.PRO = True Then
            Me.Text = "Rovio Commander II "
        Else
            Me.Text = "Rovio Commander II Lite"

        End If

        ' The saved startup preference is copied onto both the settings-form checkbox and this
        ' form's checkbox before MotionDetectONStartUP is called, so both controls show motion
        ' detection as on.
        If My.Settings.cbMotionDetectOnStartup = True Then
            frmSettings.cbMotionDetectOnStartup.Checked = True
            cbMotionDetectOn.Checked = True
            MotionDetectONStartUP()
        End If


    End Sub
End Class
