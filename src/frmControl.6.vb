' Copies a stored bank of step values and option flags from the application settings onto the
' settings form, then blanks those stored entries. The single routine first fills the frmSettings
' default instance: 128 text boxes in eight groups of sixteen, eight pattern check boxes, fourteen
' preset check boxes, and the charge box and check box. It then sets every one of the 128 text
' settings to an empty string and every pattern and preset flag, plus cbled0, to False. The copy
' must finish before the clearing starts, because both phases read and write the same My.Settings
' properties. The one Save call runs before the clearing, so the file on disk still holds the
' earlier values until another Save runs.
Imports System.Security.Cryptography
Imports System
Imports System.DirectoryServices
Imports System.Drawing.Imaging
Partial Public Class frmControl
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Works in two strictly ordered phases on the shared My.Settings object, with one exception in
    ''' the middle of the first phase. First, settings are read into controls. Then the same
    ''' settings are overwritten with blanks or False. It returns nothing and reports nothing; a
    ''' missing or mistyped setting or control name fails at compile time rather than at run time,
    ''' because every access is a strongly typed property.
    ''' </summary>
    Private Sub resetleds()

        ' Each line pairs control tbSqNPM with setting tbsqNpM, so group N and slot M must match
        ' on both sides. A slip in one index copies a neighbouring slot's text without any error.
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
        If My.Settings.tbsq2p1 = "xx" Then My.Settings.tbsq2p1 = "00"
        ' Save writes every setting as it stands at this moment, including the "00" substitution.
        ' Because it runs before the clearing below, the persisted file keeps all the pre-reset
        ' values. The blanks written later exist only in memory unless something saves again.
        My.Settings.Save()
        ' Reads the value after the substitution, so the box always shows "00" rather than "xx"
        ' for this slot.
        frmSettings.tbSq2P1.Text = My.Settings.tbsq2p1

        ' Apart from tbsq2p1, no slot is checked or rewritten before display. Text such as "xx" in
        ' any other slot reaches its box exactly as stored, and none of these values are validated
        ' or trimmed here.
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
        ' Groups three to eight repeat the same one-to-one copy, sixteen slots each, with no
        ' conditions. The order within the copy phase does not matter, since nothing here reads a
        ' control back.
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

        ' The eight pattern flags and fourteen preset flags are Boolean settings assigned straight
        ' to Checked. Setting Checked can raise a check box's CheckedChanged event if the value
        ' differs, so any handler on frmSettings runs during this copy while the settings still
        ' hold their old values.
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
        ' CStr turns the stored charge value into text for the box. This pair is copied to the
        ' form but, unlike everything else read above, is never cleared below.
        frmSettings.tbCharge.Text = CStr(My.Settings.ChargeValue)
        frmSettings.cbCharge.Checked = My.Settings.ChargeOn

        ' The clearing phase starts only after every control has been filled. Moving any of these
        ' assignments above its matching copy line would leave that control showing an empty
        ' string or False instead of the stored value.
        My.Settings.tbsq1p1 = ""
        My.Settings.tbsq1p2 = ""
        My.Settings.tbsq1p3 = ""
        My.Settings.tbsq1p4 = ""
        My.Settings.tbsq1p5 = ""
        My.Settings.tbsq1p6 = ""
        My.Settings.tbsq1p7 = ""
        My.Settings.tbsq1p8 = ""
        My.Settings.tbsq1p9 = ""
        My.Settings.tbsq1p10 = ""
        My.Settings.tbsq1p11 = ""
        My.Settings.tbsq1p12 = ""
        My.Settings.tbsq1p13 = ""
        My.Settings.tbsq1p14 = ""
        My.Settings.tbsq1p15 = ""
        My.Settings.tbsq1p16 = ""
        My.Settings.tbsq2p1 = ""
        My.Settings.tbsq2p2 = ""
        My.Settings.tbsq2p3 = ""
        My.Settings.tbsq2p4 = ""
        My.Settings.tbsq2p5 = ""
        My.Settings.tbsq2p6 = ""
        My.Settings.tbsq2p7 = ""
        My.Settings.tbsq2p8 = ""
        My.Settings.tbsq2p9 = ""
        My.Settings.tbsq2p10 = ""
        My.Settings.tbsq2p11 = ""
        My.Settings.tbsq2p12 = ""
        My.Settings.tbsq2p13 = ""
        My.Settings.tbsq2p14 = ""
        My.Settings.tbsq2p15 = ""
        My.Settings.tbsq2p16 = ""
        My.Settings.tbsq3p1 = ""
        My.Settings.tbsq3p2 = ""
        My.Settings.tbsq3p3 = ""
        My.Settings.tbsq3p4 = ""
        My.Settings.tbsq3p5 = ""
        My.Settings.tbsq3p6 = ""
        My.Settings.tbsq3p7 = ""
        My.Settings.tbsq3p8 = ""
        My.Settings.tbsq3p9 = ""
        My.Settings.tbsq3p10 = ""
        My.Settings.tbsq3p11 = ""
        My.Settings.tbsq3p12 = ""
        My.Settings.tbsq3p13 = ""
        My.Settings.tbsq3p14 = ""
        My.Settings.tbsq3p15 = ""
        My.Settings.tbsq3p16 = ""
        My.Settings.tbsq4p1 = ""
        My.Settings.tbsq4p2 = ""
        My.Settings.tbsq4p3 = ""
        My.Settings.tbsq4p4 = ""
        My.Settings.tbsq4p5 = ""
        My.Settings.tbsq4p6 = ""
        My.Settings.tbsq4p7 = ""
        My.Settings.tbsq4p8 = ""
        My.Settings.tbsq4p9 = ""
        My.Settings.tbsq4p10 = ""
        My.Settings.tbsq4p11 = ""
        My.Settings.tbsq4p12 = ""
        My.Settings.tbsq4p13 = ""
        My.Settings.tbsq4p14 = ""
        My.Settings.tbsq4p15 = ""
        My.Settings.tbsq4p16 = ""
        ' Groups five to eight are cleared the same way. An empty string, not a placeholder such
        ' as "xx" or "00", is the reset value for every slot.
        My.Settings.tbsq5p1 = ""
        My.Settings.tbsq5p2 = ""
        My.Settings.tbsq5p3 = ""
        My.Settings.tbsq5p4 = ""
        My.Settings.tbsq5p5 = ""
        My.Settings.tbsq5p6 = ""
        My.Settings.tbsq5p7 = ""
        My.Settings.tbsq5p8 = ""
        My.Settings.tbsq5p9 = ""
        My.Settings.tbsq5p10 = ""
        My.Settings.tbsq5p11 = ""
        My.Settings.tbsq5p12 = ""
        My.Settings.tbsq5p13 = ""
        My.Settings.tbsq5p14 = ""
        My.Settings.tbsq5p15 = ""
        My.Settings.tbsq5p16 = ""
        My.Settings.tbsq6p1 = ""
        My.Settings.tbsq6p2 = ""
        My.Settings.tbsq6p3 = ""
        My.Settings.tbsq6p4 = ""
        My.Settings.tbsq6p5 = ""
        My.Settings.tbsq6p6 = ""
        My.Settings.tbsq6p7 = ""
        My.Settings.tbsq6p8 = ""
        My.Settings.tbsq6p9 = ""
        My.Settings.tbsq6p10 = ""
        My.Settings.tbsq6p11 = ""
        My.Settings.tbsq6p12 = ""
        My.Settings.tbsq6p13 = ""
        My.Settings.tbsq6p14 = ""
        My.Settings.tbsq6p15 = ""
        My.Settings.tbsq6p16 = ""
        My.Settings.tbsq7p1 = ""
        My.Settings.tbsq7p2 = ""
        My.Settings.tbsq7p3 = ""
        My.Settings.tbsq7p4 = ""
        My.Settings.tbsq7p5 = ""
        My.Settings.tbsq7p6 = ""
        My.Settings.tbsq7p7 = ""
        My.Settings.tbsq7p8 = ""
        My.Settings.tbsq7p9 = ""
        My.Settings.tbsq7p10 = ""
        My.Settings.tbsq7p11 = ""
        My.Settings.tbsq7p12 = ""
        My.Settings.tbsq7p13 = ""
        My.Settings.tbsq7p14 = ""
        My.Settings.tbsq7p15 = ""
        My.Settings.tbsq7p16 = ""
        ' After this group, all 128 text settings are empty. Any later code that reads them gets
        ' "" until the user's edits are written back.
        My.Settings.tbsq8p1 = ""
        My.Settings.tbsq8p2 = ""
        My.Settings.tbsq8p3 = ""
        My.Settings.tbsq8p4 = ""
        My.Settings.tbsq8p5 = ""
        My.Settings.tbsq8p6 = ""
        My.Settings.tbsq8p7 = ""
        My.Settings.tbsq8p8 = ""
        My.Settings.tbsq8p9 = ""
        My.Settings.tbsq8p10 = ""
        My.Settings.tbsq8p11 = ""
        My.Settings.tbsq8p12 = ""
        My.Settings.tbsq8p13 = ""
        My.Settings.tbsq8p14 = ""
        My.Settings.tbsq8p15 = ""
        My.Settings.tbsq8p16 = ""
        My.Settings.cbPat1 = False
        My.Settings.cbPat2 = False
        My.Settings.cbPat3 = False
        My.Settings.cbPat4 = False
        My.Settings.cbPat5 = False
        My.Settings.cbPat6 = False
        My.Settings.cbPat7 = False
        My.Settings.cbPat8 = False
        ' All fourteen presets are reset here. ChargeValue and ChargeOn keep their stored values.
        My.Settings.cbPrePat1 = False
        My.Settings.cbPrePat2 = False
        My.Settings.cbPrePat3 = False
        My.Settings.cbPrePat4 = False
        My.Settings.cbPrePat5 = False
        My.Settings.cbPrePat6 = False
        My.Settings.cbPrePat7 = False
        My.Settings.cbPrePat8 = False
        My.Settings.cbPrePat9 = False
        My.Settings.cbPrePat10 = False
        My.Settings.cbPrePat11 = False
        My.Settings.cbPrePat12 = False
        My.Settings.cbPrePat13 = False
        My.Settings.cbPrePat14 = False
        ' cbled0 is cleared although this method never copies it to a control, so its previous
        ' value is not shown anywhere before it is lost. No Save follows, so like the other
        ' cleared values it changes only in memory here.
        My.Settings.cbled0 = False

    End Sub

End Class
