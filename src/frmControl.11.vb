Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports AxWMPLib
Imports System.Net.Sockets
Imports System.DirectoryServices


Partial Public Class frmControl
    Inherits Form

    ''' <summary>
    ''' Decides the run mode at startup by hashing the hardware ID and looking it up in the table
    ''' below. It then sets up the window title, demo overlays, timers and optional motion detection
    ''' to match. Only the first Case whose value equals the hash runs, and a hash that matches no
    ''' listed value falls to Case Else.
    ''' </summary>
    Public Sub CheckApprovedMAC()
        ' This loading title stays only until the PRO check near the end replaces it with the full
        ' or Lite title.
        Me.Text = "Rovio Commander II is Loading..."

        ' The lookup compares the stored hash, not the raw ID, so every Case value must be in the
        ' form GenerateHash returns for this to match.
        Var.ipMAC = GenerateHash(Var.MacAdress)
        ' The Select tests the Case values from top to bottom using whole-string equality, so a
        ' hash must match an entry character for character, including any trailing "=" padding.
        ' Most entries are 24 characters ending in "==", which is the Base64 length of 16 bytes.
        ' Every Case sets Approved and PRO to the same value, so after the Select the two flags
        ' always agree.
        Select Case Var.ipMAC
            ' This is the first entry tested. When GenerateHash returns this value, none of the
            ' entries below are examined.
            Case "e3IYGJZ3atpQCQHVnamEVA=="
                ' The Then branch is empty on purpose: a matching ConfCode just falls through to
                ' the mode flags below, and any other value stops the program.
                If My.Settings.ConfCode = "XX" Then
                Else
                    ' End stops the process immediately after codeerror. The mode flags below, the
                    ' rest of this method and any form closing handlers never run on a mismatch.
                    codeerror()
                    End
                End If

                ' For this entry a correct ConfCode still only gives demo mode, because both flags
                ' are set False.
                Var.Approved = False
                ' PRO False later selects the Lite title, and Approved False selects the demo
                ' branch that lowers the counters and draws the overlays.
                Var.PRO = False
            ' Entries marked Blocked go straight to demo mode with no ConfCode check, so they can
            ' never stop the program here.
            Case "0001361D90E06D" 'Blocked
                ' Neither flag is read until after the Select. The values set here are what the
                ' display code below sees, unless the user name and address check overrides them.
                Var.Approved = False
                Var.PRO = False

            Case "dm07DwChsDff8wxOpOm7rQ==" ' Blocked Mac
                Var.Approved = False
                Var.PRO = False
            Case "0001361D9E6D"
                Var.Approved = False
                Var.PRO = False

            Case "dm07DwChsDff8wxOpOm7rQ==" ' Blocked Mac
                Var.Approved = False
                Var.PRO = False
            ' From here on, most entries need ConfCode "XX" and then get full mode (Approved and
            ' PRO both True).
            Case "JUUPY+3SkP8an/jTuEFQAQ=="
                ' This is an ordinary string equality against the stored setting, so an empty
                ' ConfCode fails the same way as a wrong one and reaches codeerror.
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                ' Approved True sends the code below into the branch that hides the demo picture
                ' boxes and labels and leaves expire, VideoSpeed and LEDcycle untouched.
                Var.Approved = True
                ' PRO True gives the window title without the Lite suffix.
                Var.PRO = True

            Case "wwHtEZ0Pw3+bruUXa+z8wQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True

            Case "eR867VTM124y0Lof8av79g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True

            Case "sysstOiI9rK5R5vnkwOKZw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ixHE6kE/VFRMRBiikOr88A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True

            Case "hVbxJdIVwZ8B0HZ8S/q3lA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True

            Case "u2h6tA0vpcDPiZUGxT4z8A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "1eWGse1Sv2AGBkK7DQHgOw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "3UKuh0zqzl1hPbQk5P5ikA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "j6VvWfSU/GQT0QIw/k0Ntw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "53N8Ziup1xgjAxVZyOqnuw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8GUpR/n5/UzP6dNdNZHPXQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "X55vP4G74Vgb8ge3i2+Ewg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "hjEpaCyZHMNCNe1/Dt/mEQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "XBERaaKr9KX9gO1Nf8ayiA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "kML6oo9ODjNc88Enci0L1g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "sQ0roX7bKdsVWCj7kScVoQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "cwGpHgzapIYOL/QTI7u5lw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "cyGYjDC/l4QS2DNyw8387Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "fqQ7XFsBlcO0ohXY91AD5w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "6VMQr/Y9GoZ0RUtFfec5PQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "O/4XZEh0RMV4nOV/inYSrA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "28c8wrwojcXrn/wsBN60bA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "HDxvocxjC7Eoxz0VyA0TgQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "fNKfJvcmdDp91Y0JlfKVwg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "wFl05wvupYLvMWBe5/7BTQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "x6GwxMFMJyMClzC3toiyFQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "PkZ36NnDJzXEDgPNJlZCjg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "AcqHSJrO8vZo1d6o/NmBpw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tiHB2OMssCpEMuPZ0DiBJg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9DJdRFqDHK5TsNPeMtorVQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "yiRyUba1rlDTuJ8aGUcbRw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Qyk/4C004a7q24GGYL47lQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "dNQdhzMkgTSOBNW72I532A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "CLB35C/GpIcFT3ZtRMkPJQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "LrY5Zl+4kVIM7I6l6DRmZg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "FZA6iN1ZQQJ9EX8btRpIWw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+sHTOaSqqJRSo6jAODWjAA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "eQ7JMIjotWdO56N6w9EE2g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "S/j3LNqrj+mMWusnoG+ljA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "HENJLFc+DBixf2FKWFiWnw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DSXY/c03VhaRLJIyeqycNQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "A2eQhCIo6uF2ZBJoXvkXKQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "5Cd9bdEDIV2mJ9oHEUPerg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZNRo1joGjLglLKvMcX/0Pg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+1itKy3TPTFFn+yMVNs1OA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "k7art4r9Pg81sfP4Gg+bsA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "uqgyAjHbyQ2AKg99ZnN5lg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "6lq5leDdsQMuqs3fDWsEKg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "p1VjLIOKhsJiwYrpJgj6OQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "x2RT+Emp8UhvJC9DPdjDJQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "1L20brsNvFS3yjUFWGVvDQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Ds21oyOYs+ngDAI2ihgjVA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "1+psfki5KMx1D7k7rffTaA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "sPcyGtAGRFWZAcJLkEvw5A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "0loPiFVmjVDmeF72H5/4Gg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "LaeZkRfacd75FRrzEi8+QA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DX+LdRGH01BUTeIU74rABA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "v7sOmozOOkpLj4nBKeYhjQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "4a/6+lIfLDLbR4p2h11lJQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "lL0c3Gemu1RUcCtVjUhsng=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "dDmkWdaV/aXMF+ef0dsbZA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "mcAYSrw6lazoYYQF2b2dbg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "JgVCFGBOYhkrLc2QwqRK3A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "kQn3TD6NWAnZmWQcH2TSyg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "A+GRwHxqmyY48lHY9cFDzA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "m4nDBg2Wo7J1LyHYx0PG6A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "6GwksyuOWVK1AyGzjz0+KA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "/6ydB4XqoBI+PqtM9Btofw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "QE5sYS5LBplbffLblAXwgA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "zwuC1vJ0hSgdxxqjD1ldzA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "qp+u+sKHwmMohgyIkz8GMQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "WEm5QNCh0tL/cU353W3csQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8Mj9OEzSgFn1CJ0DnXj9zg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9rLezgBm/jN466KI5D6SHA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "w2D2bnUrGPuVQngnPjVF9g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "CyD0o3aVrJOkeFNj+lXFGQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "id0g6Rx58ozY3oK0HFcV6w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9NKiXuMr3aF9JJT4EhzKlw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "OAp8lpiEUHsTwZVmJE0Hdg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "K5/m3VO3DF2OlB3G8VS/Uw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "76uPvANs17o+TXuKVJlW0g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "feqo0xEs3xGbpMATm5gIzQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DWc/vXuUqyf5BdgOEsrqJQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "aeApiP31P6hC9fFuth104Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "bp56kK/PThR+tQaejj0gdg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "W+SF/F0AeFHK7scbM++S/w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            ' This entry skips the ConfCode check entirely, so any stored ConfCode gives full
            ' mode.
            Case "homn/3Et7wK6GxBvEDJy9g=="
                Var.Approved = True
                Var.PRO = True
            ' From this entry on, the pattern goes back to the shared "XX" ConfCode check before
            ' full mode is set.
            Case "3TjHzYVkVJdOQW9ecqgYnw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "UZQ6A7lzQFtK88mP4yfk7g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "3yZDxGwZoEaizxQn2cHfHw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "/D7NN7hIQ3ylEfEY501sFQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "NJp1Vy13XPgJSaDLAbFCmA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ySA5461hzmDH4K1XhcHrNg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "bo+4Y0soG2MAgJjwvaDrlg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "xqJk3yqkr2h8JGsVb2mMrA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Ykwz8jTnjfN/sMfkaO870w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "FLYjL/rUxlTvnRPsWgNH8g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "NaYieuco3m5RA2ap6ePUZw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "jSKF3zKl5JVLEYrEw4FVTA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Lf+WoCLYiMeuKvhXSIT2+w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "D5mW3bWawrPS7Col41SOjw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "anq/tbEEfKje4cDEEZ5LqQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "5CRCrdoxYNHGTXI/qO60ig=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "WnHqsMJLA9TfEmhXmJV2CA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "NmoSTVdKcEm/8z/8vJ1jUw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "oRltsMOKRNIfWSEtXEkRKA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "z24yq6Ir0Csk7lIkSwvCNQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "r2HNp+VEXvgnq7shCPDAXA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DpaRb4opKx2J9YbX9W4gVg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8gSTdqCeOpVu39i7tzCSiw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "xOfI4awbul/moXncemBcYg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "52Sm7N3xNprLXELfD+MXKQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "TDL8zwZWgINn+iSz3W1Juw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "OlqqKq9g/As/RYZiGyoM8A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9kQ5S4OyL2mdbsFjyms06A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "d5epPRPvT4YnzugBc83zxQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "T0YKdfhGZ0x5X69iUXloSg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "o+/vsPwrZggBvgCQUZ+vfw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8bsjqU6Bj0wvuhWOaoKx/A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "RyMFs0eNaT8irYbqT/tGmQ=="
                ' Unlike the "XX" entries, this one only passes with its own ConfCode value. The
                ' stored setting must match it exactly.
                If My.Settings.ConfCode = "exalL5wYaq3oZxZuvlC9qw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            ' After the entry above with its own ConfCode, the entries return to requiring "XX".
            Case "m94KioLPyvPR6kfYFtaCBw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8eRrgr4tTCo0Da1w/1KeBg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8bsjqU6Bj0wvuhWOaoKx/A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "mlrch/U23e+z3jTePVSrQw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9qKPOgCDL+HJDqLlQnnwKg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "J4dwMxwiy40dikTGw5eGaw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "xa/eEQ2pYA5h1u+F5AEd7g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "aS9nrRw1zLllL9IjTOKlmg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DOmWNXC9d2VspOkrhhc41A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+Ybr/PmomejnZttBJHi7Bg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "U2Ng6ot8TEPYej0wJn49yQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Hrud3HJb7ColsIBDJQm1ig=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "I+dQaKa8XG9lB7zXBWUkGw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "7nnjZ4if4RSU/TGH1pm/+w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "3Yz1cl7H9aw5amX7j8Jd1g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BQngJ6ua8O9iwLzO+iCTUg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "YaHOmsyqp06BTjhBEkKiqA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "MCG6g4bjRtefO6Niwnlmrg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "g0Sd5hWcFYrcniLi2LZatQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "G6X0WHpN/F1jRfGqFuJlFA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "SvDJWKUlLg1Kj+Z+sCytiw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "d9x+dqRBSo1YOksQlBp+uw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "6cZn8/+yQxXZfsnj5m6csg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9woO6WtN9pOv4LktRZ9a/A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "/k2da2YebyfadADO3V/XUw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9CsfKueH6XkSuhDA3DDA5w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "lJHoYARICK/wj4WAzz6qHg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "J8a1ap0d8fvxyT/q6ZHFrQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "wf9cHv5jjyNKrrpHf+chOw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "aTljnwt1fqAUO8dgHMwQww=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "b0WkFlnkdbt+/bWc/hqleQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "yA+5+T4WmMAA3SZgGHuH1g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "cpB1E1155BBOPVhk8ZltXQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "HJzOsorIOQ/CGe4XEpQARw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "hKBfyq2fn+8cX9bwUpjVwQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "4Qd7IusJY4Z8CBFJuQuCcA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "DKr/1RsZigG8GYMdYRaxFQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ti4bxxDec/gguQ+p2Mg2YQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Ivq2n0emMy1b01usaEkRJg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "bbNvB8tWhRZXj9r56L6UlQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "2BQKJoMdaqVfcVtQYsdseQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "w0JADMSogJ+k/WfQvaDm4Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Z8csCv/Ro7IHBHyvDxThfQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "x78N8EJYJYOVEbqfpkNFsA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "LIJSQHnFy5uawmeP/6AVTQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "kWJ/V8dBHSJwW1wXPhcGrA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "aJb9dtP9yODQ7S+CaH4r0w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "1MzRVUDsBJylNFvPI3z1fw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "K9gQxt7g5m//ALyfWadLqw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "QuIjIyGVS8lKh3H4lNx8ag=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "d/S9x2h192LMsi0gEi3xig=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "gLsORusv/583BJwcer0lhQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "VfMqwgCFtj27tf1AYp3BBA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "qLF/hqx3sl28DAXAQvkqeA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "jmKPHr1roQMjcFxqLnQIIg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "D8z0umLGQG08lBgTLDgKqw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "APmBnFV9Cyrl+RgSV8i3SA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "KvU03HCrQh246zQP2U2Fng=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "IqPzGCs6CjPN0O2X8d4umQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "w0QgTL7je9xzOcpvsE4trA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Lz4NnoW/6kIMdmZ9+gfjEQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "CnaQ8PtsioPp9Q1bMQiZAg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tsVD9pNrDwgOvPXPgIZwEg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "7BaBohcJIWOHj6lphaPWpw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "utCJwE4ZdKdady35A5geUg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+XmcalSY8jKkd/qWETPRtQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "NRYVaWm2v8CQc1eqeqEAXw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZnKOtVXd4zLs/oMWNzDjLg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "hrw1L4jC7Jsd4UcQXGctCA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "yiTBU9Tvv/cT/uepAy5N4w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "rZvMMk1WtJvqdSrw0cLLjA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "J2xyJ2PMxK3IDJYqBU+Uog=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "WAndB6H6olM4/QqHWQoH8Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "2ZNCtK+FiDFrccvj0R5qpw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "CCImoOFH5EkBNslQAJZB9w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "V/3oohdGKuM5oa6kLEwOwQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BOZ1CiaU5ctrnnj15a1RlQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "c8+qVOAT3aLlk6kgIHNJwg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "iY2r+cJrkdrpRdT2w386xw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "TIHdyT+i04ItDT/iF0PtYg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "sSOkoHXZfExo/oxlyE+cLQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "8SRM1kWU31YYspTpTQyo4w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "orkiAtHJu0JLDmIS6iJlFg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "7Pffoqwlm0mikO1Drg0rWg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "GqqGW8Wr4tbxt7GUrIQY2w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "9DJdRFqDHK5TsNPeMtorVQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "eY6dAsb/G6s2Brq+XlfZnA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "j1Sjmw70aoCU/8Y42jrKDw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZbdjOCwYVj22YxOo5O611A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "3Zk1XlYhJc3EFkicuw3WOg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "XID7d2CaOrGnBh+N/Exu1Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ycYaZ4AHU4j82qOTRAiO1Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "5xlOtsS8CsIn8EuIDfudtw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "JTeM3OoXMSU6ENFDsoBEaw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "OViMWRYTh1Mri592pHWEcQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZyJfZZvGL9ol/iqLxyKJmA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "mz4gq1IhHkPSxdLyxgrOAg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "P94YOf/1K/0SPjUyrEKjbA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Tuawwv3YAdOuejkiQj0o+A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "fYHbxaz6JDuruWDq3agN+Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ODMHyZufbtEbwjfSDChOWQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Pbu60D8MES90p8ICG5aAPw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BNvWAVRPacZFmXFArtdw2w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BNb2u7eKrFvUOMJeDBFacw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BNvWAVRPacZFmXFArtdw2w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "A7XEztQGMu6n3x77nQi3lQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "2UJkHsoeE8pITe3EQroKsA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "jIEnQjGSqgPRnTmI6C5/kA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "3LYxXfDlAFSDCDbloxJYqw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "A10CGHcAtdKKedsQTDOBLg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "d1PQleJxBwbNFPhFDWf8Ag=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "7ZohruqOUvSX6030M+3BhQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "zq+zUENziZmpNuiF27icFQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "HroU2XKBu1nYOIz8ZfJkYw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "wNlu0KptZza/yY3CBml34w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZZUKtrG8o5nriQKZXOQ97w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tdX/ueBNF0kzmcttXr3sPw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "y/AQdQCzkdmGMPtuBOSfLQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "dP//rXzRQO/+gR8U6CExgQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "OwlwK2JKJJTU+S6/LF78Og=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "OL/m5WM45/oTg4dXXldTTQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "W6/eBnhL6I3FZyr7KVRfDQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "/xC4A2qE3F4CSBmg5KL3YQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "7UwWfeg5uzdkun71fdTvKw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZVJv1haErg9e83hdeMmcdQ=="
                ' This entry also needs its own ConfCode value rather than "XX".
                If My.Settings.ConfCode = "BJa7m/LbLY52J0EExPWUAA==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            ' Following the entry above with its own code, this and the entries after it again
            ' accept only "XX".
            Case "NSXpu4P92uUCkkRlTTm4uw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "nlIi8BMu5fX18lx9t0n6+g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "U/atKjbxcSl4uqB/R9I6bA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "YmS3z2CkbSXoMqSxTsbfZQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "TfKpNAFQ2nRhluRi/+PQRw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Cc9JM/LG9cqje/zk9wThGw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "bn8qaZ5Jwk3ywl822a4Efw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+Mq5XgYYhvQC0SIuZgFBmA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "Yc8diCYJ3OBuJUcaWJxgLQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "nsQ6nyB29kU5n9rRYW0jMQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "xprZux55nc9r/s0vrT6+6Q=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "z+X9RWfXnqebskgj4RHkhw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "UHcwI2HpG8AolD7YYSy+VQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "MCjlC4n6h91uUN/glcGl/w=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "+9vDzLrcSevopT391m4Eug=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "GaIV8JVEF2ozVcjNSqh0hg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "PPPCq1DES39mBBXo/Q2NLg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tq7ZldLwqVZHKoGMcKYjyA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tKPVt7tDlEsBR+BTPxgpAg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "sYGhvOf1jws9K9UOn0wAjQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "hyUiIwHm9duJj33YyKT7zQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "quy7VjCAwIYCatNZJDmjtg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "GodD409qwaGzH46ObaY3kw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "jqGSbEI8JKmaM724KBeGlA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "uRKPwpvMbJrJN8hPAKtIWw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "euH6qLrXR01TNr2eqHfGrA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "WCO/9Pz4G66Wn9lhnacKGA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "IPV6XJdhGR5UeN1l89PDVA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "F5nqKV2dPxqb11vJU7/o/g=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "BvMvpW7/lyne+3H5eTppRQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "wC+YqIyA57MBg0nXJKPN4A=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "njwJPbvfOWk1MW8QeKB9sA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "RWPjSVglZDn5ERGkWPrKkA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "SQSGXQkkNIEyFzDikoJUEg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "qTpXbPSWSkHN5/I+XBvNNQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "UA862KBEVZHfgi/n5t5GjA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "tl1/1yBVdzuqPDapPdiJwg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "vDbuHM/KGFpr6wBkIP/xBA=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "efloGJTQxlEboc7ueBkFgQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "jg3KzQF8iZx84WIUQtIxUg=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "mqBH43PXOVVlHsAYKAdUDw=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            ' This is the last "XX" entry before the run of entries that each check a ConfCode
            ' value of their own.
            Case "SNfKXWGYzKc65w6jam8/bQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End

                End If

                ' Entries that set BlockAdd hide PictureBox8 and skip the splash screen further
                ' down. BlockAdd is only ever set True in this method, never cleared, so a True
                ' value from before this call carries over.
                Var.Approved = True
                Var.PRO = True
                ' BlockAdd is set only after the ConfCode check has passed. An ID whose code fails
                ' ends the program before the splash choice below could change.
                Var.BlockAdd = True
            Case "7ucXke2jN6Pt6FNoJWYOWg=="
                ' This entry and the next share the same ConfCode value, so one code unlocks both
                ' hardware IDs.
                If My.Settings.ConfCode = "DFyhQ6cxYp9HPLC91uR6gA==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "6RSovOYCW35OQmmmsCL0eg=="
                If My.Settings.ConfCode = "DFyhQ6cxYp9HPLC91uR6gA==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "jZRPgynKjmzP9pKIuB5N4w=="
                ' This ConfCode value appears in no other entry, so it unlocks this one hardware
                ' ID only.
                If My.Settings.ConfCode = "LDC5GPLiiD+gfbYDfmGKUQ==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "fpm/W+U1MTdgZEGqLjbHTQ=="
                If My.Settings.ConfCode = "bpCJC9/wc9ff81GAEWVjew==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "WFM+yWnkdhRtVoc7+wBMVA=="
                ' This entry and the next also share a single ConfCode value.
                If My.Settings.ConfCode = "Wyd5cGjm7nIpG3iwdDGByA==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "RptLuyJBDJMTuEk5+epurA=="
                If My.Settings.ConfCode = "Wyd5cGjm7nIpG3iwdDGByA==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            Case "yXY/iiKVHXeCHI95H/dE3A=="
                If My.Settings.ConfCode = "X9Zn9iqaVqiVCoE14UjA/g==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
                Var.BlockAdd = True
            ' From here the entries have their own ConfCode but do not set BlockAdd, so the splash
            ' screen and PictureBox8 still show.
            Case "/luF81DWomAruSn/5ZFsNA=="
                ' The ConfCode values in this entry and in each entry down to the shared pair
                ' below appear nowhere else in the method, so each one passes for a single
                ' hardware ID.
                If My.Settings.ConfCode = "cLXe163+7O9wqUtM1MYWOw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "4nLEw7V0DNSnRo8ybZg4MQ=="
                If My.Settings.ConfCode = "d/M/DZ659zCBISEZcRZDGg==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "/Y4r58Z8wUrp5OrwAyrS+g=="
                If My.Settings.ConfCode = "VgSTOaUPrGnp2+no0GfgJw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "kk+wYY6s7mqMpuT7xSUHsg=="
                If My.Settings.ConfCode = "v1JYIQOiLTP/nbteMMgSvw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "ZmlUnGeYEUNHTozBf+cZJw=="
                If My.Settings.ConfCode = "sJK/IaRs/NCyloH2dH3SZw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "pn24i537QAvTmPqY5g4I3w=="
                If My.Settings.ConfCode = "uTxHisskktOijZxfeYMOtg==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "cQfTO9IgOgf3PcQt7aybXA=="
                If My.Settings.ConfCode = "v5FxaKcZUheOe9RN8OcCKQ==" Then
                Else
                    codeerror()
                End If

                Var.Approved = True
                Var.PRO = True
            ' This entry and the next share the same ConfCode value.
            Case "ZG/s7LJCa56zvO4UdGZ7jQ=="
                If My.Settings.ConfCode = "jNkYQTBuyvYrNswZZU04Nw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "cjj3XgyKJJV9xTWhHaQ+PQ=="
                If My.Settings.ConfCode = "jNkYQTBuyvYrNswZZU04Nw==" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "xx"
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "lIHjrB9WxSBhzmZZlWBeJQ=="
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = True
                Var.PRO = True
            Case "MNYUlfaVx8CZSeQjfBayCw=="
                If My.Settings.ConfCode = "LDC5GPLiiDgfbYDfmGKUQ==" Then
                Else
                    codeerror()

                End If

                Var.Approved = True
                Var.PRO = True

                Var.BlockAdd = True
            Case "0001361D9E6D"
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = False
                Var.PRO = False

            Case "dm07DwChsDff8wxOpOm7rQ==" ' Blocked Mac
                If My.Settings.ConfCode = "XX" Then
                Else
                    codeerror()
                    End
                End If

                Var.Approved = False
                Var.PRO = False

            ' A hash that no Case lists gets Approved and PRO set True here with no ConfCode
            ' check, and BlockAdd keeps whatever value it already had.
            Case Else
                Var.Approved = True
                Var.PRO = True

        End Select

        ' This runs after the Select, so it overrides whatever the hash lookup set. It is the only
        ' place in this method that clears demoRC. Both conditions are always evaluated, because
        ' VB's And does not short-circuit.
        If My.Settings.UserName = "cam" And My.Settings.MyIPaddress = "192.168.1.25" Then
            ' Both flags are set together, so they stay equal and the demo branch and the title
            ' below still agree.
            Var.Approved = True
            Var.PRO = True
            Var.demoRC = False
        End If
        ' BlockAdd only controls the splash and PictureBox8. It does not change Approved or PRO.
        If Var.BlockAdd Then
            ' With BlockAdd set, this method never shows SplashScreen1.
            PictureBox8.Visible = False
        Else
            ' Show does not wait for the splash to close, so the method carries on with Rovio_Main
            ' and the rest of startup while the splash is displayed.
            SplashScreen1.Show()
            PictureBox8.Visible = True
        End If
        ' Rovio_Main runs in every mode, before any demo controls are shown or hidden and before
        ' the timers start.
        Rovio_Main()
        ' Each branch sets the same group of settings, Jpeg and Video picture boxes, so whichever
        ' mode runs leaves them in a known state.
        If Var.Approved = False Then

            ' Seven settings picture boxes plus the Jpeg and Video ones are shown in demo mode.
            ' The full-mode branch hides exactly the same nine.
            frmSettings.PictureBox1.Visible = True
            frmSettings.PictureBox2.Visible = True
            frmSettings.PictureBox3.Visible = True
            frmSettings.PictureBox11.Visible = True
            frmSettings.PictureBox13.Visible = True
            frmSettings.PictureBox14.Visible = True
            frmSettings.PictureBox4.Visible = True
            frmJpeg.PictureBox1.Visible = True
            frmVideo.PictureBox1.Visible = True
            ' lblMAC and Label12 are made visible only in demo mode.
            lblMAC.Visible = True
            Label12.Visible = True

            ' Each call lowers these three counters by exactly one. Nothing here checks for zero,
            ' so the stored values must already allow for the step.
            Var.expire = Var.expire - 1
            ' VideoSpeed and LEDcycle are lowered together with expire on each demo start, so
            ' repeated calls keep reducing all three by one per call.
            Var.VideoSpeed = Var.VideoSpeed - 1
            Var.LEDcycle = Var.LEDcycle - 1
            ' Str reserves a sign position for non-negative numbers, so an expire of 29 shows as
            ' "Time Left  29" with two spaces.
            lblDemoTime.Text = "Time Left " & Str(Var.expire)
            ' This uses the same decremented value as the label above, so both always show the
            ' same remaining time.
            frmJpeg.Text = " Demo Time Left " & Str(Var.expire)
            ' lblJpegDemo and lblDemoTime are only ever made visible here. The full-mode branch
            ' does not touch them, so they keep whatever visibility they already had.
            frmJpeg.lblJpegDemo.Visible = True
            lblDemoTime.Visible = True

            ' Overlay slots 1 and 2 hold the two lines of the demo message. They are drawn 40
            ' pixels apart vertically (y 80 and 120) at font size 20, so the lines do not overlap.
            ' RGB(250, 250, 0) gives the packed value 250 + 250 * 256 = 64250, which is yellow.
            frmVideo.vcx.SetTextOverlay(1, "Please visit www.robot-control.example", 40, 80, "Arial", 20, RGB(250, 250, 0), -1)
            ' Slot 2 uses the same x position, font, size and colour as slot 1, so the second line
            ' sits directly under the first. The full-mode branch does not clear either slot.
            frmVideo.vcx.SetTextOverlay(2, "to Donate.", 40, 120, "Arial", 20, RGB(250, 250, 0), -1)

        Else
            ' In full mode the same picture boxes and labels are hidden, undoing what the demo
            ' branch shows.
            Label12.Visible = False
            frmSettings.PictureBox1.Visible = False
            frmSettings.PictureBox2.Visible = False
            frmSettings.PictureBox3.Visible = False
            frmSettings.PictureBox11.Visible = False
            frmSettings.PictureBox13.Visible = False
            frmSettings.PictureBox14.Visible = False
            frmSettings.PictureBox4.Visible = False
            frmJpeg.PictureBox1.Visible = False
            frmVideo.PictureBox1.Visible = False

            lblMAC.Visible = False
            Label12.Visible = False
        End If
        ' The movement and path timers start in every mode, after Rovio_Main and after the demo or
        ' full controls have been set.
        timerMove.Start()
        ' Both timers are started in every mode. A second call to this method finds them already
        ' running.
        TimerPaths.Start()

        ' GetTuning is called after the timers have started.
        frmSettings.GetTuning()

        ' The title depends only on PRO. Approved drives the demo overlays above, so the two flags
        ' are read separately.
        If Var.PRO = True Then
            ' The full title keeps a trailing space, while the Lite title has none.
            Me.Text = "Rovio Commander II "
        Else
            Me.Text = "Rovio Commander II Lite"

        End If

        ' Nothing happens when this setting is False: motion detection is only switched on here,
        ' never off.
        If My.Settings.cbMotionDetectOnStartup = True Then

            ' Both the settings form checkbox and this form's checkbox are set to match the stored
            ' setting before detection starts.
            frmSettings.cbMotionDetectOnStartup.Checked = True

            cbMotionDetectOn.Checked = True
            ' MotionDetectONStartUP runs only after both checkboxes already show the on state.
            MotionDetectONStartUP()
        End If

        ' This is assigned directly from the setting, so a False value also stops timerLights if
        ' it was already running.
        timerLights.Enabled = My.Settings.timerLightOn

        ' Rovio.VLC is the last step, after all mode flags, overlays and timers are in place.
        Rovio.VLC()

    End Sub

End Class
