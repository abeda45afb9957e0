' Saves the schedule slots, options and video folder of frmCalendarPath into My.Settings as the
' user acts on the form. Each btDateN_Click for slots 5 to 10 stamps the current date and time and
' zero-pads the typed time parts. It then copies the slot's path choice, day count and checkboxes,
' sets PathTimeLeft from the play-time box, and saves; slots 9 and 10 have only a minute box. A
' slot's time boxes turn cyan on save and white again in tbHourN_Enter, and each color is stored
' as tbPathcolorN. Checkbox Click handlers and the folder dialog write their own setting and save
' at once, and FnCleanTime strips colons into the shared playtimestring field.
Partial Public Class frmCalendarPath
    Inherits System.Windows.Forms.Form


    Private Sub btDate5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate5.Click
        ' Stamps when the slot was saved. The date is month, day and four-digit year, and the time
        ' uses the 24-hour clock, with each part separated by spaces rather than slashes or
        ' colons.
        My.Settings.PlayDate5 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime5 = Format(Now, "HH mm ss")

        Dim L As Integer = Len(tbHour5.Text)

        ' A single character is padded to two, so 7 becomes 07. Empty text stays empty, and longer
        ' text such as 123 is stored exactly as typed, with no range check on hours, minutes or
        ' seconds.
        If Len(tbHour5.Text) = 1 Then
            My.Settings.PlayDate5Hour = "0" & tbHour5.Text
        Else
            My.Settings.PlayDate5Hour = tbHour5.Text
        End If

        If Len(tbMin5.Text) = 1 Then
            My.Settings.PlayDate5Min = "0" & tbMin5.Text
        Else
            My.Settings.PlayDate5Min = tbMin5.Text
        End If

        If Len(tbSec5.Text) = 1 Then
            My.Settings.PlayDate5Sec = "0" & tbSec5.Text
        Else
            My.Settings.PlayDate5Sec = tbSec5.Text
        End If

        ' Cyan marks the slot's three time boxes as saved, and tbHour5_Enter turns them white
        ' again. Min and Sec copy the hour box's color, so the three always match and one stored
        ' color describes them all.
        tbHour5.BackColor = Color.Cyan
        tbMin5.BackColor = tbHour5.BackColor
        tbSec5.BackColor = tbHour5.BackColor

        My.Settings.tbPathcolor5 = tbHour5.BackColor
        My.Settings.playDays5 = numDaysToPlay5.Value
        ' With nothing chosen in cboPaths5, SelectedItem is Nothing and SelectedIndex is -1, and
        ' both are stored as they are.
        My.Settings.PlayDate5Path = cboPaths5.SelectedItem
        My.Settings.PlayDate5PathIndex = cboPaths5.SelectedIndex
        My.Settings.PlayDateActive5 = cbPlayDays5.Checked
        My.Settings.PlayDatecbRecord5 = cbRecord5.Checked
        My.Settings.cbLightOn5 = cbLightOn5.Checked

        ' Val reads an empty or non-numeric box as 0, so Save below is always reached.
        My.Settings.tbPlayTimeLeft5 = CInt(Val(tbPlayTimeLeft5.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft5
        ' PathTimeLeft ends as the stored whole number times 60, so 5 gives 300 and 0 gives 0. Str
        ' puts a leading space before a non-negative number, and CInt accepts that space when it
        ' parses the text back.
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft5) * 60))
        ' One Save writes every value set above at once. Until it runs, the new values exist only
        ' in memory.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Same steps as btDate5_Click, applied to slot 6's boxes, combo and checkboxes and to the
    ''' settings ending in 6.
    ''' </summary>
    Private Sub btDate6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate6.Click
        My.Settings.PlayDate6 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime6 = Format(Now, "HH mm ss")

        Dim L As Integer = Len(tbHour6.Text)

        If Len(tbHour6.Text) = 1 Then
            My.Settings.PlayDate6Hour = "0" & tbHour6.Text
        Else
            My.Settings.PlayDate6Hour = tbHour6.Text
        End If

        If Len(tbMin6.Text) = 1 Then
            My.Settings.PlayDate6Min = "0" & tbMin6.Text
        Else
            My.Settings.PlayDate6Min = tbMin6.Text
        End If

        If Len(tbSec6.Text) = 1 Then
            My.Settings.PlayDate6Sec = "0" & tbSec6.Text
        Else
            My.Settings.PlayDate6Sec = tbSec6.Text
        End If

        tbHour6.BackColor = Color.Cyan
        tbMin6.BackColor = tbHour6.BackColor
        tbSec6.BackColor = tbHour6.BackColor

        My.Settings.tbPathcolor6 = tbHour6.BackColor
        My.Settings.playDays6 = numDaysToPlay6.Value
        My.Settings.PlayDate6Path = cboPaths6.SelectedItem
        My.Settings.PlayDate6PathIndex = cboPaths6.SelectedIndex
        My.Settings.PlayDateActive6 = cbPlayDays6.Checked
        My.Settings.PlayDatecbRecord6 = cbRecord6.Checked
        My.Settings.cbLightOn6 = cbLightOn6.Checked

        My.Settings.tbPlayTimeLeft6 = CInt(Val(tbPlayTimeLeft6.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft6
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft6) * 60))
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Same steps as btDate5_Click, for slot 7 and the settings ending in 7.
    ''' </summary>
    Private Sub btDate7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate7.Click
        My.Settings.PlayDate7 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime7 = Format(Now, "HH mm ss")

        Dim L As Integer = Len(tbHour7.Text)

        If Len(tbHour7.Text) = 1 Then
            My.Settings.PlayDate7Hour = "0" & tbHour7.Text
        Else
            My.Settings.PlayDate7Hour = tbHour7.Text
        End If

        If Len(tbMin7.Text) = 1 Then
            My.Settings.PlayDate7Min = "0" & tbMin7.Text
        Else
            My.Settings.PlayDate7Min = tbMin7.Text
        End If

        If Len(tbSec7.Text) = 1 Then
            My.Settings.PlayDate7Sec = "0" & tbSec7.Text
        Else
            My.Settings.PlayDate7Sec = tbSec7.Text
        End If

        tbHour7.BackColor = Color.Cyan
        tbMin7.BackColor = tbHour7.BackColor
        tbSec7.BackColor = tbHour7.BackColor

        My.Settings.tbPathcolor7 = tbHour7.BackColor
        My.Settings.playDays7 = numDaysToPlay7.Value
        My.Settings.PlayDate7Path = cboPaths7.SelectedItem
        My.Settings.PlayDate7PathIndex = cboPaths7.SelectedIndex
        My.Settings.PlayDateActive7 = cbPlayDays7.Checked
        My.Settings.PlayDatecbRecord7 = cbRecord7.Checked
        My.Settings.cbLightOn7 = cbLightOn7.Checked

        My.Settings.tbPlayTimeLeft7 = CInt(Val(tbPlayTimeLeft7.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft7
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft7) * 60))
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as btDate5_Click, for slot 8 and the settings ending in 8.
    ''' </summary>
    Private Sub btDate8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate8.Click
        My.Settings.PlayDate8 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime8 = Format(Now, "HH mm ss")

        Dim L As Integer = Len(tbHour8.Text)

        If Len(tbHour8.Text) = 1 Then
            My.Settings.PlayDate8Hour = "0" & tbHour8.Text
        Else
            My.Settings.PlayDate8Hour = tbHour8.Text
        End If

        If Len(tbMin8.Text) = 1 Then
            My.Settings.PlayDate8Min = "0" & tbMin8.Text
        Else
            My.Settings.PlayDate8Min = tbMin8.Text
        End If

        If Len(tbSec8.Text) = 1 Then
            My.Settings.PlayDate8Sec = "0" & tbSec8.Text
        Else
            My.Settings.PlayDate8Sec = tbSec8.Text
        End If

        tbHour8.BackColor = Color.Cyan
        tbMin8.BackColor = tbHour8.BackColor
        tbSec8.BackColor = tbHour8.BackColor

        My.Settings.tbPathcolor8 = tbHour8.BackColor
        My.Settings.playDays8 = numDaysToPlay8.Value
        My.Settings.PlayDate8Path = cboPaths8.SelectedItem
        My.Settings.PlayDate8PathIndex = cboPaths8.SelectedIndex
        My.Settings.PlayDateActive8 = cbPlayDays8.Checked
        My.Settings.PlayDatecbRecord8 = cbRecord8.Checked
        My.Settings.cbLightOn8 = cbLightOn8.Checked


        My.Settings.tbPlayTimeLeft8 = CInt(Val(tbPlayTimeLeft8.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft8
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft8) * 60))

        My.Settings.Save()
    End Sub

    Private Sub cbPlayDays2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays2.CheckedChanged
    End Sub


    ''' <summary>
    ''' Rebuilds the text character by character and keeps all but colons, so 12:30:05 becomes
    ''' 123005. Callers get the cleaned text through the form-level playtimestring, because the
    ''' function's own return value is never assigned.
    ''' </summary>
    Public Function FnCleanTime(ByVal pString As String) As String
        Dim i As Integer
        Dim J As Integer
        Dim Result As String = ""
        J = Len(pString)
        For i = 1 To J
            ' Mid is 1-based, so i runs from 1 to the length. For an empty string the loop does
            ' not run at all.
            If Mid(pString, i, 1) = ":" Then
                'nothing
            Else
                Result = Result & Mid(pString, i, 1)
            End If
        Next
        ' An input with no colons is copied unchanged, and an input made only of colons leaves
        ' playtimestring empty.
        playtimestring = Result
    End Function


    ''' <summary>
    ''' Wired to tbMin8.TextChanged despite its name, and does nothing.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMin8.TextChanged

    End Sub

    Private Sub cbGoHome_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbGoHome.CheckedChanged

    End Sub

    ''' <summary>
    ''' Click is raised by the user's click but not when code sets Checked, so filling the box from
    ''' settings does not write the setting back. Both branches save straight away.
    ''' </summary>
    Private Sub cbGoHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbGoHome.Click
        If cbGoHome.Checked Then

            My.Settings.cbghome = True
            My.Settings.Save()
        Else
            My.Settings.cbghome = False
            My.Settings.Save()
        End If

    End Sub


    ''' <summary>
    ''' Entering slot 1's hour box returns all three of its time boxes to white and stores that
    ''' color as tbPathcolor1 right away. The slot stays white until its save handler turns it cyan
    ''' again.
    ''' </summary>
    Private Sub tbHour1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour1.Enter

        tbHour1.BackColor = Color.White
        tbMin1.BackColor = tbHour1.BackColor
        tbSec1.BackColor = tbHour1.BackColor
        My.Settings.tbPathcolor1 = tbHour1.BackColor
        My.Settings.Save()

    End Sub

    Private Sub tbHour1_TextChanged(sender As Object, e As EventArgs) Handles tbHour1.TextChanged

    End Sub

    Private Sub tbHour2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour2.Enter

        tbHour2.BackColor = Color.White
        tbMin2.BackColor = tbHour2.BackColor
        tbSec2.BackColor = tbHour2.BackColor
        My.Settings.tbPathcolor2 = tbHour2.BackColor
        My.Settings.Save()

    End Sub

    Private Sub tbHour3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour3.Enter

        tbHour3.BackColor = Color.White
        tbMin3.BackColor = tbHour3.BackColor
        tbSec3.BackColor = tbHour3.BackColor

        My.Settings.tbPathcolor3 = tbHour3.BackColor
        My.Settings.Save()
    End Sub

    Private Sub tbHour4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour4.Enter

        tbHour4.BackColor = Color.White
        tbMin4.BackColor = tbHour4.BackColor
        tbSec4.BackColor = tbHour4.BackColor
        My.Settings.tbPathcolor4 = tbHour4.BackColor
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Clears the cyan that btDate5_Click sets, and saves the white color at once.
    ''' </summary>
    Private Sub tbHour5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour5.Enter


        tbHour5.BackColor = Color.White
        tbMin5.BackColor = tbHour5.BackColor
        tbSec5.BackColor = tbHour5.BackColor
        My.Settings.tbPathcolor5 = tbHour5.BackColor
        My.Settings.Save()

    End Sub

    Private Sub tbHour6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour6.Enter

        tbHour6.BackColor = Color.White
        tbMin6.BackColor = tbHour6.BackColor
        tbSec6.BackColor = tbHour6.BackColor
        My.Settings.tbPathcolor6 = tbHour6.BackColor
        My.Settings.Save()
    End Sub

    Private Sub tbHour7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour7.Enter

        tbHour7.BackColor = Color.White
        tbMin7.BackColor = tbHour7.BackColor
        tbSec7.BackColor = tbHour7.BackColor
        My.Settings.tbPathcolor7 = tbHour7.BackColor
        My.Settings.Save()

    End Sub

    Private Sub tbHour8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour8.Enter

        tbHour8.BackColor = Color.White
        tbMin8.BackColor = tbHour8.BackColor
        tbSec8.BackColor = tbHour8.BackColor

        My.Settings.tbPathcolor8 = tbHour8.BackColor
        My.Settings.Save()

    End Sub

    Private Sub tbHour2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHour2.TextChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLightOn7.CheckedChanged

    End Sub

    ''' <summary>
    ''' Clicking the text box opens the folder dialog, starting at c:\ within a Desktop root. On OK,
    ''' the form field, the box's text and the stored setting all receive the same path. On Cancel,
    ''' none of them change.
    ''' </summary>
    Private Sub tbPathToSaveVideoFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPathToSaveVideoFile.Click
        Dim fbs As New System.Windows.Forms.FolderBrowserDialog
        With fbs
            .RootFolder = Environment.SpecialFolder.Desktop
            .SelectedPath = "c:\"
            .Description = "Select the source directory"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                tbPathToSaveVideoFileName = .SelectedPath
                tbPathToSaveVideoFile.Text = .SelectedPath
                My.Settings.tbPathToSaveVideoFileName = .SelectedPath
                My.Settings.Save()
            End If


        End With

    End Sub

    ''' <summary>
    ''' Performs the same dialog and three updates as the text box Click handler, but can be called
    ''' from other code.
    ''' </summary>
    Public Sub savepath()
        Dim fbs As New System.Windows.Forms.FolderBrowserDialog
        With fbs
            .RootFolder = Environment.SpecialFolder.Desktop
            .SelectedPath = "c:\"
            .Description = "Select the source directory"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then

                tbPathToSaveVideoFileName = .SelectedPath
                tbPathToSaveVideoFile.Text = .SelectedPath
                My.Settings.tbPathToSaveVideoFileName = .SelectedPath
                My.Settings.Save()

            End If

        End With
    End Sub



    Private Sub tbPathToSaveVideoFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPathToSaveVideoFile.TextChanged

    End Sub

    ''' <summary>
    ''' Slots 9 and 10 store a minute value only, so there is no hour or second padding and no
    ''' days-to-play count here.
    ''' </summary>
    Private Sub btDate9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate9.Click
        My.Settings.PlayDate9 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime9 = Format(Now, "HH mm ss")

        If Len(tbMin9.Text) = 1 Then
            My.Settings.PlayDate9Min = "0" & tbMin9.Text
        Else
            My.Settings.PlayDate9Min = tbMin9.Text
        End If


        ' Only the minute box is colored, and its color is stored as tbPathcolor9.
        tbMin9.BackColor = Color.Cyan

        My.Settings.tbPathcolor9 = tbMin9.BackColor
        My.Settings.PlayDate9Path = cboPaths9.SelectedItem
        My.Settings.PlayDate9PathIndex = cboPaths9.SelectedIndex
        My.Settings.PlayDateActive9 = cbPlayDays9.Checked
        My.Settings.PlayDatecbRecord9 = cbRecord9.Checked
        My.Settings.cbLightOn9 = cbLightOn9.Checked
        ' cbPlayDays9 receives the checkbox state, the same value that PlayDateActive9 got above.
        If cbPlayDays9.Checked Then
            My.Settings.cbPlayDays9 = cbPlayDays9.Checked
        Else
            My.Settings.cbPlayDays9 = cbPlayDays9.Checked
        End If

        ' Same conversion as slot 5: empty or non-numeric text is 0, and the value times 60 goes
        ' into PathTimeLeft.
        My.Settings.tbPlayTimeLeft9 = CInt(Val(tbPlayTimeLeft9.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft9
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft9) * 60))
        My.Settings.Save()
    End Sub

    Private Sub btDate10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDate10.Click
        My.Settings.PlayDate10 = Format(Now, "MM dd yyyy")
        My.Settings.PlayTime10 = Format(Now, "HH mm ss")

        If Len(tbMin10.Text) = 1 Then
            My.Settings.PlayDate10Min = "0" & tbMin10.Text
        Else
            My.Settings.PlayDate10Min = tbMin10.Text
        End If


        tbMin10.BackColor = Color.Cyan

        My.Settings.tbPathcolor10 = tbMin10.BackColor
        My.Settings.PlayDate10Path = cboPaths10.SelectedItem
        My.Settings.PlayDate10PathIndex = cboPaths10.SelectedIndex
        My.Settings.PlayDateActive10 = cbPlayDays10.Checked
        My.Settings.PlayDatecbRecord10 = cbRecord10.Checked
        My.Settings.cbLightOn10 = cbLightOn10.Checked
        If cbPlayDays10.Checked Then
            My.Settings.cbPlayDays10 = cbPlayDays10.Checked
        Else
            My.Settings.cbPlayDays10 = cbPlayDays10.Checked
        End If

        My.Settings.tbPlayTimeLeft10 = CInt(Val(tbPlayTimeLeft10.Text))
        PathTimeLeft = My.Settings.tbPlayTimeLeft10
        PathTimeLeft = CInt(Str(Val(My.Settings.tbPlayTimeLeft10) * 60))
        My.Settings.Save()
    End Sub

    Private Sub cbPlayDays8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays8.CheckedChanged

    End Sub

    Private Sub cbPlayDays9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays9.CheckedChanged

    End Sub

    ''' <summary>
    ''' Saves cbPlayDays9 as soon as the box is clicked, without waiting for btDate9_Click. A later
    ''' btDate9_Click writes the same value again, along with PlayDateActive9.
    ''' </summary>
    Private Sub cbPlayDays9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays9.Click
        If cbPlayDays9.Checked Then
            My.Settings.cbPlayDays9 = True
        Else
            My.Settings.cbPlayDays9 = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub cbPlayDays10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays10.CheckedChanged

    End Sub

    ''' <summary>
    ''' Same immediate save as cbPlayDays9_Click, for slot 10.
    ''' </summary>
    Private Sub cbPlayDays10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlayDays10.Click
        If cbPlayDays10.Checked Then
            My.Settings.cbPlayDays10 = True
        Else
            My.Settings.cbPlayDays10 = False
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Click rather than CheckedChanged, so only a user click stores SentryRotate and saves it.
    ''' </summary>
    Private Sub cbSentryRotate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSentryRotate.Click
        If cbSentryRotate.Checked Then
            My.Settings.SentryRotate = True
        Else
            My.Settings.SentryRotate = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub cbSentryRotate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSentryRotate.CheckedChanged

    End Sub

    Private Sub tbPlayTimeLeft1_TextChanged(sender As Object, e As EventArgs) Handles tbPlayTimeLeft1.TextChanged

    End Sub

    Private Sub btSetRotateDelay_Click(sender As Object, e As EventArgs) Handles btSetRotateDelay.Click
        ' Empty or non-numeric text is 0 (no rotation). Decimal text is rounded to a whole number.
        My.Settings.RotateDelay = CInt(Val(tbRotateDelay.Text))
        ' CInt rounds halves to the even neighbour, so 2.5 becomes 2 and 3.5 becomes 4.
        My.Settings.Save()
    End Sub
End Class
