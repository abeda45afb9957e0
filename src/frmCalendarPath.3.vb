' Holds the calendar scheduling screen, with ten slots that each pair a start time, a day count, a
' path chosen from a combo box, and record and light flags. On load, every control is filled from
' My.Settings, the path list is requested from the device address, and a license check disables
' most slots. The btDate click handlers for slots 1 to 4 work in the other direction. Each copies
' one slot's controls back into My.Settings, pads single-digit time fields and saves at once. Each
' also sets the shared PathTimeLeft in seconds, so the slot saved last decides its value.
Partial Public Class frmCalendarPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the screen from saved settings slot by slot. Slots 1 to 8 restore hour, minute,
    ''' second, day count, timeOfday and colour. Slots 9 and 10 restore only a minute field, the
    ''' path and the flags.
    ''' </summary>
    Private Sub frmCalendarPath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cbGoHome.Checked = My.Settings.cbghome
        tbPathToSaveVideoFile.Text = My.Settings.tbPathToSaveVideoFileName
        ' The path request runs before any combo box is restored, so whatever list it loads is
        ' already there when the stored SelectedIndex values are applied below.
        GetPathStrings()

        tbHour1.Text = My.Settings.PlayDate1Hour
        tbMin1.Text = My.Settings.PlayDate1Min
        tbSec1.Text = My.Settings.PlayDate1Sec
        numDaysToPlay1.Value = My.Settings.playDays1
        cboPaths1.SelectedText = My.Settings.PlayDate1Path
        cbPlayDays1.Checked = My.Settings.PlayDateActive1
        cbRecord1.Checked = My.Settings.PlayDatecbRecord1
        ' SelectedText is written first and SelectedIndex afterwards, so the item at the stored
        ' index decides the selection. A stored -1 clears it, and an index past the end of the
        ' item list makes the combo box throw ArgumentOutOfRangeException.
        cboPaths1.SelectedIndex = My.Settings.PlayDate1PathIndex
        ' Copies the setting into the form-level timeOfday1 field; none of the click handlers in
        ' this file write timeOfday back.
        timeOfday1 = My.Settings.timeOfday1
        ' The hour box colour acts as the slot's saved marker, and btDate1's handler writes Cyan
        ' into this setting. The minute and second boxes copy the hour box so all three always
        ' match.
        tbHour1.BackColor = My.Settings.tbPathcolor1
        tbMin1.BackColor = tbHour1.BackColor
        tbSec1.BackColor = tbHour1.BackColor
        cbLightOn1.Checked = My.Settings.cbLightOn1

        tbHour2.Text = My.Settings.PlayDate2Hour
        tbMin2.Text = My.Settings.PlayDate2Min
        tbSec2.Text = My.Settings.PlayDate2Sec
        numDaysToPlay2.Value = My.Settings.playDays2
        cboPaths2.SelectedText = My.Settings.PlayDate2Path
        cbPlayDays2.Checked = My.Settings.PlayDateActive2
        cbRecord2.Checked = My.Settings.PlayDatecbRecord2
        cboPaths2.SelectedIndex = My.Settings.PlayDate2PathIndex
        timeOfday2 = My.Settings.timeOfday2
        tbHour2.BackColor = My.Settings.tbPathcolor2
        tbMin2.BackColor = tbHour2.BackColor
        tbSec2.BackColor = tbHour2.BackColor
        cbLightOn2.Checked = My.Settings.cbLightOn2

        tbHour3.Text = My.Settings.PlayDate3Hour
        tbMin3.Text = My.Settings.PlayDate3Min
        tbSec3.Text = My.Settings.PlayDate3Sec
        numDaysToPlay3.Value = My.Settings.playDays3
        cboPaths3.SelectedText = My.Settings.PlayDate3Path
        cbPlayDays3.Checked = My.Settings.PlayDateActive3
        cbRecord3.Checked = My.Settings.PlayDatecbRecord3
        cboPaths3.SelectedIndex = My.Settings.PlayDate3PathIndex
        timeOfday3 = My.Settings.timeOfday3
        tbHour3.BackColor = My.Settings.tbPathcolor3
        tbMin3.BackColor = tbHour3.BackColor
        tbSec3.BackColor = tbHour3.BackColor
        cbLightOn3.Checked = My.Settings.cbLightOn3


        tbHour4.Text = My.Settings.PlayDate4Hour
        tbMin4.Text = My.Settings.PlayDate4Min
        tbSec4.Text = My.Settings.PlayDate4Sec
        numDaysToPlay4.Value = My.Settings.playDays4
        cboPaths4.SelectedText = My.Settings.PlayDate4Path
        cbPlayDays4.Checked = My.Settings.PlayDateActive4
        cbRecord4.Checked = My.Settings.PlayDatecbRecord4
        cboPaths4.SelectedIndex = My.Settings.PlayDate4PathIndex
        timeOfday4 = My.Settings.timeOfday4
        tbHour4.BackColor = My.Settings.tbPathcolor4
        tbMin4.BackColor = tbHour4.BackColor
        tbSec4.BackColor = tbHour4.BackColor
        cbLightOn4.Checked = My.Settings.cbLightOn4

        'Date 5
        tbHour5.Text = My.Settings.PlayDate5Hour
        tbMin5.Text = My.Settings.PlayDate5Min
        tbSec5.Text = My.Settings.PlayDate5Sec
        numDaysToPlay5.Value = My.Settings.playDays5
        cboPaths5.SelectedText = My.Settings.PlayDate5Path
        cbPlayDays5.Checked = My.Settings.PlayDateActive5
        cbRecord5.Checked = My.Settings.PlayDatecbRecord5
        cboPaths5.SelectedIndex = My.Settings.PlayDate5PathIndex
        timeOfday5 = My.Settings.timeOfday5
        tbHour5.BackColor = My.Settings.tbPathcolor5
        tbMin5.BackColor = tbHour5.BackColor
        tbSec5.BackColor = tbHour5.BackColor
        cbLightOn5.Checked = My.Settings.cbLightOn5
        'Date 6
        tbHour6.Text = My.Settings.PlayDate6Hour
        tbMin6.Text = My.Settings.PlayDate6Min
        tbSec6.Text = My.Settings.PlayDate6Sec
        numDaysToPlay6.Value = My.Settings.playDays6
        cboPaths6.SelectedText = My.Settings.PlayDate6Path
        cbPlayDays6.Checked = My.Settings.PlayDateActive6
        cbRecord6.Checked = My.Settings.PlayDatecbRecord6
        cboPaths6.SelectedIndex = My.Settings.PlayDate6PathIndex
        timeOfday6 = My.Settings.timeOfday6
        tbHour6.BackColor = My.Settings.tbPathcolor6
        tbMin6.BackColor = tbHour6.BackColor
        tbSec6.BackColor = tbHour6.BackColor
        cbLightOn6.Checked = My.Settings.cbLightOn6
        'Date 7
        tbHour7.Text = My.Settings.PlayDate7Hour
        tbMin7.Text = My.Settings.PlayDate7Min
        tbSec7.Text = My.Settings.PlayDate7Sec
        numDaysToPlay7.Value = My.Settings.playDays7
        cboPaths7.SelectedText = My.Settings.PlayDate7Path
        cbPlayDays7.Checked = My.Settings.PlayDateActive7
        cbRecord7.Checked = My.Settings.PlayDatecbRecord7
        cboPaths7.SelectedIndex = My.Settings.PlayDate7PathIndex
        timeOfday7 = My.Settings.timeOfday7
        tbHour7.BackColor = My.Settings.tbPathcolor7
        tbMin7.BackColor = tbHour7.BackColor
        tbSec7.BackColor = tbHour7.BackColor
        cbLightOn7.Checked = My.Settings.cbLightOn7
        'Date 8
        tbHour8.Text = My.Settings.PlayDate8Hour
        tbMin8.Text = My.Settings.PlayDate8Min
        tbSec8.Text = My.Settings.PlayDate8Sec
        numDaysToPlay8.Value = My.Settings.playDays8
        cboPaths8.SelectedText = My.Settings.PlayDate8Path
        cbPlayDays8.Checked = My.Settings.PlayDateActive8
        cbRecord8.Checked = My.Settings.PlayDatecbRecord8
        cboPaths8.SelectedIndex = My.Settings.PlayDate8PathIndex
        timeOfday8 = My.Settings.timeOfday8
        tbHour8.BackColor = My.Settings.tbPathcolor8
        tbMin8.BackColor = tbHour8.BackColor
        tbSec8.BackColor = tbHour8.BackColor
        cbLightOn8.Checked = My.Settings.cbLightOn8
        'Date 9
        tbMin9.Text = My.Settings.PlayDate9Min
        cboPaths9.SelectedText = My.Settings.PlayDate9Path
        cbPlayDays9.Checked = My.Settings.PlayDateActive9
        cbRecord9.Checked = My.Settings.PlayDatecbRecord9
        cboPaths9.SelectedIndex = My.Settings.PlayDate9PathIndex
        tbMin9.BackColor = My.Settings.tbPathcolor9
        cbLightOn9.Checked = My.Settings.cbLightOn9
        ' cbPlayDays9 is assigned twice, first from PlayDateActive9 and then from the separate
        ' cbPlayDays9 setting, so the second value is what the box shows.
        cbPlayDays9.Checked = My.Settings.cbPlayDays9
        'Date 10
        tbMin10.Text = My.Settings.PlayDate10Min
        cboPaths10.SelectedText = My.Settings.PlayDate10Path
        cbPlayDays10.Checked = My.Settings.PlayDateActive10
        cbRecord10.Checked = My.Settings.PlayDatecbRecord10
        cboPaths10.SelectedIndex = My.Settings.PlayDate10PathIndex
        tbMin10.BackColor = My.Settings.tbPathcolor10
        cbLightOn10.Checked = My.Settings.cbLightOn10
        ' As with slot 9, the cbPlayDays10 setting overrides the PlayDateActive10 value assigned a
        ' few lines earlier.
        cbPlayDays10.Checked = My.Settings.cbPlayDays10

        ' These are restored as the raw minute text the user typed; they are turned into seconds
        ' only when a slot's button is clicked.
        tbPlayTimeLeft1.Text = My.Settings.tbPlayTimeLeft1
        tbPlayTimeLeft2.Text = My.Settings.tbPlayTimeLeft2
        tbPlayTimeLeft3.Text = My.Settings.tbPlayTimeLeft3
        tbPlayTimeLeft4.Text = My.Settings.tbPlayTimeLeft4
        tbPlayTimeLeft5.Text = My.Settings.tbPlayTimeLeft5
        tbPlayTimeLeft6.Text = My.Settings.tbPlayTimeLeft6
        tbPlayTimeLeft7.Text = My.Settings.tbPlayTimeLeft7
        tbPlayTimeLeft8.Text = My.Settings.tbPlayTimeLeft8
        tbPlayTimeLeft9.Text = My.Settings.tbPlayTimeLeft9
        tbPlayTimeLeft10.Text = My.Settings.tbPlayTimeLeft10
        cbSentryRotate.Checked = My.Settings.SentryRotate
        tbRotateDelay.Text = My.Settings.RotateDelay
        ' Without PRO or demoRC, the day checkboxes for slots 2 to 8 and 10 are disabled and
        ' unchecked after being restored, which leaves slots 1 and 9 usable. The unchecked state
        ' is not saved here, so the stored settings keep their old values.
        If Not PRO And Not demoRC Then
            cbPlayDays2.Enabled = False
            cbPlayDays3.Enabled = False
            cbPlayDays4.Enabled = False
            cbPlayDays5.Enabled = False
            cbPlayDays6.Enabled = False
            cbPlayDays7.Enabled = False
            cbPlayDays8.Enabled = False
            cbPlayDays10.Enabled = False

            cbPlayDays2.Checked = False
            cbPlayDays3.Checked = False
            cbPlayDays4.Checked = False
            cbPlayDays5.Checked = False
            cbPlayDays6.Checked = False
            cbPlayDays7.Checked = False
            cbPlayDays8.Checked = False
            cbPlayDays10.Checked = False
        End If
        ' Uses the same condition as the block above, so the notice appears once on each load of
        ' the form in the restricted mode.
        If Not PRO And Not demoRC Then MsgBox("Some features are disabled.  Upgrade to PRO version to enable all features.")
    End Sub

    ''' <summary>
    ''' Fetches the list of stored paths and hands the text on for parsing. Load calls it before
    ''' restoring the path combo boxes.
    ''' </summary>
    Sub GetPathStrings()

        ' The request URL is formed by appending the navigation query to RovioHttpAddress.
        ' LastPathString is passed to the request and then handed, together with a pipe separator,
        ' to GetPathSrting2.
        frmControl.WowweeRovioRequest(RovioHttpAddress & "/rev.cgi?Cmd=nav&action=6", LastPathString)
        GetPathSrting2("|", LastPathString)
    End Sub
    ''' <summary>
    ''' Splits a pipe-separated path string and puts every field except the first into cboPaths1; no
    ''' other combo box is filled here. For example, "x|Path A|Path B" leaves cboPaths1 holding
    ''' "Path A" and "Path B".
    ''' </summary>
    Sub GetPathSrting(ByVal TheField As String, ByVal ThePathString As String)
        Dim arrPath(), arrItems(), stringPath As String
        Dim count As Integer
        stringPath = ThePathString
        arrItems = Nothing
        ' Split always returns at least one element, so an empty string gives a single empty
        ' field. That field is then skipped as the first one, which leaves cboPaths1 empty.
        arrItems = stringPath.Split("|")
        'Load collection into array
        ReDim arrPath(arrItems.Length)
        'Path List are Paths created and stored in Rovio

        cboPaths1.Items.Clear()

        ' Fields are stored from index 1, and the array has a slot for each of them.
        For Each item As String In arrItems
            ' count starts at 0 and is incremented before use, so fields land at indexes 1 through
            ' arrItems.Length. The ReDim above gives indexes 0 through arrItems.Length, so the
            ' last field fits and slot 0 stays unused.
            count += 1
            arrPath(count) = item
            ' The first field is left out of the combo box. Because the list was cleared
            ' beforehand, repeated calls replace the items instead of adding duplicates.
            If count <> 1 Then
                cboPaths1.Items.Add(arrPath(count))
            End If
        Next
    End Sub
    ''' <summary>
    ''' Saves slot 1 from its controls into My.Settings and persists them at once. It also
    ''' recomputes the shared PathTimeLeft from this slot's minutes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate1.Click

        ' Records the moment of the click, not the scheduled time. The date is stored as month,
        ' day and year separated by spaces, and the time uses a 24-hour clock.
        My.Settings.PlayDate1 = Format(Now(), "MM dd yyyy")
        My.Settings.PlayTime1 = Format(Now(), "HH mm ss")

        Dim slen As Integer = Len(tbHour1.Text)

        ' A single character gets a leading zero, so "7" is stored as "07". Empty text or text of
        ' three or more characters is stored unchanged, and nothing checks that the text is a
        ' number.
        If Len(tbHour1.Text) = 1 Then
            My.Settings.PlayDate1Hour = "0" & tbHour1.Text

        Else
            My.Settings.PlayDate1Hour = tbHour1.Text

        End If

        If Len(tbMin1.Text) = 1 Then
            My.Settings.PlayDate1Min = "0" & tbMin1.Text

        Else
            My.Settings.PlayDate1Min = tbMin1.Text

        End If


        If Len(tbSec1.Text) = 1 Then
            My.Settings.PlayDate1Sec = "0" & tbSec1.Text

        Else
            My.Settings.PlayDate1Sec = tbSec1.Text

        End If

        ' Cyan marks the slot as saved, and writing the colour into settings lets Load show the
        ' same marker after a restart.
        tbHour1.BackColor = Color.Cyan
        tbMin1.BackColor = tbHour1.BackColor
        tbSec1.BackColor = tbHour1.BackColor
        My.Settings.tbPathcolor1 = tbHour1.BackColor

        ' NumericUpDown.Value is a Decimal and is converted to the setting's type on assignment.
        My.Settings.playDays1 = numDaysToPlay1.Value()

        ' With nothing selected, SelectedItem is Nothing and SelectedIndex is -1. Those are the
        ' values Load later puts back into the combo box.
        My.Settings.PlayDate1Path = cboPaths1.SelectedItem
        My.Settings.PlayDate1PathIndex = cboPaths1.SelectedIndex

        My.Settings.PlayDateActive1 = cbPlayDays1.Checked
        My.Settings.PlayDatecbRecord1 = cbRecord1.Checked
        My.Settings.cbLightOn1 = cbLightOn1.Checked
        My.Settings.tbPlayTimeLeft1 = tbPlayTimeLeft1.Text
        ' Val reads the leading number from the text, and multiplying by 60 gives seconds. For
        ' example, "2.5" becomes 150; Str gives " 150" with a leading space, which CInt still
        ' parses to 150. "3x" becomes 180, and "abc" becomes 0.
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft1) * 60)) 'convert minutes to seconds for timer
        ' Save persists every setting, not only the ones this slot just changed.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Repeats the slot 1 save on slot 2's controls, with the same padding, Cyan marker and
    ''' minutes-to-seconds conversion.
    ''' </summary>
    Private Sub btDate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate2.Click

        My.Settings.PlayDate2 = Format(Now(), "MM dd yyyy")
        My.Settings.PlayTime2 = Format(Now(), "HH mm ss")


        Dim slen As Integer = Len(tbHour2.Text)


        If Len(tbHour2.Text) = 1 Then
            My.Settings.PlayDate2Hour = "0" & tbHour2.Text

        Else
            My.Settings.PlayDate2Hour = tbHour2.Text

        End If

        If Len(tbMin2.Text) = 1 Then
            My.Settings.PlayDate2Min = "0" & tbMin2.Text

        Else
            My.Settings.PlayDate2Min = tbMin2.Text

        End If

        If Len(tbSec2.Text) = 1 Then
            My.Settings.PlayDate2Sec = "0" & tbSec2.Text

        Else
            My.Settings.PlayDate2Sec = tbSec2.Text

        End If

        tbHour2.BackColor = Color.Cyan
        tbMin2.BackColor = tbHour2.BackColor
        tbSec2.BackColor = tbHour2.BackColor
        My.Settings.tbPathcolor2 = tbHour2.BackColor

        My.Settings.playDays2 = numDaysToPlay2.Value()

        My.Settings.PlayDate2Path = cboPaths2.SelectedItem
        My.Settings.PlayDate2PathIndex = cboPaths2.SelectedIndex

        My.Settings.PlayDateActive2 = cbPlayDays2.Checked
        My.Settings.PlayDatecbRecord2 = cbRecord2.Checked
        My.Settings.cbLightOn2 = cbLightOn2.Checked
        My.Settings.tbPlayTimeLeft2 = tbPlayTimeLeft2.Text
        ' The direct text assignment is replaced on the next line, so only the converted seconds
        ' remain in PathTimeLeft.
        PathTimeLeft = My.Settings.tbPlayTimeLeft2
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft2) * 60)) 'convert minutes to seconds for timer

        My.Settings.Save()


    End Sub

    ''' <summary>
    ''' Slot 3 version of the same save. Like every slot handler, it overwrites PathTimeLeft, so
    ''' clicking slot 3 after slot 1 leaves slot 3's value in place.
    ''' </summary>
    Private Sub btDate3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate3.Click
        My.Settings.PlayDate3 = Format(Now(), "MM dd yyyy")
        My.Settings.PlayTime3 = Format(Now(), "HH mm ss")

        Dim slen As Integer = Len(tbHour3.Text)

        If Len(tbHour3.Text) = 1 Then
            My.Settings.PlayDate3Hour = "0" & tbHour3.Text

        Else
            My.Settings.PlayDate3Hour = tbHour3.Text

        End If

        If Len(tbMin3.Text) = 1 Then
            My.Settings.PlayDate3Min = "0" & tbMin3.Text

        Else
            My.Settings.PlayDate3Min = tbMin3.Text

        End If

        If Len(tbSec3.Text) = 1 Then
            My.Settings.PlayDate3Sec = "0" & tbSec3.Text

        Else
            My.Settings.PlayDate3Sec = tbSec3.Text

        End If

        tbHour3.BackColor = Color.Cyan
        tbMin3.BackColor = tbHour3.BackColor
        tbSec3.BackColor = tbHour3.BackColor
        My.Settings.tbPathcolor3 = tbHour3.BackColor

        My.Settings.playDays3 = numDaysToPlay3.Value()

        My.Settings.PlayDate3Path = cboPaths3.SelectedItem
        My.Settings.PlayDate3PathIndex = cboPaths3.SelectedIndex

        My.Settings.PlayDateActive3 = cbPlayDays3.Checked
        My.Settings.PlayDatecbRecord3 = cbRecord3.Checked
        My.Settings.cbLightOn3 = cbLightOn3.Checked
        My.Settings.tbPlayTimeLeft3 = tbPlayTimeLeft3.Text
        ' As in slot 2, this value is immediately replaced by the converted seconds below.
        PathTimeLeft = My.Settings.tbPlayTimeLeft3
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft3) * 60)) 'convert minutes to seconds for timer

        My.Settings.Save()



    End Sub

    ''' <summary>
    ''' Slot 4 version of the same save, writing the PlayDate4 settings and marking the slot Cyan.
    ''' </summary>
    Private Sub btDate4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate4.Click
        My.Settings.PlayDate4 = Format(Now(), "MM dd yyyy")

        My.Settings.PlayTime4 = Format(Now(), "HH mm ss")

        Dim slen As Integer = Len(tbHour4.Text)

        If Len(tbHour4.Text) = 1 Then
            My.Settings.PlayDate4Hour = "0" & tbHour4.Text

        Else
            My.Settings.PlayDate4Hour = tbHour4.Text

        End If

        If Len(tbMin4.Text) = 1 Then
            My.Settings.PlayDate4Min = "0" & tbMin4.Text

        Else
            My.Settings.PlayDate4Min = tbMin4.Text

        End If


        If Len(tbSec4.Text) = 1 Then
            My.Settings.PlayDate4Sec = "0" & tbSec4.Text

        Else
            My.Settings.PlayDate4Sec = tbSec4.Text

        End If

        tbHour4.BackColor = Color.Cyan
        tbMin4.BackColor = tbHour4.BackColor
        tbSec4.BackColor = tbHour4.BackColor
        My.Settings.tbPathcolor4 = tbHour4.BackColor

        My.Settings.playDays4 = numDaysToPlay4.Value()

        My.Settings.PlayDate4Path = cboPaths4.SelectedItem
        My.Settings.PlayDate4PathIndex = cboPaths4.SelectedIndex

        My.Settings.PlayDateActive4 = cbPlayDays4.Checked
        My.Settings.PlayDatecbRecord4 = cbRecord4.Checked
        My.Settings.cbLightOn4 = cbLightOn4.Checked
        My.Settings.tbPlayTimeLeft4 = tbPlayTimeLeft4.Text
        PathTimeLeft = My.Settings.tbPlayTimeLeft4
        ' For example, "10" in tbPlayTimeLeft4 gives Val 10, which becomes 600 seconds in
        ' PathTimeLeft.
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft4) * 60)) 'convert minutes to seconds for timer

        ' The settings are saved only after all of slot 4's values and PathTimeLeft have been set.
        My.Settings.Save()

    End Sub

End Class
