' Builds binary API frames for wireless sensor nodes, sends them through an NCDController, reads
' back the replies, and wraps this in one read or write function per node setting. Send places a
' payload behind a start byte, a two-byte length, a fixed header and an eight-byte destination,
' appends a checksum and hands the bytes to WriteBytes. Receive reads one reply frame byte by byte
' with ReadByte, checks its type and checksum, and returns the sender address and payload in a
' Raw_900HPS3B_Data whose Valid flag reports success. Each SensorConfiguration function builds a
' command payload and calls Send then Receive once per attempt, stopping at the first valid reply
' and copying its data and any decoded field into a ResponseData. Receive takes whatever bytes
' come next, so a reply is matched to its request only by this call order.
Option Explicit On

Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API
            ''' <summary>
            ''' Frames TXData for Address and writes the whole frame in one WriteBytes call. The
            ''' length field counts every byte from the frame type to the end of the data: frame
            ''' type, frame ID, eight address bytes and four fixed bytes make 14, so a nine-byte
            ''' payload gives 23, sent as MSB 0 and LSB 23. The 14 holds only for an eight-element
            ''' Address. Elements of either array must fit in a byte, or the final CByte conversion
            ''' throws.
            ''' </summary>
            Public Shared Sub Send(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As System.Array, ByVal TXData As System.Array)
                Dim X As Integer
                Dim TXBytes As ArrayList = New ArrayList
                Dim Checksum As Integer = 0
                Dim Length As Integer
                Dim MSB As Byte
                Dim LSB As Byte

                Length = TXData.Length + 14
                MSB = CByte(Length >> 8)
                LSB = CByte(Length And 255)

                ' Debug.Print output appears only in builds with DEBUG defined and has no effect
                ' on the frame.
                Debug.Print(MSB.ToString)
                Debug.Print(LSB.ToString)

                TXBytes.Add(126)    'Start Delimiter
                TXBytes.Add(MSB)    'Length MSB
                TXBytes.Add(LSB)    'Length LSB
                TXBytes.Add(16)     'Frame type
                TXBytes.Add(0)      'Frame ID

                ' Address is copied element by element, so its length decides how many address
                ' bytes go out, while the length field above assumes eight.
                TXBytes.AddRange(Address)       'Add enough elements to account for address of device

                TXBytes.Add(255)                'Number of retries
                TXBytes.Add(254)                'Broadcast Radius
                TXBytes.Add(0)                  'Options
                TXBytes.Add(0)                  'Reserved
                TXBytes.AddRange(TXData)        'Add enough elements to account for data (lenght is 8 for Write)

                ' The checksum covers everything after the length field, starting at index 3 with
                ' the frame type. The start delimiter and the two length bytes are excluded.
                For X = 3 To TXBytes.Count - 1
                    Checksum += TXBytes.Item(X)
                Next
                ' Example: a covered-byte sum of 0x1234 leaves 0x34 (52) after Mod 256, so the
                ' checksum is 255 - 52 = 203. Adding it back to the covered bytes gives a low byte
                ' of FF, which is what Receive tests.
                Checksum = 255 - (Checksum Mod 256)
                TXBytes.Add(CInt(Checksum))
                Debug.Print(CStr(Checksum))

                'WRITE BYTES
                Dim B(TXBytes.Count - 1) As Byte
                ' TXBytes holds boxed integers, so each element is converted back to a byte before
                ' the write.
                For X = 0 To TXBytes.Count - 1
                    B(X) = CByte(TXBytes.Item(X))
                Next
                WriteBytes(_ncd, 0, B)
            End Sub
            ''' <summary>
            ''' Reads exactly one reply frame and returns it with Valid True only if every byte
            ''' arrived and the checksum matched. Any failure returns at once with Valid False.
            ''' Bytes already read are gone from the controller, and there is no search forward for
            ''' the next start delimiter.
            ''' </summary>
            Public Shared Function Receive(ByRef _ncd As NCDEnterprise.NCDController) As Raw_900HPS3B_Data
                Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                Dim Buffer As ArrayList = New ArrayList
                Dim MSB As Integer
                Dim LSB As Integer
                Dim Length As Integer
                Dim X As Integer
                Dim Y As Integer
                Dim Z As Integer
                Dim Checksum As Integer
                Dim TempAddr As ArrayList
                Dim TempDataLength As Integer
                Dim TempData As ArrayList
                Dim TempChecksum As Integer

                ' Valid starts False so that every early Return reports failure; only the final
                ' path sets it True.
                RD.Valid = False

                'Look For Start Delimiter
                Y = _ncd.ReadByte
                ' ReadByte yields -1 when no byte is available, which also fails this test. A
                ' silent line and a stray byte both end the call after one byte is consumed.
                If Y <> 126 Then    'Start delimiter not found
                    Return RD
                End If
                MSB = _ncd.ReadByte
                LSB = _ncd.ReadByte
                If MSB = -1 Or LSB = -1 Then    'Never received data
                    Return RD
                End If

                ' Length counts from the frame type to the last payload byte and excludes the
                ' checksum; for example, MSB 0 and LSB 25 give 25.
                Length = ((MSB * 256) + LSB)

                Z = _ncd.ReadByte
                ' Only frame type 144 (0x90) is accepted. Any other type, or -1 for a missing
                ' byte, rejects the frame.
                If Z <> 144 Then
                    Return RD
                End If


                ' The next eight bytes are the sender's address. They are kept in Buffer and added
                ' to the checksum only after the whole frame is read.
                For X = 1 To 8
                    Y = _ncd.ReadByte
                    If Y <> -1 Then
                        Buffer.Add(Y)
                    Else
                        Return RD
                    End If
                Next

                'Currently reading response header.
                Y = _ncd.ReadByte
                ' The three header bytes count only toward the checksum; each must still arrive or the
                ' frame is invalid.
                If Y = -1 Then
                    Return RD
                End If
                Checksum += Y
                Y = _ncd.ReadByte
                If Y = -1 Then
                    Return RD
                End If
                Checksum += Y
                Y = _ncd.ReadByte
                If Y = -1 Then
                    Return RD
                End If
                Checksum += Y

                TempAddr = New ArrayList

                ' The payload size is Length minus the 12 bytes already read after the length
                ' field (frame type, eight address bytes, three header bytes), so Length 25 gives
                ' 13 payload bytes. A Length of 12 or less makes the loop run zero times and
                ' yields an empty payload.
                For X = 1 To (Length) - 12
                    Y = _ncd.ReadByte
                    If Y <> -1 Then
                        TempAddr.Add(Y)
                    Else
                        Return RD
                    End If
                Next

                ' The trailing checksum byte is read so the whole frame is consumed and the next
                ' Receive starts after it; a missing byte, or a checksum that does not bring the
                ' bytes after the length to FF, makes the frame invalid.
                TempChecksum = _ncd.ReadByte
                If TempChecksum = -1 Then
                    Return RD
                End If
                ' The sum now covers the frame type, address, header, payload and received
                ' checksum. Send's checksum rule makes its low byte FF on an intact frame.
                Checksum += Z + TempChecksum
                For Each b As Integer In Buffer : Checksum += b : Next
                For Each b As Integer In TempAddr : Checksum += b : Next
                ' Example: covered bytes summing to 0x1234 plus a checksum of 203 give 0x12FF,
                ' whose low byte is FF, so the frame is accepted.
                If (Checksum And &HFF) <> &HFF Then Return RD ' Checksum does not match frame

                'Address is the first 8 bytes
                Dim TempAddress(7) As Byte
                For X = 0 To 7
                    TempAddress(X) = CByte(Buffer.Item(X))
                Next

                ' With an empty payload, Dim TArr(-1) creates a zero-length array, so Data is
                ' empty rather than Nothing.
                Dim TArr(TempAddr.Count - 1) As Byte
                For X = 0 To TempAddr.Count - 1
                    TArr(X) = CByte(TempAddr.Item(X))
                Next


                RD.Addr = TempAddress
                RD.Data = TArr
                RD.Valid = True
                Return RD

            End Function

            Partial Public Class SensorConfiguration
                ''' <summary>
                ''' Sends command 5 behind header 0xF7 with PanID in bytes 5 and 6, resending until
                ''' Receive returns a valid frame or Retries attempts have run. A Retries of zero or
                ''' less sends nothing and returns Valid False. No return type is declared, so
                ''' callers receive the ResponseData as Object. A PanID outside 0 to 65535 makes
                ''' CUShort throw OverflowException before anything is sent.
                ''' </summary>
                Public Shared Function SetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal PanID As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    ' Each attempt resends the full command and waits for a single reply. The
                    ' first frame Receive accepts is taken as the answer, and its address is not
                    ' compared with Address.
                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(5)    'Change PanID Command
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = NCDLib.Math.GetMSB(CUShort(PanID))
                        Bytes(6) = NCDLib.Math.GetLSB(CUShort(PanID))
                        Bytes(7) = CByte(0)    'Not used
                        Bytes(8) = CByte(0)    'Not used

                        ' Send and Receive run back to back on the same controller, so the reply
                        ' must be the next frame to arrive.
                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function
                ''' <summary>
                ''' Follows the same send-and-retry pattern with command 6, carrying SensorRetries
                ''' in byte 6. Retries limits the attempts made by this call, while SensorRetries is
                ''' the value written to the node. A SensorRetries outside 0 to 255 makes CByte
                ''' throw.
                ''' </summary>
                Public Shared Function SetRetries(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal SensorRetries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(6)    'Change Retries Command
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = CByte(0)    'Not used
                        Bytes(6) = CByte(SensorRetries) 'Number of Retries
                        Bytes(7) = CByte(0)    'Not used
                        Bytes(8) = CByte(0)    'Not used

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Command 3 carries only elements 4 through 7 of DestinationAddress, in bytes 5 to
                ''' 8, so elements 0 to 3 are never sent. An array shorter than eight elements
                ''' throws IndexOutOfRangeException.
                ''' </summary>
                Public Shared Function SetDestinationAddress(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal DestinationAddress As Byte())
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(3)    'Change DestinationAddress command
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = DestinationAddress(4)    'Destination Address
                        Bytes(6) = DestinationAddress(5)    'Destination Address
                        Bytes(7) = DestinationAddress(6)    'Destination Address
                        Bytes(8) = DestinationAddress(7)    'Destination Address

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Command 1 has byte 6 fixed at 0 and no parameter for the mode, so every call
                ''' sends the same payload to Address.
                ''' </summary>
                Public Shared Function SetBroadcastMode(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(1)    'Change Broadcast Mode Command
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = CByte(0)    'Not used
                        Bytes(6) = CByte(0)    'Disable Broadcast Mode
                        Bytes(7) = CByte(0)    'Not used
                        Bytes(8) = CByte(0)    'Not used

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function
                ''' <summary>
                ''' Command 2 places NodeID in byte 5 and splits Delay into three bytes, 6 to 8,
                ''' using the GetMSB24 helpers. The retry loop matches the other setters.
                ''' </summary>
                Public Shared Function SetDelay(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal Delay As Long, ByVal NodeID As Byte)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(2)    'Change Delay Command
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = NodeID
                        Bytes(6) = NCDLib.Math.GetMSB24_MSB(Delay)
                        Bytes(7) = NCDLib.Math.GetMSB24_MID(Delay)
                        Bytes(8) = NCDLib.Math.GetMSB24_LSB(Delay)

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Command 4 carries PowerLevel in byte 5. The range check runs before the retry
                ''' loop: values 0 through 4 pass, and anything else stops the call before any frame
                ''' is sent.
                ''' </summary>
                Public Shared Function SetPowerLevel(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal PowerLevel As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    If PowerLevel < 0 Or PowerLevel > 4 Then
                        ' After the message box, the call returns with Valid False and nothing is
                        ' sent.
                        MsgBox("Power Level Out of Range.  Valid Ranges are 1 through 4")
                        Return ResponseData
                    End If


                    For X As Integer = 1 To Retries
                        Dim Bytes(8) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(4)    'Change Power Level
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(0)    'Not used
                        Bytes(5) = CByte(PowerLevel)    'Power Level
                        Bytes(6) = CByte(0)    'Not used
                        Bytes(7) = CByte(0)    'Not used
                        Bytes(8) = CByte(0)    'Not used

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Uses header 0xF2 instead of 0xF7, followed by the 16 key bytes in order. The
                ''' payload is therefore 17 bytes and Send's length field is 31. Key must have at
                ''' least 16 elements or indexing throws, and any extra elements are ignored.
                ''' </summary>
                Public Shared Function SetEncryptionKey(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer, ByVal Key As Byte())
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(16) As Byte

                        Bytes(0) = &HF2
                        Bytes(1) = Key(0)     'Key Byte 1
                        Bytes(2) = Key(1)     'Key Byte 2
                        Bytes(3) = Key(2)     'Key Byte 3
                        Bytes(4) = Key(3)    'Key Byte 4
                        Bytes(5) = Key(4)    'Key Byte 5
                        Bytes(6) = Key(5)    'Key Byte 6
                        Bytes(7) = Key(6)    'Key Byte 7
                        Bytes(8) = Key(7)    'Key Byte 8
                        Bytes(9) = Key(8)    'Key Byte 9
                        Bytes(10) = Key(9)    'Key Byte 10
                        Bytes(11) = Key(10)    'Key Byte 11
                        Bytes(12) = Key(11)    'Key Byte 12
                        Bytes(13) = Key(12)    'Key Byte 13
                        Bytes(14) = Key(13)    'Key Byte 14
                        Bytes(15) = Key(14)    'Key Byte 15
                        Bytes(16) = Key(15)    'Key Byte 16

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Read requests use a six-element payload from Dim Bytes(5), so byte 5 stays 0 and
                ''' Send's length field is 20. Byte 4 carries 0x0D as the reply length. On a valid
                ''' reply, MSBLSB combines payload bytes 7 and 8 into PanID. A reply payload shorter
                ''' than nine bytes throws IndexOutOfRangeException.
                ''' </summary>
                Public Shared Function GetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(&H19)    'Read PanID
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.PanID = NCDLib.Math.MSBLSB(CInt(ResponseData.Data(7)), CInt(ResponseData.Data(8)))
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function
                ''' <summary>
                ''' Sends read command 0x17 and takes the value from reply byte 7, clamped to 1
                ''' through 10. A reading of 0 becomes 1 and a reading of 25 becomes 10, while Data
                ''' still holds the raw byte.
                ''' </summary>
                Public Shared Function GetRetries(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(&H17)    'Find node retries
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.Retries = CInt(ResponseData.Data(7))
                            If ResponseData.Retries < 1 Then ResponseData.Retries = 1
                            If ResponseData.Retries > 10 Then ResponseData.Retries = 10
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Sends read command 24 and copies reply bytes 7 to 14 into DestinationAddress
                ''' positions 0 to 7, so the reply payload needs at least 15 bytes. Unlike
                ''' SetDestinationAddress, all eight bytes are taken.
                ''' </summary>
                Public Shared Function GetDestinationAddress(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(24)    'Read destination address
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.DestinationAddress(0) = CByte(ResponseData.Data(7))
                            ResponseData.DestinationAddress(1) = CByte(ResponseData.Data(8))
                            ResponseData.DestinationAddress(2) = CByte(ResponseData.Data(9))
                            ResponseData.DestinationAddress(3) = CByte(ResponseData.Data(10))
                            ResponseData.DestinationAddress(4) = CByte(ResponseData.Data(11))
                            ResponseData.DestinationAddress(5) = CByte(ResponseData.Data(12))
                            ResponseData.DestinationAddress(6) = CByte(ResponseData.Data(13))
                            ResponseData.DestinationAddress(7) = CByte(ResponseData.Data(14))
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Sends read command 0x15. MSBLSB24 combines reply bytes 7 to 9 into Delay, the
                ''' same count of delay bytes that SetDelay sends.
                ''' </summary>
                Public Shared Function GetDelay(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(&H15)    'Read delay
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.Delay = NCDLib.Math.MSBLSB24(CInt(ResponseData.Data(7)), CInt(ResponseData.Data(8)), CInt(ResponseData.Data(9)))
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function
                ''' <summary>
                ''' Sends read command 22 and takes the level from reply byte 7; the raw byte stays
                ''' available in Data.
                ''' </summary>
                Public Shared Function GetPowerLevel(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(22)    'Read power level
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.PowerLevel = CInt(ResponseData.Data(7))
                            ' Readings below 1 become 1 and readings above 4 become 4, the range
                            ' SetPowerLevel accepts.
                            If ResponseData.PowerLevel < 1 Then ResponseData.PowerLevel = 1
                            If ResponseData.PowerLevel > 4 Then ResponseData.PowerLevel = 4
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function

                ''' <summary>
                ''' Sends read command 26 and copies the five reply bytes 7 to 11 unchanged into
                ''' ChangeDetection positions 0 to 4. A reply payload shorter than twelve bytes
                ''' throws IndexOutOfRangeException.
                ''' </summary>
                Public Shared Function GetChangeDetection(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Byte(), ByVal Retries As Integer)
                    Dim RD As Raw_900HPS3B_Data = New Raw_900HPS3B_Data
                    Dim ResponseData As ResponseData = New ResponseData

                    ResponseData.Valid = False

                    For X As Integer = 1 To Retries
                        Dim Bytes(5) As Byte

                        Bytes(0) = &HF7
                        Bytes(1) = CByte(26)    'Read change detection
                        Bytes(2) = CByte(0)    'Not used
                        Bytes(3) = CByte(0)    'Not used
                        Bytes(4) = CByte(&HD)   'Reply Length

                        Send(_ncd, Address, Bytes)

                        RD = Receive(_ncd)

                        If RD.Valid = True Then 'Successful
                            ResponseData.Valid = True
                            ResponseData.Data = RD.Data
                            ResponseData.ChangeDetection(0) = ResponseData.Data(7)
                            ResponseData.ChangeDetection(1) = ResponseData.Data(8)
                            ResponseData.ChangeDetection(2) = ResponseData.Data(9)
                            ResponseData.ChangeDetection(3) = ResponseData.Data(10)
                            ResponseData.ChangeDetection(4) = ResponseData.Data(11)
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData
                End Function
            End Class
        End Class
    End Class
End Class
