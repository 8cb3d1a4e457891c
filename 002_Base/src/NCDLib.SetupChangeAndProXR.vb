' Builds short byte messages for a controller reached through an NCDEnterprise.NCDController
' handle and returns what it reports back. The Setup.Change functions store settings by handing
' the caller's array to EEPROM_Write at a fixed address each, and return that call's Integer
' result; BaudTextToChipValue turns a baud-rate menu label into the index that Baud_Rate stores.
' The ProXR functions first range-check their byte arguments, then fill a fixed-layout byte array,
' send it with WriteBytesAPI and read a fixed-length reply with ReadBytesAPI in the same call.
' Because the reply is read straight after its own command, each function hands back the bytes
' that answer the message it just sent. Most functions declare no return type, so the caller
' receives an Object holding either an Integer or a Byte array.
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class Setup
            Partial Public Class Change

                ''' <summary>
                ''' Maps each label to its position in the list, with 9600 at 0 and each later label
                ''' one higher up to 1,000,000 at 17, so "57.6K Baud -0.79% Timing Error" gives 3.
                ''' The text must equal a label exactly, spacing and punctuation included. Anything
                ''' else gives 4, the same index as the label marked Default. The range 0 to 17 is
                ''' the same bound that Baud_Rate enforces before storing.
                ''' </summary>
                Public Shared Function BaudTextToChipValue(ByVal Setting As String)

                    'Select setting (parameter passed to function by calling routine)
                    Select Case Setting
                        Case "9600 Baud -0.08% Timing Error"
                            Return 0
                        Case "19.2K Baud +0.16% Timing Error"
                            Return 1
                        Case "38.4K Baud +0.16% Timing Error"
                            Return 2
                        Case "57.6K Baud -0.79% Timing Error"
                            Return 3
                        Case "115.2K Baud -0.79% Timing Error (Default)"
                            Return 4
                        Case "230.4K Baud +2.12% Timing Error"
                            Return 5
                        ' Indices 6 to 17 are the labels marked USB Only; they come back as plain
                        ' numbers like the rest, with nothing here limiting them to a particular
                        ' link.
                        Case "250,000 Baud 0.00% Timing Error (USB Only)"
                            Return 6
                        Case "266,660 Baud 0.00% Timing Error (USB Only)"
                            Return 7
                        Case "285,710 Baud 0.00% Timing Error (USB Only)"
                            Return 8
                        Case "307,700 Baud 0.00% Timing Error (USB Only)"
                            Return 9
                        Case "333,330 Baud 0.00% Timing Error (USB Only)"
                            Return 10
                        Case "363,620 Baud 0.00% Timing Error (USB Only)"
                            Return 11
                        Case "400,000 Baud 0.00% Timing Error (USB Only)"
                            Return 12
                        Case "500,000 Baud 0.00% Timing Error (USB Only)"
                            Return 13
                        Case "571,410 Baud 0.00% Timing Error (USB Only)"
                            Return 14
                        Case "666,660 Baud 0.00% Timing Error (USB Only)"
                            Return 15
                        Case "800,000 Baud 0.00% Timing Error (USB Only)"
                            Return 16
                        Case "1,000,000 Baud 0.00% Timing Error (USB Only)"
                            Return 17
                        ' Unknown text chooses the default index instead of raising an error, so a
                        ' caller cannot tell a bad label from a real choice of 115.2K.
                        Case Else
                            Return 4
                    End Select

                End Function
                ''' <summary>
                ''' Stores a baud index for one of two ports, writing the caller's whole array to
                ''' EEPROM_Write and returning its Integer result. Only element 0 is checked.
                ''' </summary>
                Public Shared Function Baud_Rate(ByRef ncdObj As NCDEnterprise.NCDController, Port As Integer, ByVal NewBaudRate As Array)

#If DEBUG Then
                    Debug.Print("Changing Baud Rate - Port: " & Port.ToString & "  Baud:" & NewBaudRate.ToString)
#End If

                    ' Indices above 17 lie outside BaudTextToChipValue's table, so they are
                    ' replaced with 4. Arrays are passed by reference even when declared ByVal, so
                    ' the caller's own array changes: {20} becomes {4} before it is written.
                    If NewBaudRate(0) > 17 Then NewBaudRate(0) = 4

                    Dim result As Integer
                    ' Port 1 selects address 831. Every other value, including 0 or 3 and not just
                    ' 2, selects 829.
                    If Port = 1 Then
                        result = EEPROM_Write(ncdObj, False, 831, NewBaudRate)
                    Else
                        result = EEPROM_Write(ncdObj, False, 829, NewBaudRate)
                    End If

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function
                ''' <summary>
                ''' Writes the technology selection to address 828 and returns EEPROM_Write's
                ''' result.
                ''' </summary>
                Public Shared Function Communication_Technology(ByRef ncdObj As NCDEnterprise.NCDController, ByVal NewTechnology As Array)

#If DEBUG Then
                    Debug.Print("Changing Baud Rate - Technology:" & NewTechnology.ToString)
#End If

                    ' Values above 6 are clamped to 6 rather than reset to a default, so 9 is
                    ' stored as 6. As in Baud_Rate, the change lands in the caller's array.
                    If NewTechnology(0) > 6 Then NewTechnology(0) = 6

                    Dim result As Integer = EEPROM_Write(ncdObj, False, 828, NewTechnology)

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function
                ''' <summary>
                ''' Writes the caller's data to address 827 as given, with no range check, and
                ''' returns EEPROM_Write's result.
                ''' </summary>
                Public Shared Function E3C_Device_Number(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Data As Array)

#If DEBUG Then
                    Debug.Print("Changing E3C Device Number:" & Data.ToString)
#End If
                    Dim result As Integer = EEPROM_Write(ncdObj, False, 827, Data)

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function
                ''' <summary>
                ''' Same pattern as E3C_Device_Number at address 826, one below it, again with no
                ''' check on the data.
                ''' </summary>
                Public Shared Function NodeID(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Data As Array)

#If DEBUG Then
                    Debug.Print("Changing NodeID:" & Data.ToString)
#End If
                    Dim result As Integer = EEPROM_Write(ncdObj, False, 826, Data)

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function
                ''' <summary>
                ''' Writes to address 825 whatever the value. The branch on Data(0) only chooses
                ''' which debug line is printed, with 0 logged as off and any other value as on.
                ''' </summary>
                Public Shared Function EncryptionOnOff(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Data As Array)


                    If Data(0) = 0 Then
#If DEBUG Then
                        Debug.Print("Changing Encryption to Off:" & Data.ToString)
#End If
                    Else
#If DEBUG Then
                        Debug.Print("Changing Encryption to On:" & Data.ToString)
#End If
                    End If
                    Dim result As Integer = EEPROM_Write(ncdObj, False, 825, Data)

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function
                ''' <summary>
                ''' Writes the key array to address 896, apart from the 825 to 831 block the other
                ''' settings use. Its length is not checked here, so however many elements the
                ''' caller supplies go to EEPROM_Write.
                ''' </summary>
                Public Shared Function EncryptionKey(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Key As Array)

