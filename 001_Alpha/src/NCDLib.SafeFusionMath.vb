' Holds the library's shared helpers. Static holders keep the latest wireless sensor readings by
' type, clamp routines bound integers to register widths or caller-given limits, and a firmware
' check compares split version numbers. A save/load pair moves 16-byte blocks to and from a
' controller, framed with a block id and a one-byte checksum. A bit, byte and string conversion
' toolkit supports the rest: the block routines split block ids with GetLSB and GetMSB, hex and
' address formatting go through DecToHexString and HexStringToDec, and SetBitEnum hands off to
' SetBit.
Imports NCDEnterprise
#Const Debug = 1

Partial Public Class NCDLib

#Region "Wireless"
    Partial Public Class Wireless
        Partial Public Class S3B_API
            Partial Public Class SensorData
                Partial Public Class TypeData
                    ''' <summary>
                    ''' Every field here and in the sibling TypeNN classes is Shared, so there is
                    ''' one process-wide copy per type. Each new reading written into it replaces
                    ''' the previous one for every reader, whichever device produced it.
                    ''' Temperatures are kept as strings while the measurements are Decimal.
                    ''' </summary>
                    Public Class Type63
                        Public Shared ORP As Decimal
                        Public Shared ORPCelsius As String
                        Public Shared ORPFahrenheit As String
                        Public Shared pH As Decimal
                        Public Shared pHCelsius As String
                        Public Shared pHFahrenheit As String
                    End Class
                    Public Class Type64
                        Public Shared EC As Decimal
                        Public Shared TDS As Decimal
                        Public Shared Salinity As Decimal
                        Public Shared ECCelsius As String
                        Public Shared ECFahrenheit As String
                    End Class
                    Public Class Type65
                        Public Shared DO2 As Decimal
                        Public Shared DO2Saturation As Decimal
                        Public Shared DO2Concentration As Decimal
                        Public Shared DO2Celsius As String
                        Public Shared DO2Fahrenheit As String
                    End Class
                    Public Class Type66
                        Public Shared EC As Decimal
                        Public Shared TDS As Decimal
                        Public Shared Salinity As Decimal
                        Public Shared ECCelsius As String
                        Public Shared ECFahrenheit As String
                        Public Shared DO2 As Decimal
                        Public Shared DO2Saturation As Decimal
                        Public Shared DO2Concentration As Decimal
                        Public Shared DO2Celsius As String
                        Public Shared DO2Fahrenheit As String
                    End Class
                    Public Class Type67
                        Public Shared PAR As Decimal
                    End Class
                    Public Class Type69
                        Public Shared SoilMoisture As Decimal
                        Public Shared SoilTemperatureCelsius As String
                        Public Shared SoilTemperatureFahrenheit As String
                        Public Shared SoilEC As Decimal
                        Public Shared SoilSalinity As Decimal
                    End Class
                    ''' <summary>
                    ''' Holds X, Y and Z groups of RMS acceleration, peak acceleration, RMS
                    ''' velocity, RMS displacement and three peak frequencies, alongside a mode, a
                    ''' data rate and one temperature pair.
                    ''' </summary>
                    Public Class Type80
                        Public Shared ModeOfOperation As Integer
                        Public Shared Data_Rate As Integer
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared RMS_ACC_X As Decimal
                        Public Shared MAX_ACC_X As Decimal
                        Public Shared RMS_VEL_X As Decimal
                        Public Shared RMS_DIS_X As Decimal
                        Public Shared FRQ_1PK_X As Decimal
                        Public Shared FRQ_2PK_X As Decimal
                        Public Shared FRQ_3PK_X As Decimal
                        Public Shared RMS_ACC_Y As Decimal
                        Public Shared MAX_ACC_Y As Decimal
                        Public Shared RMS_VEL_Y As Decimal
                        Public Shared RMS_DIS_Y As Decimal
                        Public Shared FRQ_1PK_Y As Decimal
                        Public Shared FRQ_2PK_Y As Decimal
                        Public Shared FRQ_3PK_Y As Decimal
                        Public Shared RMS_ACC_Z As Decimal
                        Public Shared MAX_ACC_Z As Decimal
                        Public Shared RMS_VEL_Z As Decimal
                        Public Shared RMS_DIS_Z As Decimal
                        Public Shared FRQ_1PK_Z As Decimal
                        Public Shared FRQ_2PK_Z As Decimal
                        Public Shared FRQ_3PK_Z As Decimal
                    End Class
                    Public Class Type81
                        Public Shared ModeOfOperation As Integer
                        Public Shared Data_Rate As Integer
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared RMS_ACC_X As Decimal
                        Public Shared MAX_ACC_X As Decimal
                        Public Shared RMS_VEL_X As Decimal
                        Public Shared RMS_DIS_X As Decimal
                        Public Shared FRQ_1PK_X As Decimal
                        Public Shared FRQ_2PK_X As Decimal
                        Public Shared FRQ_3PK_X As Decimal
                        Public Shared RMS_ACC_Y As Decimal
                        Public Shared MAX_ACC_Y As Decimal
                        Public Shared RMS_VEL_Y As Decimal
                        Public Shared RMS_DIS_Y As Decimal
                        Public Shared FRQ_1PK_Y As Decimal
                        Public Shared FRQ_2PK_Y As Decimal
                        Public Shared FRQ_3PK_Y As Decimal
                        Public Shared RMS_ACC_Z As Decimal
                        Public Shared MAX_ACC_Z As Decimal
                        Public Shared RMS_VEL_Z As Decimal
                        Public Shared RMS_DIS_Z As Decimal
                        Public Shared FRQ_1PK_Z As Decimal
                        Public Shared FRQ_2PK_Z As Decimal
                        Public Shared FRQ_3PK_Z As Decimal
                        ''' <summary>
                        ''' Fields ending in 2 repeat the whole first group, covering data rate,
                        ''' temperature pair and all three axes, as a second independent set stored
                        ''' next to the first.
                        ''' </summary>
                        Public Shared Data_Rate2 As Integer
                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String
                        Public Shared RMS_ACC_X2 As Decimal
                        Public Shared MAX_ACC_X2 As Decimal
                        Public Shared RMS_VEL_X2 As Decimal
                        Public Shared RMS_DIS_X2 As Decimal
                        Public Shared FRQ_1PK_X2 As Decimal
                        Public Shared FRQ_2PK_X2 As Decimal
                        Public Shared FRQ_3PK_X2 As Decimal

                        Public Shared RMS_ACC_Y2 As Decimal
                        Public Shared MAX_ACC_Y2 As Decimal
                        Public Shared RMS_VEL_Y2 As Decimal
                        Public Shared RMS_DIS_Y2 As Decimal
                        Public Shared FRQ_1PK_Y2 As Decimal
                        Public Shared FRQ_2PK_Y2 As Decimal
                        Public Shared FRQ_3PK_Y2 As Decimal
                        Public Shared RMS_ACC_Z2 As Decimal
                        Public Shared MAX_ACC_Z2 As Decimal
                        Public Shared RMS_VEL_Z2 As Decimal
                        Public Shared RMS_DIS_Z2 As Decimal
                        Public Shared FRQ_1PK_Z2 As Decimal
                        Public Shared FRQ_2PK_Z2 As Decimal
                        Public Shared FRQ_3PK_Z2 As Decimal
                    End Class
                    ''' <summary>
                    ''' Carries two temperature pairs and an Amps value next to the same three-axis
                    ''' vibration set used by Type80.
                    ''' </summary>
                    Public Class Type82
                        Public Shared ModeOfOperation As Integer
                        Public Shared Data_Rate As Integer
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String
                        Public Shared Amps As Decimal
                        Public Shared RMS_ACC_X As Decimal
                        Public Shared MAX_ACC_X As Decimal
                        Public Shared RMS_VEL_X As Decimal
                        Public Shared RMS_DIS_X As Decimal
                        Public Shared FRQ_1PK_X As Decimal
                        Public Shared FRQ_2PK_X As Decimal
                        Public Shared FRQ_3PK_X As Decimal
                        Public Shared RMS_ACC_Y As Decimal
                        Public Shared MAX_ACC_Y As Decimal
                        Public Shared RMS_VEL_Y As Decimal
                        Public Shared RMS_DIS_Y As Decimal
                        Public Shared FRQ_1PK_Y As Decimal
                        Public Shared FRQ_2PK_Y As Decimal
                        Public Shared FRQ_3PK_Y As Decimal
                        Public Shared RMS_ACC_Z As Decimal
                        Public Shared MAX_ACC_Z As Decimal
                        Public Shared RMS_VEL_Z As Decimal
                        Public Shared RMS_DIS_Z As Decimal
                        Public Shared FRQ_1PK_Z As Decimal
                        Public Shared FRQ_2PK_Z As Decimal
                        Public Shared FRQ_3PK_Z As Decimal
                    End Class
                End Class
            End Class

            ''' <summary>
            ''' Unlike the TypeNN holders these are instance fields, so each object carries its own
            ''' address, payload and Valid flag. Addr and Data are untyped Array references.
            ''' </summary>
            Public Class Raw_900HPS3B_Data
                Public Addr As Array
                Public Data As Array
                Public Valid As Boolean
            End Class
        End Class
    End Class
