' Stand-in for the camera robot device. It answers the robot's HTTP requests on 127.0.0.1 from a
' small state (head, light, dock, tuning, paths, camera settings) that the requests change, so the
' program can run and be tested without the device.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading

Public Class RobotServer
    ' head_position values for the three head commands (drive 11, 13, 12).
    Public Const HeadUp As Integer = 65
    Public Const HeadMiddle As Integer = 135
    Public Const HeadDown As Integer = 204
    ' The program's path list holds at most 14 names.
    Public Const MaxPaths As Integer = 14

    Public ReadOnly Port As Integer
    Public ReadOnly User As String
    Public ReadOnly Password As String
    Public ReadOnly Mac As String

    ' Robot state: changed by the requests, reported by GetVer, GetMac, status, tuning and paths.
    Public Version As String = "1.0001"
    Public HeadPosition As Integer = HeadDown
    Public LightOn As Boolean
    Public LightLeft, LightRight, LightRear As Integer
    Public Charging As Integer              ' 80 = docked and charging, 0 = roaming
    Public Battery As Integer = 120
    Public WifiSignal As Integer = 200
    Public NavSignal As Integer = 9000
    Public Drive, Speed As Integer          ' last drive command
    Public Angle As Double
    Public HomeSet As Boolean
    Public IrOn As Boolean = True           ' IR obstacle radar
    Public Resolution As Integer = 2
    Public Compression As Integer = 1
    Public FrameRate As Integer = 25
    Public Brightness As Integer = 6
    Public SpeakerVolume As Integer = 15
    Public MicVolume As Integer = 15
    Public LastLed As String = ""           ' last /mcu parameters value
    Public LastEmail As String = ""
    Public Reboots As Integer
    Public Frames As Integer                ' pictures served so far
    Public Recording As Boolean
    Public Playing As String = ""           ' path being played, "" when none
    Public Paused As Boolean
    Public ReadOnly Tuning As New Dictionary(Of String, Integer)
    Public ReadOnly Camera As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) ' Brightness, Contrast, NightMode

    Private ReadOnly pathList As New List(Of String)
    Private ReadOnly requestList As New List(Of String)
    Private ReadOnly lockObj As New Object
    Private listener As HttpListener

    Public Sub New(ByVal port As Integer, ByVal user As String, ByVal password As String, ByVal mac As String)
        Me.Port = port
        Me.User = user
        Me.Password = password
        Dim hex As String = mac.Replace(":", "").Replace("-", "").ToUpperInvariant()
        Me.Mac = String.Join(":", Enumerable.Range(0, 6).Select(Function(i) hex.Substring(i * 2, 2)))
        For Each name As String In New String() {"LeftRight", "Forward", "Reverse", "ManDrive", "DriveTurn", "HomingTurn", "ManTurn"}
            Tuning(name) = 5
        Next
        Tuning("DockTimeout") = 72
    End Sub

    Public Sub Start()
        listener = New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    ' Path+query of every request that passed the password check, in order.
    Public ReadOnly Property Requests() As String()
        Get
            SyncLock lockObj
                Return requestList.ToArray()
            End SyncLock
        End Get
    End Property

    Public Sub ClearRequests()
        SyncLock lockObj
            requestList.Clear()
        End SyncLock
    End Sub

    Public ReadOnly Property Paths() As String()
        Get
            SyncLock lockObj
                Return pathList.ToArray()
            End SyncLock
        End Get
    End Property

    Private Sub Serve()
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Exit Do ' listener closed
            End Try
            Try
                Answer(ctx)
            Catch ex As Exception
                Console.WriteLine("error: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal ctx As HttpListenerContext)
        Dim raw As String = ctx.Request.RawUrl
        Dim type As String = "text/plain"
        Dim body As Byte() = Nothing
        Dim status As Integer = 200
        If Not Authorized(ctx.Request) Then
            status = 401
            ctx.Response.AddHeader("WWW-Authenticate", "Basic realm=""robot""")
            body = Encoding.ASCII.GetBytes("401 Unauthorized")
        Else
            SyncLock lockObj
                requestList.Add(raw)
                body = Reply(raw, type)
            End SyncLock
            If body Is Nothing Then
                status = 404
                body = Encoding.ASCII.GetBytes("404 Not Found")
            End If
        End If
        Console.WriteLine(ctx.Request.HttpMethod & " " & raw & " " & status)
        Console.Out.Flush()
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = type
        ctx.Response.ContentLength64 = body.Length
        ctx.Response.OutputStream.Write(body, 0, body.Length)
        ctx.Response.Close()
    End Sub

    Private Function Authorized(ByVal req As HttpListenerRequest) As Boolean
        Dim h As String = req.Headers("Authorization")
        If h Is Nothing OrElse Not h.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then Return False
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(h.Substring(6).Trim())) = User & ":" & Password
        Catch ex As FormatException
            Return False
        End Try
    End Function

    ' The reply body for a request, or Nothing for a path the robot does not have.
    Private Function Reply(ByVal raw As String, ByRef type As String) As Byte()
        Dim q As Integer = raw.IndexOf("?"c)
        Dim path As String = If(q < 0, raw, raw.Substring(0, q)).TrimStart("/"c).ToLowerInvariant()
        Dim a As Dictionary(Of String, String) = ParseQuery(If(q < 0, "", raw.Substring(q + 1)))
        Dim text As String
        Select Case path
            Case "getver.cgi"
                text = "Version = Jan 01 2010 $Revision: " & Version & "$"
            Case "getmac.cgi"
                text = "MAC = " & Mac
            Case "rev.cgi"
                text = Nav(a)
            Case "changeresolution.cgi"
                Resolution = Num(a, "ResType", Resolution)
                text = "ResType = " & Resolution
            Case "changecompressratio.cgi"
                Compression = Num(a, "Ratio", Compression)
                text = "Ratio = " & Compression
            Case "changeframerate.cgi"
                FrameRate = Num(a, "Framerate", FrameRate)
                text = "Framerate = " & FrameRate
            Case "changebrightness.cgi"
                Brightness = Num(a, "Brightness", Brightness)
                text = "Brightness = " & Brightness
            Case "changespeakervolume.cgi"
                SpeakerVolume = Num(a, "SpeakerVolume", SpeakerVolume)
                text = "SpeakerVolume = " & SpeakerVolume
            Case "changemicvolume.cgi"
                MicVolume = Num(a, "MicVolume", MicVolume)
                text = "MicVolume = " & MicVolume
            Case "setcamera.cgi" ' camera values as two hex digits
                For Each key As String In a.Keys
                    Camera(key) = a(key)
                Next
                text = String.Join(vbLf, Camera.Select(Function(c) c.Key & " = " & c.Value))
            Case "reboot.cgi"
                ' In this stub a reboot is only counted and the server keeps answering, whereas
                ' the robot itself restarts and stops answering for that time.
                Reboots = Reboots + 1
                text = "Reboot = " & Reboots
            Case "mcu"
                LastLed = If(a.ContainsKey("parameters"), a("parameters"), LastLed)
                text = "parameters = " & LastLed
            Case Else
                If Not Regex.IsMatch(path, "^jpeg/camimg\d+\.jpg$") Then Return Nothing
                type = "image/jpeg"
                Return Picture()
        End Select
        Return Encoding.ASCII.GetBytes(text)
    End Function

    ' rev.cgi?Cmd=nav&action=N
    Private Function Nav(ByVal a As Dictionary(Of String, String)) As String
        Dim head As String = "Cmd = nav" & vbLf & "responses = "
        Dim name As String = If(a.ContainsKey("name"), a("name"), "")
        Select Case Num(a, "action", -1)
            Case 1 ' status report
                Return head & "0|" & Status()
            Case 2 ' start recording a path
                Recording = True
                Paused = False
            Case 3 ' abort recording
                Recording = False
                Paused = False
            Case 4 ' save the recorded path
                ' Saving fails with response 1 for an empty name, or for a new name once 14 paths
                ' exist. Saving under an existing name keeps the list unchanged, and no path data
                ' is stored in this stub, only the name.
                If name = "" OrElse (Not pathList.Contains(name) AndAlso pathList.Count >= MaxPaths) Then Return head & "1"
                If Not pathList.Contains(name) Then pathList.Add(name)
                Recording = False
                Paused = False
            Case 5 ' delete a path
                If Not pathList.Remove(name) Then Return head & "1"
            Case 6 ' path list
                Return head & "0" & String.Concat(pathList.Select(Function(p) "|" & p))
            Case 7 ' play a path forward
                If Not pathList.Contains(name) Then Return head & "1"
                Playing = name
                Paused = False
                Charging = 0
            Case 9 ' stop playing
                Playing = ""
                Paused = False
            Case 10 ' pause / resume
                Paused = Not Paused
            Case 12, 13 ' go home and dock
                Drive = 0
                Playing = ""
                ' In this stub docking is instant: Charging becomes 80 with no driving at all,
                ' whereas the robot has to find and drive back to its dock first.
                Charging = 80
            Case 14 ' this spot is home
                HomeSet = True
            Case 15 ' tuning write; values out of range keep the old value
                For Each key As String In Tuning.Keys.ToList()
                    Dim v As Integer = Num(a, key, 0)
                    If v >= 1 AndAlso v <= If(key = "DockTimeout", 200, 9) Then Tuning(key) = v
                Next
            Case 16 ' tuning read
                Return head & "0|" & String.Concat(Tuning.Select(Function(t) t.Key & "=" & t.Value & "|"))
            Case 17, 33 ' stop
                Drive = 0
                Playing = ""
            Case 18 ' drive
                ' In this stub the command is only stored and nothing moves. The x, y and theta in
                ' the status report stay 0 whatever is driven, whereas the robot reports where it
                ' is.
                Drive = Num(a, "drive", 0)
                Speed = Num(a, "speed", Speed)
                Angle = If(a.ContainsKey("angle"), Val(a("angle")), 0)
                Select Case Drive
                    Case 0
                    Case 11 : HeadPosition = HeadUp
                    Case 12 : HeadPosition = HeadDown
                    Case 13 : HeadPosition = HeadMiddle
                    Case Else : Charging = 0 ' moving takes it off the dock
                End Select
            Case 19 ' headlight, IR radar, or the side lights
                If a.ContainsKey("LIGHT") Then
                    LightOn = Num(a, "LIGHT", 0) = 1
                ElseIf a.ContainsKey("IR") Then
                    IrOn = Num(a, "IR", 0) = 1
                Else
                    LightLeft = Num(a, "Left", LightLeft)
                    LightRight = Num(a, "Right", LightRight)
                    LightRear = Num(a, "Rear", LightRear)
                End If
            Case 21 ' clear all paths
                pathList.Clear()
            Case 22 ' playback status: 0 none, 1 playing, 2 paused
                Return head & "0|state=" & If(Playing = "", 0, If(Paused, 2, 1)) & "|"
            Case 26 ' e-mail a picture
                ' In this stub the address is only stored and no picture is sent, whereas the
                ' robot e-mails a camera picture.
                LastEmail = If(a.ContainsKey("email"), a("email"), "")
        End Select
        Return head & "0"
    End Function

    ' name=value report, every field followed by "|" (the callers read up to the next "|").
    Private Function Status() As String
        Dim navState As Integer = If(Recording, 4, If(Playing <> "", 3, 0))
        ' In this stub battery, signal strengths and position stay at their set values, since no
        ' request changes them, whereas the robot reports live readings.
        Return "x=0|y=0|theta=0.000|room=0|ss=" & NavSignal & "|beacon=0|beacon_x=0|next_room=-1|next_room_ss=0|state=" & navState &
            "|ui_status=0|resistance=0|sm=15|pp=0|flags=" & If(Charging >= 50, "0001", "0000") & "|brightness=" & Brightness &
            "|resolution=" & Resolution & "|video_compression=" & Compression & "|frame_rate=" & FrameRate &
            "|privilege=0|user_check=1|speaker_volume=" & SpeakerVolume & "|mic_volume=" & MicVolume & "|wifi_ss=" & WifiSignal &
            "|show_time=0|ddns_state=0|email_state=0|battery=" & Battery & "|charging=" & Charging &
            "|head_position=" & HeadPosition & "|ac_freq=0|"
    End Function

    ' A 320x240 camera picture with a frame counter and the time on it, so each one differs.
    Private Function Picture() As Byte()
        Frames = Frames + 1
        Using bmp As New Bitmap(320, 240), g As Graphics = Graphics.FromImage(bmp), ms As New MemoryStream()
            g.Clear(If(LightOn, Color.FromArgb(90, 90, 60), Color.FromArgb(30, 40, 60)))
            g.FillRectangle(Brushes.Orange, (Frames * 8) Mod 320, 200, 16, 16)
            Using f As New Font(FontFamily.GenericSansSerif, 14)
                g.DrawString("Frame " & Frames & vbCrLf & DateTime.Now.ToString("HH:mm:ss.fff") & vbCrLf & "Head " & HeadPosition, f, Brushes.White, 10, 10)
            End Using
            bmp.Save(ms, ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function ParseQuery(ByVal q As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each part As String In q.Split("&"c)
            Dim eq As Integer = part.IndexOf("="c)
            If eq > 0 Then d(part.Substring(0, eq)) = Uri.UnescapeDataString(part.Substring(eq + 1))
        Next
        Return d
    End Function

    ' Whole-number argument, or the given value when it is missing.
    Private Shared Function Num(ByVal a As Dictionary(Of String, String), ByVal key As String, ByVal missing As Integer) As Integer
        If Not a.ContainsKey(key) Then Return missing
        Return CInt(Val(a(key)))
    End Function
End Class
