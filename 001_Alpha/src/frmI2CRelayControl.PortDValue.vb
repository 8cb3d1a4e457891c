' Packs the on/off states of relays 25 to 32, read from their status labels, into a single byte
' with one bit per relay.
Partial Public Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

    Public Function PortDBinary() As Byte
        ' this function gives back the binary value of the current positions of the output relays 25 - 32
        Dim TempByte As Byte
        TempByte = 0
        ' Relay 25 sets bit 0 (&H1), up to relay 32 at bit 7 (&H80); text other than "On" leaves
        ' its bit clear.
        If RelayStatus25.Text = "On" Then
            TempByte = TempByte + &H1
        End If
        If RelayStatus26.Text = "On" Then
            TempByte = TempByte + &H2
        End If
        If RelayStatus27.Text = "On" Then
            TempByte = TempByte + &H4
        End If
        If RelayStatus28.Text = "On" Then
            TempByte = TempByte + &H8
        End If
        If RelayStatus29.Text = "On" Then
            TempByte = TempByte + &H10
        End If
        If RelayStatus30.Text = "On" Then
            TempByte = TempByte + &H20
        End If
        If RelayStatus31.Text = "On" Then
            TempByte = TempByte + &H40
        End If
        If RelayStatus32.Text = "On" Then
            ' The bits never overlap, so the sum stays within 0 to 255 and cannot overflow the
            ' Byte.
            TempByte = TempByte + &H80
        End If
        ' Example: with only relays 25 and 28 on, &H1 + &H8 gives 9.
        Return TempByte
    End Function
End Class
