' Stand-in for the VideoCapX video capture ActiveX control (AxVIDEOCAPXLib / VIDEOCAPXLib), which
' cannot be had here. A plain Control with the members the program calls: it shows the chosen
' device and the text overlays, and "captures" by writing the capture file it is given.

Namespace VIDEOCAPXLib
    Public Enum VidCapProcAmpProperty
        VidProcAmp_Brightness = 0
    End Enum
End Namespace

Namespace AxVIDEOCAPXLib

    Public Class AxVideoCapX
        Inherits Control

        Public Class ProcAmpValues
            Private ReadOnly Values As New Collections.Generic.Dictionary(Of Integer, Integer)
            Default Public Property Item(ByVal Prop As Integer) As Integer
                Get
                    Dim v As Integer
                    Values.TryGetValue(Prop, v)
                    Return v
                End Get
                Set(ByVal value As Integer)
                    Values(Prop) = value
                End Set
            End Property
        End Class

        Private Class Overlay
            Public Text As String, X As Integer, Y As Integer, Font As Font, Color As Color
        End Class

        Private ReadOnly Overlays As New Collections.Generic.SortedDictionary(Of Integer, Overlay)
        Private CapStream As IO.FileStream

        Public VideoProcAmp As New ProcAmpValues
        Public Property VideoDeviceIndex As Integer = 0
        Public Property VideoCodecIndex As Integer
        Public Property AudioCodecIndex As Integer
        Public Property VideoCodecQuality As Integer
        Public Property CapFilename As String = ""
        Public Property Connected As Boolean
        Public Property Preview As Boolean
        Public Property DebugMode As Integer
        Public Property CapFileSizeMB As Integer

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public ReadOnly Property IsCapturing As Boolean
            Get
                Return CapStream IsNot Nothing
            End Get
        End Property

        Public Sub set_VideoProcAmp(ByVal Prop As VIDEOCAPXLib.VidCapProcAmpProperty, ByVal Value As Integer)
            VideoProcAmp(Prop) = Value
        End Sub

        Public Function get_VideoProcAmp(ByVal Prop As VIDEOCAPXLib.VidCapProcAmpProperty) As Integer
            Return VideoProcAmp(Prop)
        End Function

        ''' <summary>Draws Text at (X, Y); Color is an RGB value (red in the low byte).</summary>
        Public Function SetTextOverlay(ByVal Index As Integer, ByVal Text As String, ByVal X As Integer, ByVal Y As Integer, ByVal FontName As String, ByVal FontSize As Integer, ByVal RGBColor As Integer, ByVal Transparent As Object) As Integer
            Overlays(Index) = New Overlay With {.Text = Text, .X = X, .Y = Y, .Font = New Font(FontName, FontSize), .Color = ColorTranslator.FromWin32(RGBColor)}
            Invalidate()
            Return 0
        End Function

        Public Sub AllocCapFile(ByVal SizeMB As Integer)
            CapFileSizeMB = SizeMB
        End Sub

        ''' <summary>0 when capture started, -2 when no capture file is set, -1 when it can't be written.</summary>
        Public Function StartCapture() As Integer
            If CapFilename = "" Then Return -2
            Try
                CapStream = New IO.FileStream(CapFilename, IO.FileMode.Create)
            Catch ex As Exception
                Return -1
            End Try
            ' In this stub no video is recorded: the capture file gets only this one ASCII text
            ' line, whereas the VideoCapX control records video from the capture device into it.
            Dim Header = System.Text.Encoding.ASCII.GetBytes("capture device " & VideoDeviceIndex & " codec " & VideoCodecIndex & " started " & Now.ToString("s") & vbCrLf)
            CapStream.Write(Header, 0, Header.Length)
            Return 0
        End Function

        Public Sub StopCapture()
            If CapStream Is Nothing Then Exit Sub
            CapStream.Close()
            CapStream = Nothing
        End Sub

        Public Sub ShowVideoCrossbarDlg()
            ' In this stub this only shows a message box, whereas the VideoCapX control opens the
            ' capture device's crossbar dialog for choosing its input.
            MessageBox.Show("Video device " & VideoDeviceIndex & ": no capture card on this machine.", "Video Crossbar")
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString("Video device " & VideoDeviceIndex, Font, Brushes.Gray, 4, 4)
            For Each o In Overlays.Values
                Using b As New SolidBrush(o.Color)
                    e.Graphics.DrawString(o.Text, o.Font, b, o.X, o.Y)
                End Using
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            StopCapture()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