#End Region

    ''' <summary>
    ''' Gathers guards that stop out-of-range values from reaching byte-sized fields or
    ''' firmware-dependent calls.
    ''' </summary>
    Public Class Safe
        ''' <summary>
        ''' Declared without a return type, so it returns a boxed Boolean. Callers get True when the
        ''' controller firmware is new enough and False otherwise, with an optional message box on
        ''' False.
        ''' </summary>
        Shared Function FusionFirmwareVersionCheck(ByVal RequiredFirmwareVersionLarge As Integer, ByVal RequiredFirmwareVersionSmall As Integer, ByVal CurrentFirmwareVersionLarge As Integer, ByVal CurrentFirmwareVersionSmall As Integer, ByVal DialogBox As Boolean)
            Dim result = False
            Dim RequiredVersion As Integer = 0
            Dim CurrentVersion As Integer = 0

            'The Fusion "CONFIGURATION APIs"  we Implemented Before
            'Firmware Version 4.10.20 Do not work on Firmware Version < 4.10.20, 
            'Customers with Fusion's must Have Firmware 4.10.20 before they can use Configuration "SET" APIs.
            'Application Should Check the Fusion Firmware LOADED Version and Currrent Firmware Display to the user
            'And Restrict the Use of Configuration APIs 

            RequiredVersion = (RequiredFirmwareVersionLarge * 256) + (RequiredFirmwareVersionSmall)
            ' Packs major and minor into one ordinal as major*256+minor so a single comparison
            ' orders versions. For example, required 10.20 gives 2580 and current 10.19 gives
            ' 2579, so the check fails. The packing assumes each minor part stays below 256.
            CurrentVersion = (CurrentFirmwareVersionLarge * 256) + (CurrentFirmwareVersionSmall)

            If CurrentVersion >= RequiredVersion Then
                result = True
            Else
                ' The message box is shown only on failure and only when DialogBox is True. The
                ' return value is the same either way, so non-interactive callers pass False and
                ' check the result.
                If DialogBox Then
                    MsgBox("Fusion Firmware Version 4." & Str(RequiredFirmwareVersionLarge) & "." & Str(RequiredFirmwareVersionSmall) & " or Later is Required to Set Counter Events, Please Contact NCD Support to Arrange for a Firmware Upgrade.  Your Fusion Controller is Using Firmware Version 4." & Str(CurrentFirmwareVersionLarge) & "." & Str(CurrentFirmwareVersionSmall) & ".")
                End If
            End If

            Return result
        End Function

        ''' <summary>
        ''' Clamps to the 0–255 range of one byte. For example, 300 becomes 255, -5 becomes 0 and
        ''' 128 passes through. The 10-, 12- and 16-bit versions below follow the same pattern with
        ''' ceilings of 1023, 4095 and 65535.
        ''' </summary>
        Shared Function Limit_8BIT(ByVal Value As Integer)
            If Value > 255 Then Value = 255
            If Value < 0 Then Value = 0
            Return Value
        End Function
        Shared Function Limit_10BIT(ByVal Value As Integer)
            If Value > 1023 Then Value = 1023
            If Value < 0 Then Value = 0
            Return Value
        End Function
        Shared Function Limit_12BIT(ByVal Value As Integer)
            If Value > 4095 Then Value = 4095
            If Value < 0 Then Value = 0
            Return Value
        End Function
        Shared Function Limit_16BIT(ByVal Value As Integer)
            If Value > 65535 Then Value = 65535
            If Value < 0 Then Value = 0
            Return Value
        End Function
        ''' <summary>
        ''' The upper bound is applied first and the lower bound second. If LowerLimit exceeds
        ''' UpperLimit the lower one wins: Value 5 with limits 10 and 3 becomes 3, then 10.
        ''' </summary>
        Shared Function Limit_Value(ByVal Value As Integer, ByVal LowerLimit As Integer, ByVal UpperLimit As Integer)
            If Value > UpperLimit Then Value = UpperLimit
            If Value < LowerLimit Then Value = LowerLimit
            Return Value
        End Function
        ''' <summary>
        ''' Performs exactly the same two clamps in the same order as Limit_Value, so the results
        ''' are identical for every input.
        ''' </summary>
        Shared Function Limit_Value_Corrupt(ByVal Value As Integer, ByVal LowerLimit As Integer, ByVal UpperLimit As Integer)
            If Value > UpperLimit Then Value = UpperLimit
            If Value < LowerLimit Then Value = LowerLimit
            Return Value
        End Function
    End Class

    ''' <summary>
    ''' Builds and parses the fixed-size block packets exchanged with a controller through
    ''' WriteBytesAPI and ReadBytesAPI.
    ''' </summary>
    Public Class Fusion
        'BLOCK READ WRITE APIs
        Public Const CON_BlockCount As Integer = 64

        Public Const CON_AllConfiguration As Integer = 0
        Public Const CON_DeviceConfiguration As Integer = 1
        Public Const CON_ProxrRelayMap As Integer = 2
        Public Const CON_Taralist As Integer = 3
        Public Const CON_ReactorStandard As Integer = 4
        Public Const CON_ReactorTLEE As Integer = 5
        Public Const CON_RemoteAccess As Integer = 6
        Public Const MAX_DATA_SIZE As Integer = 33024

        ''' <summary>
        ''' F must hold at least 16 elements; only indexes 0 to 15 are sent. Because Array is a
        ''' reference type, the clamping below also rewrites the caller's array.
        ''' </summary>
        Shared Sub SaveTLEEBlock(ByRef _ncd As NCDController, ByVal _BlockID As Integer, ByVal F As Array)
            Debug.Print("SaveTLEEBlock: " & _BlockID.ToString)
            Dim CKSUM As Integer = 0
            Dim I As Integer = 0
            ' Clamps every element into 0–255 before the checksum and the CByte conversions.
            ' Without this, CByte would throw on values outside a byte.
            For I = 0 To 15
                If F(I) < 0 Then F(I) = 0
                If F(I) > 255 Then F(I) = 255
            Next
            ' The checksum is the low byte of the sum of the 16 data bytes. For example, sixteen
            ' bytes of 16 sum to 256, which masks to 0. LoadTLEEBlock recomputes it the same way
            ' to validate a read.
            CKSUM = 0
            For I = 0 To 15
                CKSUM += F(I)
            Next
            CKSUM = CKSUM And &HFF
            ' The packet is 21 bytes: 0 and 4, the block id as LSB then MSB, the 16 data bytes,
            ' then the checksum. The block id passes through the UInt16 parameter of GetLSB and
            ' GetMSB, so it must lie within 0–65535.
            WriteBytesAPI(_ncd, True, New Byte() {&H0, &H4, Math.GetLSB(_BlockID), Math.GetMSB(_BlockID), CByte(F(0)), CByte(F(1)), CByte(F(2)), CByte(F(3)), CByte(F(4)), CByte(F(5)), CByte(F(6)), CByte(F(7)), CByte(F(8)), CByte(F(9)), CByte(F(10)), CByte(F(11)), CByte(F(12)), CByte(F(13)), CByte(F(14)), CByte(F(15)), CKSUM})
            Debug.Print("END SaveTLEEBlock")
        End Sub
        ''' <summary>
        ''' Returns the 17 bytes read on success, with the 16 data bytes followed by the checksum.
        ''' On any failure it returns an array whose first 16 bytes are all &amp;HFF, which is the
        ''' only failure signal a caller gets.
        ''' </summary>
        Shared Function LoadTLEEBlock(ByRef _ncd As NCDController, ByVal _BlockID As Integer)
            Debug.Print("LoadTLEEBlock: " & _BlockID.ToString)
            Dim CKSUM As Integer = 0
            Dim I As Integer = 0
            ' The request uses the same layout as the save packet but with 3 as the second byte
            ' and no payload. The reply is read back immediately as 17 bytes.
            WriteBytesAPI(_ncd, True, {0, 3, Math.GetLSB(_BlockID), Math.GetMSB(_BlockID)})
            ' R is untyped and read late-bound, so a reply of fewer than 17 elements or Nothing is
            ' treated below as a failed load rather than indexed.
            Dim R As Array = ReadBytesAPI(_ncd, True, 17)
            If R IsNot Nothing AndAlso R.Length >= 17 Then
                If R.Length < 16 Then Debug.Print(CStr(R.Length))
                For I = 0 To 15
                    CKSUM += R(I)
                Next
                CKSUM = CKSUM And &HFF
                ' Compares against the received checksum byte. A match returns the reply array
                ' itself, while a mismatch falls through to the &HFF fill.
                If CKSUM = R(16) Then
                    Debug.Print("Block Loaded")
                    Return R
                Else
                    Debug.Print("--------------> CKSUM ERROR: " & R(16) & " " & CKSUM)
                End If
            End If
            ' Only a missing or short reply is replaced by a fresh 17-byte array, whose index 16
            ' is 0. After a checksum mismatch the received array is reused, so index 16 still
            ' holds the bad checksum.
            If R Is Nothing OrElse R.Length < 17 Then R = New Byte(16) {}
            For I = 0 To 15
                R(I) = &HFF
            Next
            Debug.Print("ERROR: LoadTLEEBlock")
            Return R
        End Function

    End Class

#Region "Math: "
    ''' <summary>
    ''' Provides conversions between integers, bytes, bits, hex, binary and BCD strings used for
    ''' packet building and display. Several helpers call one another, for example SetBitEnum into
    ''' SetBit and the binary-string helpers through GetBit.
    ''' </summary>
    Public Class Math
