' Provides two helper classes. Fusion reads and writes 16-byte checksummed EEPROM blocks through
' WriteBytesAPI and ReadBytesAPI, and Math supplies the byte-level conversions used across the
' library, such as splitting a 16-bit block id into the low and high bytes that Fusion sends. A
' block packet starts with 0, then 4 to save or 3 to load, then the block id low byte first; saved
' data ends with a checksum equal to the sum of its sixteen bytes And 255. Math also converts
' between multi-byte values, signed forms, single bits, binary and hex text, and BCD.
Partial Public Class NCDLib

    Partial Public Class Fusion
        'this could be a structure but that could create issues when
        'converting to C# or other .NET languages.
        'This class is intended to hold and point to the data from a TLEE
        'such as a TL16E or TL76E
        '
        'Index 0-15: Dipswitches
        'Index 16: Analog 1 - Pot
        'Index 17: Analog 2 - Temperature
        'Index 18: Analog 3 - Light Level
        'Index 19: Default 6 - U6
        'Index 20: Relay 1
        'Index 21: Relay 2
        'Index 22: Relay 3
        'Index 23: Relay 4
        'Index 24: Relay 5
        'Index 25: Relay 6
        'Index 26: Digital 1
        'Index 27: Digital 2
        'Index 28: Digital 3
        'Index 29: Digital 4
        'Index 30: Digital 5
        'Index 31: Digital 6
        'Index 32: Internal Input  1
        'Index 33: Internal Input  2
        'index 34: I2C Temperature

        Public Shared Sub SaveTLEEBlock(ByRef _ncd As NCDEnterprise.NCDController, ByVal _BlockID As Integer, ByVal F As Array)
            ' F is late-bound, so the clamp works on any numeric array, and because an array is a
            ' reference type the clamp also changes the caller's array. Only elements 0 to 15 are
            ' used, and no reply is read after sending.
            Debug.Print("SaveTLEEBlock: " & _BlockID.ToString)
            'BlockID is the location in the EEPROM this block is going to save to.
            'Check and make sure all the values are between 0 and 255.

            Dim ChkSum As Integer = 0

            For I As Integer = 0 To 15
                If F(I) < 0 Then F(I) = 0

                If F(I) > 255 Then F(I) = 255
            Next

            ChkSum = 0

            For c As Integer = 0 To 15
                ChkSum += F(c)
            Next
            ' For example, sixteen values of 20 add up to 320, which gives a checksum of 64.
            ChkSum = ChkSum And 255

            'Now Save.
            WriteBytesAPI(_ncd, True, New Byte() {0, 4, Math.GetLSB(_BlockID), Math.GetMSB(_BlockID), F(0), F(1), F(2), F(3), F(4), F(5), F(6), F(7), F(8), F(9), F(10), F(11), F(12), F(13), F(14), F(15), ChkSum})
            Debug.Print("END SaveTLEEBlock")
        End Sub

        ''' <summary>
        ''' Requests a block with 0, 3, id low byte, id high byte, and expects 17 bytes back:
        ''' sixteen data bytes followed by their checksum. A reply that checks out is returned
        ''' whole, checksum included. On a missing, short or mismatching reply, the caller still
        ''' gets an array of at least 17 elements whose first sixteen are 255; element 16 keeps the
        ''' received checksum, or is 0 when a new array had to be made.
        ''' </summary>
        Public Shared Function LoadTLEEBlock(ByRef _ncd As NCDEnterprise.NCDController, ByVal _BlockID As Integer)
            Debug.Print("LoadTLEEBlock: " & _BlockID.ToString)
            Dim ChkSum As Integer = 0

            WriteBytesAPI(_ncd, True, New Byte() {0, 3, Math.GetLSB(_BlockID), Math.GetMSB(_BlockID)})

            Dim F As Array = ReadBytesAPI(_ncd, True, 17)


            If F IsNot Nothing AndAlso F.Length >= 17 Then
                If F.Length < 16 Then Debug.Print(F.Length)

                For c As Integer = 0 To 15
                    ChkSum += F(c)
                Next

                ChkSum = ChkSum And 255

                If ChkSum = F(16) Then
                    Debug.Print("Block Loaded")
                    Return F
                Else
                    Debug.Print("--------------> CKSUM ERROR: " & F(16) & " " & ChkSum)
                End If

            End If
            If F Is Nothing OrElse F.Length < 17 Then F = New Byte(16) {}
            'initialize return data as blank
            For I As Integer = 0 To 15
                F(I) = 255
            Next

            Debug.Print("ERROR: LoadTLEEBlock")
            Return F
        End Function


    End Class


    Public Class Math
        ''' <summary>
        ''' Turns each byte into two uppercase hex digits followed by a space, so {10, 255} gives
        ''' "0A FF " with a trailing space; Nothing gives an empty string.
        ''' </summary>
        Public Shared Function ConvertBytesToHexArrayString(InputArray As Byte()) As String
            'convert a byte array into individual byte values, representing them as a string
            ' with a space between each value
            If InputArray IsNot Nothing Then
                ConvertBytesToHexArrayString = ""
                For I = 0 To InputArray.Length - 1
                    ConvertBytesToHexArrayString &= DecToHexString(InputArray(I)) & " "
                Next
            Else
                ConvertBytesToHexArrayString = ""
            End If
        End Function
        ''' <summary>
        ''' Reads eight hex pairs from fixed 1-based positions, characters 1 to 8 and then 10 to 17,
        ''' skipping character 9 as a separator. "0013A200-4034F392" gives 0, 19, 162, 0, 64, 52,
        ''' 243, 146, and any pair that is not hex makes Byte.Parse throw.
        ''' </summary>
        Public Shared Function ConvertStringAddressToArray(Input As String) As Byte()
            ' Converts a 64-bit serial number into an 8 byte array
            ' ie: "00-13-A2-00-40-34-F3-92" 
            Dim MyArray(7) As Byte

            MyArray(0) = HexStringToDec(Mid(Input, 1, 2))
            MyArray(1) = HexStringToDec(Mid(Input, 3, 2))
            MyArray(2) = HexStringToDec(Mid(Input, 5, 2))
            MyArray(3) = HexStringToDec(Mid(Input, 7, 2))
            MyArray(4) = HexStringToDec(Mid(Input, 10, 2))
            MyArray(5) = HexStringToDec(Mid(Input, 12, 2))
            MyArray(6) = HexStringToDec(Mid(Input, 14, 2))
            MyArray(7) = HexStringToDec(Mid(Input, 16, 2))

            Return MyArray

        End Function

        Public Shared Function TemperatureDegrees(ByVal Temperature As String) As String
            Return Temperature & "°"
        End Function

        Public Shared Function TemperatureFahrenheit(ByVal Celsius As Decimal) As String
            ' For example, 100 Celsius gives 212 and returns "212°".
            Dim f As Double = (1.8 * Convert.ToDouble(Celsius)) + 32
            Return f.ToString & "°"
        End Function

        Public Shared Function TemperatureCelsius(ByVal Fahrenheit As Decimal) As String
            Dim c As Double = (0.5555555555555556 * (Convert.ToDouble(Fahrenheit) - 32))
            Return c.ToString & "°"
        End Function

        ''' <summary>
        ''' BitConverter reads bytes in the machine's byte order, so the array is built low byte
        ''' first for little-endian hosts. For example, msb 255 and lsb 254 give -2.
        ''' </summary>
        Public Shared Function ToSigned16(ByVal msb As Byte, ByVal lsb As Byte) As Short
            Return (BitConverter.ToInt16(New Byte() {lsb, msb}, 0))
        End Function

        Public Shared Function ToSigned32(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte) As Integer
            ' b1 is the most significant byte, so 0, 0, 1, 0 gives 256.
            Return (BitConverter.ToInt32(New Byte() {b4, b3, b2, b1}, 0))
        End Function

        ''' <summary>
        ''' b1 is the top byte of a 24-bit value. When the value is 8388608 or more it is
        ''' sign-extended by filling the fourth byte with 255; for example, 255, 255, 255 is
        ''' 16777215 and becomes -1.
        ''' </summary>
        Public Shared Function ToSigned24(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte) As Integer
            Dim rv As Integer = (BitConverter.ToInt32(New Byte() {b3, b2, b1, 0}, 0))

            If rv >= 8388608 Then
                rv = BitConverter.ToInt32(New Byte() {b3, b2, b1, 255}, 0)
            Else
                rv = rv
            End If
            Return rv
        End Function

        ''' <summary>
        ''' The reverse of GetMSB and GetLSB; for example, MSB 1 and LSB 44 give 300.
        ''' </summary>
        Public Shared Function MSBLSB(ByVal MSB As Integer, ByVal LSB As Integer) As Integer
            Return (MSB * 256) + LSB
        End Function

        Public Shared Function MSBLSB24(ByVal MSB As Integer, ByVal LSB1 As Integer, ByVal LSB As Integer) As Long
            Return (MSB * 65536) + (LSB1 * 256) + LSB
        End Function

        Public Shared Function MSBLSB32(ByVal MSB1 As Integer, ByVal MSB As Integer, ByVal LSB1 As Integer, ByVal LSB As Integer) As Long
            Return (MSB1 * 16777216) + (MSB * 65536) + (LSB1 * 256) + LSB
        End Function

        ''' <summary>
        ''' Caps the value only from above, with no lower bound: 300 with a limit of 255 gives 255,
        ''' but -5 stays -5.
        ''' </summary>
        Public Shared Function SafeLimit(ByVal Input As Integer, ByVal Limit As Integer) As Integer
            If Input > Limit Then Input = Limit

            Return Input
        End Function

        ''' <summary>
        ''' For 300, shifting right by 8 leaves 1, and GetLSB keeps the low eight bits, which are
        ''' 44.
        ''' </summary>
        Public Shared Function GetMSB(ByVal V As UShort) As Byte
            Dim t As Byte = 0

            t = V >> 8

            Return t
        End Function

        Public Shared Function GetLSB(ByVal V As UShort) As Byte
            Dim t As Byte = 0

            t = V And 255

            Return t
        End Function

        ''' <summary>
        ''' These three functions split a 24-bit value into bytes; 1193046 (hex 123456) gives 18, 52
        ''' and 86 (hex 12, 34, 56).
        ''' </summary>
        Public Shared Function GetMSB24_MSB(ByVal V As Long) As Byte
            Dim t As Byte = 0

            t = V >> 16

            Return t
        End Function

        Public Shared Function GetMSB24_MID(ByVal V As Long) As Byte
            Dim t As Long = 0

            t = V >> 8

            Dim Result As Byte = 0

            Result = t And 255

            Return Result
        End Function

        Public Shared Function GetMSB24_LSB(ByVal V As Long) As Byte
            Dim t As Byte = 0

            t = V And 255

            Return t
        End Function

        ''' <summary>
        ''' SetBitEnum passes these values straight on as the bit value, so ON writes 0 into the bit
        ''' and Off writes 1.
        ''' </summary>
        Public Enum enumBitValue As Integer
            [ON] = 0
            Off = 1
        End Enum

        ''' <summary>
        ''' v arrives ByVal, so SetBit's ByRef write-back only changes this local copy; callers must
        ''' use the return value.
        ''' </summary>
        Public Shared Function SetBitEnum(ByVal v As Byte, ByVal pos As Byte, ByVal bitValue As enumBitValue) As Byte
            If pos > 7 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If

            Return SetBit(v, pos, bitValue)
        End Function


        ''' <summary>
        ''' Returns 0 or 1; for v 6 and pos 1 the mask 2 leaves 2, which becomes 1.
        ''' </summary>
        Public Shared Function GetBit(ByVal v As Byte, ByVal pos As Byte) As Byte
            If pos > 7 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If

            Dim t As Byte = v
            Dim c As Byte = CByte(1 << pos)

            t = CByte(v And c)

            If t > 0 Then
                t = 1
            End If

            Return t
        End Function

        Public Shared Function GetBit16(ByVal v As UShort, ByVal pos As Byte) As Byte
            If pos > 15 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 15")
            End If

            Dim t As UShort = v
            Dim c As UShort = CUShort(1 << pos)
            t = (v And c)

            If t > 0 Then
                t = 1
            End If

            Return t
        End Function
        ''' <summary>
        ''' Clears the target bit by setting it with Or and then subtracting the mask, then adds
        ''' bitValue shifted into place. For v 5, pos 0, bitValue 0: 5 Or 1 is 5, minus 1 is 4, plus
        ''' 0 gives 4. The result is returned and also written back through ByRef v.
        ''' </summary>
        Public Shared Function SetBit(ByRef v As Byte, ByVal pos As Byte, ByVal bitValue As Byte) As Byte
            If pos > 7 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If

            If bitValue > 1 Then
                Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            End If

            Dim t As Byte = v
            Dim c As Byte = CByte(1 << pos)
            t = CByte(v Or c)
            t -= c

            c = CByte(bitValue << (pos And 7))
            t += c

            v = t

            Return t
        End Function

        Public Shared Function SetBit16(ByRef v As UShort, ByVal pos As Byte, ByVal bitValue As Byte) As UShort
            If pos > 15 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If

            If bitValue > 1 Then
                Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            End If

            Dim t As UShort = v
            Dim c As UShort = CUShort(1 << pos)
            t = CUShort(v Or c)
            t -= c

            c = CUShort(CInt(bitValue) << pos)
            t += c

            v = t

            Return t
        End Function


        ''' <summary>
        ''' Puts bit 0 first, so 6 gives "01100000", while DecToBinaryStringStandard gives
        ''' "00000110".
        ''' </summary>
        Public Shared Function DecToBinaryString(ByVal V As Byte) As String
            Dim TMP As String = String.Empty

            For t As Integer = 0 To 7
                If GetBit(V, t) = 0 Then
                    TMP &= "0"
                Else
                    TMP &= "1"
                End If
            Next

            Return TMP
        End Function

        Public Shared Function DecToBinaryStringStandard(ByVal V As Byte) As String
            Dim TMP As String = String.Empty

            For t As Integer = 7 To 0 Step -1
                If GetBit(V, t) = 0 Then
                    TMP &= "0"
                Else
                    TMP &= "1"
                End If
            Next

            Return TMP
        End Function

        ''' <summary>
        ''' Parses base-2 text with the most significant digit first, which matches
        ''' DecToBinaryStringStandard and not DecToBinaryString.
        ''' </summary>
        Public Shared Function BinaryStringToDec(ByVal V As String) As Byte
            Return Convert.ToByte(V, 2)
        End Function

        Public Shared Function DecToHexString(ByVal V As Byte) As String
            Return V.ToString("X2")
        End Function

        ''' <summary>
        ''' Takes bare hex digits such as "A2"; a 0x prefix or a value above FF throws.
        ''' </summary>
        Public Shared Function HexStringToDec(ByVal V As String) As Byte
            Return Byte.Parse(V, System.Globalization.NumberStyles.AllowHexSpecifier)
        End Function

        ''' <summary>
        ''' For 45, the tens digit 4 goes into the high nibble and 5 into the low one: 4 * 16 + 5 =
        ''' 69, which is hex 45. The result is only a valid BCD byte for inputs 0 to 99.
        ''' </summary>
        Public Shared Function ConvertToBCD(v As Byte) As Byte
            ' Converts a decimal number to binary-coded decimal (BCD)

            Dim bx As Byte
            Dim un As Byte

            bx = CByte(System.Math.Floor(v / 10))
            un = v Mod 10
            Return CByte((bx * 16) + un)

        End Function

        ''' <summary>
        ''' The reverse of ConvertToBCD: 69 (hex 45) gives 4 * 10 + 5 = 45.
        ''' </summary>
        Public Shared Function ConvertFromBCD(v As Byte) As Byte
            ' Converts a binary-coded decimal (BCD) number to decimal
            Dim msd As Byte
            Dim lsd As Byte

            msd = CByte(System.Math.Floor(v / 16))
            lsd = v Mod 16
            Return CByte((msd * 10) + lsd)

        End Function

    End Class

End Class
