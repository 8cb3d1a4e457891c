''' <summary>
''' Windows form that sends single-relay commands to a controller through NCDLib and shows each
''' exchange as a line of text. The object and the API flag are set at creation: UsingAPI is copied
''' from frmMain. Moving a scroll bar writes a four-byte command: 0xFE, a command byte, then the low
''' and high bytes of the relay number. It then reads one reply byte. TXNew resets the TX box, then
''' TXByte and RXByte append to it, so that order must hold. GetEE reads one stored value by
''' address, and GetAttachedBanks uses it for the bank count.
''' </summary>
Public Class frmProXRIndividualRelaysStandard
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public UsingAPI As Boolean = frmMain.UsingAPI

    Function GetAttachedBanks()
        Dim Banks As Integer
        ' Address 10 holds the bank count, and GetEE turns a failed read (-1) into 0, so a failed
        ' read reaches the message branch and returns 0.
        Banks = GetEE(10)
        If Banks > 0 Then
            Return Banks
        Else
            MsgBox("Unable to Communicate with Controller.")
            Return 0
        End If
    End Function

    Function GetEE(Addr As Integer)
        Dim data

        ' Command 0xFE 0x35 plus the address asks for one stored byte, and the single reply byte
        ' read next is that value.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, CByte(Addr)})
        data = Confirm()
        ' A -1 from ReadByteAPI means no reply, so callers receive 0 instead.
        If data = -1 Then
            data = 0
        End If
        Return data
    End Function

    Function Confirm()
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    Private Sub TurnOnSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOnSelected.Scroll
        ' Scrolling only refreshes the readout; the relay command itself is sent from
        ' ValueChanged.
        TextBox1.Text = TurnOnSelected.Value
        TextBox1.Refresh()
    End Sub

    Private Sub TurnOnSelected_ValueChanged(sender As Object, e As EventArgs) Handles TurnOnSelected.ValueChanged
        Dim One As Integer
        Dim value As Integer
        Dim value2 As Integer
        TextBox1.Text = TurnOnSelected.Value
        ' Turn On the Selected Relay
        value = TurnOnSelected.Value And &HFF
        ' Splits the relay number into two bytes: for 300, the low byte is 300 And 255 = 44 and
        ' the high byte is 256 / 255 ≈ 1.004, rounded to 1 when assigned to the Integer.
        value2 = (TurnOnSelected.Value And &HFF00) / 255

        ' TXNew must come first because it replaces the TX text, while the calls after it append.
        TXNew("Turn On Selected Relay: ")
        TXByte(&HFE)
        TXByte(&H30)
        TXByte(value)
        TXByte(value2)
        ' Writes the same bytes shown above, then reads one reply byte and appends it.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H30, value, value2})
        One = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        RXByte(One)
    End Sub

    Private Sub TurnOffSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOffSelected.Scroll
        TextBox2.Text = TurnOffSelected.Value
        TextBox2.Refresh()
    End Sub

    Private Sub TurnOffSelected_ValueChanged(sender As Object, e As EventArgs) Handles TurnOffSelected.ValueChanged
        Dim One As Integer
        Dim value As Integer
        Dim value2 As Integer
        TextBox2.Text = TurnOffSelected.Value
        ' Turn Off the Selected Relay
        value = TurnOffSelected.Value And &HFF
        value2 = (TurnOffSelected.Value And &HFF00) / 255

        TXNew("Turn Off  Selected Relay: ")
        TXByte(&HFE)
        ' Same layout as the turn-on command, but with command byte 0x2F.
        TXByte(&H2F)
        TXByte(value)
        TXByte(value2)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H2F, value, value2})
        One = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        RXByte(One)
    End Sub

    Private Sub SBBM_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBBM.Scroll
        TextBox3.Text = SBBM.Value
        TextBox3.Refresh()
    End Sub

    Private Sub SBBM_ValueChanged(sender As Object, e As EventArgs) Handles SBBM.ValueChanged
        Dim One As Integer
        Dim value As Integer
        Dim value2 As Integer
        TextBox3.Text = SBBM.Value
        ' Turn On the Selected Relay
        value = SBBM.Value And &HFF
        value2 = (SBBM.Value And &HFF00) / 255

        TXNew("Turn Off All Relays, Turn On Selected Relay (Safe Break Before Make): ")
        TXByte(&HFE)
        ' Command byte 0x2E turns all relays off before turning the selected one on.
        TXByte(&H2E)
        TXByte(value)
        TXByte(value2)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H2E, value, value2})
        One = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        RXByte(One)
    End Sub

    Sub TXNew(Label As String)
        TX.Text = Label & "  TX: "
    End Sub

    Sub TXLabel(Label As String)
        TX.Text = TX.Text & "  " & Label
    End Sub

    Sub TXByte(Label As Integer)
        If frmMain.HelpDecimal = True Then
            TX.Text = TX.Text & Label.ToString & " "
        Else
            ' Values 0 to 15 get an extra leading zero so the hex has at least two digits: 10
            ' shows as 0x0A and 44 as 0x2C.
            If (Int(Label) > 15) Then
                TX.Text = TX.Text & "0x" & Hex(Int(Label.ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "0x0" & Hex(Int(Label.ToString)).ToString & " "
            End If
        End If
    End Sub

    Sub RXByte(Label As Integer)
        ' In decimal mode the reply is appended without a trailing space, unlike the hex branches.
        If frmMain.HelpDecimal = True Then
            TX.Text = TX.Text & "  RX: " & Label.ToString
        Else
            If (Int(Label) > 15) Then
                TX.Text = TX.Text & "  RX: 0x" & Hex(Int(Label.ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "  RX: 0x0" & Hex(Int(Label.ToString)).ToString & " "
            End If
        End If
    End Sub

    Private Sub frmProXRIndividualRelaysStandard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Marks the window title when the form talks through the API path.
        If UsingAPI = True Then
            Text = Text & " (API Mode)"
        End If
    End Sub
End Class