#Region "Math: an Enum which shows bit values"
        ''' <summary>
        ''' Enum for Bit Values
        ''' </summary>
        Public Enum enumBitValue As Integer
            ''' <summary>
            ''' No bit value(zero)
            ''' </summary>
            [ON] = 0
            ''' <summary>
            ''' One value
            ''' </summary>
            Off = 1
        End Enum
#End Region

#Region "MATH: Test a certain bit from byte"
        ''' <summary>
        ''' Test Bit
        ''' </summary>
        ''' <param name="InputByte">The Byte to be checked</param>
        ''' <param name="InputBit">Position of a bit within a Byte</param>
        ''' <returns>Returns a Boolean</returns>
        ''' <remarks>value starts from right to left(0 to 15)</remarks>
        Shared Function TestBit(ByVal InputByte As Integer, ByVal InputBit As Integer) As Boolean
            ' Input outside 0–&HFFFF or a bit outside 0–15 shows a message and then executes End,
            ' which terminates the whole application rather than returning.
            If InputByte < 0 Or InputByte > &HFFFF Then MsgBox("Input Byte is 16-Bit Value MAX") : End
            If InputBit < 0 Or InputBit > 15 Then MsgBox("Input Bit is 0-15 Value MAX") : End
            Dim result As Boolean = False
            If InputBit = 0 Then If (InputByte And &H1) = &H1 Then result = True
            If InputBit = 1 Then If (InputByte And &H2) = &H2 Then result = True
            If InputBit = 2 Then If (InputByte And &H4) = &H4 Then result = True
            If InputBit = 3 Then If (InputByte And &H8) = &H8 Then result = True
            If InputBit = 4 Then If (InputByte And &H10) = &H10 Then result = True
            If InputBit = 5 Then If (InputByte And &H20) = &H20 Then result = True
            If InputBit = 6 Then If (InputByte And &H40) = &H40 Then result = True
            If InputBit = 7 Then If (InputByte And &H80) = &H80 Then result = True
            If InputBit = 8 Then If (InputByte And &H100) = &H100 Then result = True
            If InputBit = 9 Then If (InputByte And &H200) = &H200 Then result = True
            If InputBit = 10 Then If (InputByte And &H400) = &H400 Then result = True
            If InputBit = 11 Then If (InputByte And &H800) = &H800 Then result = True
            If InputBit = 12 Then If (InputByte And &H1000) = &H1000 Then result = True
            If InputBit = 13 Then If (InputByte And &H2000) = &H2000 Then result = True
            If InputBit = 14 Then If (InputByte And &H4000) = &H4000 Then result = True
            If InputBit = 15 Then If (InputByte And &H8000) = &H8000 Then result = True
            Return result
        End Function
        ''' <summary>
        ''' Uses the same range checks and mask chain as TestBit but returns 1 or 0 as a Byte. For
        ''' example, &amp;H0A with bit 1 gives 1 and with bit 0 gives 0.
        ''' </summary>
        Shared Function GetBit(ByVal InputByte As Integer, ByVal InputBit As Integer) As Byte
            If InputByte < 0 Or InputByte > &HFFFF Then MsgBox("Input Byte is 16-Bit Value MAX") : End
            If InputBit < 0 Or InputBit > 15 Then MsgBox("Input Bit is 0-15 Value MAX") : End
            Dim result As Byte = 0
            If InputBit = 0 Then If (InputByte And &H1) = &H1 Then result = 1
            If InputBit = 1 Then If (InputByte And &H2) = &H2 Then result = 1
            If InputBit = 2 Then If (InputByte And &H4) = &H4 Then result = 1
            If InputBit = 3 Then If (InputByte And &H8) = &H8 Then result = 1
            If InputBit = 4 Then If (InputByte And &H10) = &H10 Then result = 1
            If InputBit = 5 Then If (InputByte And &H20) = &H20 Then result = 1
            If InputBit = 6 Then If (InputByte And &H40) = &H40 Then result = 1
            If InputBit = 7 Then If (InputByte And &H80) = &H80 Then result = 1
            If InputBit = 8 Then If (InputByte And &H100) = &H100 Then result = 1
            If InputBit = 9 Then If (InputByte And &H200) = &H200 Then result = 1
            If InputBit = 10 Then If (InputByte And &H400) = &H400 Then result = 1
            If InputBit = 11 Then If (InputByte And &H800) = &H800 Then result = 1
            If InputBit = 12 Then If (InputByte And &H1000) = &H1000 Then result = 1
            If InputBit = 13 Then If (InputByte And &H2000) = &H2000 Then result = 1
            If InputBit = 14 Then If (InputByte And &H4000) = &H4000 Then result = 1
            If InputBit = 15 Then If (InputByte And &H8000) = &H8000 Then result = 1
            Return result
        End Function
