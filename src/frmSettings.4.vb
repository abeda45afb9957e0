' Event handlers on the settings form that turn user clicks into device commands and saved
' preferences. Light, resolution and compression handlers build a URL from IP_Address into the
' shared Cmd variable and pass it to frmControl.WowweeRovioRequest. They then write the matching
' My.Settings value and save it straight away. Pattern check boxes only save flags, and each
' refuses to turn on while its first text box is empty. Each preset check box sets its own flag
' and clears the other thirteen before calling UpdateLED. The two light check boxes are coupled:
' checking cbBlueLightsON unchecks cbBlueLights, whose own handler runs and sends its command
' first.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking sends one lights command, stops frmControl.timerLights and saves cbBlueLightsON
    ''' True. Unchecking sends the other command and saves False.
    ''' </summary>
    Private Sub cbBlueLightsON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBlueLightsON.CheckedChanged
        ' CheckedChanged also fires when code sets Checked, so changes made while loading = 1 or
        ' before Loaded is set send nothing and save nothing.
        If Not (loading = 1) And Loaded Then
            If cbBlueLightsON.Checked Then
                ' Setting these to False raises their CheckedChanged handlers synchronously if the
                ' value actually changes. For example, if cbBlueLights was checked, its handler
                ' sends the ...Aff0000 command and clears cbBlueLightsOff before the command below
                ' is sent.
                cbLed0.Checked = False
                cbBlueLights.Checked = False
                ' This is the same string that cbBlueLights sends when it is unchecked, so the two
                ' boxes drive the lights with opposite meanings.
                Cmd = IP_Address & "/mcu?parameters=114D4D00010053485254000100011Aff0000"
                frmControl.WowweeRovioRequest(Cmd, "")
                ' The timer is stopped and its saved flag cleared, so timerLightOn stays False
                ' after a restart as well.
                frmControl.timerLights.Enabled = False
                My.Settings.timerLightOn = False
                ' Only the shared variable changes here. My.Settings.cbBlueLightsOff is updated
                ' only if the cbBlueLights handler above actually ran.
                cbBlueLightsOff = False
                My.Settings.cbBlueLightsON = True
                My.Settings.Save()
            Else
                ' This matches the string cbBlueLights sends when it is checked.
                Cmd = IP_Address & "/mcu?parameters=114D4D00010053485254000100011A000000"
                frmControl.WowweeRovioRequest(Cmd, "")
                ' The box is already unchecked in this branch, so this assignment raises no
                ' further CheckedChanged event.
                cbBlueLightsON.Checked = False
                My.Settings.cbBlueLightsON = False
                My.Settings.Save()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The refresh is left entirely to frmControl. This form keeps no path state of its own.
    ''' </summary>
    Private Sub btRefreshPaths_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefreshPaths.Click
        frmControl.GetPathStrings()
    End Sub

    Private Sub RadioButton1_Res_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_Res.CheckedChanged
    End Sub

    Private Sub RadioButton2_Res_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_Res.CheckedChanged
    End Sub

    Private Sub RadioButton3_Res_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3_Res.CheckedChanged
    End Sub
    Private Sub RadioButton4_Res_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4_Res.CheckedChanged

    End Sub

    ''' <summary>
    ''' The Click event is raised only by the user, not by code setting Checked, so restoring the
    ''' selection at load sends nothing. Each click resends and resaves, even if the button was
    ''' already selected.
    ''' </summary>
    Private Sub RadioButton1_Compression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1_Compression.Click
            ' The three compression buttons map to Ratio 0, 1 and 2 in order.
            Cmd = IP_Address & "ChangeCompressRatio.cgi?Ratio=0"
            frmControl.WowweeRovioRequest(Cmd, "")
            ' The stored value is the button's name as text. Renaming the buttons or changing
            ' these strings changes what is persisted.
            My.Settings.ResRadioButton_Compression = "RadioButton1"
            My.Settings.Save()
    End Sub

    Private Sub RadioButton2_Compression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_Compression.Click
            Cmd = IP_Address & "ChangeCompressRatio.cgi?Ratio=1"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton_Compression = "RadioButton2"
            My.Settings.Save()
    End Sub

    Private Sub RadioButton3_Compression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3_Compression.Click
            Cmd = IP_Address & "ChangeCompressRatio.cgi?Ratio=2"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton_Compression = "RadioButton3"
            My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Checking sends the ...A000000 command and saves cbBlueLightsOff True. Unchecking sends
    ''' ...Aff0000 and saves False.
    ''' </summary>
    Private Sub cbBlueLights_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBlueLights.CheckedChanged
        ' Only Loaded is tested here, not loading. Code that changes this box after Loaded is set
        ' (such as cbBlueLightsON above) will send commands.
        If Not Loaded Then Exit Sub
        If cbBlueLights.Checked Then
            Cmd = IP_Address & "/mcu?parameters=114D4D00010053485254000100011A000000"
            frmControl.WowweeRovioRequest(Cmd, "")
            ' The shared variable and the saved setting are written together, so both agree once
            ' this handler finishes.
            cbBlueLightsOff = True
            My.Settings.cbBlueLightsOff = True
            My.Settings.Save()
        Else
            Cmd = IP_Address & "/mcu?parameters=114D4D00010053485254000100011Aff0000"
            frmControl.WowweeRovioRequest(Cmd, "")
            cbBlueLightsOff = False
            My.Settings.cbBlueLightsOff = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub one()
    End Sub

    ''' <summary>
    ''' The fourth resolution button sends ResType=3. Both branches give the picture box the same
    ''' 640x480 size.
    ''' </summary>
    Private Sub RadioButton4_Res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4_Res.Click
            If RadioButton4_Res.Checked = False Then
                frmJpeg.pbVideo.Width = 640
                frmJpeg.pbVideo.Height = 480
            Else
                frmJpeg.pbVideo.Width = 640
                frmJpeg.pbVideo.Height = 480
            End If
        ' This URL begins with "/" after IP_Address, while the compression URLs do not, so
        ' IP_Address is joined to different path shapes.
        Cmd = IP_Address & "/ChangeResolution.cgi?ResType=3"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton = "RadioButton4"
            My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The size is set from Checked at the moment of the click. Checked False gives 176x144 and
    ''' Checked True gives 640x480. In either case ResType=0 is sent afterwards.
    ''' </summary>
    Private Sub RadioButton1_Res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1_Res.Click
            If RadioButton1_Res.Checked = False Then
                frmJpeg.pbVideo.Width = 176
                frmJpeg.pbVideo.Height = 144
            Else
                frmJpeg.pbVideo.Width = 640
                frmJpeg.pbVideo.Height = 480
            End If
            ' The resolution buttons map 1→0, 2→1, 3→2 and 4→3 for ResType.
            Cmd = IP_Address & "/ChangeResolution.cgi?ResType=0"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton = "RadioButton1"
            My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The same pattern as RadioButton1_Res, with 352x288 when unchecked and ResType=1.
    ''' </summary>
    Private Sub RadioButton2_Res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_Res.Click
        If RadioButton2_Res.Checked = False Then
            frmJpeg.pbVideo.Width = 352
            frmJpeg.pbVideo.Height = 288
        Else
            frmJpeg.pbVideo.Width = 640
            frmJpeg.pbVideo.Height = 480
        End If
        ' The picture box is resized locally before the device is asked to change, so the two can
        ' differ if the request fails.
        Cmd = IP_Address & "/ChangeResolution.cgi?ResType=1"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton = "RadioButton2"
            My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The same pattern, with 320x240 when unchecked and ResType=2.
    ''' </summary>
    Private Sub RadioButton3_Res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3_Res.Click
            If RadioButton3_Res.Checked = False Then
                frmJpeg.pbVideo.Width = 320
                frmJpeg.pbVideo.Height = 240
            Else
                frmJpeg.pbVideo.Width = 640
                frmJpeg.pbVideo.Height = 480
            End If
            Cmd = IP_Address & "/ChangeResolution.cgi?ResType=2"
            frmControl.WowweeRovioRequest(Cmd, "")
            My.Settings.ResRadioButton = "RadioButton3"
            My.Settings.Save()
    End Sub
    ''' <summary>
    ''' A pattern flag may only be enabled while tbSq8P1 holds text. Otherwise the user is told, the
    ''' box is forced off and the saved flag is left unchanged.
    ''' </summary>
    Private Sub cbPat8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat8.Click
        ' Only an exact empty string is rejected. A single space passes this test and the flag is
        ' saved.
        If tbSq8P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            ' Setting Checked in code does not raise Click, so this does not re-enter the handler.
            cbPat8.Checked = False
            Exit Sub
        End If

        ' Every accepted click saves immediately, so the setting always follows the visible box
        ' state.
        If cbPat8.Checked Then
            My.Settings.cbPat8 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat8 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq7P1.
    ''' </summary>
    Private Sub cbPat7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat7.Click
        If tbSq7P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat7.Checked = False
            Exit Sub
        End If

        If cbPat7.Checked Then
            My.Settings.cbPat7 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat7 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq6P1.
    ''' </summary>
    Private Sub cbPat6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat6.Click
        If tbSq6P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat6.Checked = False
            Exit Sub
        End If

        If cbPat6.Checked Then
            My.Settings.cbPat6 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat6 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq5P1.
    ''' </summary>
    Private Sub cbPat5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat5.Click
        If tbSq5P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat5.Checked = False
            Exit Sub
        End If
        If cbPat5.Checked Then
            My.Settings.cbPat5 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat5 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq4P1.
    ''' </summary>
    Private Sub cbPat4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat4.Click
        If tbSq4P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat4.Checked = False
            Exit Sub
        End If
        If cbPat4.Checked Then
            My.Settings.cbPat4 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat4 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq3P1.
    ''' </summary>
    Private Sub cbPat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat3.Click
        If tbSq3P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat3.Checked = False
            Exit Sub
        End If

        If cbPat3.Checked Then
            My.Settings.cbPat3 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat3 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq2P1.
    ''' </summary>
    Private Sub cbPat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat2.Click
        If tbSq2P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat2.Checked = False
            Exit Sub
        End If

        If cbPat2.Checked Then
            My.Settings.cbPat2 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat2 = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The same guard as cbPat8, keyed on tbSq1P1. Each cbPatN handler reads only its own tbSqNP1
    ''' box.
    ''' </summary>
    Private Sub cbPat1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPat1.Click
        If tbSq1P1.Text = "" Then
            MsgBox("You must enter a value in box 1 to use this feature.")
            cbPat1.Checked = False
            Exit Sub
        End If

        If cbPat1.Checked Then
            My.Settings.cbPat1 = True
            My.Settings.Save()
        Else
            My.Settings.cbPat1 = False
            My.Settings.Save()
        End If
    End Sub

    Private Sub cbPrePat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat1.CheckedChanged
    End Sub

    ''' <summary>
    ''' Checking makes preset 1 the only true cbPrePat flag among cbPrePat1 to cbPrePat14, then
    ''' calls UpdateLED and saves.
    ''' </summary>
    Private Sub cbPrePat1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat1.Click
        ' Only the My.Settings flags are made exclusive here. The other preset check boxes on the
        ' form are not unchecked by this handler.
        If cbPrePat1.Checked Then
            My.Settings.cbPrePat1 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            ' UpdateLED runs after the flags are changed in memory but before Save, so the new
            ' selection is in My.Settings when it is called.
            UpdateLED()
            My.Settings.Save()
        Else
            ' Unchecking clears only this flag and does not call UpdateLED, which can leave every
            ' preset flag False.
            My.Settings.cbPrePat1 = False
            My.Settings.Save()

        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern for preset 2. Checking preset 2 after preset 1 flips cbPrePat1 to
    ''' False and cbPrePat2 to True in one save.
    ''' </summary>
    Private Sub cbPrePat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat2.Click
        If cbPrePat2.Checked Then
            My.Settings.cbPrePat2 = True
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat2 = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern for preset 3.
    ''' </summary>
    Private Sub cbPrePat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat3.Click
        If cbPrePat3.Checked Then
            My.Settings.cbPrePat3 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat3 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same exclusive pattern for preset 4.
    ''' </summary>
    Private Sub cbPrePat4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat4.Click
        If cbPrePat4.Checked Then
            My.Settings.cbPrePat4 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat4 = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern for preset 5.
    ''' </summary>
    Private Sub cbPrePat5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat5.Click
        If cbPrePat5.Checked Then
            My.Settings.cbPrePat5 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat5 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same exclusive pattern for preset 6.
    ''' </summary>
    Private Sub cbPrePat6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat6.Click
        If cbPrePat6.Checked Then
            My.Settings.cbPrePat6 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat6 = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern for preset 7.
    ''' </summary>
    Private Sub cbPrePat7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat7.Click
        If cbPrePat7.Checked Then
            My.Settings.cbPrePat7 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat7 = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern for preset 8, clearing flags 1–7 and 9–14.
    ''' </summary>
    Private Sub cbPrePat8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat8.Click
        If cbPrePat8.Checked Then
            My.Settings.cbPrePat8 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat9 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            My.Settings.Save()
        Else
            My.Settings.cbPrePat8 = False
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The same exclusive pattern for preset 9. Flags 10–14 are cleared here as in every preset
    ''' handler.
    ''' </summary>
    Private Sub cbPrePat9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrePat9.Click
        If cbPrePat9.Checked Then
            My.Settings.cbPrePat9 = True
            My.Settings.cbPrePat2 = False
            My.Settings.cbPrePat3 = False
            My.Settings.cbPrePat4 = False
            My.Settings.cbPrePat5 = False
            My.Settings.cbPrePat6 = False
            My.Settings.cbPrePat7 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat8 = False
            My.Settings.cbPrePat1 = False
            My.Settings.cbPrePat10 = False
            My.Settings.cbPrePat11 = False
            My.Settings.cbPrePat12 = False
            My.Settings.cbPrePat13 = False
            My.Settings.cbPrePat14 = False
            UpdateLED()
            ' Save comes last so the cleared flags, the new flag and anything UpdateLED changed in
            ' My.Settings are written in one call.
            My.Settings.Save()
        Else
            My.Settings.cbPrePat9 = False
            My.Settings.Save()
        End If
    End Sub
End Class
