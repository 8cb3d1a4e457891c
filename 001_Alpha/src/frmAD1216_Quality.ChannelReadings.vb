' Polls up to 48 readings, arranged as three banks of 16 chosen by the MD0, MD1 and MD2 check
' boxes, and shows each reading as a raw count and a 0 to 5 V figure on a numbered pair of
' controls. Each button handler disables the interface and sets up 8- or 12-bit meters. It then
' writes, for every checked bank, a command whose second byte is &HC0 plus a bank-specific number,
' and reads the reply from NCDComponent1. BIT8A and BIT12A request one channel per write, BIT8B
' and BIT12B fetch a whole bank per write, and BIT8C fetches a framed packet and verifies its
' checksum. Every reading ends in SetLevel, and while chkLoop is checked each handler jumps back
' to its Test label and repeats.
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a zero-based Item to the one-based control pair, so Item 0 fills AD1 and ADT1 and Item
    ''' 47 fills AD48 and ADT48. An Item outside 0 to 47 matches no line and changes nothing.
    ''' Divisor is the full-scale count, 255 or 4095, so the voltage is Level scaled to a 5 V span.
    ''' For example, Level 2048 with Divisor 4095 gives 2.50061…, and Str plus Mid(…,1,7) keeps "
    ''' 2.5006", so ADT becomes " 2048  2.5006V". Level 255 with Divisor 255 gives " 255  5V".
    ''' </summary>
    Sub SetLevel(ByVal Item As Integer, ByVal Level As Integer, ByVal Divisor As Integer)
        ' Each line is an independent If with its own assignments after the colon, so only the
        ' line whose index equals Item runs. The text is built from the control's stored Value
        ' after assignment, not from Level directly.
        If Item = 0 Then AD1.Value = Level : ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 1 Then AD2.Value = Level : ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 2 Then AD3.Value = Level : ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 3 Then AD4.Value = Level : ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 4 Then AD5.Value = Level : ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 5 Then AD6.Value = Level : ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 6 Then AD7.Value = Level : ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 7 Then AD8.Value = Level : ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 8 Then AD9.Value = Level : ADT9.Text = Str(AD9.Value) & " " & Mid(Str(AD9.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 9 Then AD10.Value = Level : ADT10.Text = Str(AD10.Value) & " " & Mid(Str(AD10.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 10 Then AD11.Value = Level : ADT11.Text = Str(AD11.Value) & " " & Mid(Str(AD11.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 11 Then AD12.Value = Level : ADT12.Text = Str(AD12.Value) & " " & Mid(Str(AD12.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 12 Then AD13.Value = Level : ADT13.Text = Str(AD13.Value) & " " & Mid(Str(AD13.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 13 Then AD14.Value = Level : ADT14.Text = Str(AD14.Value) & " " & Mid(Str(AD14.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 14 Then AD15.Value = Level : ADT15.Text = Str(AD15.Value) & " " & Mid(Str(AD15.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 15 Then AD16.Value = Level : ADT16.Text = Str(AD16.Value) & " " & Mid(Str(AD16.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 16 Then AD17.Value = Level : ADT17.Text = Str(AD17.Value) & " " & Mid(Str(AD17.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 17 Then AD18.Value = Level : ADT18.Text = Str(AD18.Value) & " " & Mid(Str(AD18.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 18 Then AD19.Value = Level : ADT19.Text = Str(AD19.Value) & " " & Mid(Str(AD19.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 19 Then AD20.Value = Level : ADT20.Text = Str(AD20.Value) & " " & Mid(Str(AD20.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 20 Then AD21.Value = Level : ADT21.Text = Str(AD21.Value) & " " & Mid(Str(AD21.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 21 Then AD22.Value = Level : ADT22.Text = Str(AD22.Value) & " " & Mid(Str(AD22.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 22 Then AD23.Value = Level : ADT23.Text = Str(AD23.Value) & " " & Mid(Str(AD23.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 23 Then AD24.Value = Level : ADT24.Text = Str(AD24.Value) & " " & Mid(Str(AD24.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 24 Then AD25.Value = Level : ADT25.Text = Str(AD25.Value) & " " & Mid(Str(AD25.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 25 Then AD26.Value = Level : ADT26.Text = Str(AD26.Value) & " " & Mid(Str(AD26.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 26 Then AD27.Value = Level : ADT27.Text = Str(AD27.Value) & " " & Mid(Str(AD27.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 27 Then AD28.Value = Level : ADT28.Text = Str(AD28.Value) & " " & Mid(Str(AD28.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 28 Then AD29.Value = Level : ADT29.Text = Str(AD29.Value) & " " & Mid(Str(AD29.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 29 Then AD30.Value = Level : ADT30.Text = Str(AD30.Value) & " " & Mid(Str(AD30.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 30 Then AD31.Value = Level : ADT31.Text = Str(AD31.Value) & " " & Mid(Str(AD31.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 31 Then AD32.Value = Level : ADT32.Text = Str(AD32.Value) & " " & Mid(Str(AD32.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 32 Then AD33.Value = Level : ADT33.Text = Str(AD33.Value) & " " & Mid(Str(AD33.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 33 Then AD34.Value = Level : ADT34.Text = Str(AD34.Value) & " " & Mid(Str(AD34.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 34 Then AD35.Value = Level : ADT35.Text = Str(AD35.Value) & " " & Mid(Str(AD35.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 35 Then AD36.Value = Level : ADT36.Text = Str(AD36.Value) & " " & Mid(Str(AD36.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 36 Then AD37.Value = Level : ADT37.Text = Str(AD37.Value) & " " & Mid(Str(AD37.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 37 Then AD38.Value = Level : ADT38.Text = Str(AD38.Value) & " " & Mid(Str(AD38.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 38 Then AD39.Value = Level : ADT39.Text = Str(AD39.Value) & " " & Mid(Str(AD39.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 39 Then AD40.Value = Level : ADT40.Text = Str(AD40.Value) & " " & Mid(Str(AD40.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 40 Then AD41.Value = Level : ADT41.Text = Str(AD41.Value) & " " & Mid(Str(AD41.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 41 Then AD42.Value = Level : ADT42.Text = Str(AD42.Value) & " " & Mid(Str(AD42.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 42 Then AD43.Value = Level : ADT43.Text = Str(AD43.Value) & " " & Mid(Str(AD43.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 43 Then AD44.Value = Level : ADT44.Text = Str(AD44.Value) & " " & Mid(Str(AD44.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 44 Then AD45.Value = Level : ADT45.Text = Str(AD45.Value) & " " & Mid(Str(AD45.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 45 Then AD46.Value = Level : ADT46.Text = Str(AD46.Value) & " " & Mid(Str(AD46.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 46 Then AD47.Value = Level : ADT47.Text = Str(AD47.Value) & " " & Mid(Str(AD47.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 47 Then AD48.Value = Level : ADT48.Text = Str(AD48.Value) & " " & Mid(Str(AD48.Value * (5 / Divisor)), 1, 7) & "V"
    End Sub
    ''' <summary>
    ''' Reads one byte for the per-channel 8-bit scan. The raw result is added to the shared
    ''' Checksum before a negative result is clamped to 0, so a failed read still changes the
    ''' running sum.
    ''' </summary>
    Function GetByte()
        Dim Result
        Result = ReadByteAPI(NCDComponent1, UsingAPI)
        Checksum = Checksum + Result
        If Result < 0 Then Result = 0
        ' Lets the form handle pending messages between reads, which is what allows chkLoop to be
        ' unchecked while a handler is repeating.
        Application.DoEvents()
        Return Result
    End Function
    ''' <summary>
    ''' Reads two bytes, least significant first, and combines them into a 12-bit count. For
    ''' example, bytes &amp;HFF and &amp;H0F give 15*256+255 = 4095, and bytes 0 and &amp;H10 give
    ''' 4096, which is clamped to 4095. Both bytes are added to the shared Checksum. When the read
    ''' returns Nothing, the function returns -1 without touching Checksum, and that -1 is passed
    ''' straight on to SetLevel by BIT12A.
    ''' </summary>
    Function GetWord()
        Dim BArray As Byte(), LSB, MSB As Integer, Level
        BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        If (BArray Is Nothing) = False Then
            LSB = BArray(0)
            Checksum = Checksum + LSB
            MSB = BArray(1)
            Checksum = Checksum + MSB
            Level = (MSB * 256) + LSB
            If Level > 4095 Then Level = 4095
            If Level < 0 Then Level = 0
            Application.DoEvents()
        Else
            Return -1
        End If
        Return Level
    End Function
    ''' <summary>
    ''' Same little-endian combination as GetWord but with no clamping, no checksum update and no
    ''' event pumping. For example, LSB 52 and MSB 10 give 10*256+52 = 2612.
    ''' </summary>
    Function ConvertWord(ByVal LSB, ByVal MSB)
        Return (MSB * 256) + LSB
    End Function
    ''' <summary>
    ''' Scans each checked bank one channel at a time. Each write sends &amp;HFE, a command byte and
    ''' the channel number X from 0 to 15, then reads a single byte. The command bytes are &amp;HC3,
    ''' &amp;HCB and &amp;HD0 for MD0, MD1 and MD2. Bank offsets 0, 16 and 32 put the results in
    ''' items 0 to 15, 16 to 31 and 32 to 47.
    ''' </summary>
    Private Sub BIT8A_Click(sender As Object, e As EventArgs) Handles BIT8A.Click
        Dim NewChannel As Byte, X As Integer
        DisableInterface()
        Setup8BitMeters()
Test:
        If MD0.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 3
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X, GetByte(), 255)
                ' Repaints after every channel so the meters visibly fill in during the scan
                ' instead of all at once.
                Refresh()
                X = X + 1
            Loop
        End If
        If MD1.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 11
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X + 16, GetByte(), 255)
                Refresh()
                X = X + 1
            Loop
        End If
        If MD2.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 16
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X + 32, GetByte(), 255)
                Refresh()
                X = X + 1
            Loop
        End If
        ' Jumps back and rescans all checked banks until chkLoop is cleared. The interface is only
        ' re-enabled once the loop ends.
        If chkLoop.Checked Then GoTo Test
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Uses the same per-channel scheme as BIT8A, but reads a two-byte count through GetWord
    ''' against a 4095 full scale. The command bytes are &amp;HC7, &amp;HCF and &amp;HD1.
    ''' </summary>
    Private Sub BIT12A_Click(sender As Object, e As EventArgs) Handles BIT12A.Click
        Dim NewChannel As Integer, X As Integer
        DisableInterface()
        Setup12BitMeters()
Test:
        If MD0.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 7
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X, GetWord(), 4095)
                Refresh()
                X = X + 1
            Loop
        End If
        If MD1.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 15
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X + 16, GetWord(), 4095)
                Refresh()
                X = X + 1
            Loop
        End If
        If MD2.Checked = True Then
            X = 0
            Do Until X > 15
                NewChannel = 17
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel, X)
                SetLevel(X + 32, GetWord(), 4095)
                Refresh()
                X = X + 1
            Loop
        End If
        If chkLoop.Checked Then GoTo Test
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Fetches a whole bank with one command and no channel argument: &amp;HC0, &amp;HC1 or
    ''' &amp;HC2 for MD0, MD1 or MD2. The 16 returned bytes are read at once, and byte X goes to
    ''' item X plus the bank offset.
    ''' </summary>
    Private Sub BIT8B_Click(sender As Object, e As EventArgs) Handles BIT8B.Click
        Dim NewChannel As Byte, BArray As Byte(), X As Integer
        DisableInterface()
        Setup8BitMeters()
