' Plays LED light patterns on the robot, one step per tick of timerLights, by sending each step's
' value in an HTTP request to the robot's /mcu address. The step comes either from one of fourteen
' built-in presets chosen in settings or from a chain of up to eight custom sixteen-step patterns
' stored in settings. Every branch ends at the lightslines label, which pads, shows and sends the
' chosen value. State shared with the rest of the program lives in Var: LEDval is the step counter
' kept between ticks, LEDs is the current step table, and the cbpat1playtime to cbpat8playtime
' flags record which custom patterns still have their turn in the current round. Nothing is sent
' while Var.SignOn is not 1, while the LED feature is off in settings, or while the charging state
' is 80.
Imports WMPLib
Imports System.Net.Sockets
Imports System.Net
Imports AxVLC
Imports System.Threading
Imports System.IO
Imports System.Windows.Forms

Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every timerLights tick and sends at most one request. After the guards it does one
    ''' of three things: it forces the off value while driving, advances Var.LEDval through the
    ''' first selected preset, or walks the custom pattern chain. At lightslines it then sends
    ''' Var.LEDs(Var.LEDval), and once every playtime flag is False it sets them all True again. The
    ''' counter and flags stay in Var between ticks, so the timer interval sets the speed of every
    ''' pattern.
    ''' </summary>
    Private Sub T2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerLights.Tick
        ' While RO.ChargingState is 80 the tick returns at once, before any other check or send.
        ' Var.LEDval and the pattern flags keep their values, so the pattern resumes where it
        ' stopped once that state changes.
        If RO.ChargingState = 80 Then Exit Sub
        ' Nothing happens until Var.SignOn is 1. The timer keeps firing, but each tick falls
        ' through the nested Ifs to End Sub.
        If Var.SignOn = 1 Then
            ' The user names "off" and "cam" land in the empty Then branch, so for those accounts
            ' no LED value is ever chosen or sent. Every other name goes on to the Else.
            If Var.UserName = "off" Or Var.UserName = "cam" Then
            Else
                ' cbled0 switches the whole LED feature: when it is False the tick does nothing.
                ' The Catch below also reads it to decide whether the timer runs again after a
                ' failure.
                If My.Settings.cbled0 = True Then
                    ' "LED off while driving?": while the robot is driven the LEDs are off, and the
                    ' pattern starts again from its first step afterwards.
                    If Var.ledShowOn And Var.Move_Rovio = 1 Then
                        ' Index 0 lies below the range of 1 and up that every pattern uses, so it
                        ' works as a separate off slot. The jump to lightslines skips all pattern
                        ' selection and sends "000000" on every tick while the robot moves.
                        Var.LEDval = 0
                        Var.LEDs(0) = "000000"
                        GoTo lightslines
                    End If
                    ' Presets take priority over custom patterns. cbPrePat1 and cbPrePat2 are
                    ' tested here and cbPrePat3 to cbPrePat14 in the Else below, and the first one
                    ' set wins. Control reaches the custom patterns at cbPat1 only when all
                    ' fourteen are False. Presets 1 and 2 need no GoTo, because lightslines
                    ' directly follows the End If of this If.
                    If My.Settings.cbPrePat1 = True Then
                        ' The counter moves one step per tick and wraps when it reaches 13, so
                        ' this preset plays indices 1 to 12. If another pattern left the counter
                        ' higher, for example at 15, it becomes 16, the >= test catches it, and
                        ' the preset restarts at 1.
                        Var.LEDval = Var.LEDval + 1
                        If Var.LEDval >= 13 Then
                            Var.LEDval = 1
                        End If
                        ' Each step value is a string appended unchanged to the end of the request
                        ' parameters at lightslines. Six-character values are sent as they are;
                        ' two-character values get "0000" added there first.
                        Var.LEDs(1) = "080000"
                        Var.LEDs(2) = "100000"
                        Var.LEDs(3) = "200000"
                        Var.LEDs(4) = "010000"
                        Var.LEDs(5) = "020000"
                        Var.LEDs(6) = "040000"
                        Var.LEDs(7) = "040000"
                        Var.LEDs(8) = "020000"
                        Var.LEDs(9) = "010000"
                        Var.LEDs(10) = "200000"
                        Var.LEDs(11) = "100000"
                        Var.LEDs(12) = "080000"
                        ' Entries 13 to 17 are filled but never read by this preset, because the
                        ' counter wraps at 13 before reaching them. They only overwrite values
                        ' left by another pattern.
                        Var.LEDs(13) = "xx"
                        Var.LEDs(14) = "xx"
                        Var.LEDs(15) = "xx"
                        Var.LEDs(16) = "xx"
                        Var.LEDs(17) = "xx"
                    ElseIf My.Settings.cbPrePat2 = True Then
                        ' Wraps at 15, so indices 1 to 14 play, which covers the whole table
                        ' filled below. Entries above 14 keep whatever an earlier pattern stored.
                        Var.LEDval = Var.LEDval + 1
                        If Var.LEDval >= 15 Then
                            Var.LEDval = 1
                        End If
                        Var.LEDs(1) = "080000"
                        Var.LEDs(2) = "180000"
                        Var.LEDs(3) = "300000"
                        Var.LEDs(4) = "210000"
                        Var.LEDs(5) = "030000"
                        Var.LEDs(6) = "460000"
                        Var.LEDs(7) = "040000"
                        Var.LEDs(8) = "040000"
                        Var.LEDs(9) = "460000"
                        Var.LEDs(10) = "030000"
                        Var.LEDs(11) = "210000"
                        Var.LEDs(12) = "300000"
                        Var.LEDs(13) = "180000"
                        Var.LEDs(14) = "080000"
                    Else
                        ' Reached only when neither preset 1 nor preset 2 is selected. Presets 3
                        ' to 14 are tested in order, and a matching one advances the counter,
                        ' fills its table and jumps to lightslines. The custom chain after this If
                        ' therefore runs only if none of them matched.
                        If My.Settings.cbled0 = True Then
                            If My.Settings.cbPrePat1 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 13 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "080000"
                                Var.LEDs(2) = "100000"
                                Var.LEDs(3) = "200000"
                                Var.LEDs(4) = "010000"
                                Var.LEDs(5) = "020000"
                                Var.LEDs(6) = "040000"
                                Var.LEDs(7) = "040000"
                                Var.LEDs(8) = "020000"
                                Var.LEDs(9) = "010000"
                                Var.LEDs(10) = "200000"
                                Var.LEDs(11) = "100000"
                                Var.LEDs(12) = "080000"
                                Var.LEDs(13) = "xx"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "xx"
                                Var.LEDs(16) = "xx"
                                Var.LEDs(17) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat2 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 15 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "080000"
                                Var.LEDs(2) = "180000"
                                Var.LEDs(3) = "300000"
                                Var.LEDs(4) = "210000"
                                Var.LEDs(5) = "030000"
                                Var.LEDs(6) = "460000"
                                Var.LEDs(7) = "040000"
                                Var.LEDs(8) = "040000"
                                Var.LEDs(9) = "460000"
                                Var.LEDs(10) = "030000"
                                Var.LEDs(11) = "210000"
                                Var.LEDs(12) = "300000"
                                Var.LEDs(13) = "180000"
                                Var.LEDs(14) = "080000"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat3 = True Then
                                ' Wraps at 13, giving twelve steps that alternate between two
                                ' values: odd indices hold one and even indices the other.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 13 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "120000"
                                Var.LEDs(2) = "210000"
                                Var.LEDs(3) = "120000"
                                Var.LEDs(4) = "210000"
                                Var.LEDs(5) = "120000"
                                Var.LEDs(6) = "210000"
                                Var.LEDs(7) = "120000"
                                Var.LEDs(8) = "210000"
                                Var.LEDs(9) = "120000"
                                Var.LEDs(10) = "210000"
                                Var.LEDs(11) = "120000"
                                Var.LEDs(12) = "210000"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat4 = True Then
                                ' Wraps at 4, so only indices 1, 2 and 3 are ever sent. Entries 4
                                ' to 12 are written but this counter never reaches them.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 4 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "240000"
                                Var.LEDs(2) = "120000"
                                Var.LEDs(3) = "090000"
                                Var.LEDs(4) = "210000"
                                Var.LEDs(5) = "120000"
                                Var.LEDs(6) = "210000"
                                Var.LEDs(7) = "120000"
                                Var.LEDs(8) = "210000"
                                Var.LEDs(9) = "120000"
                                Var.LEDs(10) = "210000"
                                Var.LEDs(11) = "120000"
                                Var.LEDs(12) = "210000"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat5 = True Then
                                ' Wraps at 17, so all sixteen indices play. Preset branches have
                                ' no skip loop, so the "xx" entries at 4, 8, 12 and 16 are sent
                                ' like the others, after the two-character padding at lightslines.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "240000"
                                Var.LEDs(2) = "120000"
                                Var.LEDs(3) = "090000"
                                Var.LEDs(4) = "xx"
                                Var.LEDs(5) = "240000"
                                Var.LEDs(6) = "120000"
                                Var.LEDs(7) = "090000"
                                Var.LEDs(8) = "xx"
                                Var.LEDs(9) = "090000"
                                Var.LEDs(10) = "120000"
                                Var.LEDs(11) = "240000"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "090000"
                                Var.LEDs(14) = "120000"
                                Var.LEDs(15) = "240000"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat6 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                ' Two-character entries such as "22" become "220000" at
                                ' lightslines before sending, so this table holds only the first
                                ' two characters of each value.
                                Var.LEDs(1) = "22"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "33"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "44"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat7 = True Then
                                ' Wraps at 5, so only indices 1 to 4 play here: "20", "00", "01",
                                ' "00", each padded to six characters before sending. The rest of
                                ' the table is filled but never reached.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 5 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "20"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "44"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat8 = True Then
                                ' Wraps at 17, giving a sixteen-step cycle over the table below.
                                ' Its "xx" entries are sent as they stand, as in the other
                                ' presets.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "11"
                                Var.LEDs(2) = "22"
                                Var.LEDs(3) = "33"
                                Var.LEDs(4) = "44"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "44"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat9 = True Then
                                ' Like preset 7, this is a four-step cycle: indices 1 to 4 give
                                ' "20", "aa", "01", "dd" before the two-character padding.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 5 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "20"
                                Var.LEDs(2) = "aa"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "dd"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "ee"
                                Var.LEDs(7) = "44"
                                Var.LEDs(8) = "ff"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat10 = True Then
                                ' Presets 10 to 14 each wrap at 17 and fill the same sixteen
                                ' values in the same order, so each of them steps through indices
                                ' 1 to 16 in the same way.
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "00"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "00"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat11 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "00"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "00"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat12 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "00"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "00"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat13 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "00"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "00"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            ElseIf My.Settings.cbPrePat14 = True Then
                                Var.LEDval = Var.LEDval + 1
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                End If
                                Var.LEDs(1) = "00"
                                Var.LEDs(2) = "00"
                                Var.LEDs(3) = "01"
                                Var.LEDs(4) = "00"
                                Var.LEDs(5) = "11"
                                Var.LEDs(6) = "00"
                                Var.LEDs(7) = "00"
                                Var.LEDs(8) = "00"
                                Var.LEDs(9) = "aa"
                                Var.LEDs(10) = "00"
                                Var.LEDs(11) = "bb"
                                Var.LEDs(12) = "xx"
                                Var.LEDs(13) = "cc"
                                Var.LEDs(14) = "xx"
                                Var.LEDs(15) = "dd"
                                Var.LEDs(16) = "xx"
                                GoTo lightslines
                            End If
                        End If

                        ' Custom patterns 1 to 8 form a chain. Each tick, the first pattern whose
                        ' checkbox is set and whose playtime flag is still True gets the step. A
                        ' pattern keeps its turn until its counter passes 16; then its flag goes
                        ' False, and the next tick falls through its Else to the following
                        ' pattern. Step values come from the tbsqNp1 to tbsqNp16 settings.
                        If My.Settings.cbPat1 = True And Var.cbpat1playtime = True Then
                            ' The loop skips steps stored as "xx" or left empty. Example: the
                            ' counter is at 2, step 3 is "xx" and step 4 is "120000". The first
                            ' pass lands on 3 and repeats, the second lands on 4 and leaves, so
                            ' step 4 is sent. Because Do tests its condition after the body, at
                            ' least one step is taken per tick.
                            Do
                                Var.LEDval = Var.LEDval + 1
                                ' Passing 16 ends this pattern's turn. The counter goes back to 1
                                ' and the flag turns False, which ends the loop whatever step 1
                                ' holds. Step 1 of this pattern is then the value sent on this
                                ' tick, unless it is empty.
                                If Var.LEDval >= 17 Then
                                    Var.LEDval = 1
                                    Var.cbpat1playtime = False
                                End If
                                ' The table is reloaded from settings on every pass, so edits to
                                ' the pattern settings take effect on the next tick without a
                                ' restart.
                                Var.LEDs(1) = My.Settings.tbsq1p1
                                Var.LEDs(2) = My.Settings.tbsq1p2
                                Var.LEDs(3) = My.Settings.tbsq1p3
                                Var.LEDs(4) = My.Settings.tbsq1p4
                                Var.LEDs(5) = My.Settings.tbsq1p5
                                Var.LEDs(6) = My.Settings.tbsq1p6
                                Var.LEDs(7) = My.Settings.tbsq1p7
                                Var.LEDs(8) = My.Settings.tbsq1p8
                                Var.LEDs(9) = My.Settings.tbsq1p9
                                Var.LEDs(10) = My.Settings.tbsq1p10
                                Var.LEDs(11) = My.Settings.tbsq1p11
                                Var.LEDs(12) = My.Settings.tbsq1p12
                                Var.LEDs(13) = My.Settings.tbsq1p13
                                Var.LEDs(14) = My.Settings.tbsq1p14
                                Var.LEDs(15) = My.Settings.tbsq1p15
                                Var.LEDs(16) = My.Settings.tbsq1p16
                            Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat1playtime
                        Else
                            ' Reached when pattern 1 is unchecked or its turn in this round is
                            ' over. Forcing the flag False here lets the round-end test at
                            ' lightslines count it as done. The Else of every later pattern does
                            ' the same.
                            Var.cbpat1playtime = False
                            ' The counter is shared between patterns. After a pattern ends by
                            ' wrapping, the counter stands at 1, and the increment comes before
                            ' the read, so the next pattern's first send is its step 2.
                            If My.Settings.cbPat2 = True And Var.cbpat2playtime = True Then
                                Do
                                    Var.LEDval = Var.LEDval + 1
                                    If Var.LEDval >= 17 Then
                                        Var.LEDval = 1
                                        Var.cbpat2playtime = False
                                    End If
                                    Var.LEDs(1) = My.Settings.tbsq2p1
                                    Var.LEDs(2) = My.Settings.tbsq2p2
                                    Var.LEDs(3) = My.Settings.tbsq2p3
                                    Var.LEDs(4) = My.Settings.tbsq2p4
                                    Var.LEDs(5) = My.Settings.tbsq2p5
                                    Var.LEDs(6) = My.Settings.tbsq2p6
                                    Var.LEDs(7) = My.Settings.tbsq2p7
                                    Var.LEDs(8) = My.Settings.tbsq2p8
                                    Var.LEDs(9) = My.Settings.tbsq2p9
                                    Var.LEDs(10) = My.Settings.tbsq2p10
                                    Var.LEDs(11) = My.Settings.tbsq2p11
                                    Var.LEDs(12) = My.Settings.tbsq2p12
                                    Var.LEDs(13) = My.Settings.tbsq2p13
                                    Var.LEDs(14) = My.Settings.tbsq2p14
                                    Var.LEDs(15) = My.Settings.tbsq2p15
                                    Var.LEDs(16) = My.Settings.tbsq2p16
                                Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat2playtime
                            Else
                                Var.cbpat2playtime = False
                                ' Patterns 3 to 8 repeat the same steps, each with its own
                                ' checkbox, flag and tbsq settings; only their place in the chain
                                ' differs.
                                If My.Settings.cbPat3 = True And Var.cbpat3playtime = True Then
                                    Do
                                        Var.LEDval = Var.LEDval + 1
                                        If Var.LEDval >= 17 Then
                                            Var.LEDval = 1
                                            Var.cbpat3playtime = False
                                        End If
                                        Var.LEDs(1) = My.Settings.tbsq3p1
                                        Var.LEDs(2) = My.Settings.tbsq3p2
                                        Var.LEDs(3) = My.Settings.tbsq3p3
                                        Var.LEDs(4) = My.Settings.tbsq3p4
                                        Var.LEDs(5) = My.Settings.tbsq3p5
                                        Var.LEDs(6) = My.Settings.tbsq3p6
                                        Var.LEDs(7) = My.Settings.tbsq3p7
                                        Var.LEDs(8) = My.Settings.tbsq3p8
                                        Var.LEDs(9) = My.Settings.tbsq3p9
                                        Var.LEDs(10) = My.Settings.tbsq3p10
                                        Var.LEDs(11) = My.Settings.tbsq3p11
                                        Var.LEDs(12) = My.Settings.tbsq3p12
                                        Var.LEDs(13) = My.Settings.tbsq3p13
                                        Var.LEDs(14) = My.Settings.tbsq3p14
                                        Var.LEDs(15) = My.Settings.tbsq3p15
                                        Var.LEDs(16) = My.Settings.tbsq3p16
                                    Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat3playtime
                                Else
                                    Var.cbpat3playtime = False
                                    If My.Settings.cbPat4 = True And Var.cbpat4playtime = True Then
                                        Do
                                            Var.LEDval = Var.LEDval + 1
                                            If Var.LEDval >= 17 Then
                                                Var.LEDval = 1
                                                Var.cbpat4playtime = False
                                            End If
                                            Var.LEDs(1) = My.Settings.tbsq4p1
                                            Var.LEDs(2) = My.Settings.tbsq4p2
                                            Var.LEDs(3) = My.Settings.tbsq4p3
                                            Var.LEDs(4) = My.Settings.tbsq4p4
                                            Var.LEDs(5) = My.Settings.tbsq4p5
                                            Var.LEDs(6) = My.Settings.tbsq4p6
                                            Var.LEDs(7) = My.Settings.tbsq4p7
                                            Var.LEDs(8) = My.Settings.tbsq4p8
                                            Var.LEDs(9) = My.Settings.tbsq4p9
                                            Var.LEDs(10) = My.Settings.tbsq4p10
                                            Var.LEDs(11) = My.Settings.tbsq4p11
                                            Var.LEDs(12) = My.Settings.tbsq4p12
                                            Var.LEDs(13) = My.Settings.tbsq4p13
                                            Var.LEDs(14) = My.Settings.tbsq4p14
                                            Var.LEDs(15) = My.Settings.tbsq4p15
                                            Var.LEDs(16) = My.Settings.tbsq4p16
                                        Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat4playtime
                                    Else
                                        Var.cbpat4playtime = False
                                        If My.Settings.cbPat5 = True And Var.cbpat5playtime = True Then
                                            Do
                                                Var.LEDval = Var.LEDval + 1
                                                If Var.LEDval >= 17 Then
                                                    Var.LEDval = 1
                                                    Var.cbpat5playtime = False
                                                End If
                                                Var.LEDs(1) = My.Settings.tbsq5p1
                                                Var.LEDs(2) = My.Settings.tbsq5p2
                                                Var.LEDs(3) = My.Settings.tbsq5p3
                                                Var.LEDs(4) = My.Settings.tbsq5p4
                                                Var.LEDs(5) = My.Settings.tbsq5p5
                                                Var.LEDs(6) = My.Settings.tbsq5p6
                                                Var.LEDs(7) = My.Settings.tbsq5p7
                                                Var.LEDs(8) = My.Settings.tbsq5p8
                                                Var.LEDs(9) = My.Settings.tbsq5p9
                                                Var.LEDs(10) = My.Settings.tbsq5p10
                                                Var.LEDs(11) = My.Settings.tbsq5p11
                                                Var.LEDs(12) = My.Settings.tbsq5p12
                                                Var.LEDs(13) = My.Settings.tbsq5p13
                                                Var.LEDs(14) = My.Settings.tbsq5p14
                                                Var.LEDs(15) = My.Settings.tbsq5p15
                                                Var.LEDs(16) = My.Settings.tbsq5p16
                                            Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat5playtime
                                        Else
                                            Var.cbpat5playtime = False
                                            If My.Settings.cbPat6 = True And Var.cbpat6playtime = True Then
                                                Do
                                                    Var.LEDval = Var.LEDval + 1
                                                    If Var.LEDval >= 17 Then
                                                        Var.LEDval = 1
                                                        Var.cbpat6playtime = False
                                                    End If
                                                    Var.LEDs(1) = My.Settings.tbsq6p1
                                                    Var.LEDs(2) = My.Settings.tbsq6p2
                                                    Var.LEDs(3) = My.Settings.tbsq6p3
                                                    Var.LEDs(4) = My.Settings.tbsq6p4
                                                    Var.LEDs(5) = My.Settings.tbsq6p5
                                                    Var.LEDs(6) = My.Settings.tbsq6p6
                                                    Var.LEDs(7) = My.Settings.tbsq6p7
                                                    Var.LEDs(8) = My.Settings.tbsq6p8
                                                    Var.LEDs(9) = My.Settings.tbsq6p9
                                                    Var.LEDs(10) = My.Settings.tbsq6p10
                                                    Var.LEDs(11) = My.Settings.tbsq6p11
                                                    Var.LEDs(12) = My.Settings.tbsq6p12
                                                    Var.LEDs(13) = My.Settings.tbsq6p13
                                                    Var.LEDs(14) = My.Settings.tbsq6p14
                                                    Var.LEDs(15) = My.Settings.tbsq6p15
                                                    Var.LEDs(16) = My.Settings.tbsq6p16
                                                Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat6playtime
                                            Else
                                                Var.cbpat6playtime = False
                                                If My.Settings.cbPat7 = True And Var.cbpat7playtime = True Then
                                                    Do
                                                        Var.LEDval = Var.LEDval + 1
                                                        If Var.LEDval >= 17 Then
                                                            Var.LEDval = 1
                                                            Var.cbpat7playtime = False
                                                        End If
                                                        Var.LEDs(1) = My.Settings.tbsq7p1
                                                        Var.LEDs(2) = My.Settings.tbsq7p2
                                                        Var.LEDs(3) = My.Settings.tbsq7p3
                                                        Var.LEDs(4) = My.Settings.tbsq7p4
                                                        Var.LEDs(5) = My.Settings.tbsq7p5
                                                        Var.LEDs(6) = My.Settings.tbsq7p6
                                                        Var.LEDs(7) = My.Settings.tbsq7p7
                                                        Var.LEDs(8) = My.Settings.tbsq7p8
                                                        Var.LEDs(9) = My.Settings.tbsq7p9
                                                        Var.LEDs(10) = My.Settings.tbsq7p10
                                                        Var.LEDs(11) = My.Settings.tbsq7p11
                                                        Var.LEDs(12) = My.Settings.tbsq7p12
                                                        Var.LEDs(13) = My.Settings.tbsq7p13
                                                        Var.LEDs(14) = My.Settings.tbsq7p14
                                                        Var.LEDs(15) = My.Settings.tbsq7p15
                                                        Var.LEDs(16) = My.Settings.tbsq7p16
                                                    Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat7playtime
                                                Else
                                                    Var.cbpat7playtime = False
                                                    ' Pattern 8 is the last in the chain. No pattern
                                                    ' follows it, so the round can only restart through
                                                    ' the flag reset at lightslines.
                                                    If My.Settings.cbPat8 = True And Var.cbpat8playtime = True Then
                                                        Do
                                                            Var.LEDval = Var.LEDval + 1
                                                            If Var.LEDval >= 17 Then
                                                                Var.LEDval = 1
                                                                Var.cbpat8playtime = False
                                                            End If
                                                            Var.LEDs(1) = My.Settings.tbsq8p1
                                                            Var.LEDs(2) = My.Settings.tbsq8p2
                                                            Var.LEDs(3) = My.Settings.tbsq8p3
                                                            Var.LEDs(4) = My.Settings.tbsq8p4
                                                            Var.LEDs(5) = My.Settings.tbsq8p5
                                                            Var.LEDs(6) = My.Settings.tbsq8p6
                                                            Var.LEDs(7) = My.Settings.tbsq8p7
                                                            Var.LEDs(8) = My.Settings.tbsq8p8
                                                            Var.LEDs(9) = My.Settings.tbsq8p9
                                                            Var.LEDs(10) = My.Settings.tbsq8p10
                                                            Var.LEDs(11) = My.Settings.tbsq8p11
                                                            Var.LEDs(12) = My.Settings.tbsq8p12
                                                            Var.LEDs(13) = My.Settings.tbsq8p13
                                                            Var.LEDs(14) = My.Settings.tbsq8p14
                                                            Var.LEDs(15) = My.Settings.tbsq8p15
                                                            Var.LEDs(16) = My.Settings.tbsq8p16
                                                        Loop While (Var.LEDs(Var.LEDval) = "xx" Or Var.LEDs(Var.LEDval) = "") And Var.cbpat8playtime
                                                    Else
                                                        ' When every custom pattern is unchecked or done,
                                                        ' this tick advances no counter. Each Else clears
                                                        ' its flag, and lightslines resends whatever
                                                        ' Var.LEDs holds at the current counter before
                                                        ' setting the flags True again.
                                                        Var.cbpat8playtime = False
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
' All branches meet here with Var.LEDval pointing at the entry to send: 0 while driving, otherwise
' an index chosen by a preset or by the custom chain.
lightslines:
                    Try
                        ' Debug.Print is compiled only into debug builds, so in a release build
                        ' this line does nothing.
                        Debug.Print("Timer Lights is on " & timerLights.Interval)
                        ' DoEvents processes queued window messages before the request, which
                        ' keeps the form responsive. Any handler that runs here sees, and may
                        ' change, the shared Var fields in the middle of this tick.
                        Application.DoEvents()
                        ' An empty entry skips the request but not the flag check below, so a
                        ' round can still end on a tick that sends nothing.
                        If Var.LEDs(Var.LEDval) <> "" Then
                            ' A counter of 24 or more is set back to 1 after the emptiness test on
                            ' the old index. The entry at index 1 is then the one padded and sent.
                            If Var.LEDval >= 24 Then Var.LEDval = 1
                            ' Two-character values become six characters by appending "0000", for
                            ' example "aa" becomes "aa0000". The padded value is written back into
                            ' Var.LEDs, so a later read of the same index before a refill finds
                            ' six characters and does not pad again.
                            If Len(Var.LEDs(Var.LEDval)) = 2 Then
                                Var.LEDs(Var.LEDval) = Var.LEDs(Var.LEDval) & "0000"
                            End If
                            Application.DoEvents()
                            ' Shows on the debug form the exact value about to be sent, after
                            ' padding.
                            frmDebug.Label27.Text = "LED=" & Var.LEDs(Var.LEDval)
                            Dim request As HttpWebRequest
                            Dim _url As String = Var.IP_Address & "/mcu?parameters=114D4D00010053485254000100011A" & Var.LEDs(Var.LEDval)
                            request = CType(WebRequest.Create(_url), HttpWebRequest)
                            ' The signed-on user name and password are offered when the robot asks
                            ' for authentication.
                            request.Credentials = New System.Net.NetworkCredential(Var.UserName, Var.UserPassword)
                            ' GetResponse blocks the UI thread until the robot answers or the
                            ' request times out, here after two seconds. A timeout or a
                            ' non-success HTTP status raises a WebException, which is handled by
                            ' the Catch below.
                            request.Timeout = 2000
                            Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                            ' Only the status matters, so the response is closed unread. Closing
                            ' returns the connection to the pool; without it the default per-host
                            ' connection limit would soon be used up, leaving later requests
                            ' waiting until they time out.
                            response.Close()
                        End If
                        ' The round ends only when all eight playtime flags are False. Example
                        ' with only patterns 1 and 2 checked: after both have wrapped, flags 3 to
                        ' 8 are still True. The next tick walks the chain, clears those flags in
                        ' the Else branches, sends the current entry again, and then sets all
                        ' eight True here.
                        If Var.cbpat1playtime = False And Var.cbpat2playtime = False And Var.cbpat3playtime = False And Var.cbpat4playtime = False And Var.cbpat5playtime = False And Var.cbpat6playtime = False And Var.cbpat7playtime = False And Var.cbpat8playtime = False And Var.cbpat8playtime = False Then
                            ' Setting every flag back to True restarts the chain at pattern 1 on
                            ' the next tick. Presets never touch these flags, so while a preset is
                            ' selected this block runs only if the flags were already all False.
                            Var.cbpat1playtime = True
                            Var.cbpat2playtime = True
                            Var.cbpat3playtime = True
                            Var.cbpat4playtime = True
                            Var.cbpat5playtime = True
                            Var.cbpat6playtime = True
                            Var.cbpat7playtime = True
                            Var.cbpat8playtime = True
                        End If
                    Catch ex As Exception
                        ' Any failure in the send shows this message and ends the tick, including
                        ' a bad address or an HTTP error status. The timer is off while the message
                        ' is shown, then follows cbled0 again, so the next tick tries again from
                        ' the counter already advanced on this one.
                        timerLights.Enabled = False
                        MsgBox("Lost connection")
                        timerLights.Enabled = My.Settings.cbled0
                    End Try

                End If
            End If
        End If
    End Sub

End Class