#End Region

#Region "MATH: Conver Bytes To Hex String"

        ''' <summary>
        ''' Each byte becomes two uppercase hex digits followed by a space, so {1, 255} yields "01
        ''' FF " with a trailing space. A Nothing array yields an empty string instead of throwing.
        ''' </summary>
        Shared Function ConvertBytesToHexArrayString(ByVal InputArray As Byte()) As String
            Dim result As String
            If InputArray IsNot Nothing Then
                result = ""
                For I As Integer = 0 To InputArray.Length - 1
                    result = result & DecToHexString(InputArray(I)) & " "
                Next
            Else
                result = ""
            End If
            Return result
        End Function
#End Region

#Region "MATH: Conver Byte String To Hex"
        ''' <summary>
        ''' Reads eight hex pairs at character positions 1, 3, 5, 7 and then 10, 12, 14, 16,
        ''' skipping position 9. Input is therefore expected as two 8-digit halves with one
        ''' separator, e.g. "00112233-44556677" gives 00 11 22 33 44 55 66 77. A shorter string
        ''' makes Mid return short text that HexStringToDec cannot parse.
        ''' </summary>
        Shared Function ConvertStringAddressToArray(ByVal Input As String) As Byte()
            Dim result(7) As Byte
            result(0) = HexStringToDec(Mid(Input, 1, 2))
            result(1) = HexStringToDec(Mid(Input, 3, 2))
            result(2) = HexStringToDec(Mid(Input, 5, 2))
            result(3) = HexStringToDec(Mid(Input, 7, 2))
            result(4) = HexStringToDec(Mid(Input, 10, 2))
            result(5) = HexStringToDec(Mid(Input, 12, 2))
            result(6) = HexStringToDec(Mid(Input, 14, 2))
            result(7) = HexStringToDec(Mid(Input, 16, 2))
            Return result
        End Function