Test:
        If MD0.Checked = True Then
            NewChannel = 0 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            ' A Nothing result skips the bank silently, so its meters keep whatever they showed
            ' before.
            If (BArray Is Nothing) = False Then
                For X = 0 To 15
                    SetLevel(X, BArray(X), 255)
                Next
            End If
        End If
        If MD1.Checked = True Then
            NewChannel = 1 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If (BArray Is Nothing) = False Then
                For X = 0 To 15
                    SetLevel(X + 16, BArray(X), 255)
                Next
            End If
        End If
        If MD2.Checked = True Then
            NewChannel = 2 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If (BArray Is Nothing) = False Then
                For X = 0 To 15
                    SetLevel(X + 32, BArray(X), 255)
                Next
            End If
        End If
        ' Repaints and pumps messages once per full pass rather than per channel, since all
        ' readings in a bank arrive together.
        Refresh()
        Application.DoEvents()
        If chkLoop.Checked Then GoTo Test
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Fetches a bank of 16 two-byte counts with one command: &amp;HC4, &amp;HC5 or &amp;HC6. The
    ''' reply holds 32 bytes in low-byte, high-byte pairs.
    ''' </summary>
    Private Sub BIT12B_Click(sender As Object, e As EventArgs) Handles BIT12B.Click
        Dim NewChannel As Byte, BArray As Byte(), X As Integer, Y As Integer
        DisableInterface()
        Setup12BitMeters()
