' Wraps serial and API-frame traffic to an NCD controller and builds its command byte sequences.
' The low-level helpers send and receive byte arrays and keep shared text copies of the last frame
' in each direction, formatted by one shared setting. The nested Enterprise classes build command
' arrays that mostly begin with 254 (0xFE), then send them through WriteBytesAPI and read replies
' through ReadBytesAPI, ReadByteAPI or ReadUnknownNumberOfBytesAPI. Setup layers identity text,
' configuration and key storage on top of EEPROM_Write and EEPROM_Read, so those two set the frame
' layout for internal and external EEPROM access.
Imports NCDEnterprise

Partial Public Class NCDLib
    ''' <summary>
    ''' Shared by every caller and overwritten on each WriteBytesAPI call, so it only holds the most
    ''' recent outgoing frame.
    ''' </summary>
    Shared LastSendString As String
    ''' <summary>
    ''' Cleared and rebuilt by ReadBytesAPI and Read_Digi_900HP_APIFrame only; reads done straight
    ''' through ncdObj.ReadBytesApi leave it unchanged.
    ''' </summary>
    Shared LastRecString As String
    ''' <summary>
    ''' 0 shows logged bytes as decimal; any other value shows them as two-digit hex. It applies to
    ''' both logged strings.
    ''' </summary>
    Private Shared StringFormat As Integer = 0
    'API functions not included in this class are located in the Enterprise class as they are unique to the Enterprise line of products