#End Region

#Region "MATH: Add the degree sign to temperature"

        Shared Function TemperatureDegrees(ByVal Temperature As String) As String
            Return Temperature & "°"
        End Function
#End Region

#Region "MATH: Conversion between Fahrenheit and Celsius"

        ''' <summary>
        ''' Multiplying by the Double 1.8 turns the result into Double before ToString, so 100 gives
        ''' "212°". Fractional results show all Double digits with no rounding.
        ''' </summary>
        Shared Function TemperatureFahrenheit(ByVal Celsius As Decimal) As String
            Return (((1.8 * Celsius) + 32)).ToString & "°"
        End Function
        ''' <summary>
        ''' The 5/9 factor is Double division, so the result is a Double formatted in full, with the
        ''' degree sign appended as in TemperatureFahrenheit.
        ''' </summary>
        Shared Function TemperatureCelsius(ByVal Fahrenheit As Decimal) As String
            Return ((Fahrenheit - 32) * (5 / 9)).ToString & "°"
        End Function

#End Region

#Region "Math: Convert 2 Bytes To a Signed Decimal Value"

        ''' <summary>
        ''' BitConverter reads the array in the machine's byte order, and the array is laid out LSB
        ''' first for little-endian hosts. For example, msb &amp;HFF and lsb &amp;HFE give -2.
        ''' </summary>
        Shared Function ToSigned16(ByVal msb As Byte, ByVal lsb As Byte) As Int16
            Dim bytes() As Byte = New Byte() {lsb, msb}
            Dim converted As Int16 = BitConverter.ToInt16(bytes, 0)
            Return converted

        End Function
#End Region

