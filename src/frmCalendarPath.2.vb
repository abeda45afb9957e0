' Lets the user store a picked date together with a path, and fills ten path drop-down lists from
' one pipe-separated string. The date handler saves the picked date's text and the first list's
' current text into user settings. GetPathSrting2 clears all ten lists and then fills each with
' the same pieces, leaving out the first piece. CleanPathSpaces strips space characters from a
' string.
Imports System.IO
Partial Public Class frmCalendarPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the shared Var value on each access, so later changes to it show up here.
    ''' </summary>
    Private ReadOnly Property RovioHttpAddress As String
        Get
            Return Var.IP_Address
        End Get
    End Property

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Dim pDateToAddToPath2 As Date
        Dim cDateToAddToPath2 As String

        ' The cast assumes the sender is a DateTimePicker; any other sender throws.
        pDateToAddToPath2 = DirectCast(sender, DateTimePicker).Value
        ' ToString uses the current culture's format, so the stored text depends on regional
        ' settings.
        cDateToAddToPath2 = pDateToAddToPath2.ToString

        My.Settings.PlayDate1 = cDateToAddToPath2
        ' The date is paired with whatever text the first path list shows at this moment.
        My.Settings.PlayDate1Path = cboPaths1.Text
        My.Settings.Save()


    End Sub

    Private Sub dtpDateSelection_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Public Sub GetPathSrting2(ByVal TheField As String, ByVal ThePathString As String)
        'This function takes the string of paths from settings and breaks it down into it's parts

        Dim temp As Integer
        Dim sPathClr As String = ThePathString
        Dim sPathArray() As String
        Dim sPaths() As String = Nothing
        Dim spArray() As String = Nothing
        Dim spathAry As String = sPathClr
        ' For "A|B|C" the pieces land in slots 1 to 3, piece "A" is skipped, and every list gets B
        ' and C; an empty string yields one empty piece, which is skipped.
        sPaths = spathAry.Split("|"c)
        ' Counting starts at 1 and slot 0 is unused, so the array gets one slot for every piece
        ' plus slot 0.
        ReDim sPathArray(sPaths.Length)

        ' Clearing first keeps repeated calls from piling up duplicate entries.
        cboPaths1.Items.Clear()
        cboPaths2.Items.Clear()
        cboPaths3.Items.Clear()
        cboPaths4.Items.Clear()
        cboPaths5.Items.Clear()
        cboPaths6.Items.Clear()
        cboPaths7.Items.Clear()
        cboPaths8.Items.Clear()
        cboPaths9.Items.Clear()
        cboPaths10.Items.Clear()


        For Each sPath As String In sPaths
            temp += 1
            sPathArray(temp) = sPath

            If temp <> 1 Then

                cboPaths1.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths2.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths3.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths4.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths5.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths6.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths7.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths8.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths9.Items.Add(sPathArray(temp))

            End If
            If temp <> 1 Then

                cboPaths10.Items.Add(sPathArray(temp))

            End If

        Next


    End Sub
    Public Function CleanPathSpaces(ByVal pString As String) As String

        Dim x As Integer
        Dim lenName As Integer
        Dim newName As String
        newName = ""
        lenName = Len(pString)
        ' Mid counts from 1; for " a b " only "a" and "b" are kept, giving "ab", while tabs and
        ' other whitespace stay.
        For x = 1 To lenName
            If Mid(pString, x, 1) <> " " Then
                newName = newName & Mid(pString, x, 1)
            End If
        Next
        Return newName

    End Function
    Public Sub CleanPathSpaces()
        CleanPathSpaces()
    End Sub


End Class
