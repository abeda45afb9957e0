' Copies every persisted user setting into the controls of the settings form, the calendar and
' path form, the video form and this form, and into a few fields of this form. Var.loading is
' raised before the first control is touched and cleared after the last, so the whole copy happens
' inside that window. Two first-step values that hold the text "xx" are replaced by "00" and saved
' before their boxes are filled. The charge progress bar's range and visibility and btTalk's
' enabled state are also set here.
Imports System.DirectoryServices

Partial Public Class frmControl
    Inherits Form

    ''' <summary>
    ''' Called once the stored settings are ready to be shown. frmSettings, frmCalendarPath and
    ''' frmVideo are reached through their Visual Basic default instances, so the first access
    ''' creates each form with its controls even if it has not been shown yet. Nothing is returned;
    ''' the effect is entirely on controls, fields and the saved settings.
    ''' </summary>
    Public Sub LoadEverythingElse()
        ' The settings form's handlers neither send nor save while its boxes are loaded.
        Var.loading = 1

        frmSettings.tbContrast.Text = My.Settings.tbContrast
        frmSettings.tbBright1.Text = My.Settings.tbBright1
        frmSettings.tbNight.Text = My.Settings.tbNight
        ' A stored "xx" in the first box of group 1 becomes "00", and Save writes it to disk
        ' before the box is filled, so the box never shows "xx". Other values are left unchanged.
        If My.Settings.tbsq1p1 = "xx" Then My.Settings.tbsq1p1 = "00"
        My.Settings.Save()
        frmSettings.tbGoHomeBatteryLevel.Text = My.Settings.tbGoHomeBatteryLevel
        frmSettings.cbGoHomeBatteryLevel.Checked = My.Settings.cbGoHomeBatteryLevel
        ' cbSound lives on this form, not on frmSettings, and is filled alongside the settings
        ' boxes.
        cbSound.Checked = My.Settings.cbSound
        ' The tbSqNPm boxes form eight groups of sixteen, numbered 1 to 8 and 1 to 16, each filled
        ' from the setting with the same lower-case name. Adding a box means adding both the
        ' setting and a line here.
        frmSettings.tbSq1P1.Text = My.Settings.tbsq1p1
        frmSettings.tbSq1P2.Text = My.Settings.tbsq1p2
        frmSettings.tbSq1P3.Text = My.Settings.tbsq1p3
        frmSettings.tbSq1P4.Text = My.Settings.tbsq1p4
        frmSettings.tbSq1P5.Text = My.Settings.tbsq1p5
        frmSettings.tbSq1P6.Text = My.Settings.tbsq1p6
        frmSettings.tbSq1P7.Text = My.Settings.tbsq1p7
        frmSettings.tbSq1P8.Text = My.Settings.tbsq1p8
        frmSettings.tbSq1P9.Text = My.Settings.tbsq1p9
        frmSettings.tbSq1P10.Text = My.Settings.tbsq1p10
        frmSettings.tbSq1P11.Text = My.Settings.tbsq1p11
        frmSettings.tbSq1P12.Text = My.Settings.tbsq1p12
        frmSettings.tbSq1P13.Text = My.Settings.tbsq1p13
        frmSettings.tbSq1P14.Text = My.Settings.tbsq1p14
        frmSettings.tbSq1P15.Text = My.Settings.tbsq1p15
        frmSettings.tbSq1P16.Text = My.Settings.tbsq1p16
        ' Same rule as for group 1: only the first box of group 2 is checked for "xx", and the
        ' change is saved at once. Groups 3 to 8 are copied as stored.
        If My.Settings.tbsq2p1 = "xx" Then My.Settings.tbsq2p1 = "00"
        My.Settings.Save()
        frmSettings.tbSq2P1.Text = My.Settings.tbsq2p1
        frmSettings.tbSq2P2.Text = My.Settings.tbsq2p2
        frmSettings.tbSq2P3.Text = My.Settings.tbsq2p3
        frmSettings.tbSq2P4.Text = My.Settings.tbsq2p4
        frmSettings.tbSq2P5.Text = My.Settings.tbsq2p5
        frmSettings.tbSq2P6.Text = My.Settings.tbsq2p6
        frmSettings.tbSq2P7.Text = My.Settings.tbsq2p7
        frmSettings.tbSq2P8.Text = My.Settings.tbsq2p8
        frmSettings.tbSq2P9.Text = My.Settings.tbsq2p9
        frmSettings.tbSq2P10.Text = My.Settings.tbsq2p10
        frmSettings.tbSq2P11.Text = My.Settings.tbsq2p11
        frmSettings.tbSq2P12.Text = My.Settings.tbsq2p12
        frmSettings.tbSq2P13.Text = My.Settings.tbsq2p13
        frmSettings.tbSq2P14.Text = My.Settings.tbsq2p14
        frmSettings.tbSq2P15.Text = My.Settings.tbsq2p15
        frmSettings.tbSq2P16.Text = My.Settings.tbsq2p16
        frmSettings.tbSq3P1.Text = My.Settings.tbsq3p1
        frmSettings.tbSq3P2.Text = My.Settings.tbsq3p2
        frmSettings.tbSq3P3.Text = My.Settings.tbsq3p3
        frmSettings.tbSq3P4.Text = My.Settings.tbsq3p4
        frmSettings.tbSq3P5.Text = My.Settings.tbsq3p5
        frmSettings.tbSq3P6.Text = My.Settings.tbsq3p6
        frmSettings.tbSq3P7.Text = My.Settings.tbsq3p7
        frmSettings.tbSq3P8.Text = My.Settings.tbsq3p8
        frmSettings.tbSq3P9.Text = My.Settings.tbsq3p9
        frmSettings.tbSq3P10.Text = My.Settings.tbsq3p10
        frmSettings.tbSq3P11.Text = My.Settings.tbsq3p11
        frmSettings.tbSq3P12.Text = My.Settings.tbsq3p12
        frmSettings.tbSq3P13.Text = My.Settings.tbsq3p13
        frmSettings.tbSq3P14.Text = My.Settings.tbsq3p14
        frmSettings.tbSq3P15.Text = My.Settings.tbsq3p15
        frmSettings.tbSq3P16.Text = My.Settings.tbsq3p16

        frmSettings.tbSq4P1.Text = My.Settings.tbsq4p1
        frmSettings.tbSq4P2.Text = My.Settings.tbsq4p2
        frmSettings.tbSq4P3.Text = My.Settings.tbsq4p3
        frmSettings.tbSq4P4.Text = My.Settings.tbsq4p4
        frmSettings.tbSq4P5.Text = My.Settings.tbsq4p5
        frmSettings.tbSq4P6.Text = My.Settings.tbsq4p6
        frmSettings.tbSq4P7.Text = My.Settings.tbsq4p7
        frmSettings.tbSq4P8.Text = My.Settings.tbsq4p8
        frmSettings.tbSq4P9.Text = My.Settings.tbsq4p9
        frmSettings.tbSq4P10.Text = My.Settings.tbsq4p10
        frmSettings.tbSq4P11.Text = My.Settings.tbsq4p11
        frmSettings.tbSq4P12.Text = My.Settings.tbsq4p12
        frmSettings.tbSq4P13.Text = My.Settings.tbsq4p13
        frmSettings.tbSq4P14.Text = My.Settings.tbsq4p14
        frmSettings.tbSq4P15.Text = My.Settings.tbsq4p15
        frmSettings.tbSq4P16.Text = My.Settings.tbsq4p16
        frmSettings.tbSq5P1.Text = My.Settings.tbsq5p1
        frmSettings.tbSq5P2.Text = My.Settings.tbsq5p2
        frmSettings.tbSq5P3.Text = My.Settings.tbsq5p3
        frmSettings.tbSq5P4.Text = My.Settings.tbsq5p4
        frmSettings.tbSq5P5.Text = My.Settings.tbsq5p5
        frmSettings.tbSq5P6.Text = My.Settings.tbsq5p6
        frmSettings.tbSq5P7.Text = My.Settings.tbsq5p7
        frmSettings.tbSq5P8.Text = My.Settings.tbsq5p8
        frmSettings.tbSq5P9.Text = My.Settings.tbsq5p9
        frmSettings.tbSq5P10.Text = My.Settings.tbsq5p10
        frmSettings.tbSq5P11.Text = My.Settings.tbsq5p11
        frmSettings.tbSq5P12.Text = My.Settings.tbsq5p12
        frmSettings.tbSq5P13.Text = My.Settings.tbsq5p13
        frmSettings.tbSq5P14.Text = My.Settings.tbsq5p14
        frmSettings.tbSq5P15.Text = My.Settings.tbsq5p15
        frmSettings.tbSq5P16.Text = My.Settings.tbsq5p16

        frmSettings.tbSq6P1.Text = My.Settings.tbsq6p1
        frmSettings.tbSq6P2.Text = My.Settings.tbsq6p2
        frmSettings.tbSq6P3.Text = My.Settings.tbsq6p3
        frmSettings.tbSq6P4.Text = My.Settings.tbsq6p4
        frmSettings.tbSq6P5.Text = My.Settings.tbsq6p5
        frmSettings.tbSq6P6.Text = My.Settings.tbsq6p6
        frmSettings.tbSq6P7.Text = My.Settings.tbsq6p7
        frmSettings.tbSq6P8.Text = My.Settings.tbsq6p8
        frmSettings.tbSq6P9.Text = My.Settings.tbsq6p9
        frmSettings.tbSq6P10.Text = My.Settings.tbsq6p10
        frmSettings.tbSq6P11.Text = My.Settings.tbsq6p11
        frmSettings.tbSq6P12.Text = My.Settings.tbsq6p12
        frmSettings.tbSq6P13.Text = My.Settings.tbsq6p13
        frmSettings.tbSq6P14.Text = My.Settings.tbsq6p14
        frmSettings.tbSq6P15.Text = My.Settings.tbsq6p15
        frmSettings.tbSq6P16.Text = My.Settings.tbsq6p16
        frmSettings.tbSq7P1.Text = My.Settings.tbsq7p1
        frmSettings.tbSq7P2.Text = My.Settings.tbsq7p2
        frmSettings.tbSq7P3.Text = My.Settings.tbsq7p3
        frmSettings.tbSq7P4.Text = My.Settings.tbsq7p4
        frmSettings.tbSq7P5.Text = My.Settings.tbsq7p5
        frmSettings.tbSq7P6.Text = My.Settings.tbsq7p6
        frmSettings.tbSq7P7.Text = My.Settings.tbsq7p7
        frmSettings.tbSq7P8.Text = My.Settings.tbsq7p8
        frmSettings.tbSq7P9.Text = My.Settings.tbsq7p9
        frmSettings.tbSq7P10.Text = My.Settings.tbsq7p10
        frmSettings.tbSq7P11.Text = My.Settings.tbsq7p11
        frmSettings.tbSq7P12.Text = My.Settings.tbsq7p12
        frmSettings.tbSq7P13.Text = My.Settings.tbsq7p13
        frmSettings.tbSq7P14.Text = My.Settings.tbsq7p14
        frmSettings.tbSq7P15.Text = My.Settings.tbsq7p15
        frmSettings.tbSq7P16.Text = My.Settings.tbsq7p16
        frmSettings.tbSq8P1.Text = My.Settings.tbsq8p1
        frmSettings.tbSq8P2.Text = My.Settings.tbsq8p2
        frmSettings.tbSq8P3.Text = My.Settings.tbsq8p3
        frmSettings.tbSq8P4.Text = My.Settings.tbsq8p4
        frmSettings.tbSq8P5.Text = My.Settings.tbsq8p5
        frmSettings.tbSq8P6.Text = My.Settings.tbsq8p6
        frmSettings.tbSq8P7.Text = My.Settings.tbsq8p7
        frmSettings.tbSq8P8.Text = My.Settings.tbsq8p8
        frmSettings.tbSq8P9.Text = My.Settings.tbsq8p9
        frmSettings.tbSq8P10.Text = My.Settings.tbsq8p10
        frmSettings.tbSq8P11.Text = My.Settings.tbsq8p11
        frmSettings.tbSq8P12.Text = My.Settings.tbsq8p12
        frmSettings.tbSq8P13.Text = My.Settings.tbsq8p13
        frmSettings.tbSq8P14.Text = My.Settings.tbsq8p14
        frmSettings.tbSq8P15.Text = My.Settings.tbsq8p15
        frmSettings.tbSq8P16.Text = My.Settings.tbsq8p16
        ' Eight cbPat and fourteen cbPrePat check boxes are set straight from Boolean settings of
        ' matching names.
        frmSettings.cbPat1.Checked = My.Settings.cbPat1
        frmSettings.cbPat2.Checked = My.Settings.cbPat2
        frmSettings.cbPat3.Checked = My.Settings.cbPat3
        frmSettings.cbPat4.Checked = My.Settings.cbPat4
        frmSettings.cbPat5.Checked = My.Settings.cbPat5
        frmSettings.cbPat6.Checked = My.Settings.cbPat6
        frmSettings.cbPat7.Checked = My.Settings.cbPat7
        frmSettings.cbPat8.Checked = My.Settings.cbPat8
        frmSettings.cbPrePat1.Checked = My.Settings.cbPrePat1
        frmSettings.cbPrePat2.Checked = My.Settings.cbPrePat2
        frmSettings.cbPrePat3.Checked = My.Settings.cbPrePat3
        frmSettings.cbPrePat4.Checked = My.Settings.cbPrePat4
        frmSettings.cbPrePat5.Checked = My.Settings.cbPrePat5
        frmSettings.cbPrePat6.Checked = My.Settings.cbPrePat6
        frmSettings.cbPrePat7.Checked = My.Settings.cbPrePat7
        frmSettings.cbPrePat8.Checked = My.Settings.cbPrePat8
        frmSettings.cbPrePat9.Checked = My.Settings.cbPrePat9
        frmSettings.cbPrePat10.Checked = My.Settings.cbPrePat10
        frmSettings.cbPrePat11.Checked = My.Settings.cbPrePat11
        frmSettings.cbPrePat12.Checked = My.Settings.cbPrePat12
        frmSettings.cbPrePat13.Checked = My.Settings.cbPrePat13
        frmSettings.cbPrePat14.Checked = My.Settings.cbPrePat14

        ' The ten play-time boxes on the calendar and path form are filled in order from
        ' tbPlayTimeLeft1 to tbPlayTimeLeft10.
        frmCalendarPath.tbPlayTimeLeft1.Text = My.Settings.tbPlayTimeLeft1
        frmCalendarPath.tbPlayTimeLeft2.Text = My.Settings.tbPlayTimeLeft2
        frmCalendarPath.tbPlayTimeLeft3.Text = My.Settings.tbPlayTimeLeft3
        frmCalendarPath.tbPlayTimeLeft4.Text = My.Settings.tbPlayTimeLeft4
        frmCalendarPath.tbPlayTimeLeft5.Text = My.Settings.tbPlayTimeLeft5
        frmCalendarPath.tbPlayTimeLeft6.Text = My.Settings.tbPlayTimeLeft6
        frmCalendarPath.tbPlayTimeLeft7.Text = My.Settings.tbPlayTimeLeft7
        frmCalendarPath.tbPlayTimeLeft8.Text = My.Settings.tbPlayTimeLeft8
        frmCalendarPath.tbPlayTimeLeft9.Text = My.Settings.tbPlayTimeLeft9
        frmCalendarPath.tbPlayTimeLeft10.Text = My.Settings.tbPlayTimeLeft10

        frmCalendarPath.cbSentryRotate.Checked = My.Settings.SentryRotate
        frmCalendarPath.tbRotateDelay.Text = My.Settings.RotateDelay

        frmSettings.tbCharge.Text = My.Settings.ChargeValue
        ' The bar's range is held in sixty times the stored value, so ChargeValue 3 gives Maximum
        ' 180 and Minimum 0. In a WinForms ProgressBar, a Maximum below the current Minimum pulls
        ' Minimum down with it, and the next line then resets Minimum to 0.
        PBcharge.Maximum = My.Settings.ChargeValue * 60 'save in minutes of value not scale
        PBcharge.Minimum = 0
        ' The bar is only ever made visible here. A value of 0 or less leaves it in whatever state
        ' it already had.
        If My.Settings.ChargeValue > 0 Then PBcharge.Visible = True
        frmSettings.cbCharge.Checked = My.Settings.ChargeOn

        frmCalendarPath.tbPathToSaveVideoFile.Text = My.Settings.tbPathToSaveVideoFileName
        ' The path is kept both in the visible text box and in the form's
        ' tbPathToSaveVideoFileName member, so the two start out holding the same string.
        frmCalendarPath.tbPathToSaveVideoFileName = My.Settings.tbPathToSaveVideoFileName
        frmCalendarPath.cbPlayDays9.Checked = My.Settings.cbPlayDays9
        frmCalendarPath.cbPlayDays10.Checked = My.Settings.cbPlayDays10
        ' One stored quality value drives both the video form's vcx control and the settings
        ' slider. CInt rounds to the nearest whole number, with halves going to the even
        ' neighbour, so 7.5 shows as 8 and 6.5 as 6.
        frmVideo.vcx.VideoCodecQuality = My.Settings.CodecQuality
        frmSettings.CodecQuality.Value = CInt(My.Settings.CodecQuality)
        frmSettings.cbLightOffWhenCharging.Checked = My.Settings.LightOffWhenCharging
        frmSettings.cbTimeDateonScreen.Checked = My.Settings.ost
        frmSettings.cbSaveUserPassword.Checked = My.Settings.cbPassword
        frmSettings.cbAutoLogin.Checked = My.Settings.cbAutoLogin
        frmSettings.cbCharge.Checked = My.Settings.ChargeOn
        frmSettings.tbCharge.Text = My.Settings.ChargeValue
        frmSettings.cbLed0.Checked = My.Settings.cbled0
        frmSettings.CheckBoxIRradar.Checked = My.Settings.cbIRon
        frmSettings.cbBlueLights.Checked = My.Settings.cbBlueLightsOff
        frmSettings.cbJoyStickMode.Checked = My.Settings.cbJoyStick

        frmSettings.cbAutoLogin.Checked = My.Settings.cbAutoLogin
        frmSettings.CodecQuality.Value = CInt(My.Settings.CodecQuality)

        frmSettings.TimerLightsOnMoving.Checked = My.Settings.ledOffMoving
        frmSettings.cbBlueLightsON.Checked = My.Settings.cbBlueLightsON

        ' RebootTime is stored in units 600 times smaller than the number shown. The "/" operator
        ' divides in floating point and Str puts a leading space before non-negative numbers, so
        ' 36000 shows as " 60" and 900 as " 1.5".
        frmSettings.tbReBootTime.Text = Str(My.Settings.RebootTime / 600)
        frmSettings.cbReBoot.Checked = My.Settings.cbReBoot

        ' The field keeps the raw stored number, not the divided display value.
        RebootTime = My.Settings.RebootTime
        ' These fields are filled from the same settings as TimerLightsOnMoving and cbLed0 above,
        ' so the fields and the boxes agree once loading ends.
        ledShowOn = My.Settings.ledOffMoving
        ledLightsOn = My.Settings.cbled0

        ' The go-home check box sits on the calendar and path form, unlike the battery-level
        ' go-home controls, which sit on frmSettings.
        frmCalendarPath.cbGoHome.Checked = My.Settings.cbghome

        ' btTalk is enabled here, after every control has been filled.
        btTalk.Enabled = True

        ' Cleared last, so that handlers react to user edits again only after every box holds its
        ' stored value.
        Var.loading = 0
    End Sub

End Class
