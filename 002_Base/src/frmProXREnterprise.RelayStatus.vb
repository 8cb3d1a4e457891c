' Drives a relay-control window: buttons for up to sixteen relays send on, off and toggle commands
' through ProXR, using the device handle NCDComponent1 and the port, bank and group-size values
' chosen on the form. Each reply is a two-byte status that RefreshUI paints as Cyan or Gainsboro
' highlights on the On and Off buttons. Changing the port or bank rereads the whole status array
' and driver record for that port. It then picks the two status bytes and the driver entry for the
' chosen bank, sets how many relay rows are visible, and paints that pair with the same RefreshUI.
' The load routine clears FormLoading only after its own first read of port 1, bank 1; until then
' the two ValueChanged handlers ignore every change.
Imports NCDLib.Enterprise

Partial Public Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the window from port 1, bank 1 before any control change is acted on. These fixed
    ''' arguments are not read from the Port and Bank controls, so the display matches those
    ''' controls only if they also start at 1.
    ''' </summary>
    Private Sub frmProXREnterprise_Load(sender As Object, e As EventArgs)
        Call RefreshPortRecord(1, 1)

        ' Cleared after the first refresh, so later Port and Bank changes trigger a reread while
        ' any ValueChanged raised before this line is ignored.
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Sends an on command for relay 1 of the selected port and bank, passing GroupSize as the last
    ''' argument, then repaints the buttons from the reply.
    ''' </summary>
    Private Sub On1_Click(sender As Object, e As EventArgs) Handles On1.Click
        ' Port and Bank are read at click time, so each command targets the selection currently on
        ' the form.
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        ' DirectCast lets a Nothing reply through unchanged, and RefreshUI then ignores it; a
        ' reply that is not a Byte array raises InvalidCastException here instead.
        Dim Ret() As Byte = DirectCast(ProXR.TurnOnRelay(NCDComponent1, PortNo, BankNo, 1, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Same shape as On1_Click but calls TurnOffRelay; relay 1's new state comes back in bit
    ''' &amp;H1 of the second reply byte.
    ''' </summary>
    Private Sub Off1_Click(sender As Object, e As EventArgs) Handles Off1.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 1, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Toggle for relay 1; the handler keeps no state of its own, so the result is visible only
    ''' through the reply passed to RefreshUI.
    ''' </summary>
    Private Sub Relay1_Click(sender As Object, e As EventArgs) Handles Relay1.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 1, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Reads the status and driver record for a whole port and narrows them to one bank. Bank n
    ''' uses status bytes 2n-2 and 2n-1 and record byte 2n-2; for Bank = 3 that is RelayStatus(4),
    ''' RelayStatus(5) and Record(4). Both arrays need at least 2*Bank entries, so 16 for bank 8.
    ''' Inside this method the Bank parameter hides the Bank control, and the local Driver array
    ''' hides the Driver label, which is why the label is reached through Me.
    ''' </summary>
    Sub RefreshPortRecord(I2CPort As Byte, Bank As Byte)
        ' Both device reads run before either result is checked, so a port that returns no status
        ' still costs two requests.
        Dim RelayStatus() As Byte = ProXR.GetRelayStatus(NCDComponent1, I2CPort)
        Dim Record() As Byte = ProXR.GetRelayRecord(NCDComponent1, I2CPort)
        Dim Driver() As Byte
        Dim RelaysPerBank As Byte

        ' If either read returns Nothing, the method leaves without touching the window, and the
        ' previous bank's rows, colours and driver text stay on screen.
        If RelayStatus Is Nothing Then Exit Sub
        If Record Is Nothing Then Exit Sub

        ' Dumps both arrays to the debug output, one byte per line under a heading each; this has
        ' no effect on the UI.
        Debug.Print("Relay Status")
        For X As Integer = 0 To RelayStatus.Length - 1
            Debug.Print(RelayStatus(X).ToString)
        Next

        Debug.Print("Driver Type")
        For X As Integer = 0 To Record.Length - 1
            Debug.Print(Record(X).ToString)
        Next

        ' A two-element array that starts as zeros. If Bank is outside 1 to 8, no branch fills it
        ' and RelaysPerBank stays 0. In that case every row is shown and painted as off, while the
        ' driver label keeps its old text.
        Driver = New Byte(1) {}

        ' Each branch copies the bank's status pair, shows the record byte with its
        ' DriverSelection text, and derives the visible relay count from that same text; the count
        ' is stored in a Byte.
        If Bank = 1 Then
            ' The lower index of the pair becomes Driver(0), which RefreshUI uses for the upper
            ' relays 9 to 16.
            Driver(0) = RelayStatus(0)
            Driver(1) = RelayStatus(1)
            ' The label reads "Driver ", then the record byte as a number, a colon, and the
            ' DriverSelection text for that byte.
            Me.Driver.Text = "Driver " & Record(0).ToString & ": " & ProXR.Menu.DriverSelection(Record(0))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(0)))
        End If

        ' Bank 2 uses status indices 2 and 3; each later bank shifts both indices by two.
        If Bank = 2 Then
            Driver(0) = RelayStatus(2)
            Driver(1) = RelayStatus(3)
            ' Only even record indices (0, 2, ... 14) are ever read, so odd entries of Record play
            ' no part in the display.
            Me.Driver.Text = "Driver " & Record(2).ToString & ": " & ProXR.Menu.DriverSelection(Record(2))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(2)))
        End If

        If Bank = 3 Then
            Driver(0) = RelayStatus(4)
            Driver(1) = RelayStatus(5)
            Me.Driver.Text = "Driver " & Record(4).ToString & ": " & ProXR.Menu.DriverSelection(Record(4))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(4)))
        End If

        If Bank = 4 Then
            Driver(0) = RelayStatus(6)
            Driver(1) = RelayStatus(7)
            Me.Driver.Text = "Driver " & Record(6).ToString & ": " & ProXR.Menu.DriverSelection(Record(6))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(6)))
        End If

        If Bank = 5 Then
            Driver(0) = RelayStatus(8)
            Driver(1) = RelayStatus(9)
            Me.Driver.Text = "Driver " & Record(8).ToString & ": " & ProXR.Menu.DriverSelection(Record(8))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(8)))
        End If

        If Bank = 6 Then
            Driver(0) = RelayStatus(10)
            Driver(1) = RelayStatus(11)
            Me.Driver.Text = "Driver " & Record(10).ToString & ": " & ProXR.Menu.DriverSelection(Record(10))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(10)))
        End If

        If Bank = 7 Then
            Driver(0) = RelayStatus(12)
            Driver(1) = RelayStatus(13)
            Me.Driver.Text = "Driver " & Record(12).ToString & ": " & ProXR.Menu.DriverSelection(Record(12))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(12)))
        End If

        ' Bank 8 is the last case handled and reads the highest indices used, RelayStatus(15) and
        ' Record(14).
        If Bank = 8 Then
            Driver(0) = RelayStatus(14)
            Driver(1) = RelayStatus(15)
            Me.Driver.Text = "Driver " & Record(14).ToString & ": " & ProXR.Menu.DriverSelection(Record(14))
            RelaysPerBank = ProXR.Menu.EnumerateNumberOfRelaysString(ProXR.Menu.DriverSelection(Record(14)))
        End If

        ' Visibility comes from the driver's relay count and colours from the status pair;
        ' RefreshUI recolours all sixteen rows, hidden ones included.
        Call SetNumberOfRelaysUI(RelaysPerBank)
        Call RefreshUI(Driver)
    End Sub

    ''' <summary>
    ''' Shows the first Relays rows of On, Off, Relay and Pulse buttons and hides the rest. Every
    ''' row is first made visible, and then only the counts 1, 2, 4, 8 and 12 hide the rows above
    ''' the count; for Relays = 4, rows 5 to 16 are hidden. Any other value, such as 0, 3, 10 or 16,
    ''' leaves all sixteen rows visible.
    ''' </summary>
    Sub SetNumberOfRelaysUI(Relays As Byte)
        ' Resetting every row first means that a smaller count from an earlier bank does not leave
        ' rows hidden after switching to a bank with more relays.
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

        ' Zero, which RefreshPortRecord passes when no bank branch ran, keeps every row shown.
        If Relays = 0 Then
            'Do nothing
        End If

        ' One relay: only row 1 stays visible.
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

        ' Two relays: rows 1 and 2 stay, and row 3 onward is hidden.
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

        ' Four relays: rows 5 to 16 are hidden.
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


        ' Eight relays: rows 9 to 16 are hidden, which are exactly the rows RefreshUI drives from
        ' the first status byte.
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

        ' Twelve relays: rows 13 to 16 are hidden, so the upper group is only partly shown.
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

        ' Sixteen keeps every row as set at the top of the method.
        If Relays = 16 Then
            'Do Nothing
        End If
    End Sub

    ''' <summary>
    ''' Paints relay states from a two-byte status pair. Byte 0 (PS) drives rows 9 to 16 and byte 1
    ''' (CS) drives rows 1 to 8, with bit k giving relay k+1 within its group. A set bit makes the
    ''' On button Cyan and the Off button Gainsboro, and a clear bit reverses them. Relay and Pulse
    ''' buttons are never recoloured. For CS = 5 and PS = 128, relays 1, 3 and 16 show On and the
    ''' other thirteen show Off.
    ''' </summary>
    Sub RefreshUI(RelayStatus() As Byte)
        Dim CS As Byte
        Dim PS As Byte

        ' Nothing, or any length other than two, leaves every colour as it was.
        If RelayStatus Is Nothing OrElse RelayStatus.Length <> 2 Then Exit Sub

        ' The debug line shows the pair in array order, PS first and CS second.
        Debug.Print(RelayStatus(0).ToString & " " & RelayStatus(1).ToString)
        PS = RelayStatus(0)
        CS = RelayStatus(1)

        ' Each mask is compared with the same power of two, so a test is true only when that
        ' single bit is set, whatever the rest of the byte holds.
        If (CS And &H1) = 1 Then
            On1.BackColor = Color.Cyan
            Off1.BackColor = Color.Gainsboro
        Else
            On1.BackColor = Color.Gainsboro
            Off1.BackColor = Color.Cyan
        End If

        If (CS And &H2) = 2 Then
            On2.BackColor = Color.Cyan
            Off2.BackColor = Color.Gainsboro
        Else
            On2.BackColor = Color.Gainsboro
            Off2.BackColor = Color.Cyan
        End If

        If (CS And &H4) = 4 Then
            On3.BackColor = Color.Cyan
            Off3.BackColor = Color.Gainsboro
        Else
            On3.BackColor = Color.Gainsboro
            Off3.BackColor = Color.Cyan
        End If

        If (CS And &H8) = 8 Then
            On4.BackColor = Color.Cyan
            Off4.BackColor = Color.Gainsboro
        Else
            On4.BackColor = Color.Gainsboro
            Off4.BackColor = Color.Cyan
        End If

        ' From here the masks are written in hex and compared in decimal: &H10 is 16, &H20 is 32,
        ' and so on up to &H80 = 128.
        If (CS And &H10) = 16 Then
            On5.BackColor = Color.Cyan
            Off5.BackColor = Color.Gainsboro
        Else
            On5.BackColor = Color.Gainsboro
            Off5.BackColor = Color.Cyan
        End If

        If (CS And &H20) = 32 Then
            On6.BackColor = Color.Cyan
            Off6.BackColor = Color.Gainsboro
        Else
            On6.BackColor = Color.Gainsboro
            Off6.BackColor = Color.Cyan
        End If

        If (CS And &H40) = 64 Then
            On7.BackColor = Color.Cyan
            Off7.BackColor = Color.Gainsboro
        Else
            On7.BackColor = Color.Gainsboro
            Off7.BackColor = Color.Cyan
        End If

        ' Bit 7 of CS ends the lower group, and relay 9 continues at bit 0 of PS.
        If (CS And &H80) = 128 Then
            On8.BackColor = Color.Cyan
            Off8.BackColor = Color.Gainsboro
        Else
            On8.BackColor = Color.Gainsboro
            Off8.BackColor = Color.Cyan
        End If

        ' PS supplies relays 9 to 16; for PS = &H03, relays 9 and 10 show On and 11 to 16 show
        ' Off.
        If (PS And &H1) = 1 Then
            On9.BackColor = Color.Cyan
            Off9.BackColor = Color.Gainsboro
        Else
            On9.BackColor = Color.Gainsboro
            Off9.BackColor = Color.Cyan
        End If

        If (PS And &H2) = 2 Then
            On10.BackColor = Color.Cyan
            Off10.BackColor = Color.Gainsboro
        Else
            On10.BackColor = Color.Gainsboro
            Off10.BackColor = Color.Cyan
        End If

        If (PS And &H4) = 4 Then
            On11.BackColor = Color.Cyan
            Off11.BackColor = Color.Gainsboro
        Else
            On11.BackColor = Color.Gainsboro
            Off11.BackColor = Color.Cyan
        End If

        If (PS And &H8) = 8 Then
            On12.BackColor = Color.Cyan
            Off12.BackColor = Color.Gainsboro
        Else
            On12.BackColor = Color.Gainsboro
            Off12.BackColor = Color.Cyan
        End If

        If (PS And &H10) = 16 Then
            On13.BackColor = Color.Cyan
            Off13.BackColor = Color.Gainsboro
        Else
            On13.BackColor = Color.Gainsboro
            Off13.BackColor = Color.Cyan
        End If

        If (PS And &H20) = 32 Then
            On14.BackColor = Color.Cyan
            Off14.BackColor = Color.Gainsboro
        Else
            On14.BackColor = Color.Gainsboro
            Off14.BackColor = Color.Cyan
        End If

        If (PS And &H40) = 64 Then
            On15.BackColor = Color.Cyan
            Off15.BackColor = Color.Gainsboro
        Else
            On15.BackColor = Color.Gainsboro
            Off15.BackColor = Color.Cyan
        End If

        ' Relay 16 is the top bit of PS, so a PS of 255 shows all eight upper relays On.
        If (PS And &H80) = 128 Then
            On16.BackColor = Color.Cyan
            Off16.BackColor = Color.Gainsboro
        Else
            On16.BackColor = Color.Gainsboro
            Off16.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' Toggles relay 2; its new state is read back from bit &amp;H2 of the second reply byte.
    ''' </summary>
    Private Sub Relay2_Click(sender As Object, e As EventArgs) Handles Relay2.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 2, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay3_Click(sender As Object, e As EventArgs) Handles Relay3.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 3, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay4_Click(sender As Object, e As EventArgs) Handles Relay4.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 4, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Relay 5 is read back through mask &amp;H10, which RefreshUI compares with 16.
    ''' </summary>
    Private Sub Relay5_Click(sender As Object, e As EventArgs) Handles Relay5.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 5, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay6_Click(sender As Object, e As EventArgs) Handles Relay6.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 6, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay7_Click(sender As Object, e As EventArgs) Handles Relay7.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 7, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay8_Click(sender As Object, e As EventArgs) Handles Relay8.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 8, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Relay 9 is the first relay whose state is read from the first reply byte (bit &amp;H1)
    ''' rather than the second.
    ''' </summary>
    Private Sub Relay9_Click(sender As Object, e As EventArgs) Handles Relay9.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 9, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay10_Click(sender As Object, e As EventArgs) Handles Relay10.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 10, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay11_Click(sender As Object, e As EventArgs) Handles Relay11.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 11, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Relay 12's state comes back in bit &amp;H8 of the first reply byte.
    ''' </summary>
    Private Sub Relay12_Click(sender As Object, e As EventArgs) Handles Relay12.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 12, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay13_Click(sender As Object, e As EventArgs) Handles Relay13.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 13, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay14_Click(sender As Object, e As EventArgs) Handles Relay14.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 14, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Relay15_Click(sender As Object, e As EventArgs) Handles Relay15.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 15, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Highest relay number sent; its state comes back in bit &amp;H80 of the first reply byte.
    ''' </summary>
    Private Sub Relay16_Click(sender As Object, e As EventArgs) Handles Relay16.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.ToggleRelay(NCDComponent1, PortNo, BankNo, 16, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Rereads the device for the new port using the bank currently chosen; ignored while
    ''' FormLoading is set.
    ''' </summary>
    Private Sub Port_ValueChanged(sender As Object, e As EventArgs) Handles Port.ValueChanged
        If FormLoading Then Exit Sub

        ' Both values are read even though only the port changed, because RefreshPortRecord needs
        ' the pair.
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()

        ' Unlike the relay buttons, this path also resets the visible rows and the driver label.
        Call RefreshPortRecord(PortNo, BankNo)
    End Sub

    ''' <summary>
    ''' Changing only the bank still reads the whole port again, since RefreshPortRecord keeps no
    ''' copy of the arrays between calls.
    ''' </summary>
    Private Sub Bank_ValueChanged(sender As Object, e As EventArgs) Handles Bank.ValueChanged
        If FormLoading Then Exit Sub

        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()

        Call RefreshPortRecord(PortNo, BankNo)
    End Sub

    ''' <summary>
    ''' Turns relay 2 off; GroupSize is passed through unchanged, as in every command handler.
    ''' </summary>
    Private Sub Off2_Click(sender As Object, e As EventArgs) Handles Off2.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 2, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off3_Click(sender As Object, e As EventArgs) Handles Off3.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 3, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off4_Click(sender As Object, e As EventArgs) Handles Off4.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 4, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Relay 5 off is shown by Off5 turning Cyan when bit &amp;H10 of the second reply byte is
    ''' clear.
    ''' </summary>
    Private Sub Off5_Click(sender As Object, e As EventArgs) Handles Off5.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 5, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off6_Click(sender As Object, e As EventArgs) Handles Off6.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 6, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off7_Click(sender As Object, e As EventArgs) Handles Off7.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 7, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off8_Click(sender As Object, e As EventArgs) Handles Off8.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 8, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Relay 9's state after the off command is read from bit &amp;H1 of the first reply byte.
    ''' </summary>
    Private Sub Off9_Click(sender As Object, e As EventArgs) Handles Off9.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 9, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off10_Click(sender As Object, e As EventArgs) Handles Off10.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 10, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off11_Click(sender As Object, e As EventArgs) Handles Off11.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 11, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off12_Click(sender As Object, e As EventArgs) Handles Off12.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 12, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off13_Click(sender As Object, e As EventArgs) Handles Off13.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 13, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off14_Click(sender As Object, e As EventArgs) Handles Off14.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 14, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    Private Sub Off15_Click(sender As Object, e As EventArgs) Handles Off15.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 15, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub

    ''' <summary>
    ''' Last command handler; Off16 turns Cyan when bit &amp;H80 of the first reply byte is clear.
    ''' </summary>
    Private Sub Off16_Click(sender As Object, e As EventArgs) Handles Off16.Click
        Dim PortNo As Byte = Port.Value()
        Dim BankNo As Byte = Bank.Value()
        Dim Ret() As Byte = DirectCast(ProXR.TurnOffRelay(NCDComponent1, PortNo, BankNo, 16, GroupSize.Value()), Byte())

        Call RefreshUI(Ret)
    End Sub
End Class
