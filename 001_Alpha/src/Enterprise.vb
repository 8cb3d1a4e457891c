' Wraps setup commands for a controller reached through NCDEnterprise.NCDController: each routine
' builds a byte frame that starts with &HFE, sends it with WriteBytesAPI and, for most commands,
' reads the reply before returning. EEPROM_Read and EEPROM_Write are the base. FirmwareVersion,
' GetConfiguration and DeviceActivated read through EEPROM_Read, while PutConfiguration and
' PutEncryption write through EEPROM_Write. GetConfiguration and PutConfiguration use the same
' 64-byte block, split into halves at locations 768 and 800, so one can read back what the other
' stored. LookupI2CSpeed and BaudChipValueToText only turn a setting number into display text and
' never talk to the device.
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class Setup
            ''' <summary>
            ''' Reads 31 bytes at internal location 832 and returns Result(29) * 256 + Result(30).
            ''' For example, 2 and 5 give 517. It returns 0 if the reply is not exactly 32 elements
            ''' long or if anything throws. Index 0 of the reply is never read. ResultString gathers
            ''' the same bytes as readable text, but only the integer is returned.
            ''' </summary>
            Public Shared Function FirmwareVersion(ByRef ncdobj As NCDEnterprise.NCDController) As Integer
                Dim version As Integer = 0

                Try
                    Dim Result As Array, ResultString As String
                    Result = EEPROM_Read(ncdobj, False, 832, 31)
                    ResultString = "Unknown"
                    ' The reply must be exactly one element longer than the 31 bytes requested.
                    ' Any other length leaves version at 0.
                    If Result.Length = 32 Then
                        ResultString = ""
                        If Result(1) > 0 Then
                            ResultString = ResultString & "ASM" & Result(1).ToString & "-" & Result(2).ToString & vbNewLine
                        End If
                        ' Each odd index from 3 to 27 that is nonzero adds a "PRa-b " pair, where
                        ' b is the byte after it. A zero odd byte skips its pair.
                        If Result(3) > 0 Then
                            ResultString = ResultString & "PR" & Result(3).ToString & "-" & Result(4).ToString & " "
                        End If
                        If Result(5) > 0 Then
                            ResultString = ResultString & "PR" & Result(5).ToString & "-" & Result(6).ToString & " "
                        End If
                        If Result(7) > 0 Then
                            ResultString = ResultString & "PR" & Result(7).ToString & "-" & Result(8).ToString & " "
                        End If
                        If Result(9) > 0 Then
                            ResultString = ResultString & "PR" & Result(9).ToString & "-" & Result(10).ToString & " "
                        End If
                        If Result(11) > 0 Then
                            ResultString = ResultString & "PR" & Result(11).ToString & "-" & Result(12).ToString & " "
                        End If
                        If Result(13) > 0 Then
                            ResultString = ResultString & "PR" & Result(13).ToString & "-" & Result(14).ToString & " "
                        End If
                        If Result(15) > 0 Then
                            ' The pair at 15-16 also ends the first line of PR pairs, so the text
                            ' wraps after the seventh pair.
                            ResultString = ResultString & "PR" & Result(15).ToString & "-" & Result(16).ToString & " " & vbNewLine
                        End If
                        If Result(17) > 0 Then
                            ResultString = ResultString & "PR" & Result(17).ToString & "-" & Result(18).ToString & " "
                        End If
                        If Result(19) > 0 Then
                            ResultString = ResultString & "PR" & Result(19).ToString & "-" & Result(20).ToString & " "
                        End If
                        If Result(21) > 0 Then
                            ResultString = ResultString & "PR" & Result(21).ToString & "-" & Result(22).ToString & " "
                        End If
                        If Result(23) > 0 Then
                            ResultString = ResultString & "PR" & Result(23).ToString & "-" & Result(24).ToString & " "
                        End If
                        If Result(25) > 0 Then
                            ResultString = ResultString & "PR" & Result(25).ToString & "-" & Result(26).ToString & " "
                        End If
                        If Result(27) > 0 Then
                            ResultString = ResultString & "PR" & Result(27).ToString & "-" & Result(28).ToString & " "
                        End If
                        ResultString += vbNewLine
                        ResultString = ResultString & "Version " & Result(29).ToString & "." & Result(30).ToString & " 20" & Result(31).ToString
                        ' Bytes 29 and 30 are joined high-then-low. Byte 31 only feeds the text.
                        version = (Result(29) * 256 + Result(30))
                    End If
                    Return version
                Catch
                    Return version
                End Try

            End Function
            ''' <summary>
            ''' Select Case tests each Is &lt;= bound from the top down and stops at the first
            ''' match. Each string therefore covers every value from just above the previous bound
            ''' up to its own. For example, 16, 17 and 18 all give "526KHz", and 56 through 65 give
            ''' "206KHz". Any negative value gives "60KHz". A value above 255 matches no case and
            ''' returns the initial "XXXKHz".
            ''' </summary>
            Public Shared Function LookupI2CSpeed(ByVal Speed As Integer) As String
                Dim result As String = "XXXKHz"
                Select Case Speed
                    Case Is <= 0
                        result = "60KHz"
                    Case Is <= 1
                        result = "100KHz"
                    Case Is <= 2
                        result = "200KHz"
                    Case Is <= 3
                        result = "300KHz"
                    Case Is <= 4
                        result = "400KHz"
                    Case Is <= 5
                        result = "506KHz"
                    Case Is <= 6
                        result = "602KHz"
                    Case Is <= 7
                        result = "708KHz"
                    Case Is <= 8
                        result = "708KHz"
                    Case Is <= 9
                        result = "708KHz"
                    Case Is <= 10
                        result = "708KHz"
                    Case Is <= 11
                        result = "679KHz"
                    Case Is <= 12
                        result = "651KHz"
                    Case Is <= 13
                        result = "629KHz"
                    Case Is <= 14
                        result = "602KHz"
                    Case Is <= 15
                        result = "583KHz"
                    ' 16 and 17 have no bound of their own, so they fall through to this case.
                    Case Is <= 18
                        result = "526KHz"
                    Case Is <= 19
                        result = "506KHz"
                    Case Is <= 20
                        result = "492KHz"
                    Case Is <= 25
                        result = "427KHz"
                    Case Is <= 27
                        result = "403KHz"
                    Case Is <= 28
                        result = "400KHz"
                    Case Is <= 30
                        result = "375KHz"
                    Case Is <= 35
                        result = "336KHz"
                    Case Is <= 40
                        result = "305KHz"
                    Case Is <= 41
                        result = "300KHz"
                    Case Is <= 45
                        result = "279KHz"
                    Case Is <= 55
                        result = "238KHz"
                    Case Is <= 65
                        result = "206KHz"
                    Case Is <= 66
                        result = "204KHz"
                    Case Is <= 67
                        result = "200KHz"
                    Case Is <= 68
                        result = "198KHz"
                    Case Is <= 70
                        result = "194KHz"
                    Case Is <= 75
                        result = "184KHz"
                    Case Is <= 85
                        result = "164KHz"
                    Case Is <= 95
                        result = "149KHz"
                    Case Is <= 105
                        result = "136KHz"
                    Case Is <= 115
                        result = "125KHz"
                    Case Is <= 125
                        result = "116KHz"
                    Case Is <= 135
                        result = "108KHz"
                    Case Is <= 145
                        result = "102KHz"
                    Case Is <= 147
                        result = "100KHz"
                    Case Is <= 155
                        result = "96KHz"
                    Case Is <= 165
                        result = "90KHz"
                    Case Is <= 175
                        result = "85KHz"
                    Case Is <= 185
                        result = "81KHz"
                    Case Is <= 195
                        result = "77KHz"
                    Case Is <= 205
                        result = "74KHz"
                    Case Is <= 215
                        result = "70KHz"
                    Case Is <= 225
                        result = "67KHz"
                    Case Is <= 235
                        result = "65KHz"
                    Case Is <= 245
                        result = "62KHz"
                    Case Is <= 253
                        result = "60KHz"
                    Case Is <= 255
                        result = "60KHz"
                End Select
                Return result
            End Function


            'Device Info
            Public Shared Function GetConfiguration(ByRef ncdobj As NCDEnterprise.NCDController)


                ' Each read asks for 31 bytes. The length check below accepts only 32-element
                ' replies, the same rule FirmwareVersion uses.
                Dim EEPROM1 As Array = EEPROM_Read(ncdobj, False, 768, 31)
                Dim EEPROM2 As Array = EEPROM_Read(ncdobj, False, 800, 31)
                ' If either half has any other length, the function returns Nothing instead of a
                ' partial block.
                If (EEPROM1.Length = 32 And EEPROM2.Length = 32) Then

                    Dim Configuration(0 To 63) As Byte
                    ' The first reply fills indices 0-31 and the second fills 32-63. This is the
                    ' layout PutConfiguration splits when writing back.
                    For i As Byte = 0 To 31
                        Configuration(i) = EEPROM1(i)
                        Configuration(i + 32) = EEPROM2(i)
                    Next
                    Return Configuration
                Else
                    'Fail
                    Return Nothing
                End If
            End Function


            ''' <summary>
            ''' The result starts as True and only changes to False through the nested checks. A
            ''' Nothing reply, a failed check or any exception caught below all leave it True.
            ''' ActivateDevice relies on this result to refuse a second activation.
            ''' </summary>
            Public Shared Function DeviceActivated(ByRef ncdobj As NCDEnterprise.NCDController) As Boolean
                Debug.Print("Device Activated Function Call")
                Try
                    DeviceActivated = True
                    Dim TestEEPROM(0 To 15) As Byte
                    ' This is an external read of 16 bytes at 7728, the only external read in this
                    ' class.
                    TestEEPROM = EEPROM_Read(ncdobj, True, 7728, 16)
                    If TestEEPROM IsNot Nothing Then
                        If TestEEPROM.Length = 15 Then
                            If TestEEPROM(15) = 0 Then
                                DeviceActivated = False
                            End If
                        End If
                    Else
                    End If
                Catch
                End Try
            End Function
            Public Shared Function ActivateDevice(ByRef ncdobj As NCDEnterprise.NCDController, ByVal Invoice As UInt32) As Boolean
                ActivateDevice = False

                ' This check runs first, so a device that reports as activated gets a message box
                ' and False without any bytes being sent.
                If DeviceActivated(ncdobj) Then
                    MsgBox("Device has Already been Activated and Cannot be Activated Again.")
                    Return ActivateDevice
                End If
                ' The 16-byte frame is five fixed bytes, then four invoice bytes, then six clock
                ' fields, then a trailing zero.
                Dim TestEEPROM(0 To 15) As Byte
                TestEEPROM(0) = &HFE
                TestEEPROM(1) = &H21
                TestEEPROM(2) = &HBC
                TestEEPROM(3) = &HC7
                TestEEPROM(4) = &HDE
                'Invoice
                TestEEPROM(5) = Alpha.NCDLib.Math.GetMSB32_LSW_LSB(Invoice)
                TestEEPROM(6) = Alpha.NCDLib.Math.GetMSB32_LSW_MSB(Invoice)
                TestEEPROM(7) = Alpha.NCDLib.Math.GetMSB32_MSW_LSB(Invoice)
                TestEEPROM(8) = Alpha.NCDLib.Math.GetMSB32_MSW_MSB(Invoice)

                ' Date.Today and TimeOfDay are read separately, so a call made exactly at midnight
                ' could pair one day's date with the next day's time. Each field is stored as one
                ' byte. The year is stored minus 2000, which keeps it within a byte for years 2000
                ' to 2255.
                TestEEPROM(9) = Date.Today.Month
                TestEEPROM(10) = Date.Today.Day
                TestEEPROM(11) = Date.Today.Year - 2000
                TestEEPROM(12) = TimeOfDay.Hour
                TestEEPROM(13) = TimeOfDay.Minute
                TestEEPROM(14) = TimeOfDay.Second
                TestEEPROM(15) = &H0      'Clear Field if set
                Alpha.NCDLib.WriteBytesAPI(ncdobj, True, TestEEPROM)
                Dim Result() As Byte
                ' Two reply bytes are read, but success depends only on the first one being 0. An
                ' empty reply makes Result(0) throw, because this method has no Try block.
                Result = Alpha.NCDLib.ReadBytesAPI(ncdobj, True, 2)
                If Result(0) = 0 Then
                    ActivateDevice = True
                End If
                Return ActivateDevice
            End Function


            ''' <summary>
            ''' Configuration must hold exactly 64 elements. More than 64 overflows Config in the
            ''' first loop. Fewer than 64 fails in the second loop, which reads indices 0 to 63
            ''' directly from Configuration.
            ''' </summary>
            Public Shared Function PutConfiguration(ByRef ncdobj As NCDEnterprise.NCDController, ByVal Configuration As Array)
                Debug.Print("Storing Configuration...")
                Dim Config(0 To 63) As Byte
                ' This loop copies and prints each element for debug output. The halves sent below
                ' are taken from Configuration itself.
                For i = 0 To Configuration.Length - 1
                    Config(i) = Configuration(i)
                    Debug.Print(Config(i).ToString)
                Next
                Debug.Print("End Debug Data")
                Dim EEPROM1(0 To 31) As Byte
                Dim EEPROM2(0 To 31) As Byte
                ' Indices 0-31 go to location 768 and 32-63 go to 800, which mirrors the reads in
                ' GetConfiguration.
                For i As Byte = 0 To 31
                    EEPROM1(i) = Configuration(i)
                    EEPROM2(i) = Configuration(i + 32)
                Next
                Dim TEST1 As Integer = EEPROM_Write(ncdobj, False, 768, EEPROM1)
                Debug.Print(TEST1)
                Dim TEST2 As Integer = EEPROM_Write(ncdobj, False, 800, EEPROM2)
                Debug.Print(TEST2)
                ' Only the reply byte of the second write is returned. The first reply is printed
                ' and then dropped.
                Return TEST2
            End Function

            ''' <summary>
            ''' Writes a frame sized to Key at internal location 896. Element 0 is replaced by a
            ''' length byte equal to Key.Length - 1, and elements 1 onward are copied from Key. For
            ''' example, a 17-element Key stores 16 followed by Key(1) through Key(16). Key(0)
            ''' itself is never sent. An empty Key fails when element 0 is assigned.
            ''' </summary>
            Public Shared Function PutEncryption(ByRef ncdobj As NCDEnterprise.NCDController, ByVal Key As Array)
                Dim Config(0 To Key.Length - 1) As Byte
                Config(0) = (Key.Length - 1)  'Length of Config
                For i = 1 To Key.Length - 1
                    Config(i) = Key(i)
                    Debug.Print(Config(i).ToString)
                Next
                Dim RESULTBITS As Integer = EEPROM_Write(ncdobj, False, 896, Config)
                Return RESULTBITS
            End Function





            ''' <summary>
            ''' Reboot_Soft and Reboot_Hard send frames that differ only in their last byte, and
            ''' neither one reads a reply.
            ''' </summary>
            Public Shared Sub Reboot_Soft(ByRef ncdObj As NCDEnterprise.NCDController)
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, New Byte() {&HFE, &H21, &H8C, &H63})
            End Sub
            Public Shared Sub Reboot_Hard(ByRef ncdObj As NCDEnterprise.NCDController)
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, New Byte() {&HFE, &H21, &H8C, &HC7})
            End Sub
            ''' <summary>
            ''' Sends the two-byte frame shared by most commands here and returns the single reply
            ''' byte as it is.
            ''' </summary>
            Public Shared Function Test2Way(ByRef ncdObj As NCDEnterprise.NCDController)
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, New Byte() {&HFE, &H21})
                Dim TEST As Integer = ReadByteAPI(ncdObj, True)
                Debug.Print(TEST)
                Return TEST
            End Function

            ''' <summary>
            ''' Duration is sent as the fifth byte of a Byte array, so it must fit in 0-255 to
            ''' convert.
            ''' </summary>
            Public Shared Function ConfigurationMode(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Duration As Integer)
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, New Byte() {&HFE, &H21, &H8C, &H56, Duration})
                Dim TEST As Integer = ReadByteAPI(ncdObj, True)
                Debug.Print(TEST)
                Return TEST
            End Function

            'RECOVER DEFAULT SETTINGS
            Public Shared Function RecoverDefaultSettings(ByRef ncdObj As NCDEnterprise.NCDController) As Integer
                ' 254 is the same lead byte as &HFE, written in decimal. The reply byte is
                ' returned unchanged.
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, New Byte() {254, &H21, &HBC, &HC7, 244})
                Dim Result As Integer = ReadByteAPI(ncdObj, True)
                Debug.Print(Result)
                Return Result
            End Function

            ''' <summary>
            ''' The frame is &amp;HFE, then &amp;H33 for internal or &amp;H35 for external storage,
            ''' then the GetMSB and GetLSB bytes of Location, then Data. The External flag changes
            ''' only that second byte, and the frame is always sent with True. The return value is a
            ''' single reply byte.
            ''' </summary>
            Public Shared Function EEPROM_Write(ByRef ncdObj As NCDEnterprise.NCDController, ByVal External As Boolean, ByVal Location As Integer, ByVal Data As Array) As Object
                Dim CommandBuilder As New ArrayList
                CommandBuilder.Add(&HFE)
                If External = False Then
                    CommandBuilder.Add(&H33)
                Else
                    CommandBuilder.Add(&H35)
                End If
                CommandBuilder.Add(NCDLib.Math.GetMSB(Location))
                CommandBuilder.Add(NCDLib.Math.GetLSB(Location))
                ' AddRange keeps each Data element as its own ArrayList entry. CByte then converts
                ' each one, so any element that is not a whole number from 0 to 255 throws.
                CommandBuilder.AddRange(Data)

                Dim CommandBytes(0 To CommandBuilder.Count - 1) As Byte
                For i = 0 To CommandBuilder.Count - 1
                    CommandBytes(i) = CByte(CommandBuilder(i))
                Next
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, CommandBytes)
                Dim Result As Integer = ReadByteAPI(ncdObj, True)
                Debug.Print(Result)
                Return Result
            End Function

            ''' <summary>
            ''' Builds the same kind of header as EEPROM_Write, using &amp;H32 for internal or
            ''' &amp;H34 for external, then appends Bytes as the count to read. Bytes must fit 0-255
            ''' to pass CByte.
            ''' </summary>
            Public Shared Function EEPROM_Read(ByRef ncdObj As NCDEnterprise.NCDController, ByVal External As Boolean, ByVal Location As Integer, ByVal Bytes As Integer) As Array
                Dim CommandBuilder As New ArrayList
                CommandBuilder.Add(&HFE)
                If External = False Then
                    CommandBuilder.Add(&H32)
                Else
                    CommandBuilder.Add(&H34)
                End If
                CommandBuilder.Add(NCDLib.Math.GetMSB(Location))
                CommandBuilder.Add(NCDLib.Math.GetLSB(Location))
                CommandBuilder.Add(Bytes)
                Debug.Print("Reading EEPROM:")
                Dim CommandBytes(0 To CommandBuilder.Count - 1) As Byte
                For i = 0 To CommandBuilder.Count - 1
                    CommandBytes(i) = CByte(CommandBuilder(i))
                    Debug.Print(CommandBytes(i).ToString)
                Next
                Debug.Print("End Reading EEPROM")
                Alpha.NCDLib.WriteBytesAPI(ncdObj, True, CommandBytes)
                ' The reply length is not fixed or checked here. Each caller checks the length it
                ' expects; FirmwareVersion and GetConfiguration ask for 31 bytes and accept only a
                ' 32-element reply.
                Dim Result As Array = Alpha.NCDLib.ReadUnknownNumberOfBytesAPI(ncdObj, True)
                Return Result
            End Function


            'Settings OUR Way
            Partial Public Class Change
                ''' <summary>
                ''' Returns text for settings 0 to 17. Any other value, including negatives, falls
                ''' to Case Else and gets the same default text as setting 4. The return type is not
                ''' declared, so it is Object holding a String.
                ''' </summary>
                Public Shared Function BaudChipValueToText(ByVal Setting As Integer)
                    Dim Result As String
                    Debug.Print("CHIP TO UI: " & Setting.ToString)
                    Select Case Setting
                        Case 0
                            Result = "9600 Baud -0.08% Timing Error"
                        Case 1
                            Result = "19.2K Baud +0.16% Timing Error"
                        Case 2
                            Result = "38.4K Baud +0.16% Timing Error"
                        Case 3
                            Result = "57.6K Baud -0.79% Timing Error"
                        Case 4
                            Result = "115.2K Baud -0.79% Timing Error (Default)"
                        Case 5
                            Result = "230.4K Baud +2.12% Timing Error"
                        Case 6
                            Result = "250,000 Baud 0.00% Timing Error (USB Only)"
                        Case 7
                            Result = "266,660 Baud 0.00% Timing Error (USB Only)"
                        Case 8
                            Result = "285,710 Baud 0.00% Timing Error (USB Only)"
                        Case 9
                            Result = "307,700 Baud 0.00% Timing Error (USB Only)"
                        Case 10
                            Result = "333,330 Baud 0.00% Timing Error (USB Only)"
                        Case 11
                            Result = "363,620 Baud 0.00% Timing Error (USB Only)"
                        Case 12
                            Result = "400,000 Baud 0.00% Timing Error (USB Only)"
                        Case 13
                            Result = "500,000 Baud 0.00% Timing Error (USB Only)"
                        Case 14
                            Result = "571,410 Baud 0.00% Timing Error (USB Only)"
                        Case 15
                            Result = "666,660 Baud 0.00% Timing Error (USB Only)"
                        Case 16
                            Result = "800,000 Baud 0.00% Timing Error (USB Only)"
                        Case 17
                            Result = "1,000,000 Baud 0.00% Timing Error (USB Only)"
                        Case Else
                            Result = "115.2K Baud -0.79% Timing Error (Default)"
                    End Select
                    Return Result
                End Function
            End Class

        End Class
    End Class
End Class