#Region "Math: Convert 4 Bytes To a Signed Decimal Value"
        Shared Function ToSigned32(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte) As Int32
            ' b1 is the most significant byte, so the bytes are reversed into LSB-first order for
            ' BitConverter. For example, 00 00 01 00 gives 256.
            Dim bytes() As Byte = New Byte() {b4, b3, b2, b1}
            Dim converted As Int32 = BitConverter.ToInt32(bytes, 0)
            Return converted
        End Function
#End Region
#Region "Math: Convert 3 Bytes To a Signed Decimal Value"
        ''' <summary>
        ''' The three bytes are read as an unsigned value with a zero top byte, then sign-extended
        ''' by hand.
        ''' </summary>
        Shared Function ToSigned24(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte) As Int32
            Dim bytes() As Byte = New Byte() {b3, b2, b1, 0}
            Dim converted As Int32
            converted = BitConverter.ToInt32(bytes, 0)
            ' 8388608 is 2^23, the sign bit of a 24-bit value. When it is set the top byte is
            ' refilled with &HFF, so FF FF FF becomes -1 and 80 00 00 becomes -8388608.
            If converted >= 8388608 Then
                bytes = New Byte() {b3, b2, b1, &HFF}
                converted = BitConverter.ToInt32(bytes, 0)
            End If
            Return converted
        End Function

#End Region

#Region "Math: Convert MSB & LSB To A 14-Bit Value (Used In Moisture)"
        ''' <summary>
        ''' Combines the two bytes and then drops the low two bits. For example, MSB 1 and LSB 0
        ''' give 256, which shifts right to 64.
        ''' </summary>
        Shared Function MSBLSB14(ByVal MSB As Integer, ByVal LSB As Integer) As Integer
            Return CInt(((MSB * 256) + LSB) >> 2)
        End Function
#End Region

#Region "Math: Convert MSB & LSB To A 16-Bit Value"

        Shared Function MSBLSB(ByVal MSB As Integer, ByVal LSB As Integer) As Integer
            Return (MSB * 256) + LSB
        End Function
#End Region

#Region "Math: Convert MSW_LSB, LSW_MSB, And LSW_LSB To a 24-Bit Value"
        ''' <summary>
        ''' Unsigned composition with the first argument as the high byte, e.g. 1, 2, 3 gives
        ''' 65536+512+3 = 66051. Each argument is expected to be 0–255, since larger ones spill into
        ''' neighbouring bytes.
        ''' </summary>
        Shared Function MSBLSB24(ByVal MSW_LSB As UInt32, ByVal LSW_MSB As UInt32, ByVal LSW_LSB As UInt32) As UInt32
            Return (MSW_LSB * (65536)) + (LSW_MSB * 256) + LSW_LSB
        End Function
#End Region

#Region "Math: Convert MSW_MSB, MSW_LSB, LSW_MSB, And LSW_LSB To A 32-Bit Value"
        ''' <summary>
        ''' Extends MSBLSB24 with a top byte weighted by 2^24. For example, 1, 0, 0, 0 gives
        ''' 16777216. Each argument is again expected to be a single byte.
        ''' </summary>
        Shared Function MSBLSB32(ByVal MSW_MSB As UInt32, ByVal MSW_LSB As UInt32, ByVal LSW_MSB As UInt32, ByVal LSW_LSB As UInt32) As UInt32
            Dim result As UInt32 = (MSW_MSB * (16777216)) + (MSW_LSB * (65536)) + (LSW_MSB * 256) + LSW_LSB
            Return result
        End Function
#End Region

#Region "MATH: Limit the Input Limit"
        ''' <summary> Limit the Input value </summary>
        ''' <param name="Input">Input Value</param>
        ''' <param name="Limit">Limit Value</param>
        ''' <returns>Returns an Integer</returns>
        Shared Function SafeLimit(ByVal Input As Integer, ByVal Limit As Integer) As Integer
            ' Only the upper bound is enforced, so negative inputs pass through unchanged. Use
            ' Limit_Value in Safe when both ends matter.
            If Input > Limit Then Input = Limit
            Return Input
        End Function
#End Region

#Region "Math: Get MSB & LSB from 2 Byte Integer (16 Bit)"
        ''' <summary>
        ''' Get MSB & LSB from 2 Byte Integer (16 Bit)
        ''' </summary>
        ''' <param name="V">16-Bit Value</param>
        ''' <returns>Byte(MSB Or LSB) according to the constant  call</returns>
        ''' <remarks>Usage: Example: Math.GetMSB(Value)- Math namespace followed by function name and Value</remarks>
        Shared Function GetMSB(ByVal V As UInt16) As Byte
            ' The shift leaves only the high byte of the 16-bit value, so CByte never overflows
            ' here. For example, &H1234 gives &H12. Values passed in from Integer callers must
            ' already lie within 0–65535.
            Dim result As Byte = 0
            result = CByte(V >> 8)
            Return result
        End Function
        ''' <summary>
        ''' Masks to the low byte, so &amp;H1234 gives &amp;H34. SaveTLEEBlock and LoadTLEEBlock
        ''' send this byte before the GetMSB byte.
        ''' </summary>
        Shared Function GetLSB(ByVal V As UInt16) As Byte
            Dim result As Byte = 0
            result = CByte(V And &HFF)
            Return result
        End Function
#End Region

#Region "Math: Get MSB & LSB from a Three Byte integer (24 Bit)"
        Shared Function GetMSB24_MSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            ' V must lie within 0–&HFFFFFF; otherwise the shifted value exceeds a byte and CByte
            ' throws OverflowException. For example, &H123456 gives &H12.
            result = CByte(V >> 16)
            Return result
        End Function
        Shared Function GetMSB24_MID(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            Dim Temp As Int64 = 0
            ' The shift is followed by a mask so only the middle byte remains, e.g. &H123456 gives
            ' &H34. Unlike the top-byte helper, this one accepts any size of input.
            Temp = (V >> 8)
            result = CByte(Temp And &HFF)
            Return result
        End Function
        Shared Function GetMSB24_LSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            result = CByte(V And &HFF)
            Return result
        End Function
#End Region

#Region "Math: Get MSB & LSB from a 4 Byte Integer (32 Bit)"
        Shared Function GetMSB32_MSW_MSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            ' V must lie within 0–&HFFFFFFFF or CByte overflows after the shift. For example,
            ' &H12345678 gives &H12, and the next three helpers give &H34, &H56 and &H78.
            result = CByte(V >> 24)
            Return result
        End Function
        Shared Function GetMSB32_MSW_LSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            Dim Temp As Int64 = 0
            Temp = (V >> 16)
            result = CByte(Temp And &HFF)
            Return result
        End Function
        Shared Function GetMSB32_LSW_MSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            Dim Temp As Int64 = 0
            Temp = (V >> 8)
            result = CByte(Temp And &HFF)
            Return result
        End Function
        Shared Function GetMSB32_LSW_LSB(ByVal V As Int64) As Byte
            Dim result As Byte = 0
            result = CByte(V And &HFF)
            Return result
        End Function
#End Region

#Region "Math: Set a bit at position"

        Shared Function SetBitEnum(ByVal v As Byte, ByVal pos As Byte, ByVal bitValue As enumBitValue) As Byte
            ' The enum value is passed straight through as the bit to write, so [ON] (0) clears
            ' the bit and Off (1) sets it. Because v is ByVal here, the caller's variable is not
            ' changed, only the return value.
            If pos > 7 Then Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            Return SetBit(v, pos, bitValue)
        End Function


#End Region

#Region "Math: Get a bit at position"
        ''' <summary>
        ''' Get a bit at position
        ''' </summary>
        ''' <param name="v">Byte to be processed</param>
        ''' <param name="pos">Bit position</param>
        ''' <returns>Byte</returns>
        ''' <remarks>Used to get one 8 bit at a time When position is 0-7, 0 represents lest significant bit And 7 represents most significant bit</remarks>

        Shared Function GetBit(ByVal v As Byte, ByVal pos As Byte) As Byte
            ' Masks a single bit and collapses any nonzero result to 1. For example, v=&H0A with
            ' pos=3 gives mask 8, a nonzero result and therefore 1.
            If pos > 7 Then Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            Dim out As Byte = v
            Dim bit As Byte = 1 << pos
            out = v And bit
            If out > 0 Then out = 1
            Return out
        End Function
