' Gives a window for driving eight-relay banks on a controller through NCDLib. Each button or
' slider builds a short byte command beginning with 254 and sends it with WriteBytesAPI. It then
' reads one reply byte through Confirm and calls CMD_Data to show what went out and what came
' back. SetBank picks a bank from 0 to 32, and chkSpecifiedBanks chooses between commands that
' carry that bank as an extra byte and plain commands, which BankChange prepares by sending its
' select-bank command. The eight relay buttons keep each relay's state in their own caption, "ON"
' or "OFF", and BankChange, RefreshButtons and SetRelaysAtOnce rewrite those captions from a
' status byte in which bit 0 is relay 1 and bit 7 is relay 8.
Imports NCDEnterprise
Public Class frmProXRStandard
    ''' <summary>
    ''' Controller link used by every command here and handed on to each child dialog. The code that
    ''' opens this form must assign it before the form loads, because Load already starts controller
    ''' traffic.
    ''' </summary>
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' Copied from frmMain once, when this form is constructed, so a later change to
    ''' frmMain.UsingAPI does not reach a form that is already open. It is passed unchanged to every
    ''' NCDLib read and write.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI
    Private Sub btnTest2Way_Click(sender As Object, e As EventArgs)
        NCDComponent1.Purge()
        NCDComponent1.WriteBytes(New Byte() {&HFE, &H21})
    End Sub
    Private Sub sliderSetAll_Scroll(sender As Object, e As ScrollEventArgs)
        NCDComponent1.Purge()
    End Sub
    ''' <summary>
    ''' Dragging the bank slider re-runs BankChange, so the captions follow the newly chosen bank.
    ''' </summary>
    Private Sub SetBank_Scroll(sender As Object, e As ScrollEventArgs) Handles SetBank.Scroll
        BankChange()
    End Sub
    ''' <summary>
    ''' Reads the single reply byte that follows a write, and callers treat -1 as no reply. There is
    ''' no As clause, so it returns Object, and the value reaches Integer locals through an implicit
    ''' conversion.
    ''' </summary>
    Public Function Confirm()
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Toggles relay 1, using the caption as its current state: "OFF" sends an on command and flips
    ''' the caption to "ON", and any other text sends an off command. The reply is stored but not
    ''' tested, so the caption changes whatever the controller answers; BankChange and
    ''' RefreshButtons are what bring captions back in line with the device.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim For_Response As Integer
        If Button1.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                ' Plain on commands are 7 plus the relay number, so relay 1 sends 8. The bank form
                ' below is 107 plus the relay number, followed by the bank byte.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 8})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(1)", False)
            Else
                ' SetBank.Value is narrowed to Byte inside the array literal. The maximum of 32
                ' set at load keeps it in range.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 108, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(1," & SetBank.Value.ToString & ")", False)
            End If
            Button1.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                ' Plain off commands are the relay number minus 1, so relay 1 sends 0. The bank
                ' form is 99 plus the relay number, so relay 1 sends 100.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 0})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(1)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 100, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(1," & SetBank.Value.ToString & ")", False)
            End If

            Button1.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as Button1, for relay 2: on sends 9, or 109 with the bank, and off sends 1, or
    ''' 101 with the bank.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim For_Response As Integer
        If Button2.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 9})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(2)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 109, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(2," & SetBank.Value.ToString & ")", False)
            End If
            Button2.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 1})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(2)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 101, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(2," & SetBank.Value.ToString & ")", False)
            End If
            Button2.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 3 toggle: on sends 10 or 110, and off sends 2 or 102.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim For_Response As Integer
        If Button3.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 10})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(3)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 110, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(3," & SetBank.Value.ToString & ")", False)
            End If

            Button3.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 2})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(3)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 102, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(3," & SetBank.Value.ToString & ")", False)
            End If
            Button3.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 4 toggle: on sends 11 or 111, and off sends 3 or 103.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim For_Response As Integer
        If Button4.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 11})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(4)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 111, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(4," & SetBank.Value.ToString & ")", False)
            End If

            Button4.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 3})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(4)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 103, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(4," & SetBank.Value.ToString & ")", False)
            End If

            Button4.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 5 toggle: on sends 12 or 112, and off sends 4 or 104.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim For_Response As Integer
        If Button5.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 12})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(5)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 112, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(5," & SetBank.Value.ToString & ")", False)
            End If

            Button5.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 4})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(5)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 104, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(5," & SetBank.Value.ToString & ")", False)
            End If

            Button5.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 6 toggle: on sends 13 or 113, and off sends 5 or 105.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim For_Response As Integer
        If Button6.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 13})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(6)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 113, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(6," & SetBank.Value.ToString & ")", False)
            End If

            Button6.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 5})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(6)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 105, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(6," & SetBank.Value.ToString & ")", False)
            End If

            Button6.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 7 toggle: on sends 14 or 114, and off sends 6 or 106.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim For_Response As Integer
        If Button7.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 14})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(7)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 114, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(7," & SetBank.Value.ToString & ")", False)
            End If


            Button7.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 6})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(7)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 106, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(7," & SetBank.Value.ToString & ")", False)
            End If

            Button7.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 8 toggle: on sends 15 or 115, and off sends 7 or 107, which completes the 8–15, 0–7,
    ''' 108–115 and 100–107 ranges.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim For_Response As Integer
        If Button8.Text = "OFF" Then
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 15})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(8)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 115, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(8," & SetBank.Value.ToString & ")", False)
            End If

            Button8.Text = "ON"
        Else
            If (chkSpecifiedBanks.Checked = False) Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 7})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelay(8)", False)
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 107, SetBank.Value})
                For_Response = Confirm()
                CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(8," & SetBank.Value.ToString & ")", False)
            End If
            Button8.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' The same bank refresh as on Scroll, so setting Value in code, as Load does, also reaches the
    ''' controller.
    ''' </summary>
    Private Sub SetBank_ValueChanged(sender As Object, e As EventArgs) Handles SetBank.ValueChanged
        BankChange()
    End Sub
    ''' <summary>
    ''' Shows the chosen bank and, in plain mode, tells the controller which bank to use. Then, for
    ''' any bank above zero, it reads that bank's eight relays back into the button captions. At
    ''' bank 0 nothing is read, and the captions keep their old text.
    ''' </summary>
    Sub BankChange()
        If SetBank.Value > 0 Then
            TextBox3.Text = SetBank.Value.ToString
        Else
            TextBox3.Text = "0 (All Banks)"
        End If
        Dim For_Response As Integer

        If chkSpecifiedBanks.Checked = False Then
            ' Needed only in plain mode, because the bank-carrying commands name the bank in their
            ' own third byte.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 49, SetBank.Value})

            For_Response = Confirm()
            CMD_Data("Select a Relay Bank to Control", "", False)
        End If
        If SetBank.Value > 0 Then

            ' Status read for one bank: bit k of the reply is relay k+1. Example: a reply of 5
            ' (binary 00000101) sets Button1 and Button3 to "ON" and the other six to "OFF".
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 124, SetBank.Value})
            For_Response = Confirm()
            ' Leaving on -1 matters because -1 has every bit set. Without this exit, all eight
            ' tests below would pass and every caption would read "ON".
            If For_Response = -1 Then
                MsgBox("Unable to Communicate with Controller.")
                Exit Sub
            End If
            If (For_Response And &H1) = &H1 Then
                Button1.Text = "ON"
            Else
                Button1.Text = "OFF"
            End If
            If (For_Response And &H2) = &H2 Then
                Button2.Text = "ON"
            Else
                Button2.Text = "OFF"
            End If
            If (For_Response And &H4) = &H4 Then
                Button3.Text = "ON"
            Else
                Button3.Text = "OFF"
            End If
            If (For_Response And &H8) = &H8 Then
                Button4.Text = "ON"
            Else
                Button4.Text = "OFF"
            End If
            If (For_Response And &H10) = &H10 Then
                Button5.Text = "ON"
            Else
                Button5.Text = "OFF"
            End If
            If (For_Response And &H20) = &H20 Then
                Button6.Text = "ON"
            Else
                Button6.Text = "OFF"
            End If
            If (For_Response And &H40) = &H40 Then
                Button7.Text = "ON"
            Else
                Button7.Text = "OFF"
            End If
            If (For_Response And &H80) = &H80 Then
                Button8.Text = "ON"
            Else
                Button8.Text = "OFF"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Repaints the form immediately, so texts changed inside a long handler show before it
    ''' returns.
    ''' </summary>
    Sub Form_Refresh()
        Me.Refresh()
    End Sub
    Private Sub SetRelays_ValueChanged(sender As Object, e As EventArgs) Handles SetRelays.ValueChanged
        SetRelaysAtOnce()
    End Sub
    ''' <summary>
    ''' Writes the whole SetRelays value as one eight-relay pattern, either to the current bank or
    ''' with the bank byte appended. It then redraws the captions and TextBox12 from the slider
    ''' value itself, not from anything read back.
    ''' </summary>
    Sub SetRelaysAtOnce()
        If (chkSpecifiedBanks.Checked = False) Then
            ' SetRelays.Value must fit in a byte (0 to 255); otherwise the narrowing conversion
            ' into the array throws an OverflowException.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 40, SetRelays.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 140, SetRelays.Value, SetBank.Value})
        End If

        ' The reply byte is read only to take it off the line, and it is not used afterwards.
        Dim For_Response5 As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Set the Status of All Relays", "", False)
        ' The captions show the requested pattern. If the controller did not apply it, they
        ' disagree with the relays until RefreshButtons or BankChange runs.
        Dim For_Response As Integer = SetRelays.Value
        If (For_Response And &H1) = &H1 Then
            Button1.Text = "ON"
        Else
            Button1.Text = "OFF"
        End If
        If (For_Response And &H2) = &H2 Then
            Button2.Text = "ON"
        Else
            Button2.Text = "OFF"
        End If
        If (For_Response And &H4) = &H4 Then
            Button3.Text = "ON"
        Else
            Button3.Text = "OFF"
        End If
        If (For_Response And &H8) = &H8 Then
            Button4.Text = "ON"
        Else
            Button4.Text = "OFF"
        End If
        If (For_Response And &H10) = &H10 Then
            Button5.Text = "ON"
        Else
            Button5.Text = "OFF"
        End If
        If (For_Response And &H20) = &H20 Then
            Button6.Text = "ON"
        Else
            Button6.Text = "OFF"
        End If
        If (For_Response And &H40) = &H40 Then
            Button7.Text = "ON"
        Else
            Button7.Text = "OFF"
        End If
        If (For_Response And &H80) = &H80 Then
            Button8.Text = "ON"
        Else
            Button8.Text = "OFF"
        End If
        ' Builds an eight-character binary string, most significant bit first, so it reads left to
        ' right from relay 8 down to relay 1. Example: 37 gives "00100101".
        Dim SelectedNums As String = ""

        If (For_Response And &H80) = &H80 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H40) = &H40 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H20) = &H20 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H10) = &H10 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H8) = &H8 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H4) = &H4 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H2) = &H2 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H1) = &H1 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If

        ' Shows the decimal value next to its bit string, for example "37 = 00100101".
        TextBox12.Text = For_Response.ToString & " = " & SelectedNums

        Form_Refresh()
    End Sub
    ''' <summary>
    ''' Reads one relay's state. BankNotZero stops the read while the slider is at 0, in either
    ''' mode. The plain read for relay n is 15+n (relay 1 sends 16), and the bank form is 115+n
    ''' followed by the bank (relay 1 sends 116).
    ''' </summary>
    Private Sub Read1_Click(sender As Object, e As EventArgs) Handles Read1.Click
        If BankNotZero() = 0 Then Exit Sub

        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 116, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 16})
        End If

        Dim rSetting As Integer = Confirm()
        ' Only a reply of exactly 0 shows "OFF", and any other value shows "ON".
        If rSetting = 0 Then
            TRead1.Text = "OFF"
        Else
            TRead1.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay One", "", False)
    End Sub
    ''' <summary>
    ''' Relay 2 read: 17 in plain mode, or 117 with the bank.
    ''' </summary>
    Private Sub Read2_Click(sender As Object, e As EventArgs) Handles Read2.Click
        If BankNotZero() = 0 Then Exit Sub
        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 117, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 17})
        End If


        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead2.Text = "OFF"
        Else
            TRead2.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Two", "", False)
    End Sub

    ''' <summary>
    ''' Relay 3 read: 18, or 118 with the bank.
    ''' </summary>
    Private Sub Read3_Click(sender As Object, e As EventArgs) Handles Read3.Click
        If BankNotZero() = 0 Then Exit Sub

        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 118, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 18})
        End If

        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead3.Text = "OFF"
        Else
            TRead3.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Three", "", False)
    End Sub
    ''' <summary>
    ''' Relay 4 read: 19, or 119 with the bank.
    ''' </summary>
    Private Sub Read4_Click(sender As Object, e As EventArgs) Handles Read4.Click
        If BankNotZero() = 0 Then Exit Sub

        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 119, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 19})
        End If

        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead4.Text = "OFF"
        Else
            TRead4.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Four", "", False)
    End Sub


    ''' <summary>
    ''' Relay 5 read: 20, or 120 with the bank.
    ''' </summary>
    Private Sub Read5_Click(sender As Object, e As EventArgs) Handles Read5.Click
        If BankNotZero() = 0 Then Exit Sub

        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 120, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 20})
        End If

        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead5.Text = "OFF"
        Else
            TRead5.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Five", "", False)
    End Sub
    ''' <summary>
    ''' Relay 6 read: 21, or 121 with the bank.
    ''' </summary>
    Private Sub Read6_Click(sender As Object, e As EventArgs) Handles Read6.Click
        If BankNotZero() = 0 Then Exit Sub

        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 121, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 21})
        End If


        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead6.Text = "OFF"
        Else
            TRead6.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Six", "", False)

    End Sub
    ''' <summary>
    ''' Relay 7 read: 22, or 122 with the bank.
    ''' </summary>
    Private Sub Read7_Click(sender As Object, e As EventArgs) Handles Read7.Click
        If BankNotZero() = 0 Then Exit Sub
        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 122, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 22})
        End If

        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead7.Text = "OFF"
        Else
            TRead7.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Seven", "", False)

    End Sub
    ''' <summary>
    ''' Relay 8 read: 23, or 123 with the bank, the last of the 16–23 and 116–123 ranges.
    ''' </summary>
    Private Sub Read8_Click(sender As Object, e As EventArgs) Handles Read8.Click
        If BankNotZero() = 0 Then Exit Sub
        If chkSpecifiedBanks.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 123, SetBank.Value})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 23})
        End If

        Dim rSetting As Integer = Confirm()
        If rSetting = 0 Then
            TRead8.Text = "OFF"
        Else
            TRead8.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Eight", "", False)

    End Sub

    ''' <summary>
    ''' Returns the slider's bank and shows a warning when it is 0. Callers exit when the result is
    ''' 0, so the warning and the early exit always happen together.
    ''' </summary>
    Public Function BankNotZero()
        If SetBank.Value = 0 Then
            MsgBox("Please use the slider to change the bank value to any value greater than zero.")
        End If
        Return SetBank.Value
    End Function
    ''' <summary>
    ''' Reads all eight relays of one bank as a single byte and shows it in decimal and binary. The
    ''' bank guard applies here even in plain mode.
    ''' </summary>
    Private Sub ReadAll8_Click(sender As Object, e As EventArgs) Handles ReadAll8.Click
        If BankNotZero() = 0 Then Exit Sub
        ' Purge runs before the request is written, so it acts only on traffic that came before
        ' this read.
        NCDComponent1.Purge()

        If (chkSpecifiedBanks.Checked = False) Then
            ' The plain form 24 reads the bank already selected. The bank form 124 is the same
            ' status read that BankChange and RefreshButtons use.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 24})
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 124, SetBank.Value})
        End If

        Dim For_Response As Integer = Confirm()
        Dim SelectedNums As String = ""

        ' Same most-significant-bit-first string as in SetRelaysAtOnce, but built from the
        ' controller's reply. Example: 200 gives "11001000", meaning relays 8, 7 and 4 are on.
        If (For_Response And &H80) = &H80 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H40) = &H40 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H20) = &H20 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H10) = &H10 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H8) = &H8 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H4) = &H4 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H2) = &H2 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If
        If (For_Response And &H1) = &H1 Then
            SelectedNums = SelectedNums + "1"
        Else
            SelectedNums = SelectedNums + "0"
        End If

        TextBox10.Text = For_Response.ToString & " = " & SelectedNums
        CMD_Data("Read the Status of All Relays", "", False)
        Form_Refresh()
    End Sub
    ''' <summary>
    ''' Opens the status-map dialog modally with the same controller link, and this handler waits
    ''' until the dialog is closed.
    ''' </summary>
    Private Sub btnDisplayRelayStatusMap_Click(sender As Object, e As EventArgs) Handles btnDisplayRelayStatusMap.Click
        Dim NewForm As New frmProXRRelayStatusMapStandard
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the per-relay dialog modally, sharing NCDComponent1 so both forms use one connection.
    ''' </summary>
    Private Sub btnIndividualRelays_Click(sender As Object, e As EventArgs) Handles btnIndividualRelays.Click
        Dim NewForm As New frmProXRIndividualRelaysStandard
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub
    Private Sub btnRelayGrouping_Click(sender As Object, e As EventArgs)
        Dim NewForm As New frmRelayGrouping
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the timers dialog modally with the shared controller link.
    ''' </summary>
    Private Sub btnRelayTimers_Click(sender As Object, e As EventArgs) Handles btnRelayTimers.Click
        Dim NewForm As New frmProXRTimers
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' All on: 30 for the selected bank, or 130 followed by the bank byte. The captions are then
    ''' read back from the controller, because all eight relays may have changed.
    ''' </summary>
    Private Sub btnAllOn_Click(sender As Object, e As EventArgs) Handles btnAllOn.Click
        Dim For_Response As Integer
        If (chkSpecifiedBanks.Checked = False) Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 30})
            For_Response = Confirm()
            CMD_Data("Turn On All Relays", "", False)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 130, SetBank.Value})
            For_Response = Confirm()
            CMD_Data("Turn On All Relays in Selected Bank", "", False)
        End If

        RefreshButtons()
    End Sub
    ''' <summary>
    ''' All off: 29 plain or 129 with the bank, followed by the same caption read-back.
    ''' </summary>
    Private Sub btnAllOff_Click(sender As Object, e As EventArgs) Handles btnAllOff.Click
        Dim For_Response As Integer
        If (chkSpecifiedBanks.Checked = False) Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 29})
            For_Response = Confirm()
            CMD_Data("Turn Off All Relays", "", False)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 129, SetBank.Value})
            For_Response = Confirm()
            CMD_Data("Turn Off All Relays in Selected Bank", "", False)
        End If

        RefreshButtons()
    End Sub
    ''' <summary>
    ''' Invert: 31 plain or 131 with the bank. The new states depend on the old ones, so only the
    ''' read-back in RefreshButtons can set the captions correctly.
    ''' </summary>
    Private Sub btnInvert_Click(sender As Object, e As EventArgs) Handles btnInvert.Click
        Dim For_Response As Integer
        If (chkSpecifiedBanks.Checked = False) Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 31})
            For_Response = Confirm()
            CMD_Data("Invert All Relays", "", False)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 131, SetBank.Value})
            For_Response = Confirm()
            CMD_Data("Invert All Relays in Selected Bank", "", False)
        End If

        RefreshButtons()
    End Sub
    ''' <summary>
    ''' Reverse: 32 plain or 132 with the bank. As with invert, the captions come from reading the
    ''' bank back.
    ''' </summary>
    Private Sub btnReverse_Click(sender As Object, e As EventArgs) Handles btnReverse.Click
        Dim For_Response As Integer
        If (chkSpecifiedBanks.Checked = False) Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 32})
            For_Response = Confirm()
            CMD_Data("Reverse All Relays", "", False)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 132, SetBank.Value})
            For_Response = Confirm()
            CMD_Data("Reverse All Relays  in Selected Bank", "", False)
        End If

        RefreshButtons()
    End Sub
    ''' <summary>
    ''' Re-reads the selected bank with status command 124 and copies its bits onto the eight
    ''' captions. It is skipped at bank 0 because the read needs a real bank number, so in that case
    ''' the captions keep their previous text.
    ''' </summary>
    Sub RefreshButtons()
        If SetBank.Value = 0 Then Exit Sub
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 124, SetBank.Value})
        Dim For_Response As Integer = Confirm()
        ' Same reason as in BankChange: -1 would pass every bit test, so the method leaves before
        ' touching the captions.
        If For_Response = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If (For_Response And &H1) = &H1 Then
            Button1.Text = "ON"
        Else
            Button1.Text = "OFF"
        End If
        If (For_Response And &H2) = &H2 Then
            Button2.Text = "ON"
        Else
            Button2.Text = "OFF"
        End If
        If (For_Response And &H4) = &H4 Then
            Button3.Text = "ON"
        Else
            Button3.Text = "OFF"
        End If
        If (For_Response And &H8) = &H8 Then
            Button4.Text = "ON"
        Else
            Button4.Text = "OFF"
        End If
        If (For_Response And &H10) = &H10 Then
            Button5.Text = "ON"
        Else
            Button5.Text = "OFF"
        End If
        If (For_Response And &H20) = &H20 Then
            Button6.Text = "ON"
        Else
            Button6.Text = "OFF"
        End If
        If (For_Response And &H40) = &H40 Then
            Button7.Text = "ON"
        Else
            Button7.Text = "OFF"
        End If
        If (For_Response And &H80) = &H80 Then
            Button8.Text = "ON"
        Else
            Button8.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Adds an API-mode marker to the title and limits banks to 0–32. Setting Value to 1 raises
    ''' ValueChanged whenever the designer value differs, which runs BankChange and talks to the
    ''' controller during load.
    ''' </summary>
    Private Sub frmProXRCommandSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI = True Then Me.Text = Me.Text + " (API Mode)"
        SetBank.Maximum = 32
        SetBank.Value = 1
    End Sub
    ''' <summary>
    ''' Returns the value stored at address 10 as read through GetEE. GetEE turns a missing reply
    ''' into 0, so a stored 0 and no reply take the same branch, show the message and return 0.
    ''' </summary>
    Function GetAttachedBanks()
        Dim Response As Integer = GetEE(10)
        If Response > 0 Then
            Return Response
        Else
            MsgBox("Unable to Communicate with Controller.")
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sends command 53 with the address as a third byte, so Addr must fit in a byte. It returns
    ''' the reply with -1 mapped to 0, and callers only ever see values of 0 or more.
    ''' </summary>
    Function GetEE(Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr})
        Dim Ret As Object = Confirm()
        If Ret = -1 Then
            Ret = 0
        End If
        Return Ret
    End Function

    ''' <summary>
    ''' Sends command 33 and returns the reply byte, or 0 when there was no reply. Assigning to
    ''' GetMode sets the return value without leaving the function, so the check below still runs.
    ''' </summary>
    Public Function GetMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim For_Response As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Test 2-Way Communications: ", "", False)
        If For_Response = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            GetMode = 0
        Else
            GetMode = For_Response
        End If
        ' A reply of 87 is treated as the lockdown state that the message names. End stops the
        ' whole application at once, without the normal closing of forms.
        If For_Response = 87 Then
            Debug.Print("Device is Locked Down, Notifying User")
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
    End Function

    ''' <summary>
    ''' Command &amp;H19, whose description turns automatic relay refreshing on. The reply byte is
    ''' read to take it off the line.
    ''' </summary>
    Private Sub btnAutomaticRefeshing_Click(sender As Object, e As EventArgs) Handles btnAutomaticRefeshing.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H19})
        Dim For_Response As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn On Automatic Relay Refreshing", "", False)
    End Sub

    ''' <summary>
    ''' Command &amp;H1A, whose description turns automatic refreshing off.
    ''' </summary>
    Private Sub btnManualRefreshing_Click(sender As Object, e As EventArgs) Handles btnManualRefreshing.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H1A})
        Dim For_Response As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off Automatic Relay Refreshing", "", False)
    End Sub

    ''' <summary>
    ''' Command &amp;H25, whose description asks for a one-time refresh of all relays.
    ''' </summary>
    Private Sub btnManualRefresh_Click(sender As Object, e As EventArgs) Handles btnManualRefresh.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H25})
        Dim For_Response As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Manually Refresh All Relays", "", False)
    End Sub

    ''' <summary>
    ''' Command &amp;H24 reads the refresh setting. Only a reply of 0 or 1 changes Label1, and any
    ''' other value, -1 included, leaves the previous text.
    ''' </summary>
    Private Sub btnReadRefreshing_Click(sender As Object, e As EventArgs) Handles btnReadRefreshing.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H24})
        Dim For_Response As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If For_Response = 0 Then Label1.Text = "Refreshing is OFF"
        If For_Response = 1 Then Label1.Text = "Refreshing is ON"
        CMD_Data("Read the Current Automatic Refresh Setting", "", False)
    End Sub

    ''' <summary>
    ''' Fills the four command readout fields. It must be called after the exchange it describes,
    ''' because it copies NCDLib's last transmit and receive strings. OneWay replaces the transmit
    ''' text with a fixed notice, and every call in this form passes False.
    ''' </summary>
    Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        CMD_Description.Text = Description
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Hands the address to Process.Start, which opens it with the system's default handler. Any
    ''' exception is caught and dropped, so a failure gives the user no feedback.
    ''' </summary>
    Sub LinkTo(Address As String)
        Try
            Dim MyPath As String = Address
            System.Diagnostics.Process.Start(MyPath)
        Catch ex As Exception
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Opens the quick start guide through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("https://vendor.example/proxr-quick-start-guide/")
    End Sub
    ''' <summary>
    ''' Switches between a compact height that ends at GroupBox22 and a full height that ends at
    ''' GroupBox23. frmMain.OSOffset is added to both, and the full height adds 20 more, so the
    ''' bottom group is not clipped.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmMain.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox22.Top + GroupBox22.Height + frmMain.OSOffset
        End If
    End Sub
End Class
