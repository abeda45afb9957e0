Namespace RovioCommands

    ''' <summary>
    ''' The robot's status report (action 1) and drive tuning (action 16), read from the robot that
    ''' the login reached (Var.IP_Address, Var.UserName, Var.UserPassword). The values are those of
    ''' the one robot, so every form's RO sees the last reading.
    ''' </summary>
    Public Class RovioFunctions

        ''' <summary>
        ''' Every instance reads and writes these same Shared values. They keep their defaults
        ''' (empty text, 0, StatusSM True) until the first GetStatus.
        ''' </summary>
        Public Shared LastStatusString As String = ""
        ''' <summary>
        ''' This class's own field, separate from Var.BatteryState of the same name.
        ''' </summary>
        Public Shared BatteryState As Integer
        Public Shared ChargingState As Integer
        Public Shared CurrentlyCharging As Boolean
        Public Shared StatusSM As Boolean = True
        Public Shared ObstacleFlag As Boolean
        Public Shared WiFiSignalStrength As Integer
        Public Shared NavSignalStrength As Integer
        Public Shared HeadState As Integer

        ''' <summary>
        ''' Filled only by GetTunning; the integers below stay 0 until it runs.
        ''' </summary>
        Public Shared LastTuningString As String = ""
        Public Shared LeftRight As Integer
        Public Shared Forward As Integer
        Public Shared Reverse As Integer
        Public Shared ManDrive As Integer
        Public Shared DriveTurn As Integer
        Public Shared HomingTurn As Integer
        Public Shared ManTurn As Integer
        Public Shared DockTimeout As Integer

        Public Sub GetStatus()
            ' The reply to action 1 is kept in LastStatusString, and each field below is taken
            ' from it by its key with WowweeStringValue.
            frmControl.WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=1", LastStatusString)
            BatteryState = frmControl.WowweeStringValue("battery=", LastStatusString)
            ChargingState = frmControl.WowweeStringValue("charging=", LastStatusString)
            ' Only charging state 80 counts as charging; any other value gives False.
            CurrentlyCharging = (ChargingState = 80)
            ' state 1 is "driving home" and 2 "docking"
            Dim State As Integer = frmControl.WowweeStringValue("state=", LastStatusString)
            ' For example, state=2 gives False, and state=0 or state=3 gives True.
            StatusSM = Not (State = 1 Or State = 2)
            ' flags: bit 0 home position, bit 1 obstacle
            ObstacleFlag = (frmControl.WowweeStringValue("flags=", LastStatusString) And 2) <> 0
            WiFiSignalStrength = frmControl.WowweeStringValue("wifi_ss=", LastStatusString)
            NavSignalStrength = frmControl.WowweeStringValue("ss=", LastStatusString)
            HeadState = frmControl.WowweeStringValue("head_position=", LastStatusString)
        End Sub

        Public Sub GetTunning()
            ' The tuning reply is kept in LastTuningString, and each field below is read from it
            ' by key in the same way. This does not depend on GetStatus having run.
            frmControl.WowweeRovioRequest(Var.IP_Address & "/rev.cgi?Cmd=nav&action=16", LastTuningString)
            LeftRight = frmControl.WowweeStringValue("LeftRight=", LastTuningString)
            Forward = frmControl.WowweeStringValue("Forward=", LastTuningString)
            Reverse = frmControl.WowweeStringValue("Reverse=", LastTuningString)
            ManDrive = frmControl.WowweeStringValue("ManDrive=", LastTuningString)
            DriveTurn = frmControl.WowweeStringValue("DriveTurn=", LastTuningString)
            HomingTurn = frmControl.WowweeStringValue("HomingTurn=", LastTuningString)
            ManTurn = frmControl.WowweeStringValue("ManTurn=", LastTuningString)
            DockTimeout = frmControl.WowweeStringValue("DockTimeout=", LastTuningString)
        End Sub

    End Class

End Namespace