#End Region

        ''' <summary>
        ''' Get a bit at position
        ''' </summary>
        ''' <param name="v">UInt16 To be processed</param>
        ''' <param name="pos">Bit position</param>
        ''' <returns>Byte</returns>
        ''' <remarks>Used to get one 16 bit at a time When position is 0-15, 0 represents the Last Significant bit And 15 represents the most significant bit</remarks>
        Shared Function GetBit16(ByVal v As UInt16, ByVal pos As Byte) As Byte
            ' Works like the byte version over 16 positions; 1 << 15 is 32768, which still fits
            ' UInt16.
            If pos > 15 Then Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 15")
            Dim out As UInt16 = v
            Dim bit As UInt16 = 1 << pos
            out = v And bit
            If out > 0 Then out = 1
            Return out
        End Function


#Region "Math: Set a bit at a position"
        ''' <summary>
        ''' Set a bit at a position
        ''' </summary>
        ''' <param name="v">Byte to be processed</param>
        ''' <param name="pos">Bit position</param>
        ''' <param name="bitValue">New Bit Value</param>
        ''' <returns>Byte to get a byte</returns>
        ''' <remarks>When position is 0-7, 0 represents least significant bit and 7 represents most significant bit, Byte Value called function by NcdLib.Math.SetBit(ByRef Byte, Position, Bit)</remarks>
        Shared Function SetBit(ByRef v As Byte, ByVal pos As Byte, ByVal bitValue As Byte) As Byte
            ' Positions above 7 and bit values above 1 are rejected with
            ' ArgumentOutOfRangeException before anything is written.
            Dim result As Byte = 0
            If pos > 7 Then Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            If bitValue > 1 Then Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            Dim output As Byte = v
            Dim bit2 As Byte = 1 << pos
            ' OR then subtract guarantees the bit is cleared whatever its old state, and adding
            ' the shifted bitValue sets it as requested. For example, 165 with pos 2 and value 0
            ' gives 165, then 161, then 161. Since v is ByRef, the caller's variable is updated
            ' too.
            output = v Or bit2
            output -= bit2
            bit2 = bitValue << (pos And 7)
            output += bit2
            v = output
            Return output
        End Function
#End Region
        ''' <summary>
        ''' Set a bit at a position
        ''' </summary>
        ''' <param name="v">UInt16 to be processed</param>
        ''' <param name="pos">Bit position</param>
        ''' <param name="bitValue">New Bit Value</param>
        ''' <returns>UInt16</returns>
        ''' <remarks>When position is 0-16, 0 represents least significant bit and 15 represents most significant bit</remarks>
        Shared Function SetBit16(ByRef v As UInt16, ByVal pos As Byte, ByVal bitValue As Byte) As UInt16
            ' Uses the same clear-then-add technique as SetBit over 16 positions, also updating
            ' the caller's variable through ByRef.
            If pos > 15 Then Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            If bitValue > 1 Then Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            Dim output As UInt16 = v
            Dim bit2 As UInt16 = 1 << pos
            output = v Or bit2
            output -= bit2
            ' bitValue is widened to Integer before shifting because Visual Basic masks a Byte
            ' shift count to 0–7. Without it, positions 8–15 would shift by the wrong amount.
            bit2 = CInt(bitValue) << pos
            output += bit2
            v = output
            Return output
        End Function

#Region "Math: Convert Byte to 8 Bit Binary String"
        ''' <summary>
        ''' Convert byte to 8 bit binary string
        ''' </summary>
        ''' <param name="V">Decimal Number</param>
        ''' <returns>Returns a string</returns>
        ''' <remarks>used to change from decimal to 8 bit binary string</remarks>
        Shared Function DecToBinaryString(ByVal V As Byte) As String
            ' Emits bit 0 first, so the string is least-significant first: 6 (binary 00000110)
            ' gives "01100000". BinaryStringToDec cannot read this order back correctly; use
            ' DecToBinaryStringStandard for round trips.
            Dim result As String = String.Empty
            Dim I As Integer = 0
            For I = 0 To 7
                If GetBit(V, I) = 0 Then
                    result = result & "0"
                Else
                    result = result & "1"
                End If
            Next
            Return result
        End Function

#End Region

#Region "MATH: Byte Values in Order From 7 To 0"
        ''' <summary>
        ''' Walks from bit 7 down to bit 0, so 6 gives "00000110", the order BinaryStringToDec
        ''' expects.
        ''' </summary>
        Shared Function DecToBinaryStringStandard(ByVal V As Byte) As String
            Dim result As String = String.Empty
            Dim I As Integer = 0
            For I = 7 To 0 Step -1
                If GetBit(V, I) = 0 Then
                    result = result & "0"
                Else
                    result = result & "1"
                End If
            Next
            Return result
        End Function
#End Region

#Region "Math: Convert String Containing 8-Bit Value To A Byte"
        Shared Function BinaryStringToDec(ByVal V As String) As Byte
            ' Convert.ToByte with base 2 throws FormatException on characters other than 0 and 1,
            ' and OverflowException when the value exceeds 255.
            Return Convert.ToByte(V, 2)
        End Function
#End Region

#Region "Math: Convert A Byte To A Hex String"
        ''' <summary>
        ''' Convert a Byte to a Hex String
        ''' </summary>
        ''' <param name="V">8-Bit Value</param>
        ''' <returns>8-Bit Hexidecimal string</returns>
        ''' <remarks></remarks>
        Shared Function DecToHexString(ByVal V As Byte) As String
            ' X2 always produces two uppercase digits, so 10 gives "0A" and 255 gives "FF".
            ' ConvertBytesToHexArrayString relies on this fixed width.
            Return (V).ToString("X2") 'decimal format to hexidecimal format 
        End Function
#End Region

#Region "Math: Convert a 2 digit hex string to a byte"

        Shared Function HexStringToDec(ByVal V As String) As Byte
            ' AllowHexSpecifier accepts hex digits in either case without a prefix. Invalid digits
            ' throw FormatException and values above FF throw OverflowException.
            Dim result As Byte = Byte.Parse(V, Globalization.NumberStyles.AllowHexSpecifier) 'convert  a 2 digit hexidecimal string into byte
            Return result
        End Function
        Shared Function HexStringNibbleToByte(ByVal V As String) As Byte
            ' Matches only single uppercase hex digits. Lowercase letters, longer strings and any
            ' other text return 255, which callers can treat as an invalid-digit marker since no
            ' nibble reaches it.
            If V = "0" Then Return 0
            If V = "1" Then Return 1
            If V = "2" Then Return 2
            If V = "3" Then Return 3
            If V = "4" Then Return 4
            If V = "5" Then Return 5
            If V = "6" Then Return 6
            If V = "7" Then Return 7
            If V = "8" Then Return 8
            If V = "9" Then Return 9
            If V = "A" Then Return 10
            If V = "B" Then Return 11
            If V = "C" Then Return 12
            If V = "D" Then Return 13
            If V = "E" Then Return 14
            If V = "F" Then Return 15
            Return 255
        End Function
#End Region

#Region "BCD"
        Shared Function ConvertToBCD(ByVal v As Byte) As Byte
            Dim result As Byte = 0
            Dim LSB As Byte = 0
            Dim MSB As Byte = 0
            ' Splits a value expected in 0–99 into tens and units and packs them as two nibbles.
            ' For example, 45 gives tens 4 and units 5, so 4*16+5 = 69 (&H45).
            MSB = CByte(System.Math.Floor((v / 10)))
            LSB = CByte(v Mod 10)
            result = CByte((MSB * 16) + LSB)
            Return result
        End Function

        Shared Function ConvertFromBCD(ByVal v As Byte) As Byte
            Dim result As Byte = 0
            Dim LSB As Byte = 0
            Dim MSB As Byte = 0
            ' Reverses ConvertToBCD by splitting the high and low nibbles and recombining them as
            ' tens and units. For example, &H45 (69) gives 4 and 5, which yields 45.
            MSB = CByte(System.Math.Floor((v / 16)))
            LSB = CByte(v Mod 16)
            result = CByte((MSB * 10)) + LSB
            Return result
        End Function
#End Region
    End Class

    Partial Public Class DeviceInitialization
    End Class
#End Region

End Class