#Region "System Level Send/Recieve functions"
    'these functions are designed to simplify the send/recieve process.

    'Write Byte throws an exeption without data, therefore this does the data entry while writing
    Public Shared Sub WriteBytes(ByRef ncdObj As NCDController, sleep As Integer, ParamArray data As Byte())
        ' Sends one byte per call and sleeps after each one, so n bytes take at least n times
        ' sleep milliseconds.
        For I = 0 To data.Length - 1
            ncdObj.WriteByte(data(I))
            System.Threading.Thread.Sleep(sleep)
        Next
    End Sub
    Public Shared Sub SetStringFormat(format As Integer)
        NCDLib.StringFormat = format
    End Sub
    Public Shared Function GetLastTransmitString() As String
        Return LastSendString
    End Function
    Public Shared Function GetLastReceivingString() As String
        Return LastRecString
    End Function
    ''' <summary>
    ''' Formats one byte for the logged strings, always with a trailing space. For example, 126
    ''' becomes "126 " in decimal mode and "0x7E " in hex mode.
    ''' </summary>
    Private Shared Function GetShowString(num As Integer) As String
        If StringFormat = 0 Then
            Return num.ToString + " "
        Else
            Return String.Format("0x{0:X2} ", num)
        End If
    End Function
    Public Shared Function WriteBytesAPI(ByRef ncdObj As NCDEnterprise.NCDController, UsingAPI As Boolean, ParamArray data As Byte()) As Boolean
        ' The frame goes out before LastSendString is rebuilt, and the method returns True without
        ' checking anything about the write.
        ncdObj.WriteBytesAPI(data)
        LastSendString = ""
        For Each b As Byte In data
            LastSendString += GetShowString(b)
        Next
        Return True
    End Function
    Public Shared Function ReadBytesAPI(ByRef ncdObj As NCDEnterprise.NCDController, UsingAPI As Boolean, bytesCount As Integer) As Byte()
        ' Whatever the controller returns is passed back unchanged, so callers must allow for
        ' Nothing.
        Dim data As Byte() = ncdObj.ReadBytesApi
        ' Recorded like LastSendString: the payload only, empty when no reply came.
        LastRecString = ""
        ' Substitutes an empty array so that a Nothing reply logs as an empty string instead of
        ' throwing.
        For Each b As Byte In If(data, New Byte() {})
            LastRecString += GetShowString(b)
        Next
        Return data
    End Function
    ''' <summary>
    ''' Reads one frame byte by byte: the 0x7E start byte, a two-byte big-endian length, that many
    ''' payload bytes, then one checksum byte. It returns Nothing when the start byte or checksum is
    ''' bad, or when no checksum byte arrives.
    ''' </summary>
    Public Shared Function Read_Digi_900HP_APIFrame(ByRef ncdObj As NCDEnterprise.NCDController)
        LastRecString = ""
        Dim ReadValues As New ArrayList()
        Dim escapedFound As Integer = 0
        Dim chksum466 As Integer
        Dim chksumTotal As Integer = 0
        Dim chksum As Integer = 0


        Dim data = ncdObj.ReadByte

        ' If the first byte is anything other than the start delimiter, the input buffer is purged
        ' so the next call starts clean rather than partway through a frame.
        If data <> &H7E Then
            ncdObj.Purge()
            Return Nothing
        End If
        LastRecString += GetShowString(126)

        'get length
        Dim MSB As Integer = ncdObj.ReadByte
        LastRecString += GetShowString(MSB)
        Dim LSB As Integer = ncdObj.ReadByte
        LastRecString += GetShowString(LSB)

        ' For example, MSB 1 and LSB 4 give a payload length of 260.
        Dim length As Integer = (MSB * 256) + LSB

        chksumTotal = 0
        chksum466 = Nothing
        ReadValues.Add(chksum466)
        For I = 1 To length
            data = ncdObj.ReadByte
            ReadValues.Add(data)
            chksumTotal = chksumTotal + data
            LastRecString += GetShowString(data)
        Next
        chksum = ncdObj.ReadByte
        ' A -1 from ReadByte is treated as no byte arriving, and the buffer is purged.
        If chksum = -1 Then
            ncdObj.Purge()
            Return Nothing
        End If
        LastRecString += GetShowString(chksum)
        ' The payload sum plus the checksum must end in 0xFF in its low byte. For example, a
        ' payload sum of 0x2A3 needs a checksum of 0x5C, because 0x2A3 + 0x5C = 0x2FF.
        If ((chksumTotal + chksum) And &HFF) <> &HFF Then Return Nothing
        ' The result has length + 1 slots. Index 0 holds the low byte of the payload length and indexes 1 to
        ' length hold the payload, so a frame with MSB 0 and LSB 16 returns 17 bytes. The
        ' checksum byte is shown in LastRecString but is not returned.
        Dim ReturnBytes(length) As Byte
        ReturnBytes(0) = CByte(length And &HFF)
        For I = 1 To length
            ReturnBytes(I) = ReadValues.Item(I)
        Next I
        Return ReturnBytes

    End Function
    Public Shared Function ReadUnknownNumberOfBytesAPI(ByRef ncdObj As NCDEnterprise.NCDController, UsingAPI As Boolean) As Byte()
        ' Waits through the controller's Sleep(500) so the whole reply can arrive, then takes
        ' everything buffered. It reads the controller directly, so LastRecString is not updated.
        ncdObj.Sleep(500)


        Return ncdObj.ReadBytesApi
    End Function
    ''' <summary>
    ''' Returns the first byte of the reply as 0 to 255, or -1 when the read gives Nothing. The
    ''' reply is still logged through ReadBytesAPI.
    ''' </summary>
    Public Shared Function ReadByteAPI(ByRef ncdObj As NCDEnterprise.NCDController, UsingAPI As Boolean) As Integer
        Dim returnByte As Integer = -1
        Dim Buffer As Byte() = ReadBytesAPI(ncdObj, UsingAPI, 1)
        If Buffer Is Nothing Then Return -1
        returnByte = Buffer(0)
        Return returnByte
    End Function

#End Region


#Region "Enterprise Level READ / WRITE bytes functions"
    '****************************************************************************************************
    '*  WRITE/Read directly to Extended EEPROM, reads must match the values written by the same function
    '****************************************************************************************************
    Public Shared Function StoreExtendedEEPROMonCPU(ByRef ncdObj As NCDEnterprise.NCDController, Start As Integer, ParamArray Bytes() As Byte)
        System.Diagnostics.Debug.Print("Writing Extended EEPROM DEBUG")
        Dim Result As Object
        ' Keeps only the low 16 bits of Start. For example, Start 0x0123 gives MSB 1 and LSB 0x23,
        ' and any higher bits are dropped.
        Dim MSB As Integer = ((Start And &HFF00) / &H100)
        Dim LSB = (Start And &HFF)

        Dim CommandArray(Bytes.Length + 3) As Byte
        CommandArray(0) = &HFE
        CommandArray(1) = &H38
        CommandArray(2) = CByte(MSB)
        CommandArray(3) = CByte(LSB)
        Array.Copy(Bytes, 0, CommandArray, 4, Bytes.Length)
        WriteBytesAPI(ncdObj, True, CommandArray)
        Dim Readback = ReadBytesAPI(ncdObj, True, 1)
        If Readback IsNot Nothing Then
            System.Diagnostics.Debug.Print(Readback.ToString)
            Result = Readback
        Else
            MsgBox("Firmware Update Required for Fusion Controller: Unable to store extended data (NCDLib.StoreExtendedEEPROMonCPU")
        End If
        Return Result

    End Function
    ''' <summary>
    ''' Sends 0xFE 0x37, the address bytes and a one-byte count, then returns the raw reply. Length
    ''' must be 0 to 255, or CByte throws an OverflowException before anything is sent.
    ''' </summary>
    Public Shared Function ReadExtendedEEPROMonCPU(ByRef ncdObj As NCDEnterprise.NCDController, Start As Integer, Length As Integer) As Byte()
        Dim MSB As Integer = ((Start And &HFF00) / &H100)
        Dim LSB = (Start And &HFF)
        Dim READCOMMAND(4) As Byte
        READCOMMAND(0) = &HFE
        READCOMMAND(1) = &H37
        READCOMMAND(2) = CByte(MSB)
        READCOMMAND(3) = CByte(LSB)
        READCOMMAND(4) = CByte(Length)
        WriteBytesAPI(ncdObj, True, READCOMMAND)
        Dim Readback = ReadBytesAPI(ncdObj, True, Length)
        Return Readback
    End Function
#End Region

    Partial Public Class Enterprise

#Region "3C Enterprise Level Sub routines"
        Public Class E3C
#Region "Enable/Disable All / Selected Devices"
            ''' <summary>
            ''' Sends the two-byte command 0xFE 0xF8 and reads no reply.
            ''' </summary>
            Public Shared Sub EnableAllDevices(ByRef ncdObj As NCDEnterprise.NCDController)
                Dim Disable(1) As Byte
                Disable(0) = &HFE
                Disable(1) = &HF8
                NCDLib.WriteBytesAPI(ncdObj, True, Disable)

            End Sub
            ''' <summary>
            ''' Sends the two-byte command 0xFE 0xF9 and reads no reply.
            ''' </summary>
            Public Shared Sub DisableAllDevices(ByRef ncdObj As NCDEnterprise.NCDController)
                Dim Disable(1) As Byte
                Disable(0) = &HFE
                Disable(1) = &HF9
                NCDLib.WriteBytesAPI(ncdObj, True, Disable)

            End Sub
            ''' <summary>
            ''' Sends 0xFE 0xFC followed by the device byte and returns whatever reply array the
            ''' controller gives, possibly Nothing.
            ''' </summary>
            Public Shared Function EnableSelectedDevice(ByRef ncdObj As NCDEnterprise.NCDController, Device As Byte)
                Dim Disable(2) As Byte
                Disable(0) = &HFE
                Disable(1) = &HFC
                Disable(2) = Device
                NCDLib.WriteBytesAPI(ncdObj, True, Disable)
                Dim Readback = NCDLib.ReadBytesAPI(ncdObj, True, 2)
                Return Readback
            End Function

#End Region
        End Class
#End Region

#Region "Identify, Settings, CPU Read/Write, Save and Version and Load from disk Functions"
        Partial Public Class Setup
            ''' <summary>
            ''' Reads 31 bytes from internal EEPROM at 832 and turns them into text only when
            ''' exactly 32 bytes come back. Any other length gives "Unknown", and any exception,
            ''' including a Nothing reply, gives "None".
            ''' </summary>
            Public Shared Function Identify(ByRef ncdobj As NCDController) As String
                Try
                    Dim LoadArray = EEPROM_Read(ncdobj, False, 832, 31)
                    Dim ReturnValue As String = "Unknown"
                    If LoadArray.Length = 32 Then
                        ReturnValue = ""
                        ' Index 0 is never read. Indexes 1 and 2 form the ASM pair, and each
                        ' following odd/even pair up to 27/28 is printed as PR only when its first
                        ' byte is nonzero.
                        If LoadArray(1) > 0 Then ReturnValue = ReturnValue & "ASM" & LoadArray(1).ToString & "-" & LoadArray(2).ToString & vbCrLf
                        If LoadArray(3) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(3).ToString & "-" & LoadArray(4).ToString & " "
                        If LoadArray(5) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(5).ToString & "-" & LoadArray(6).ToString & " "
                        If LoadArray(7) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(7).ToString & "-" & LoadArray(8).ToString & " "
                        If LoadArray(9) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(9).ToString & "-" & LoadArray(10).ToString & " "
                        If LoadArray(11) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(11).ToString & "-" & LoadArray(12).ToString & " "
                        If LoadArray(13) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(13).ToString & "-" & LoadArray(14).ToString & " "
                        ' This is the seventh PR pair, and it ends the first PR line with a line
                        ' break.
                        If LoadArray(15) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(15).ToString & "-" & LoadArray(16).ToString & " " & vbCrLf
                        If LoadArray(17) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(17).ToString & "-" & LoadArray(18).ToString & " "
                        If LoadArray(19) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(19).ToString & "-" & LoadArray(20).ToString & " "
                        If LoadArray(21) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(21).ToString & "-" & LoadArray(22).ToString & " "
                        If LoadArray(23) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(23).ToString & "-" & LoadArray(24).ToString & " "
                        If LoadArray(25) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(25).ToString & "-" & LoadArray(26).ToString & " "
                        If LoadArray(27) > 0 Then ReturnValue = ReturnValue & "PR" & LoadArray(27).ToString & "-" & LoadArray(28).ToString & " "
                        ReturnValue = ReturnValue & vbCrLf
                        ' Prints indexes 29 and 30 as major.minor and index 31 after a literal
                        ' "20". For example, 3, 1 and 19 become "Version 3.1 2019".
                        ReturnValue = ReturnValue & "Version " & LoadArray(29).ToString & "." & LoadArray(30).ToString & " 20" & LoadArray(31).ToString
                    End If
                    Return ReturnValue
                Catch
                    Return "None"
                End Try

            End Function
            ''' <summary>
            ''' Cases are tested in order, so each value takes the first upper bound it does not
            ''' exceed. For example, 16 to 18 give "526KHz", 22 falls to the 25 case and gives
            ''' "427KHz", negatives give "60KHz", and values above 255 keep "XXXKHz".
            ''' </summary>
            Public Shared Function LookupI2CSpeed(ByVal Speed As Integer) As String
                Dim Speedstring = "XXXKHz"
                Select Case Speed
                    Case <= 0
                        Speedstring = "60KHz"
                    Case <= 1
                        Speedstring = "100KHz"
                    Case <= 2
                        Speedstring = "200KHz"
                    Case <= 3
                        Speedstring = "300KHz"
                    Case <= 4
                        Speedstring = "400KHz"
                    Case <= 5
                        Speedstring = "506KHz"
                    Case <= 6
                        Speedstring = "602KHz"
                    Case <= 7
                        Speedstring = "708KHz"
                    Case <= 8
                        Speedstring = "708KHz"
                    Case <= 9
                        Speedstring = "708KHz"
                    Case <= 10
                        Speedstring = "708KHz"
                    Case <= 11
                        Speedstring = "679KHz"
                    Case <= 12
                        Speedstring = "651KHz"
                    Case <= 13
                        Speedstring = "629KHz"
                    Case <= 14
                        Speedstring = "602KHz"
                    Case <= 15
                        Speedstring = "583KHz"
                    Case <= 18
                        Speedstring = "526KHz"
                    Case <= 19
                        Speedstring = "506KHz"
                    Case <= 20
                        Speedstring = "492KHz"
                    Case <= 25
                        Speedstring = "427KHz"
                    Case <= 27
                        Speedstring = "403KHz"
                    Case <= 28
                        Speedstring = "400KHz"
                    Case <= 30
                        Speedstring = "375KHz"
                    Case <= 35
                        Speedstring = "336KHz"
                    Case <= 40
                        Speedstring = "305KHz"
                    Case <= 41
                        Speedstring = "300KHz"
                    Case <= 45
                        Speedstring = "279KHz"
                    Case <= 55
                        Speedstring = "238KHz"
                    Case <= 65
                        Speedstring = "206KHz"
                    Case <= 66
                        Speedstring = "204KHz"
                    Case <= 67
                        Speedstring = "200KHz"
                    Case <= 68
                        Speedstring = "198KHz"
                    Case <= 70
                        Speedstring = "194KHz"
                    Case <= 75
                        Speedstring = "184KHz"
                    Case <= 85
                        Speedstring = "164KHz"
                    Case <= 95
                        Speedstring = "149KHz"
                    Case <= 105
                        Speedstring = "136KHz"
                    Case <= 115
                        Speedstring = "125KHz"
                    Case <= 125
                        Speedstring = "116KHz"
                    Case <= 135
                        Speedstring = "108KHz"
                    Case <= 145
                        Speedstring = "102KHz"
                    Case <= 147
                        Speedstring = "100KHz"
                    Case <= 155
                        Speedstring = "96KHz"
                    Case <= 165
                        Speedstring = "90KHz"
                    Case <= 175
                        Speedstring = "85KHz"
                    Case <= 185
                        Speedstring = "81KHz"
                    Case <= 195
                        Speedstring = "77KHz"
                    Case <= 205
                        Speedstring = "74KHz"
                    Case <= 215
                        Speedstring = "70KHz"
                    Case <= 225
                        Speedstring = "67KHz"
                    Case <= 235
                        Speedstring = "65KHz"
                    Case <= 245
                        Speedstring = "62KHz"
                    Case <= 253
                        Speedstring = "60KHz"
                    Case <= 255
                        Speedstring = "60KHz"
                End Select
                Return Speedstring
            End Function
            Public Shared Function GetConfiguration(ByRef ncdobj As NCDController)
                ' Reads 63 bytes from internal EEPROM at 768, the same block PutConfiguration
                ' writes.
                Dim Config = EEPROM_Read(ncdobj, False, 768, 63)
                Return Config
            End Function
            Public Shared Function PutConfiguration(ByRef ncdobj As NCDController, Configuration As Array)
                System.Diagnostics.Debug.Print("Storing Configuration...")
                ' Always writes a 64-byte block: a shorter Configuration is padded with zeros, and
                ' one longer than 64 elements throws on the copy.
                Dim ConfigToWrite(63) As Byte
                For I = 0 To Configuration.Length - 1
                    ConfigToWrite(I) = Configuration(I)
                    System.Diagnostics.Debug.Print(ConfigToWrite(I).ToString)
                Next
                System.Diagnostics.Debug.Print("End Debug Data")
                ' The return value is the single reply byte from EEPROM_Write, or -1 if none came.
                Dim result = EEPROM_Write(ncdobj, False, 768, ConfigToWrite)
                System.Diagnostics.Debug.Print(result)
                Return result
            End Function
            Public Shared Function PutEncryption(ByRef ncdobj As NCDController, Key As Array)
                ' The output has the same length as Key, but element 0 is overwritten with
                ' Key.Length - 1, so Key(0) is never stored. For example, a 17-element key stores
                ' 16 and then Key(1) to Key(16) at 896. An empty Key makes this array allocation
                ' throw.
                Dim KeyArray(Key.Length - 1) As Byte
                KeyArray(0) = Key.Length - 1
                For I = 1 To Key.Length - 1
                    KeyArray(I) = Key(I)
                Next
                Dim Result = EEPROM_Write(ncdobj, False, 896, KeyArray)
                Return Result
            End Function
            Public Shared Sub Reboot_Soft(ByRef ncdObj As NCDEnterprise.NCDController)
                ' Differs from Reboot_Hard only in the last byte, 99 here and 199 there. No reply
                ' is read.
                NCDLib.WriteBytesAPI(ncdObj, True, &HFE, &H21, 140, 99)
            End Sub
            Public Shared Sub Reboot_Hard(ByRef ncdObj As NCDEnterprise.NCDController)
                NCDLib.WriteBytesAPI(ncdObj, True, &HFE, &H21, 140, 199)
            End Sub
            Public Shared Function Test2Way(ByRef ncdObj As NCDEnterprise.NCDController)
                ' Sends 0xFE 0x21 and returns the single reply byte, or -1 when none comes.
                NCDLib.WriteBytesAPI(ncdObj, True, &HFE, &H21)
                Dim Result = NCDLib.ReadByteAPI(ncdObj, True)
                System.Diagnostics.Debug.Print(Result)
                Return Result
            End Function
            Public Shared Function ConfigurationMode(ByRef ncdObj As NCDEnterprise.NCDController, Duration As Integer)
                ' Duration goes out as one byte, so it must be 0 to 255 or CByte throws before
                ' anything is sent.
                NCDLib.WriteBytesAPI(ncdObj, True, &HFE, &H21, 140, 86, CByte(Duration))
                Dim Result = NCDLib.ReadByteAPI(ncdObj, True)
                System.Diagnostics.Debug.Print(Result)
                Return Result
            End Function
            ''' <summary>
            ''' Builds 0xFE, then 0x33 for internal or 0x35 for external, then the location high and
            ''' low bytes, then the data. It returns one reply byte, or -1.
            ''' </summary>
            Public Shared Function EEPROM_Write(ByRef ncdObj As NCDEnterprise.NCDController, External As Boolean, Location As Integer, Data As Array)
                Dim CommandArray As New ArrayList
                CommandArray.Add(&HFE)
                If External = False Then
                    CommandArray.Add(&H33)
                Else
                    CommandArray.Add(&H35)
                End If
                ' CUShort throws for a Location outside 0 to 65535, so out-of-range addresses fail
                ' before anything is sent.
                CommandArray.Add(NCDLib.Math.GetMSB(CUShort(Location)))
                CommandArray.Add(NCDLib.Math.GetLSB(CUShort(Location)))
                CommandArray.AddRange(Data)

                'copy array into byte array
                Dim ToMeter(CommandArray.Count - 1) As Byte
                For I = 0 To CommandArray.Count - 1
                    ' The ArrayList holds boxed Integers and data elements, and each one is
                    ' converted to Byte here, so any element outside 0 to 255 throws at this
                    ' point.
                    ToMeter(I) = CommandArray.Item(I)
                Next
                NCDLib.WriteBytesAPI(ncdObj, True, ToMeter)
                Dim Result = NCDLib.ReadByteAPI(ncdObj, True)
                System.Diagnostics.Debug.Print(Result)
                Return Result
            End Function
            ''' <summary>
            ''' Uses the same frame layout as EEPROM_Write, with 0x32 for internal or 0x34 for
            ''' external, and a one-byte count in place of data. The count must be 0 to 255 to
            ''' survive the copy to bytes.
            ''' </summary>
            Public Shared Function EEPROM_Read(ByRef ncdObj As NCDEnterprise.NCDController, External As Boolean, Location As Integer, Bytes As Integer) As Array
                Dim CommandArray As New ArrayList
                CommandArray.Add(&HFE)
                If External = False Then
                    CommandArray.Add(&H32)
                Else
                    CommandArray.Add(&H34)
                End If
                CommandArray.Add(NCDLib.Math.GetMSB(CUShort(Location)))
                CommandArray.Add(NCDLib.Math.GetLSB(CUShort(Location)))
                CommandArray.Add(Bytes)
                System.Diagnostics.Debug.Print("Reading EEPROM:")
                Dim ToMeter(CommandArray.Count - 1) As Byte
                For I = 0 To CommandArray.Count - 1
                    ToMeter(I) = CommandArray.Item(I)
                    System.Diagnostics.Debug.Print(ToMeter(I).ToString)
                Next
                System.Diagnostics.Debug.Print("End Reading EEPROM")
                NCDLib.WriteBytesAPI(ncdObj, True, ToMeter)
                ' Reads the reply after a fixed wait rather than by a count, so the result is
                ' whatever has arrived by then and may be shorter than Bytes or Nothing.
                Dim Result As Array = NCDLib.ReadUnknownNumberOfBytesAPI(ncdObj, True)
                Return Result
            End Function

            'BAUDRATE VALUES:
            ' 0x00 = 9600 Baud. Error = -0.08%.
            ' 0x01 = 19.2K Baud. Error = +0.16%.
            ' 0x02 = 38.4K Baud. Error = +0.16%.
            ' 0x03 = 57.6K Baud. Error = -0.79%.
            ' 0x04 = 115.2K Baud. Error = -0.79%. (DEFAULT)
            ' 0x05 = 230.4K Baud. Error = +2.12%.
            ' 0x06 = 250,000 Baud. Error = 0.00% (USB Only)
            ' 0x07 = 266,660 Baud. Error = 0.00% (USB Only)
            ' 0x08 = 285,710 Baud. Error = 0.00% (USB Only)
            ' 0x09 = 307,700 Baud. Error = 0.00% (USB Only)
            ' 0x0A = 333,330 Baud. Error = 0.00% (USB Only)
            ' 0x0B = 363,620 Baud. Error = 0.00% (USB Only)
            ' 0x0C = 400,000 Baud. Error = 0.00% (USB Only)
            ' 0x0D = 500,000 Baud. Error = 0.00% (USB Only)
            ' 0x0E = 571,410 Baud. Error = 0.00% (USB Only)
            ' 0x0F = 666,660 Baud. Error = 0.00% (USB Only)
            ' 0x10 = 800,000 Baud. Error = 0.00% (USB Only)
            ' 0x11 = 1,000,000 Baud. Error = 0.00% (USB Only)
            Partial Public Class Change
                ''' <summary>
                ''' Maps the controller's baud codes 0 to 17 to display text. Any other code falls
                ''' back to the 115.2K default text, so an unknown setting shows as the default.
                ''' </summary>
                Public Shared Function BaudChipValueToText(Setting As Integer)
                    System.Diagnostics.Debug.Print("CHIP TO UI: " & Setting.ToString)
                    Select Case Setting
                        Case 0
                            Return "9600 Baud -0.08% Timing Error"
                        Case 1
                            Return "19.2K Baud +0.16% Timing Error"
                        Case 2
                            Return "38.4K Baud +0.16% Timing Error"
                        Case 3
                            Return "57.6K Baud -0.79% Timing Error"
                        Case 4
                            Return "115.2K Baud -0.79% Timing Error (Default)"
                        Case 5
                            Return "230.4K Baud +2.12% Timing Error"
                        Case 6
                            Return "250,000 Baud 0.00% Timing Error (USB Only)"
                        Case 7
                            Return "266,660 Baud 0.00% Timing Error (USB Only)"
                        Case 8
                            Return "285,710 Baud 0.00% Timing Error (USB Only)"
                        Case 9
                            Return "307,700 Baud 0.00% Timing Error (USB Only)"
                        Case 10
                            Return "333,330 Baud 0.00% Timing Error (USB Only)"
                        Case 11
                            Return "363,620 Baud 0.00% Timing Error (USB Only)"
                        Case 12
                            Return "400,000 Baud 0.00% Timing Error (USB Only)"
                        Case 13
                            Return "500,000 Baud 0.00% Timing Error (USB Only)"
                        Case 14
                            Return "571,410 Baud 0.00% Timing Error (USB Only)"
                        Case 15
                            Return "666,660 Baud 0.00% Timing Error (USB Only)"
                        Case 16
                            Return "800,000 Baud 0.00% Timing Error (USB Only)"
                        Case 17
                            Return "1,000,000 Baud 0.00% Timing Error (USB Only)"
                        Case Else
                            Return "115.2K Baud -0.79% Timing Error (Default)"
                    End Select
                End Function
            End Class
        End Class
#End Region

    End Class

End Class
