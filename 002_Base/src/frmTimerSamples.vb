' Button handlers build relay-controller byte commands, echo most of them into the TX text box
' through TXNew and TXByte, send them with WriteBytesAPI and read one reply byte through Confirm,
' which RXByte appends. Every send and read receives the NCDComponent1 and UsingAPI fields. So
' NCDComponent1 must be assigned before any button is used. The frmMain.HelpDecimal flag picks the
' display format: either decimal, or two-digit hex.
Imports NCDEnterprise
Public Class frmTimerSamples

    ''' <summary>
    ''' This class never assigns it, so the code that opens the form must set it before any command
    ''' is sent.
    ''' </summary>
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' Copied from frmMain once, when the form is constructed, so later changes to frmMain.UsingAPI
    ''' do not reach an open instance; the Load title suffix reflects this copy.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI

    ''' <summary>
    ''' Sends sixteen timer setups, X from 0 to 15, so the third byte runs 90 to 105 and the sixth 1
    ''' to 16. The loop exits with X at 16, which is the number shown in the final Activate label.
    ''' Refresh repaints the TX text on each pass.
    ''' </summary>
    Private Sub Test1_Click(sender As Object, e As EventArgs) Handles Test1.Click

        Dim X As Integer = 0

10:     Do Until X > 15

            '********************************************
            '* Activate Timer
            '********************************************

20:         TXNew("Set Timer: " + X.ToString)
21:         TXByte(254)
22:         TXByte(50)
23:         TXByte(90 + X)
24:         TXByte(0)
25:         TXByte(0)
26:         TXByte(1 + X)
27:         TXByte(X)


30:         WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 90 + X, 0, 0, 1 + X, X)

            'Get confirmation code from the unit ACK

33:         Dim CC As Integer
34:         CC = Confirm()

            'Display CC
35:         RXByte(CC)

36:         Refresh()

            '******************
40:         X = X + 1
41:     Loop

        '********************************************
        'On the last timer, turn it on completely (no timers)
        '********************************************

50:     TXNew("Activate Timer: " + X.ToString)
51:     TXByte(254)
52:     TXByte(50)
53:     TXByte(131)
54:     TXByte(255)
55:     TXByte(255)


60:     WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 131, 255, 255)

        'Get confirmation code from the unit ACK

63:     Dim CC1 As Integer
64:     CC1 = Confirm()

65:     RXByte(CC1)

    End Sub


    ''' <summary>
    ''' Replaces the whole TX text, so each command's echo overwrites the previous one; TXByte and
    ''' RXByte then append to it.
    ''' </summary>
    Public Sub TXNew(ByVal Label As String)
        TX.Text = Label & "  " & "TX: "
    End Sub

    Public Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text & "  " & Label
    End Sub

    Public Sub TXByte(ByVal Label As Integer)

        ' In decimal mode the value is written as is, so 254 shows as 254, and the hex branch is
        ' skipped.
        If frmMain.HelpDecimal = True Then
            TX.Text = TX.Text & Label.ToString & " "
            Return
        End If

        ' Values above 15 already give two hex digits, so 90 gives 0x5A; smaller ones get a
        ' leading zero, so 5 shows as 0x05.
        If Int(Label) > 15 Then
            TX.Text = TX.Text & "0x" & Hex(Int(Label.ToString)).ToString & " "
        Else
            TX.Text = TX.Text & "0x0" & Hex(Int(Label.ToString)).ToString & " "
        End If


    End Sub

    ''' <summary>
    ''' The reply goes into the same TX box, after the sent bytes, using the same decimal or hex
    ''' choice as TXByte.
    ''' </summary>
    Public Sub RXByte(ByVal Label As Integer)
        If frmMain.HelpDecimal = True Then
            TX.Text = TX.Text & "  " & "RX: " & Label.ToString
            Return
        End If

        If Int(Label) > 15 Then
            TX.Text = TX.Text & "  " & "RX: " & "0x" & Hex(Int(Label.ToString)).ToString & " "
        Else
            TX.Text = TX.Text & "  " & "RX: " & "0x0" & Hex(Int(Label.ToString)).ToString & " "
        End If

    End Sub

    Private Sub frmTimerSamples_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"
    End Sub

    ''' <summary>
    ''' Reads one reply byte. Every write in this form is followed by exactly one call, so replies
    ''' are read in the order their commands were sent.
    ''' </summary>
    Function Confirm()

        Return ReadByteAPI(NCDComponent1, UsingAPI)

    End Function

    ''' <summary>
    ''' Same setup as Test1, but for X from 8 to 15 only (eight timers). The activation sends 0 and
    ''' 255 instead of 255 and 255, and then a relay loop runs.
    ''' </summary>
    Private Sub Test2_Click(sender As Object, e As EventArgs) Handles Test2.Click

        'It is similar to Test1 but shows usage of other commands within the timer loop
        'such as Serial communications.

        Dim X As Integer = 8

10:     Do Until X > 15

            '********************************************
            '* Activate Timer
            '********************************************

20:         TXNew("Set Timer: " + X.ToString)
21:         TXByte(254)
22:         TXByte(50)
23:         TXByte(90 + X)
24:         TXByte(0)
25:         TXByte(0)
26:         TXByte(1 + X)
27:         TXByte(X)


30:         WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 90 + X, 0, 0, 1 + X, X)

            'Get confirmation code from the unit ACK

