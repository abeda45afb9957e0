' Stand-in for the camera robot device: starts RobotServer from the command line and runs until killed.
' Usage: RobotStandIn.exe [--port 18080] [--user robot] [--password robot] [--mac 02:00:00:00:00:01]
Imports System.Threading

Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = 18080
        Dim user As String = "robot"
        Dim password As String = "robot"
        Dim mac As String = "02:00:00:00:00:01"
        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--user" : user = args(i + 1)
                Case "--password" : password = args(i + 1)
                Case "--mac" : mac = args(i + 1)
            End Select
        Next

        Dim server As New RobotServer(port, user, password, mac)
        server.Start()
        Console.WriteLine("Robot stand-in on http://127.0.0.1:" & port & "/ user " & user & ", MAC " & server.Mac)
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
