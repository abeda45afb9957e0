Imports System.Threading
Imports Project_Rovio

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread with a message loop, as the program runs them, and
''' starts the robot stand-in on a free port of 127.0.0.1.
''' </summary>
Public Module Ui
    Private Host As Form
    Private Server As RobotStandIn.RobotServer
    Public Const RobotUser As String = "tester"
    Public Const RobotPassword As String = "secret"

    Private Sub EnsureStarted()
        If Host IsNot Nothing Then Return
        Dim Ready As New ManualResetEvent(False)
        Dim T As New Thread(Sub()
                                Host = New Form()
                                Dim h = Host.Handle
                                Ready.Set()
                                Application.Run()
                            End Sub)
        T.IsBackground = True
        T.SetApartmentState(ApartmentState.STA)
        T.Start()
        Ready.WaitOne()
        Dim L As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        L.Start()
        Dim Port = CType(L.LocalEndpoint, Net.IPEndPoint).Port
        L.Stop()
        Server = New RobotStandIn.RobotServer(Port, RobotUser, RobotPassword, "02:00:00:00:00:01")
        Server.Start()
    End Sub

    ''' <summary>The robot stand-in the program talks to.</summary>
    Public ReadOnly Property Robot As RobotStandIn.RobotServer
        Get
            EnsureStarted()
            Return Server
        End Get
    End Property

    ''' <summary>Runs Action on the UI thread.</summary>
    Public Sub Run(ByVal Action As Action)
        EnsureStarted()
        Host.Invoke(Action)
    End Sub

    Public Function Run(Of T)(ByVal Func As Func(Of T)) As T
        EnsureStarted()
        Return CType(Host.Invoke(Func), T)
    End Function

    ''' <summary>
    ''' Lets the UI thread's own message loop handle its messages and timers for Milliseconds. The
    ''' wait is on the test's thread: a wait inside a timer's tick (one that calls DoEvents) would
    ''' keep that timer from ticking again under Mono.
    ''' </summary>
    Public Sub Pump(ByVal Milliseconds As Integer)
        EnsureStarted()
        Thread.Sleep(Milliseconds)
    End Sub

    ''' <summary>
    ''' Lets the UI thread run until Condition holds (checked on the UI thread), or at most
    ''' Milliseconds; returns whether it holds.
    ''' </summary>
    Public Function PumpUntil(ByVal Condition As Func(Of Boolean), Optional ByVal Milliseconds As Integer = 20000) As Boolean
        Dim Until = Now.AddMilliseconds(Milliseconds)
        Do Until Run(Condition)
            If Now > Until Then Return False
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>The program's main window, as My.Application creates it.</summary>
    Public ReadOnly Property Main As frmControl
        Get
            Return Run(Function() Project_Rovio.My.MyProject.Forms.frmControl)
        End Get
    End Property

    Private LoggedIn As Boolean
    ''' <summary>The requests the robot received during that login.</summary>
    Public LoginRequests As String()

    ''' <summary>Logs in once; the tests that need a logged-in program share that login.</summary>
    Public Sub EnsureLoggedIn()
        If LoggedIn Then Return
        Robot.ClearRequests()
        Login()
        Pump(1500)
        LoginRequests = Robot.Requests
        LoggedIn = True
    End Sub

    ''' <summary>
    ''' Answers every message box the program shows from now on with Answer (until Stop is called
    ''' on the returned timer) and collects their texts in Seen.
    ''' </summary>
    Public Function AnswerMessageBoxes(ByVal Answer As DialogResult, ByVal Seen As Collections.Generic.List(Of String)) As System.Windows.Forms.Timer
        Return Run(Function()
                       Dim T As New System.Windows.Forms.Timer With {.Interval = 100}
                       AddHandler T.Tick, Sub()
                                              For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                  If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                                      Seen.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                                      f.DialogResult = Answer
                                                  End If
                                              Next
                                          End Sub
                       T.Start()
                       Return T
                   End Function)
    End Function

    ''' <summary>
    ''' Clicks Target as a user's click does (raises Click), also on a tab page not shown.
    ''' </summary>
    Public Sub Click(ByVal Target As Control)
        Target.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Types the stand-in's address and the user into the login window and presses Login.</summary>
    Public Sub Login(Optional ByVal Password As String = RobotPassword)
        Run(Sub()
                Dim f = Project_Rovio.My.MyProject.Forms.frmControl
                f.Show()
                f.txtIpAddress.Text = "127.0.0.1"
                f.txtPort.Text = CStr(Robot.Port)
                f.txtbxUser.Text = RobotUser
                f.txtbxPassword.Text = Password
                f.btnLogin.PerformClick()
            End Sub)
    End Sub
End Module