Test:
        If MD0.Checked = True Then
            NewChannel = 4 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If (BArray Is Nothing) = False Then
                X = 0
                Y = 0
                ' X walks the byte array two at a time while Y counts channels, so the loop runs
                ' 16 times and ends when X reaches 32. For example, X = 6 reads bytes 6 and 7 into
                ' channel Y = 3. The bytes are combined through ConvertWord, which does not clamp,
                ' unlike GetWord.
                Do Until X > 31
                    SetLevel(Y, ConvertWord(BArray(X), BArray(X + 1)), 4095)
                    Y = Y + 1
                    X = X + 2
                Loop
            End If
        End If
        If MD1.Checked = True Then
            NewChannel = 5 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If (BArray Is Nothing) = False Then
                X = 0
                Y = 0
                Do Until X > 31
                    SetLevel(Y + 16, ConvertWord(BArray(X), BArray(X + 1)), 4095)
                    Y = Y + 1
                    X = X + 2
                Loop
            End If
        End If
        If MD2.Checked = True Then
            NewChannel = 6 : WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If (BArray Is Nothing) = False Then
                X = 0
                Y = 0
                Do Until X > 31
                    SetLevel(Y + 32, ConvertWord(BArray(X), BArray(X + 1)), 4095)
                    Y = Y + 1
                    X = X + 2
                Loop
            End If
        End If
        Refresh()
        Application.DoEvents()
        If chkLoop.Checked Then GoTo Test
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Fetches each bank as an 18-byte packet using command &amp;HC8, &amp;HC9 or &amp;HCA. Byte 0
    ''' must equal &amp;HFE, bytes 1 to 16 are the readings and byte 17 is a checksum. The meters
    ''' are updated only when the header matches and the checksum agrees; otherwise the bank's
    ''' meters are left unchanged.
    ''' </summary>
    Private Sub BIT8C_Click(sender As Object, e As EventArgs) Handles BIT8C.Click
        Dim NewChannel As Byte, AD(64) As Integer, BArray As Byte(), X As Integer
        DisableInterface()
        Setup8BitMeters()
