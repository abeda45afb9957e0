' Sends HTTP commands to a Rovio at Var.IP_Address and turns the replies into shared state and
' form controls. Requests go through WowweeRovioRequest, which fetches a URL with the stored user
' name and password, returns the body through its ByRef argument, and on failure asks whether to
' retry or quit. GetMac, RovioPlayBackStatus and GetPathStrings each make a request first and then
' pass the reply to a parser that writes into Var fields, labels, My.Settings or cboPaths. The
' parsers read Var.LastPathString or Var.RovioPlayStatus, so the request must fill them before the
' parser runs.
Imports System.Net
Imports System.Security
Imports System.Security.Permissions
Imports System.Text
Imports System.DirectoryServices
Imports System.IO
Imports System.Net.Mail

Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    Private WithEvents RO As New RovioFunctions()
    Dim enc As New System.Text.UTF8Encoding()

    ''' <summary>
    ''' Only terminating exceptions are shown and logged; non-fatal ones pass through this handler
    ''' silently.
    ''' </summary>
    Sub UnhandledExceptionEventRaised(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        If e.IsTerminating Then
            Dim exceptionObject As Object = e.ExceptionObject
            MessageBox.Show("Error: " & exceptionObject.ToString())
            Debug.WriteLine(exceptionObject.ToString())
        End If
    End Sub

    Sub New()

        ' The handler is attached before InitializeComponent, so an unhandled failure while the
        ' controls are being built is still reported.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptionEventRaised

        Application.EnableVisualStyles()
        Application.DoEvents()
        InitializeComponent()


    End Sub


    Private Sub CheckBox6SecurityCam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub PictureBox23_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Releasing the button clears speed, direction and the move flag together, so the drive
        ' state reads as stopped.
        Var.Mouse_down = 0
        Var.Speed = "0"
        Var.Direction = "0"
        Var.Move_Rovio = 0
    End Sub

    Private Sub PictureBox24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Var.Direction = "1"
        Var.Speed = "3"
        ' With Direction "1" and Speed "3" the command ends in "action=18&drive=1&speed=3".
        Var.Cmd = Var.IP_Address & "rev.cgi?Cmd=nav&action=18&drive=" & Var.Direction & "&speed=" & Var.Speed
        WowweeRovioRequest(Var.Cmd)
    End Sub


    Private Sub tbSense_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tbObjectSize_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btEMAIL_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub SetRovioCredentials2(ByVal Request As System.Net.WebRequest)
        ' Only this exact user name switches to the Windows default credentials; any other name
        ' sends the stored name and password.
        If Var.UserName = "xdcdxd" Then
            Request.Credentials = CredentialCache.DefaultCredentials
        Else
            Request.Credentials = New NetworkCredential(Var.UserName, Var.UserPassword)
        End If
    End Sub

    Public Sub WowweeRovioRequest(ByVal URLWithParameters As String, Optional ByRef ReturnResponse As String = "")
        ' For the user names "off" and "cam" no request is made, and ReturnResponse keeps whatever
        ' the caller passed in.
        If Var.UserName = "off" Then Exit Sub
        If Var.UserName = "cam" Then Exit Sub
        Try
            Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(URLWithParameters)
            Request.Credentials = New System.Net.NetworkCredential(Var.UserName, Var.UserPassword)

            Using Response As System.Net.HttpWebResponse = DirectCast(Request.GetResponse(), System.Net.HttpWebResponse)
            Using ResponseStream As System.IO.Stream = Response.GetResponseStream()
            Using ResponseReader As System.IO.StreamReader = New System.IO.StreamReader(ResponseStream)
            'get any results form
            Dim strResponse As String = ResponseReader.ReadToEnd()
            ' The whole reply body goes back to the caller through the ByRef argument.
            ReturnResponse = strResponse

            Var.mycount = Var.mycount + 1
            Debug.Print("Now=" & Now() & "Count=" & Var.mycount & " Response=" & ReturnResponse)


            ResponseReader.Close()
            ResponseStream.Close()
            Response.Close()
            End Using
            End Using
            End Using
        Catch ex As Exception
            Dim MyResponse As Integer
            ' YesNo (4) plus OkCancel (1) gives style 5, which is RetryCancel, so the box shows
            ' Retry and Cancel buttons.
            MyResponse = MsgBox("Can't connect to your Rovio. Press Retry to try to connect again or Cancel to Exit.", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal, "Message Box")
            ' Retry sends the failed request again.
            If MyResponse = vbRetry Then
                ' Retry calls this method again with the same URL, so the prompt repeats for as
                ' long as the user keeps choosing Retry.
                WowweeRovioRequest(URLWithParameters, ReturnResponse)
            ElseIf MyResponse = vbCancel Then
                ' Cancel turns auto-login off and saves it, stops any video capture, closes the
                ' form, and then End stops the process.
                My.Settings.cbAutoLogin = False
                My.Settings.Save()
                If frmVideo.vcx.IsCapturing = True Then frmVideo.vcx.StopCapture()
                Me.Close()
                End
            Else

                My.Settings.cbAutoLogin = False
                My.Settings.Save()
                'restart the session
                If frmVideo.vcx.IsCapturing = True Then frmVideo.vcx.StopCapture()


                Me.Close()
                Dim testProcess As New Process()
                Dim testStartInfo As New ProcessStartInfo()
                ' The executable is named without a path, so it is looked up relative to the
                ' working directory.
                testStartInfo.FileName = "Rovio Commander II.exe"
                testProcess.StartInfo = testStartInfo
                testProcess.Start()
                End


            End If
        End Try
    End Sub

    Private Sub btTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTest.Click
    End Sub

    Public Sub GetPathSrting(ByVal TheField As String, ByVal ThePathString As String)
        Dim PathString As String() = Nothing
        ' Slots from 1 up are used; the array is sized below to fit every field.
        Dim PathArray() As String
        Dim i As Integer
        If Var.UserName = "cam" Then Exit Sub
        PathString = ThePathString.Split("|"c)
        ' ReDim gives an upper bound equal to the field count, so slots 1 through Length fit all
        ' fields, with slot 0 left empty.
        ReDim PathArray(PathString.Length)
        cboPaths.Items.Clear()
        For Each Item As String In PathString


            i = i + 1
            PathArray(i) = Item
            ' The first field is skipped, so "a|b|c" puts "b" and "c" in the combo box, and an
            ' empty string leaves it empty.
            If i <> 1 Then cboPaths.Items.Add(PathArray(i))


        Next
    End Sub

    Public Function FnCleanString2(ByVal pString As String) As String
        'only pass a string value
        Dim xStr, xNewStr As String
        Dim x As Integer
        Dim xLen As Integer
        xNewStr = ""

        xLen = Len(pString)
        For x = 1 To xLen
            ' Every character except a space is copied, so "a b c" is stored as "abc" in
            ' Var.RovioPlayStatusCleaned.
            xStr = Mid(pString, x, 1)
            If xStr <> " " Then
                xNewStr = xNewStr & xStr
            End If
        Next
        Var.RovioPlayStatusCleaned = xNewStr
    End Function

    Public Function FnCleanString(ByVal pString As String) As String
        'only pass a string value
        Dim xStr, xNewStr As String
        Dim x As Integer
        Dim xLen As Integer
        xNewStr = ""

        xLen = Len(pString)
        For x = 1 To xLen
            xStr = Mid(pString, x, 1)
            ' Colons are dropped, so "12:34" becomes "1234", which is written to Var.MacAdress.
            If xStr <> ":" Then
                xNewStr = xNewStr & xStr
            End If
        Next
        Var.MacAdress = xNewStr
    End Function

    Public Sub GetMac()
        Call WowweeRovioRequest(Var.IP_Address & "/GetMac.cgi", Var.LastPathString)
        Call FnCleanString(Var.LastPathString)
        ' The labels show the raw reply, while Var.MacAdress holds the colon-free copy.
        frmDebug.Label29.Text = "MAC Address is " & Var.LastPathString
        frmSettings.lblMac.Text = Var.LastPathString
        lblMAC.Text = Var.LastPathString
        ' Mid is 1-based, so this keeps characters 7 through 18 of the colon-free reply and drops
        ' the first six.
        Var.MacAdress = Mid(Var.MacAdress, 7, 12)
        frmSettings.lblsettingsMAC.Text = "MAC=" & Var.MacAdress
        ' The trimmed value is saved to the settings so it persists after the program closes.
        My.Settings.MyMACis = Var.MacAdress
        My.Settings.Save()
    End Sub

    Public Sub RovioPlayBackStatus()
        Call WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=22", Var.RovioPlayStatus)
        ' The cleaned status goes to Var.RovioPlayStatusCleaned, and Var.RovioPlayStatus keeps the
        ' raw reply.
        Call FnCleanString2(Var.RovioPlayStatus)
    End Sub


    Public Sub GetPathStrings()
        Call WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=6", Var.LastPathString)
        ' The "|" argument is not used by the parser, which always splits on "|".
        Call GetPathSrting("|", Var.LastPathString)
    End Sub

    Private Sub cboPaths_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaths.SelectedIndexChanged

    End Sub

    Private Sub resetfields()
        ' All fourteen preset checkboxes on frmSettings are cleared one by one.
        frmSettings.cbPrePat1.Checked = False
        frmSettings.cbPrePat2.Checked = False
        frmSettings.cbPrePat3.Checked = False
        frmSettings.cbPrePat4.Checked = False
        frmSettings.cbPrePat5.Checked = False
        frmSettings.cbPrePat6.Checked = False
        frmSettings.cbPrePat7.Checked = False
        frmSettings.cbPrePat8.Checked = False
        frmSettings.cbPrePat9.Checked = False
        frmSettings.cbPrePat10.Checked = False
        frmSettings.cbPrePat11.Checked = False
        frmSettings.cbPrePat12.Checked = False
        frmSettings.cbPrePat13.Checked = False
        frmSettings.cbPrePat14.Checked = False

    End Sub

End Class
