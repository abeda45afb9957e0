Imports System.Runtime.InteropServices

''' <summary>
''' The game joystick read through the Windows joystick API (winmm joyGetPosEx). StartJoystick
''' tells whether joystick ID answers; PollJoystick fills MYJOYEX and CurrentJoyX/Y/U (0..65535).
''' </summary>
Public Module Joystick

    ''' <summary>
    ''' Sequential layout of thirteen Integers mirrors the native JOYINFOEX, so the marshaller lays
    ''' it out as joyGetPosEx expects.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure JOYINFOEX
        Public dwSize As Integer
        Public dwFlags As Integer
        Public dwXpos As Integer
        Public dwYpos As Integer
        Public dwZpos As Integer
        Public dwRpos As Integer
        Public dwUpos As Integer
        Public dwVpos As Integer
        Public dwButtons As Integer
        Public dwButtonNumber As Integer
        Public dwPOV As Integer
        Public dwReserved1 As Integer
        Public dwReserved2 As Integer
    End Structure

    Private Const JOY_RETURNALL As Integer = &HFF
    Private Const JOYERR_NOERROR As Integer = 0

    Private Declare Function joyGetPosEx Lib "winmm.dll" (ByVal uJoyID As Integer, ByRef pji As JOYINFOEX) As Integer

    ''' <summary>
    ''' Stays 0 until StartJoystick sets it, so a poll made before that reads joystick 0.
    ''' </summary>
    Private JoystickID As Integer

    Public Function StartJoystick(ByVal ID As Integer) As Boolean
        JoystickID = ID
        Return ReadJoystick()
    End Function

    Public Sub PollJoystick()
        ' After a failed read the CurrentJoy values keep their last good reading.
        If ReadJoystick() Then
            CurrentJoyX = MYJOYEX.dwXpos
            CurrentJoyY = MYJOYEX.dwYpos
            CurrentJoyU = MYJOYEX.dwUpos
        End If
    End Sub

    Private Function ReadJoystick() As Boolean
        ' Size and flags are written before every call because the API checks dwSize, and
        ' JOY_RETURNALL asks for every field.
        MYJOYEX.dwSize = Marshal.SizeOf(GetType(JOYINFOEX))
        MYJOYEX.dwFlags = JOY_RETURNALL
        Try
            ' Any result other than JOYERR_NOERROR counts as no joystick.
            Return joyGetPosEx(JoystickID, MYJOYEX) = JOYERR_NOERROR
        Catch ex As DllNotFoundException
            ' no joystick driver on this machine: no joystick
            Return False
        End Try
    End Function

End Module