#If DEBUG Then
                    Debug.Print("Changing Encryption Key:" & Key.ToString)
#End If
                    Dim result As Integer = EEPROM_Write(ncdObj, False, 896, Key)

#If DEBUG Then
                    Debug.Print(result)
#End If
                    Return result

                End Function

            End Class
        End Class
        Partial Public Class ProXR
            Public Shared I2CError As String

            ''' <summary>
            ''' Sends a seven-byte message: 189 and the I2C port, then 253 and a command code (1
            ''' here), then bank, relay and group size. For port 1, bank 2, relay 3 and group 0 the
            ''' array is {189, 1, 253, 1, 2, 3, 0}. It then reads two reply bytes and returns them.
            ''' </summary>
            Public Shared Function TurnOnRelay(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte, ByVal Relay As Byte, ByVal GroupSize As Byte)
                ' Each failed check shows a message box and then calls ProjectData.EndApp, which
                ' ends the whole application, so no error value ever returns to the caller.
                ' Accepted ranges are port 1 to 16, bank 0 to 8, relay 1 to 16 and group 0 to 15;
                ' since the parameters are Bytes, none can be negative.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If Relay < 1 Or Relay > 16 Then
                    MsgBox("Relay Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If GroupSize > 15 Then
                    MsgBox("Relay Group Cannot Exceed 15")
                    CompilerServices.ProjectData.EndApp()
                End If
                ' A Dim bound of 6 gives indices 0 through 6, which is seven bytes. A shorter
                ' bound would throw when GroupSize is stored in element 6.
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 1
                WriteArray(4) = RelayBank
                WriteArray(5) = Relay
                WriteArray(6) = GroupSize
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                ' Exactly two bytes are read, straight after the write, so the returned array is
                ' the controller's answer to this command.
                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same checks and layout as TurnOnRelay, with command code 0 in byte 3; the two
            ''' messages differ only in that byte.
            ''' </summary>
            Public Shared Function TurnOffRelay(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte, ByVal Relay As Byte, ByVal GroupSize As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If Relay < 1 Or Relay > 16 Then
                    MsgBox("Relay Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If GroupSize > 15 Then
                    MsgBox("Relay Group Cannot Exceed 15")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 0
                WriteArray(4) = RelayBank
                WriteArray(5) = Relay
                WriteArray(6) = GroupSize
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same checks and layout as TurnOnRelay, with command code 2 in byte 3.
            ''' </summary>
            Public Shared Function ToggleRelay(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte, ByVal Relay As Byte, ByVal GroupSize As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If Relay < 1 Or Relay > 16 Then
                    MsgBox("Relay Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If GroupSize > 15 Then
                    MsgBox("Relay Group Cannot Exceed 15")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 2
                WriteArray(4) = RelayBank
                WriteArray(5) = Relay
                WriteArray(6) = GroupSize
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same layout with command code 3. Port, bank and relay are checked as in TurnOnRelay,
            ''' while GroupSize goes into byte 6 as given.
            ''' </summary>
            Public Shared Function PulseRelay(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte, ByVal Relay As Byte, ByVal GroupSize As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If Relay < 1 Or Relay > 16 Then
                    MsgBox("Relay Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 3
                WriteArray(4) = RelayBank
                WriteArray(5) = Relay
                WriteArray(6) = GroupSize
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Sends command code 11 with bytes 5 and 6 both 0. No relay argument exists, so only
            ''' port and bank are checked. AllOn sends the same code and differs only in those two
            ''' bytes.
            ''' </summary>
            Public Shared Function AllOff(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 11
                WriteArray(4) = RelayBank
                WriteArray(5) = 0
                WriteArray(6) = 0
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same as AllOff but bytes 5 and 6 are 255, giving {189, port, 253, 11, bank, 255,
            ''' 255}.
            ''' </summary>
            Public Shared Function AllOn(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(6) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 11
                WriteArray(4) = RelayBank
                WriteArray(5) = 255
                WriteArray(6) = 255
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' A five-byte message, {189, port, 253, 12, bank}, shorter than the relay commands
            ''' because it carries no relay or group bytes. It still reads a two-byte reply.
            ''' </summary>
            Public Shared Function Randomize(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                ' A bound of 4 gives five elements; Invert, Reverse, RotateLeft, RotateRight and
                ' ReadStatus use this same size.
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 12
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Sends code 16 for the bank and returns the two-byte reply. Only the bank is
            ''' range-checked, so I2CPort goes out exactly as passed, port 0 included.
            ''' </summary>
            Public Shared Function ReadStatus(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 16
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Unlike the bank commands, this message has no 189 and port prefix and starts with
            ''' 253: {253, 17, Status}. Status is sent as given, and one reply byte is read back
            ''' instead of two.
            ''' </summary>
            Public Shared Function EmergencyControl(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Status As Byte)
                Dim WriteArray(2) As Byte
                WriteArray(0) = 253
                WriteArray(1) = 17
                WriteArray(2) = Status
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Data As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 1)

                Return Data

            End Function
            ''' <summary>
            ''' Same three-byte layout as EmergencyControl, with code 18 and the caller's option
            ''' byte; it reads a one-byte reply.
            ''' </summary>
            Public Shared Function RelayRefreshing(ByRef ncdObj As NCDEnterprise.NCDController, ByVal RefreshOption As Byte)
                Dim WriteArray(2) As Byte
                WriteArray(0) = 253
                WriteArray(1) = 18
                WriteArray(2) = RefreshOption
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 1)

                Return Status

            End Function
            ''' <summary>
            ''' A two-byte message, {253, 19}, with no arguments; it reads a one-byte reply.
            ''' </summary>
            Public Shared Function StoreAsPowerUpDefault(ByRef ncdObj As NCDEnterprise.NCDController)
                Dim WriteArray(1) As Byte
                WriteArray(0) = 253
                WriteArray(1) = 19
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 1)

                ' Debug.Print is compiled only into builds where DEBUG is defined, so this line is
                ' dropped from release builds even without an #If DEBUG guard.
                Debug.Print("Store Result: " & Status(0).ToString)

                Return Status

            End Function
            ''' <summary>
            ''' Five-byte bank command with code 4, laid out like Randomize. Reverse, RotateLeft and
            ''' RotateRight follow the same shape with codes 5, 6 and 7.
            ''' </summary>
            Public Shared Function Invert(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 4
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same checks and layout as Invert, with code 5 in byte 3.
            ''' </summary>
            Public Shared Function Reverse(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 5
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same checks and layout as Invert, with code 6 in byte 3.
            ''' </summary>
            Public Shared Function RotateLeft(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 6
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
            ''' <summary>
            ''' Same checks and layout as Invert, with code 7 in byte 3; like the others it returns
            ''' the two-byte reply read right after the write.
            ''' </summary>
            Public Shared Function RotateRight(ByRef ncdObj As NCDEnterprise.NCDController, ByVal I2CPort As Byte, ByVal RelayBank As Byte)
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                If RelayBank > 8 Then
                    MsgBox("Relay Bank Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                End If
                Dim WriteArray(4) As Byte
                WriteArray(0) = 189
                WriteArray(1) = I2CPort
                WriteArray(2) = 253
                WriteArray(3) = 7
                WriteArray(4) = RelayBank
                NCDLib.WriteBytesAPI(ncdObj, True, WriteArray)

                Dim Status As Byte() = NCDLib.ReadBytesAPI(ncdObj, True, 2)

                Return Status

            End Function
        End Class
    End Class
End Class
