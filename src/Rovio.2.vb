' Helpers for the Rovio form: two functions pull a number out of a status string whose fields are
' written as a name followed by a value and ended by "|", two convert between strings and ASCII
' bytes, and one returns a colour-inverted copy of an image. None of them keep state between
' calls.
Imports System.IO.Ports     ' Needed for SerialPort
Imports System.Threading   ' Needed for Thread
Imports System.Text        ' Needed for StringBuilder, which is used to build text strings incrementally from parts.
Imports System.Data.Odbc
Imports System.Text.RegularExpressions ' Regular expressions do pattern matching
Imports System.Net.Sockets
Imports System.Identity
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Threading.Thread   ' Needed for Thread
Imports System.Runtime.InteropServices

Imports System.DirectoryServices
Imports System.Security
Imports System.Drawing.Drawing2D
Imports System.Management
Imports Microsoft.Win32


Imports System.Timers

Imports System.Net.Mail


Partial Public Class Rovio

    Inherits System.Windows.Forms.Form


#Region " Code added to add UserControl to a forms namespace "

    ''' <summary>
    ''' WithEvents lets methods in this class that are declared with Handles RO.&lt;event&gt;
    ''' receive events raised by this instance.
    ''' </summary>
    Private WithEvents RO As New RovioFunctions


    Private ReadOnly Property RovioHttpAddress() As String

        Get
            Return Me.IP_Address
        End Get

    End Property


    ''' <summary>
    ''' Finds the first occurrence of TheField and the next "|" after it, then converts the text in
    ''' between with Val and CInt. For example, field "batt=" in "x|batt=12|" gives IndexField 3,
    ''' TheEnding 10, StartIndex 8 and text "12", so it returns 12. It returns -1 when the field or
    ''' its ending "|" is absent.
    ''' </summary>
    Private Function WowweeStringValue(ByVal TheField As String, ByVal TheStatusString As String) As Integer

        Dim IndexField As Integer
        Dim TheEnding As Integer

        IndexField = InStr(TheStatusString, TheField)

        If IndexField > 0 Then
            ' Great, we found the phrase.
            ' Now find the end of this line.
            TheEnding = InStr(IndexField, TheStatusString, "|")
            If (TheEnding > 0) Then
                Dim StartIndex As Integer
                StartIndex = IndexField + Len(TheField)

                Return CInt(Val(Mid(TheStatusString, StartIndex, TheEnding - StartIndex)))
            End If
        End If

        Return -1

    End Function

    ''' <summary>
    ''' Uses the same search as WowweeStringValue, but CSng converts the whole substring instead of
    ''' stopping at the first non-digit as Val does. A missing field returns 0, which cannot be told
    ''' apart from a real value of 0.
    ''' </summary>
    Private Function WowweeStringRealValue(ByVal TheField As String, ByVal TheStatusString As String) As Single

        Dim IndexField As Integer
        Dim TheEnding As Integer

        IndexField = InStr(TheStatusString, TheField)

        If IndexField > 0 Then
            ' Great, we found the phrase.
            ' Now find the end of this line.
            TheEnding = InStr(IndexField, TheStatusString, "|")
            If (TheEnding > 0) Then
                Dim StartIndex As Integer
                StartIndex = IndexField + Len(TheField)

                Return CSng(Mid(TheStatusString, StartIndex, TheEnding - StartIndex))
            End If
        End If

        Return 0

    End Function


    ''' <summary>
    ''' ASCIIEncoding turns any character outside the 7-bit range into "?".
    ''' </summary>
    Private Shared Function StrToByteArray(ByVal str As String) As Byte()

        Dim encoding As New System.Text.ASCIIEncoding()
        Return encoding.GetBytes(str)

    End Function

    Private Shared Function ByteArrayToString(ByRef b As Byte()) As String
        Dim encoding As New System.Text.ASCIIEncoding()
        Return New String(encoding.GetChars(b))
    End Function

    Public Function InvertColors(ByVal Image As Image) As Image

        Dim AtributeList As New ImageAttributes()
        ' The three -1 entries negate red, green and blue, and the bottom row adds 1 to each, so
        ' every channel c becomes 1 - c (255 turns into 0, and 0 into 255). Alpha is unchanged.
        Dim Matrix As ColorMatrix = New ColorMatrix(New Single()() _
           {New Single() {-1, 0, 0, 0, 0}, _
            New Single() {0, -1, 0, 0, 0}, _
            New Single() {0, 0, -1, 0, 0}, _
            New Single() {0, 0, 0, 1, 0}, _
            New Single() {1, 1, 1, 0, 1}})
        AtributeList.SetColorMatrix(Matrix)
        Dim Bitmap As New Bitmap(Image.Width, Image.Height, _
           Imaging.PixelFormat.Format32bppArgb)
        Dim Graphic As Graphics = Graphics.FromImage(Bitmap)
        Graphic.DrawImage(Image, New Rectangle(0, 0, Bitmap.Width, _
           Bitmap.Height), 0, 0, Image.Width, Image.Height, _
           GraphicsUnit.Pixel, AtributeList)
        Graphic.Dispose()
        AtributeList.Dispose()
        ' The caller gets a new bitmap and must dispose it. The input image is left undisposed.
        Return Bitmap

    End Function

#End Region

End Class