33:         Dim CC As Integer
34:         CC = Confirm()

            'Display CC
35:         RXByte(CC)

36:         Refresh()

            '******************
40:         X = X + 1
41:     Loop

        '********************************************
        'On the last timer, turn it on completely (no timers)
        '********************************************

50:     TXNew("Activate Timer: " + X.ToString)
51:     TXByte(254)
52:     TXByte(50)
53:     TXByte(131)
54:     TXByte(0)
55:     TXByte(255)


60:     WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 131, 0, 255)

        'Get confirmation code from the unit ACK

63:     Dim CC1 As Integer
64:     CC1 = Confirm()

65:     RXByte(CC1)

        ' Counts down from 255 to 0, giving 256 sends of the 140 command with this value as the
        ' third byte and 1 as the fourth; none of them is echoed to TX.
        Dim [Byte] As Integer = 255

        Do

            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 140, [Byte], 1)

            Dim CC2 As Integer
            CC2 = Confirm()

            ' Spins 12000 times calling DoEvents, so the form keeps handling input and painting
            ' between sends, which also spaces the commands apart.
            Dim y As Integer = 1
            Do Until y > 12000
                Application.DoEvents()
                y += 1
            Loop

            ' The loop test runs after the decrement, so the pass with 0 is still sent and the
            ' loop exits when the value reaches -1.
            [Byte] = [Byte] - 1
        Loop Until [Byte] < 0

    End Sub

    ''' <summary>
    ''' Both cancel buttons share CancelAllTimers, so their behaviour changes together.
    ''' </summary>
    Private Sub Test3Cancel_Click(sender As Object, e As EventArgs) Handles Test3Cancel.Click
        CancelAllTimers()
    End Sub

    Private Sub Test4Cancel_Click(sender As Object, e As EventArgs) Handles Test4Cancel.Click

        CancelAllTimers()

    End Sub

    ''' <summary>
    ''' Sends the same 131 command as the Test1 and Test2 activation steps, but with 0 and 0 as the
    ''' last two bytes.
    ''' </summary>
    Sub CancelAllTimers()
        TXNew("Cancel All Timers: ")
        TXByte(254)
        TXByte(50)
        TXByte(131)
        TXByte(0)
        TXByte(0)

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 131, 0, 0)

        'Get confirmation code from the unit ACK

        Dim CC As Integer
        CC = Confirm()

        'Display CC
        RXByte(CC)

    End Sub

    ''' <summary>
    ''' Sends two commands in sequence, each with its own Confirm. CC1 is reused, so only the second
    ''' reply remains in it, though both are shown.
    ''' </summary>
    Private Sub Test3A_Click(sender As Object, e As EventArgs) Handles Test3A.Click

        TXNew("Turn On Relay 1: ")
        TXByte(254)
        TXByte(140)
        TXByte(1)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 140, 1, 1)

        Dim CC1 As Integer
        CC1 = Confirm()

        RXByte(CC1)

        TXNew("Store as Power-Up Default State: ")
        TXByte(254)
        TXByte(142)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 142, 1)

        CC1 = Confirm()

        RXByte(CC1)

    End Sub

    Private Sub Test3B_Click(sender As Object, e As EventArgs) Handles Test3B.Click

        '******************************************
        '*  Keep Alive
        '******************************************

        TXNew("5-Second Duration Timer: ")
        ' The echoed third byte is 50 to match the 2 + 48 actually sent below; changing one
        ' without the other makes the display disagree with what is sent.
        TXByte(254)
        TXByte(50)
        TXByte(50)
        TXByte(0)
        TXByte(0)
        TXByte(5)
        TXByte(0)

        '******
        'Set timer for 5 seconds and shut the relay off.
        '******

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 2 + 48, 0, 0, 5, 0)

        'Get confirmation code from the unit ACK

        Dim CC As Integer
        CC = Confirm()

        'Display CC
        RXByte(CC)

    End Sub

    ''' <summary>
    ''' Mirror of Test3A, with 0 instead of 1 as the third byte of the 140 command, followed by the
    ''' same 142 command.
    ''' </summary>
    Private Sub Test3C_Click(sender As Object, e As EventArgs) Handles Test3C.Click

        TXNew("Turn Off Relay 1: ")
        TXByte(254)
        TXByte(140)
        TXByte(0)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 140, 0, 1)

        Dim CC1 As Integer
        CC1 = Confirm()

        RXByte(CC1)

        TXNew("Store as Power-Up Default State: ")
        TXByte(254)
        TXByte(142)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 142, 1)

        CC1 = Confirm()

        RXByte(CC1)

    End Sub

    ''' <summary>
    ''' Differs from Test3B only in the third byte: 70 here (sent as 0 + 70) against 50 there.
    ''' </summary>
    Private Sub Test4_Click(sender As Object, e As EventArgs) Handles Test4.Click

        TXNew("5-Second Pulse Timer: ")
        TXByte(254)
        TXByte(50)
        TXByte(70)
        TXByte(0)
        TXByte(0)
        TXByte(5)
        TXByte(0)

        '******
        'Set timer for 5 seconds.
        '******

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 0 + 70, 0, 0, 5, 0)

        'Get confirmation code from the unit ACK

        Dim CC As Integer
        CC = Confirm()

        'Display CC
        RXByte(CC)

    End Sub

End Class