Test:
        If MD0.Checked = True Then
            ' Checksum is reset before every bank so sums from a previous bank, or from GetByte
            ' and GetWord in other handlers, do not carry into this comparison.
            NewChannel = 8 : Checksum = 0
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If (BArray Is Nothing) = False Then
                If BArray(0) = &HFE Then
                    ' The header value 254 is part of the summed bytes along with the 16 readings.
                    Checksum = Checksum + 254
                    For X = 0 To 15
                        AD(X) = BArray(X + 1)
                        Checksum = Checksum + AD(X)
                    Next
                    ' Only the low 8 bits of the sum are compared. For example, if all 16 readings
                    ' are 10, the sum is 254 + 160 = 414, and 414 And 255 = 158, so byte 17 must
                    ' be 158 for the bank to be shown.
                    If (Checksum And 255) = BArray(17) Then
                        Debug.Print("Checksum is Valid")
                        For X = 0 To 15
                            SetLevel(X, AD(X), 255)
                        Next
                    Else
                        ' On a mismatch only a debug message is printed and the readings collected
                        ' in AD are not shown. A packet whose first byte is not &HFE falls through
                        ' both branches with no message at all.
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If
        If MD1.Checked = True Then
            ' Same framing and checksum rule as the MD0 block, with command &HC9 and results
            ' placed at items 16 to 31.
            NewChannel = 9 : Checksum = 0
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If (BArray Is Nothing) = False Then
                If BArray(0) = &HFE Then
                    Checksum = Checksum + 254
                    For X = 0 To 15
                        AD(X) = BArray(X + 1)
                        Checksum = Checksum + AD(X)
                    Next
                    If (Checksum And 255) = BArray(17) Then
                        Debug.Print("Checksum is Valid")
                        For X = 0 To 15
                            SetLevel(X + 16, AD(X), 255)
                        Next
                    Else
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If
        If MD2.Checked = True Then
            ' Same framing and checksum rule as the MD0 block, with command &HCA and results
            ' placed at items 32 to 47.
            NewChannel = 10 : Checksum = 0
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + NewChannel)
            BArray = ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If (BArray Is Nothing) = False Then
                If BArray(0) = &HFE Then
                    Checksum = Checksum + 254
                    For X = 0 To 15
                        AD(X) = BArray(X + 1)
                        Checksum = Checksum + AD(X)
                    Next
                    If (Checksum And 255) = BArray(17) Then
                        Debug.Print("Checksum is Valid")
                        For X = 0 To 15
                            SetLevel(X + 32, AD(X), 255)
                        Next
                    Else
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If
        Refresh()
        Application.DoEvents()
        ' Repeats all checked banks, each with a freshly reset Checksum, until chkLoop is cleared;
        ' the DoEvents call just above lets that click be processed.
        If chkLoop.Checked Then GoTo Test
        EnableInterface()
    End Sub
End Class
