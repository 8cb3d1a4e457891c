' Drives a panel of 16 relay rows, each with On, Off, toggle and pulse buttons, for one port and
' bank of a relay controller. A button click sends a command for the selected port, bank, relay
' number and group size through ProXR, and RefreshUI paints the two-byte reply. When the form
' loads, or the Port or Bank selector changes, RefreshPortRecord reads the status bytes and driver
' record for the whole port. It then picks out the byte pair and driver entry for the chosen bank,
' hides rows past that driver's relay count through SetNumberOfRelaysUI, and paints the pair. The
' FormLoading flag makes the selector handlers do nothing until the first read on load has run,
' and every color change goes through RefreshUI.
Imports NCDLib.Enterprise

Partial Public Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does the first read with port 1 and bank 1, whatever the Port and Bank selectors hold at
    ''' this point, and only then lets the selector handlers act.
    ''' </summary>
    Private Sub frmProXREnterprise_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RefreshPortRecord(1, 1)
        ' Cleared only after the first read. While FormLoading is True, Port_ValueChanged and
        ' Bank_ValueChanged exit at once, so selector changes made during load do not start
        ' another read before this one finishes.
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Relay numbers are 1-based and match the button suffix. Port, Bank and GroupSize are read at
    ''' click time, so the command goes to whatever the selectors show at that moment.
    ''' </summary>
    Private Sub On1_Click(sender As Object, e As EventArgs) Handles On1.Click
        Dim response As Byte()
        ' The returned bytes go straight to RefreshUI. If the call yields Nothing, or an array
        ' that is not two bytes long, the button colors stay as they were.
        response = ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 1, GroupSize.Value)
        RefreshUI(response)
    End Sub

    ''' <summary>
    ''' Same pattern as On1_Click, but sends the off command for relay 1.
    ''' </summary>
    Private Sub Off1_Click(sender As Object, e As EventArgs) Handles Off1.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 1, GroupSize.Value)
        RefreshUI(response)
    End Sub

    ''' <summary>
    ''' Toggles relay 1. The colors painted afterwards come from the reply, not from the earlier
    ''' On/Off colors, so the row shows the state the call returned.
    ''' </summary>
    Private Sub Relay1_Click(sender As Object, e As EventArgs) Handles Relay1.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 1, GroupSize.Value)
        RefreshUI(response)
    End Sub


    'Refreshes the UI according to the status of the relays for a single I2C port
    Sub RefreshPortRecord(I2CPort As Byte, Bank As Byte)

        ' Reads the status and driver records for the whole port, then picks the bank by indexing
        ' into both arrays. For a given Bank, response needs at least 2*Bank bytes and Drivers at
        ' least 2*Bank-1 entries, or the indexing below throws.
        Dim response As Byte()
        Dim Drivers As Byte()
        response = ProXR.GetRelayStatus(NCDComponent1, I2CPort)  'BB 0900 10
        Drivers = ProXR.GetRelayRecord(NCDComponent1, I2CPort)  'BB 2100 10


        ' If either read yields Nothing, the driver label, row visibility and colors from the
        ' previous port or bank are left unchanged.
        If response Is Nothing Then Exit Sub
        If Drivers Is Nothing Then Exit Sub

        ' Writes both arrays to the debug output, one byte per line; the UI is not affected.
        Debug.Print("Relay Status")
        Dim Index As Integer
        For Index = 0 To response.Length - 1
            Debug.Print(response(Index).ToString)
        Next
        Debug.Print("Driver Type")
        For Index = 0 To Drivers.Length - 1
            Debug.Print(Drivers(Index).ToString)
        Next

        ' A zero-filled two-byte buffer in the order RefreshUI expects. If Bank is outside 1 to 8,
        ' no branch below runs: the buffer stays {0, 0}, NBR stays 0, the driver label keeps its
        ' old text, all 16 rows stay visible and every relay is painted off.
        Dim LocalReading(1) As Byte
        Dim NBR As Byte

        ' Bank k uses the status bytes at 2(k-1) and 2k-1 and the driver entry at 2(k-1). For
        ' example, Bank 3 copies response(4) and response(5) and reads Drivers(4). Odd-indexed
        ' driver entries are never read, and only one branch can match.
        If Bank = 1 Then
            LocalReading(0) = response(0)
            LocalReading(1) = response(1)
            ' The label shows the raw driver byte, followed by the text DriverSelection returns
            ' for it.
            Driver.Text = "Driver " & Drivers(0).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(0)))
            ' The relay count comes from the driver's description text, not the raw byte, and is
            ' stored in a Byte. SetNumberOfRelaysUI only hides rows for counts of 1, 2, 4, 8 and
            ' 12.
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(0)))
        End If

        If Bank = 2 Then
            LocalReading(0) = response(2)
            LocalReading(1) = response(3)
            Driver.Text = "Driver " & Drivers(2).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(2)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(2)))
        End If

        If Bank = 3 Then
            LocalReading(0) = response(4)
            LocalReading(1) = response(5)
            Driver.Text = "Driver " & Drivers(4).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(4)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(4)))
        End If

        If Bank = 4 Then
            LocalReading(0) = response(6)
            LocalReading(1) = response(7)
            Driver.Text = "Driver " & Drivers(6).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(6)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(6)))
        End If

        If Bank = 5 Then
            LocalReading(0) = response(8)
            LocalReading(1) = response(9)
            Driver.Text = "Driver " & Drivers(8).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(8)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(8)))
        End If

        If Bank = 6 Then
            LocalReading(0) = response(10)
            LocalReading(1) = response(11)
            Driver.Text = "Driver " & Drivers(10).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(10)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(10)))
        End If

        If Bank = 7 Then
            LocalReading(0) = response(12)
            LocalReading(1) = response(13)
            Driver.Text = "Driver " & Drivers(12).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(12)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(12)))
        End If

        If Bank = 8 Then
            LocalReading(0) = response(14)
            LocalReading(1) = response(15)
            Driver.Text = "Driver " & Drivers(14).ToString & ": " & ProXR.Menu.DriverSelection((Drivers(14)))
            NBR = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Drivers(14)))
        End If


        ' Row visibility is set before the colors are painted. RefreshUI colors all 16 rows
        ' whether they are visible or not.
        SetNumberOfRelaysUI(NBR)

        ' LocalReading(0) holds the even-indexed status byte and drives relays 9 to 16.
        ' LocalReading(1) holds the odd-indexed byte and drives relays 1 to 8.
        RefreshUI(LocalReading)

    End Sub


    ''' <summary>
    ''' Shows exactly the first N relay rows (On, Off, toggle and pulse buttons) when N is 1, 2, 4,
    ''' 8 or 12. Any other count, including 0 and 16, leaves all 16 rows shown.
    ''' </summary>
    Sub SetNumberOfRelaysUI(Relays As Byte)

        ' Every row is made visible first because an earlier call for a smaller driver may have
        ' hidden some. The blocks below only hide rows, so without this reset, moving from a
        ' 4-relay bank to a 16-relay bank would leave rows 5 to 16 hidden.
        On1.Visible = True
        Off1.Visible = True
        Relay1.Visible = True
        Pulse1.Visible = True

        On2.Visible = True
        Off2.Visible = True
        Relay2.Visible = True
        Pulse2.Visible = True

        On3.Visible = True
        Off3.Visible = True
        Relay3.Visible = True
        Pulse3.Visible = True

        On4.Visible = True
        Off4.Visible = True
        Relay4.Visible = True
        Pulse4.Visible = True

        On5.Visible = True
        Off5.Visible = True
        Relay5.Visible = True
        Pulse5.Visible = True

        On6.Visible = True
        Off6.Visible = True
        Relay6.Visible = True
        Pulse6.Visible = True

        On7.Visible = True
        Off7.Visible = True
        Relay7.Visible = True
        Pulse7.Visible = True

        On8.Visible = True
        Off8.Visible = True
        Relay8.Visible = True
        Pulse8.Visible = True

        On9.Visible = True
        Off9.Visible = True
        Relay9.Visible = True
        Pulse9.Visible = True

        On10.Visible = True
        Off10.Visible = True
        Relay10.Visible = True
        Pulse10.Visible = True

        On11.Visible = True
        Off11.Visible = True
        Relay11.Visible = True
        Pulse11.Visible = True

        On12.Visible = True
        Off12.Visible = True
        Relay12.Visible = True
        Pulse12.Visible = True

        On13.Visible = True
        Off13.Visible = True
        Relay13.Visible = True
        Pulse13.Visible = True

        On14.Visible = True
        Off14.Visible = True
        Relay14.Visible = True
        Pulse14.Visible = True

        On15.Visible = True
        Off15.Visible = True
        Relay15.Visible = True
        Pulse15.Visible = True

        On16.Visible = True
        Off16.Visible = True
        Relay16.Visible = True
        Pulse16.Visible = True


        ' Zero falls through with all rows visible. RefreshPortRecord passes zero when the bank is
        ' out of range or when the relay count text gives 0.
        If Relays = 0 Then
        End If

        ' One relay: rows 2 to 16 are hidden, leaving only row 1.
        If Relays = 1 Then
            On2.Visible = False
            Off2.Visible = False
            Relay2.Visible = False
            Pulse2.Visible = False

            On3.Visible = False
            Off3.Visible = False
            Relay3.Visible = False
            Pulse3.Visible = False

            On4.Visible = False
            Off4.Visible = False
            Relay4.Visible = False
            Pulse4.Visible = False

            On5.Visible = False
            Off5.Visible = False
            Relay5.Visible = False
            Pulse5.Visible = False

            On6.Visible = False
            Off6.Visible = False
            Relay6.Visible = False
            Pulse6.Visible = False

            On7.Visible = False
            Off7.Visible = False
            Relay7.Visible = False
            Pulse7.Visible = False

            On8.Visible = False
            Off8.Visible = False
            Relay8.Visible = False
            Pulse8.Visible = False

            On9.Visible = False
            Off9.Visible = False
            Relay9.Visible = False
            Pulse9.Visible = False

            On10.Visible = False
            Off10.Visible = False
            Relay10.Visible = False
            Pulse10.Visible = False

            On11.Visible = False
            Off11.Visible = False
            Relay11.Visible = False
            Pulse11.Visible = False

            On12.Visible = False
            Off12.Visible = False
            Relay12.Visible = False
            Pulse12.Visible = False

            On13.Visible = False
            Off13.Visible = False
            Relay13.Visible = False
            Pulse13.Visible = False

            On14.Visible = False
            Off14.Visible = False
            Relay14.Visible = False
            Pulse14.Visible = False

            On15.Visible = False
            Off15.Visible = False
            Relay15.Visible = False
            Pulse15.Visible = False

            On16.Visible = False
            Off16.Visible = False
            Relay16.Visible = False
            Pulse16.Visible = False

        End If

        ' Two relays: rows 3 to 16 are hidden.
        If Relays = 2 Then
            On3.Visible = False
            Off3.Visible = False
            Relay3.Visible = False
            Pulse3.Visible = False

            On4.Visible = False
            Off4.Visible = False
            Relay4.Visible = False
            Pulse4.Visible = False

            On5.Visible = False
            Off5.Visible = False
            Relay5.Visible = False
            Pulse5.Visible = False

            On6.Visible = False
            Off6.Visible = False
            Relay6.Visible = False
            Pulse6.Visible = False

            On7.Visible = False
            Off7.Visible = False
            Relay7.Visible = False
            Pulse7.Visible = False

            On8.Visible = False
            Off8.Visible = False
            Relay8.Visible = False
            Pulse8.Visible = False

            On9.Visible = False
            Off9.Visible = False
            Relay9.Visible = False
            Pulse9.Visible = False

            On10.Visible = False
            Off10.Visible = False
            Relay10.Visible = False
            Pulse10.Visible = False

            On11.Visible = False
            Off11.Visible = False
            Relay11.Visible = False
            Pulse11.Visible = False

            On12.Visible = False
            Off12.Visible = False
            Relay12.Visible = False
            Pulse12.Visible = False

            On13.Visible = False
            Off13.Visible = False
            Relay13.Visible = False
            Pulse13.Visible = False

            On14.Visible = False
            Off14.Visible = False
            Relay14.Visible = False
            Pulse14.Visible = False

            On15.Visible = False
            Off15.Visible = False
            Relay15.Visible = False
            Pulse15.Visible = False

            On16.Visible = False
            Off16.Visible = False
            Relay16.Visible = False
            Pulse16.Visible = False

        End If

        ' Four relays: rows 5 to 16 are hidden, leaving rows 1 to 4.
        If Relays = 4 Then

            On5.Visible = False
            Off5.Visible = False
            Relay5.Visible = False
            Pulse5.Visible = False

            On6.Visible = False
            Off6.Visible = False
            Relay6.Visible = False
            Pulse6.Visible = False

            On7.Visible = False
            Off7.Visible = False
            Relay7.Visible = False
            Pulse7.Visible = False

            On8.Visible = False
            Off8.Visible = False
            Relay8.Visible = False
            Pulse8.Visible = False

            On9.Visible = False
            Off9.Visible = False
            Relay9.Visible = False
            Pulse9.Visible = False

            On10.Visible = False
            Off10.Visible = False
            Relay10.Visible = False
            Pulse10.Visible = False

            On11.Visible = False
            Off11.Visible = False
            Relay11.Visible = False
            Pulse11.Visible = False

            On12.Visible = False
            Off12.Visible = False
            Relay12.Visible = False
            Pulse12.Visible = False

            On13.Visible = False
            Off13.Visible = False
            Relay13.Visible = False
            Pulse13.Visible = False

            On14.Visible = False
            Off14.Visible = False
            Relay14.Visible = False
            Pulse14.Visible = False

            On15.Visible = False
            Off15.Visible = False
            Relay15.Visible = False
            Pulse15.Visible = False

            On16.Visible = False
            Off16.Visible = False
            Relay16.Visible = False
            Pulse16.Visible = False

        End If

        ' Eight relays: rows 9 to 16 are hidden. These are the rows RefreshUI paints from the
        ' first status byte.
        If Relays = 8 Then

            On9.Visible = False
            Off9.Visible = False
            Relay9.Visible = False
            Pulse9.Visible = False

            On10.Visible = False
            Off10.Visible = False
            Relay10.Visible = False
            Pulse10.Visible = False

            On11.Visible = False
            Off11.Visible = False
            Relay11.Visible = False
            Pulse11.Visible = False

            On12.Visible = False
            Off12.Visible = False
            Relay12.Visible = False
            Pulse12.Visible = False

            On13.Visible = False
            Off13.Visible = False
            Relay13.Visible = False
            Pulse13.Visible = False

            On14.Visible = False
            Off14.Visible = False
            Relay14.Visible = False
            Pulse14.Visible = False

            On15.Visible = False
            Off15.Visible = False
            Relay15.Visible = False
            Pulse15.Visible = False

            On16.Visible = False
            Off16.Visible = False
            Relay16.Visible = False
            Pulse16.Visible = False

        End If

        ' Twelve relays: only rows 13 to 16 are hidden.
        If Relays = 12 Then
            On13.Visible = False
            Off13.Visible = False
            Relay13.Visible = False
            Pulse13.Visible = False

            On14.Visible = False
            Off14.Visible = False
            Relay14.Visible = False
            Pulse14.Visible = False

            On15.Visible = False
            Off15.Visible = False
            Relay15.Visible = False
            Pulse15.Visible = False

            On16.Visible = False
            Off16.Visible = False
            Relay16.Visible = False
            Pulse16.Visible = False

        End If

        ' Sixteen needs no hiding because every row was made visible above. Counts such as 3 or 6
        ' also leave all rows shown, since no block matches them.
        If Relays = 16 Then

        End If

    End Sub


    'This routines takes the byte array from the proxR and sets the colors accordingly

    Sub RefreshUI(RelayStatus As Byte())

        ' Takes Nothing or an array of any length without throwing. Only an array of exactly two
        ' bytes changes colors, so a failed or odd-sized reply leaves the last painted state on
        ' screen.
        If RelayStatus Is Nothing Then Exit Sub
        If RelayStatus.Length <> 2 Then Exit Sub


        Debug.Print(RelayStatus(0).ToString & " " & RelayStatus(1).ToString)

        ' x is the first byte and covers relays 9 to 16; y is the second byte and covers relays 1
        ' to 8. Bit 0 of each byte is the lowest-numbered relay in its group.
        Dim x As Byte = RelayStatus(0)
        Dim y As Byte = RelayStatus(1)

        ' For each relay, the button matching its state is painted Cyan and the other Gainsboro,
        ' so exactly one of On and Off is highlighted per row. Example: y = 5 (binary 00000101)
        ' lights On1 and On3, and lights Off for relays 2 and 4 to 8.
        If (y And 1) = 1 Then
            On1.BackColor = Color.Cyan
            Off1.BackColor = Color.Gainsboro
        Else
            On1.BackColor = Color.Gainsboro
            Off1.BackColor = Color.Cyan
        End If

        If (y And &H2) = &H2 Then
            On2.BackColor = Color.Cyan
            Off2.BackColor = Color.Gainsboro
        Else
            On2.BackColor = Color.Gainsboro
            Off2.BackColor = Color.Cyan
        End If

        If (y And &H4) = &H4 Then
            On3.BackColor = Color.Cyan
            Off3.BackColor = Color.Gainsboro
        Else
            On3.BackColor = Color.Gainsboro
            Off3.BackColor = Color.Cyan
        End If

        If (y And &H8) = &H8 Then
            On4.BackColor = Color.Cyan
            Off4.BackColor = Color.Gainsboro
        Else
            On4.BackColor = Color.Gainsboro
            Off4.BackColor = Color.Cyan
        End If

        If (y And &H10) = &H10 Then
            On5.BackColor = Color.Cyan
            Off5.BackColor = Color.Gainsboro
        Else
            On5.BackColor = Color.Gainsboro
            Off5.BackColor = Color.Cyan
        End If

        If (y And &H20) = &H20 Then
            On6.BackColor = Color.Cyan
            Off6.BackColor = Color.Gainsboro
        Else
            On6.BackColor = Color.Gainsboro
            Off6.BackColor = Color.Cyan
        End If

        If (y And &H40) = &H40 Then
            On7.BackColor = Color.Cyan
            Off7.BackColor = Color.Gainsboro
        Else
            On7.BackColor = Color.Gainsboro
            Off7.BackColor = Color.Cyan
        End If

        ' Bit &H80 of y is relay 8, the last relay carried by the second byte.
        If (y And &H80) = &H80 Then
            On8.BackColor = Color.Cyan
            Off8.BackColor = Color.Gainsboro
        Else
            On8.BackColor = Color.Gainsboro
            Off8.BackColor = Color.Cyan
        End If

        ' The same mask sequence runs on x, shifted by eight relays: x = &H01 lights On9 only, and
        ' x = &H80 lights On16 only.
        If (x And &H1) = &H1 Then
            On9.BackColor = Color.Cyan
            Off9.BackColor = Color.Gainsboro
        Else
            On9.BackColor = Color.Gainsboro
            Off9.BackColor = Color.Cyan
        End If

        If (x And &H2) = &H2 Then
            On10.BackColor = Color.Cyan
            Off10.BackColor = Color.Gainsboro
        Else
            On10.BackColor = Color.Gainsboro
            Off10.BackColor = Color.Cyan
        End If

        If (x And &H4) = &H4 Then
            On11.BackColor = Color.Cyan
            Off11.BackColor = Color.Gainsboro
        Else
            On11.BackColor = Color.Gainsboro
            Off11.BackColor = Color.Cyan
        End If

        If (x And &H8) = &H8 Then
            On12.BackColor = Color.Cyan
            Off12.BackColor = Color.Gainsboro
        Else
            On12.BackColor = Color.Gainsboro
            Off12.BackColor = Color.Cyan
        End If

        If (x And &H10) = &H10 Then
            On13.BackColor = Color.Cyan
            Off13.BackColor = Color.Gainsboro
        Else
            On13.BackColor = Color.Gainsboro
            Off13.BackColor = Color.Cyan
        End If

        If (x And &H20) = &H20 Then
            On14.BackColor = Color.Cyan
            Off14.BackColor = Color.Gainsboro
        Else
            On14.BackColor = Color.Gainsboro
            Off14.BackColor = Color.Cyan
        End If

        If (x And &H40) = &H40 Then
            On15.BackColor = Color.Cyan
            Off15.BackColor = Color.Gainsboro
        Else
            On15.BackColor = Color.Gainsboro
            Off15.BackColor = Color.Cyan
        End If

        ' Top bit of the first byte. With x = &HFF, all of relays 9 to 16 show On lit.
        If (x And &H80) = &H80 Then
            On16.BackColor = Color.Cyan
            Off16.BackColor = Color.Gainsboro
        Else
            On16.BackColor = Color.Gainsboro
            Off16.BackColor = Color.Cyan
        End If

    End Sub

    ''' <summary>
    ''' The toggle handlers for relays 2 to 16 differ from Relay1_Click only in the relay number
    ''' passed, which matches the row suffix.
    ''' </summary>
    Private Sub Relay2_Click(sender As Object, e As EventArgs) Handles Relay2.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 2, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay3_Click(sender As Object, e As EventArgs) Handles Relay3.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 3, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay4_Click(sender As Object, e As EventArgs) Handles Relay4.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 4, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay5_Click(sender As Object, e As EventArgs) Handles Relay5.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 5, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay6_Click(sender As Object, e As EventArgs) Handles Relay6.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 6, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay7_Click(sender As Object, e As EventArgs) Handles Relay7.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 7, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay8_Click(sender As Object, e As EventArgs) Handles Relay8.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 8, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay9_Click(sender As Object, e As EventArgs) Handles Relay9.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 9, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay10_Click(sender As Object, e As EventArgs) Handles Relay10.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 10, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay11_Click(sender As Object, e As EventArgs) Handles Relay11.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 11, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay12_Click(sender As Object, e As EventArgs) Handles Relay12.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 12, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay13_Click(sender As Object, e As EventArgs) Handles Relay13.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 13, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay14_Click(sender As Object, e As EventArgs) Handles Relay14.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 14, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay15_Click(sender As Object, e As EventArgs) Handles Relay15.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 15, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Relay16_Click(sender As Object, e As EventArgs) Handles Relay16.Click
        Dim response As Byte()
        response = ProXR.ToggleRelay(NCDComponent1, Port.Value, Bank.Value, 16, GroupSize.Value)
        RefreshUI(response)
    End Sub


    ''' <summary>
    ''' Choosing a new port rereads both records for that port, using the bank currently selected.
    ''' It is skipped while FormLoading is True.
    ''' </summary>
    Private Sub Port_ValueChanged(sender As Object, e As EventArgs) Handles Port.ValueChanged
        If FormLoading = True Then Exit Sub
        ' Passes the selector values as the Byte parameters of RefreshPortRecord, so Port and Bank
        ' together decide which byte pair is painted.
        RefreshPortRecord(Port.Value, Bank.Value)
    End Sub

    ''' <summary>
    ''' Changing the bank rereads the whole port as well, because RefreshPortRecord always fetches
    ''' every bank and then picks one.
    ''' </summary>
    Private Sub Bank_ValueChanged(sender As Object, e As EventArgs) Handles Bank.ValueChanged
        If FormLoading = True Then Exit Sub
        RefreshPortRecord(Port.Value, Bank.Value)
    End Sub

    ''' <summary>
    ''' The Off handlers for relays 2 to 16 mirror Off1_Click, passing the row number as the relay.
    ''' </summary>
    Private Sub Off2_Click(sender As Object, e As EventArgs) Handles Off2.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 2, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off3_Click(sender As Object, e As EventArgs) Handles Off3.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 3, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off4_Click(sender As Object, e As EventArgs) Handles Off4.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 4, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off5_Click(sender As Object, e As EventArgs) Handles Off5.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 5, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off6_Click(sender As Object, e As EventArgs) Handles Off6.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 6, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off7_Click(sender As Object, e As EventArgs) Handles Off7.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 7, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off8_Click(sender As Object, e As EventArgs) Handles Off8.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 8, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off9_Click(sender As Object, e As EventArgs) Handles Off9.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 9, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off10_Click(sender As Object, e As EventArgs) Handles Off10.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 10, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off11_Click(sender As Object, e As EventArgs) Handles Off11.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 11, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off12_Click(sender As Object, e As EventArgs) Handles Off12.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 12, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off13_Click(sender As Object, e As EventArgs) Handles Off13.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 13, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off14_Click(sender As Object, e As EventArgs) Handles Off14.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 14, GroupSize.Value)
        RefreshUI(response)
    End Sub

    Private Sub Off15_Click(sender As Object, e As EventArgs) Handles Off15.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 15, GroupSize.Value)
        RefreshUI(response)
    End Sub

    ''' <summary>
    ''' Relay 16 is the top bit of the first reply byte, so Off16 turns Cyan when RefreshUI finds
    ''' bit &amp;H80 of RelayStatus(0) clear.
    ''' </summary>
    Private Sub Off16_Click(sender As Object, e As EventArgs) Handles Off16.Click
        Dim response As Byte()
        response = ProXR.TurnOffRelay(NCDComponent1, Port.Value, Bank.Value, 16, GroupSize.Value)
        RefreshUI(response)
    End Sub
End Class
