' Helpers for the control form that pull numeric fields out of pipe-delimited status text, decode
' ASCII bytes, download a URL to disk and adjust images. Two parsers share one lookup: find the
' field name, then take text up to the next "|". Three image routines work differently:
' InvertColors and Brighten draw into a new bitmap, while Invert rewrites the bitmap it is given.
Imports System.Text
Imports System.Security.Cryptography
Imports System.Timers
Imports System.Runtime.InteropServices

Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    Private WithEvents T1 As Timers.Timer

    Private ReadOnly Property RovioHttpAddress() As String
        Get
            Return Var.IP_Address
        End Get
    End Property

    ''' <summary>
    ''' Takes the text between the end of the field name and the first "|" at or after the match,
    ''' and converts it with Val. For "a=1|x=42|" and field "x=", the match is at 5, the pipe at 9
    ''' and the text starts at 7, so "42" gives 42. Non-numeric text gives 0 through Val.
    ''' </summary>
    Friend Function WowweeStringValue(ByVal TheField As String, ByVal TheStatusString As String) As Int32
        Dim FindStart = InStr(TheStatusString, TheField)
        If (FindStart > 0) Then
            Dim FindSemicolon = InStr(FindStart, TheStatusString, "|")
            ' A final field with no trailing pipe is treated as missing.
            If (FindSemicolon > 0) Then
                Dim TheTextStart = FindStart + Len(TheField)
                Dim RetStr = Mid(TheStatusString, TheTextStart, FindSemicolon - TheTextStart)
                Return Val(RetStr)
            End If
        End If
        Return -1 ' a value we will never see (since the serial number has to be < maxint
    End Function

    ''' <summary>
    ''' Same lookup as WowweeStringValue, but CSng throws on non-numeric text. A missing field gives
    ''' 0.0, which cannot be told apart from a real zero.
    ''' </summary>
    Private Function WowweeStringRealValue(ByVal TheField As String, ByVal TheStatusString As String) As Single
        Dim FindStart = InStr(TheStatusString, TheField)
        If (FindStart > 0) Then
            Dim FindSemicolon = InStr(FindStart, TheStatusString, "|")
            If (FindSemicolon > 0) Then
                Dim TheTextStart = FindStart + Len(TheField)
                Dim RetStr = Mid(TheStatusString, TheTextStart, FindSemicolon - TheTextStart)
                Return CSng(RetStr)
            End If
        End If
        Return 0.0
    End Function

    ''' <summary>
    ''' ASCIIEncoding turns every byte above 127 into "?".
    ''' </summary>
    Private Shared Function ByteArrayToString(ByRef b() As Byte) As String
        Dim asci As System.Text.ASCIIEncoding = New System.Text.ASCIIEncoding()
        Return New String(asci.GetChars(b))
    End Function

    'Style 1 - Invert colors
    Public Function InvertColors(ByVal Image As Image) As Image
        ' The diagonal negates R, G and B, and the bottom row adds 1 back, so each channel becomes
        ' 1 minus its value while alpha stays. For example, red 200 becomes 55.
        Dim matColorMatrix As System.Drawing.Imaging.ColorMatrix = New System.Drawing.Imaging.ColorMatrix(New Single()() _
       {New Single() {-1, 0, 0, 0, 0},
        New Single() {0, -1, 0, 0, 0},
        New Single() {0, 0, -1, 0, 0},
        New Single() {0, 0, 0, 1, 0},
        New Single() {1, 1, 1, 0, 1}})
        Dim iaAttributes As System.Drawing.Imaging.ImageAttributes = New System.Drawing.Imaging.ImageAttributes()
        iaAttributes.SetColorMatrix(matColorMatrix)

        Dim bmpResult As System.Drawing.Bitmap = New System.Drawing.Bitmap(Image.Width, Image.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        ' Copying the resolution keeps DrawImage from rescaling the source by a DPI difference.
        bmpResult.SetResolution(Image.HorizontalResolution, Image.VerticalResolution)
        Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmpResult)
        g.DrawImage(Image, New System.Drawing.Rectangle(0, 0, bmpResult.Width, bmpResult.Height), 0, 0, Image.Width, Image.Height, System.Drawing.GraphicsUnit.Pixel, iaAttributes)
        g.Dispose()

        iaAttributes.Dispose()

        Return bmpResult
    End Function

    Private Function Brighten( _
 ByVal Source As System.Drawing.Image, _
 ByVal Alpha As Integer) As System.Drawing.Bitmap
        If IsNothing(Source) Then
            Throw New System.NullReferenceException("Sourceに値が設定されていません。")
        End If
        If (Alpha < -255) OrElse (255 < Alpha) Then
            Throw New System.ArgumentException("Alphaは-255 から255 の範囲で指定してください。")
        End If

        Dim Result As New System.Drawing.Bitmap( _
            Source.Width, Source.Height)
        Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Result)
        g.DrawImage(Source, New System.Drawing.Point(0, 0))
        Dim b As System.Drawing.SolidBrush
        ' A positive Alpha overlays white at that opacity, so 128 moves each pixel about halfway
        ' to white. Otherwise black is overlaid at opacity -Alpha, and 0 leaves the image
        ' unchanged.
        If (0 < Alpha) Then
            b = New System.Drawing.SolidBrush( _
                System.Drawing.Color.FromArgb(Alpha, 255, 255, 255))
            g.FillRectangle(b, Source.GetBounds( _
                System.Drawing.GraphicsUnit.Pixel))
        Else
            b = New System.Drawing.SolidBrush( _
                System.Drawing.Color.FromArgb(-Alpha, 0, 0, 0))
            g.FillRectangle(b, Source.GetBounds( _
                System.Drawing.GraphicsUnit.Pixel))
        End If
        b.Dispose()
        g.Dispose()
        Return Result
    End Function

    Public Function DownloadFile(ByVal URL As String, ByVal LocalFilename As String) As Boolean
        Dim lngRetVal As Long
        Dim bReturnValue As Boolean

        lngRetVal = URLDownloadToFile(Nothing, URL, LocalFilename, Nothing, Nothing)

        ' Success is reported only for a zero return code. Any other code leaves the default
        ' False.
        If lngRetVal = 0 Then
            bReturnValue = True
        End If

        Return bReturnValue
    End Function

    ''' <summary>
    ''' Works in place on the caller's bitmap and returns the same object. GetPixel and SetPixel are
    ''' called for every pixel.
    ''' </summary>
    Function Invert(image As Bitmap, InvertAlpha As Boolean) As Bitmap
        For x As Integer = 0 To image.Width - 1
            For y As Integer = 0 To image.Height - 1
                Dim currentPixel As Color = image.GetPixel(x, y)
                Dim newPixel As Color

                ' This branch also flips transparency, so a fully opaque pixel becomes fully
                ' transparent.
                If InvertAlpha Then
                    newPixel = Color.FromArgb(255 - currentPixel.A, 255 - currentPixel.R, 255 - currentPixel.G, 255 - currentPixel.B)
                Else
                    newPixel = Color.FromArgb(currentPixel.A, 255 - currentPixel.R, 255 - currentPixel.G, 255 - currentPixel.B)
                End If

                image.SetPixel(x, y, newPixel)
            Next
        Next

        Return image
    End Function

End Class
