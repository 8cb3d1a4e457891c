' Builds, sends and parses framed radio packets over an NCD controller, and uses them to read and
' write settings on remote sensors. Send wraps a payload in a transmit frame that carries a length
' and a checksum. Receive reads one reply frame byte by byte and checks its layout and checksum.
' Each configuration call sends a short command payload, sleeps 200 ms, then calls Receive, and
' repeats this up to Retries times until a reply passes Receive's checks. Most calls then compare
' the reply's sender address with the target address and clear Valid when they differ.
Imports System.IO.Ports

Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API

#Region "Send Function"

            ''' <summary>
            ''' Address is expected to hold 8 entries and TXData the command payload, and both are
            ''' copied into the frame unchanged. The frame goes out through WriteBytes, and Send
            ''' returns nothing, so callers pick up any reply with Receive.
            ''' </summary>
            Public Shared Sub Send(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address As Array, ByVal TXData As Array)
                'This function sends data over an S3B radio

                '///DATA TRANSMISSION FRAME///////////////////////////////////////////////////////////////////////////////
                Dim TempTX As New ArrayList
                ' The 14 counts every byte between the length field and the checksum apart from
                ' the payload: the 0x10 identifier, the frame ID, 8 address bytes, the 0xFF 0xFE
                ' pair and the two option bytes. A 9-byte payload gives 23 (0x0017), so MSB is 0
                ' and LSB is 23. The count is only right when Address has exactly 8 entries.
                Dim Length As Integer = TXData.Length + 14
                Dim XBee_MSB As Byte = Length >> 8
                Dim XBee_LSB As Byte = Length And &HFF
                Debug.Print(XBee_MSB.ToString)
                Debug.Print(XBee_LSB.ToString)
                TempTX.Add(&H7E) 'XBee Start Code 0x7E
                TempTX.Add(XBee_MSB) 'Length MSB
                TempTX.Add(XBee_LSB) 'Length LSB
                TempTX.Add(&H10) 'XBee Transmit Request API Identifier
                TempTX.Add(&H0) 'Frame ID
                TempTX.AddRange(Address) 'Add Sensor Address
                TempTX.Add(&HFF) 'Destination Address (131071)
                TempTX.Add(&HFE) 'Destination Address (not the 8 bytes but some weird address)
                TempTX.Add(&HC0) '0xC0 keeps radios in programming mode after a reset
                TempTX.Add(&H0) '0x00 would put the radio into run mode connected to a PIC microcontroller
                TempTX.AddRange(TXData) 'Add data to transmit
                Dim CheckSum As Integer = 0
                ' The sum starts at index 3, the 0x10 identifier, so the start code and both
                ' length bytes stay out of the checksum. The checksum byte itself is added only
                ' after the loop.
                For P = 3 To TempTX.Count - 1 Step 1 'Generate Checksum
                    CheckSum += TempTX(P) 'Add all Bytes in frame (excluding initial 3)
                Next
                ' Example: if the summed bytes total 0x1234, then 0x1234 Mod 256 is 0x34 (52) and
                ' the checksum is 255 - 52 = 203 (0xCB). Adding the checksum back into the summed
                ' bytes then gives a low byte of 0xFF, which is the test Receive applies to
                ' incoming frames.
                CheckSum = 255 - (CheckSum Mod 256) 'Keep only the Lowest 8 Bits and Subtract from 255
                TempTX.Add(CheckSum) 'Add Checksum
                Debug.Print(CheckSum)

                '///SEND DATA TO S3B RADIO////////////////////////////////////////////////////////////////////////////////
                Dim TX(TempTX.Count - 1) As Byte
                ' TempTX holds mixed Integer and Byte entries, and each one is converted to Byte
                ' here. Every entry must therefore fit in 0 to 255, which holds for the checksum
                ' because 255 - (sum Mod 256) falls in that range.
                For i = 0 To TempTX.Count - 1 Step 1
                    TX(i) = TempTX(i)
                Next
                ' Purge runs before the write, so any clearing it does is finished before the
                ' reply to this frame can arrive for the following Receive.
                _ncd.Purge()
                NCDLib.WriteBytes(_ncd, 0, TX)

            End Sub

#End Region

#Region "Receive Function"

            ''' <summary>
            ''' Returns a record whose Valid stays False unless a complete frame is read and
            ''' checked. A -1 from ReadByte is treated as a timeout at every step. An early return
            ''' leaves the rest of that frame unread, so a later Receive starts on whatever bytes
            ''' follow.
            ''' </summary>
            Public Shared Function Receive(ByRef _ncd As NCDEnterprise.NCDController) As Raw_900HPS3B_Data

                Dim RetData As New Raw_900HPS3B_Data
                ' Every early Return below hands back this same object with Valid False and with
                ' Addr and Data not set.
                RetData.Valid = False

                '///CHECK VALIDITY OF DATA/////////////////////////////////////////////////////////////////////////////////
                Dim Start As Integer = _ncd.ReadByte         'start of frame
                ' A -1 timeout on the first byte also fails this test, because -1 is not 0x7E.
                If (Start <> &H7E) Then Return RetData        'RX data does not start with 0x7E, not valid data
                Dim RX_MSB As Integer = _ncd.ReadByte        'length of frame MSB
                Dim RX_LSB As Integer = _ncd.ReadByte        'length of frame LSB
                If RX_MSB = -1 Or RX_LSB = -1 Then Return RetData ' Timeout reached
                ' Example: MSB 0x00 and LSB 0x14 give 20. Of those 20 bytes, 12 are the
                ' identifier, address, network address and options, which leaves 8 data bytes.
                Dim RX_Length As Integer = (RX_MSB * 256) + RX_LSB 'Calculate expected length
                Dim Identifier As Integer = _ncd.ReadByte      'wireless sync byte
                ' Only frames whose identifier byte is 0x90 are accepted. Any other frame type
                ' makes the call return invalid after four bytes have been read.
                If Identifier <> &H90 Then Return RetData        'Second IDentifier does not match expected value, not valid data

                '///COLLECT & VERIFY EACH VALUE NUMBER AND SAVE///////////////////////////////////////////////////////////
                'Collect Sensor Address
                Dim TempAddress As New ArrayList
                ' The sender's address is always read as exactly 8 bytes, so a valid result always
                ' carries an 8-byte Addr.
                For i = 1 To 8 Step 1
                    Dim read As Integer
                    read = _ncd.ReadByte
                    If read <> -1 Then
                        TempAddress.Add(read)
                    Else
                        Return RetData
                    End If
                Next
                'Make blank space for Network Address
                Dim MSB_NA As Integer = _ncd.ReadByte : If MSB_NA = -1 Then Return RetData
                ' The two network address bytes are read so the stream stays aligned and they can
                ' be counted in the checksum. They are not returned.
                Dim LSB_NA As Integer = _ncd.ReadByte : If LSB_NA = -1 Then Return RetData
                'Receive Options Byte
                Dim RX_Options As Integer = _ncd.ReadByte : If RX_Options = -1 Then Return RetData
                'Receive Data bytes
                Dim TempData As New ArrayList
                ' The 12 bytes subtracted are the identifier, 8 address bytes, 2 network address
                ' bytes and 1 options byte. If RX_Length is below 13 the loop does not run, and
                ' Data ends up as an empty array.
                For i = 1 To (RX_Length - 12) Step 1 '12 Frames Already Accounted For
                    Dim ReadA As Integer = _ncd.ReadByte
                    If ReadA <> -1 Then
                        TempData.Add(ReadA)
                    Else
                        Return RetData
                    End If
                Next
                'Receive Checksum
                Dim Checksum As Integer = _ncd.ReadByte ' Checksum byte
                If Checksum = -1 Then Return RetData
                ' The checksum covers the identifier through the checksum byte, the same span that
                ' Send sums. The start code and length bytes are left out.
                Dim FrameSum As Integer = Identifier + MSB_NA + LSB_NA + RX_Options + Checksum
                For Each b As Integer In TempAddress : FrameSum += b : Next
                For Each b As Integer In TempData : FrameSum += b : Next
                ' Example: if the identifier, address, network, options and data bytes sum to
                ' 0x2C3, the low byte is 0xC3, so only a checksum of 0x3C makes the total end in
                ' 0xFF.
                If (FrameSum And &HFF) <> &HFF Then Return RetData ' Checksum does not match frame
                '///COLLECT VALID DATA TO RETURN//////////////////////////////////////////////////////////////////////////
                Dim Address(7) As Byte
                ' The ArrayList entries are Integers from ReadByte, and each one has already been
                ' checked to be other than -1 before it is narrowed to Byte here.
                For i = 0 To (Address.Length - 1) Step 1
                    Address(i) = TempAddress(i)
                Next
                ' When TempData is empty this declares Data(-1), which is a zero-length array, so
                ' Data is never Nothing on a valid result.
                Dim Data(TempData.Count - 1) As Byte
                For i = 0 To (Data.Length - 1) Step 1
                    Data(i) = TempData(i)
                Next
                RetData.Addr = Address
                RetData.Data = Data
                RetData.Valid = True

                Return RetData
            End Function

#End Region

#Region "Sensor Configuration"

            Partial Public Class SensorConfiguration

#Region "Set Functions"
                ''' <summary>
                ''' PanID is split into two bytes with GetMSB and GetLSB and sent in a 9-byte
                ''' command that starts with 0xF7. A Retries value of 0 or less sends nothing and
                ''' returns Valid False.
                ''' </summary>
                Public Shared Function SetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal PanID As Integer)

                    '///SET PAN ID TO SENSOR///////////////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    ' The loop retries only while Receive returns an invalid frame. The first
                    ' valid frame ends the call, whether or not its sender matches.
                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(8) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H5
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = NCDLib.Math.GetMSB(PanID)    ' Pan ID most significant byte
                        TXData(6) = NCDLib.Math.GetLSB(PanID)    ' Pan ID least significant byte
                        TXData(7) = 0
                        TXData(8) = 0
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)
                        ' The 200 ms pause lets the sensor answer before Receive starts reading
                        ' bytes.
                        Threading.Thread.Sleep(200)
                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ' A valid frame from a different sender is still returned at once,
                            ' with Valid False and its Data filled in, and no further retry is
                            ' made.
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    ' This point is reached only when every attempt got an invalid frame, or when
                    ' Retries is 0 or less.
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Sends a 6-byte command, shorter than the 9-byte set commands around it, with the
                ''' new count in its last byte. It follows the same send, wait, receive and
                ''' address-check cycle as SetPanID.
                ''' </summary>
                Public Shared Function SetRetries(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal SensorRetries As Integer)
                    '///SET RETRIES TO SENSOR//////////////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries
                        Dim TXData(5) As Byte

                        TXData(0) = &HF7
                        TXData(1) = &H6        ' defined in manual as S3
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = SensorRetries    ' 0 to 255 valid

                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Copies the first four entries of DestinationAddress into bytes 5 to 8 of the
                ''' command. An array with fewer than 4 entries fails with an index error before
                ''' anything is sent.
                ''' </summary>
                Public Shared Function SetDestinationAddress(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal DestinationAddress() As Byte)
                    '///SET DESTINATION ADDRESS TO SENSOR//////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries
                        Dim TXData(8) As Byte

                        TXData(0) = &HF7
                        TXData(1) = &H3        'defined in manual as S7
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = DestinationAddress(0)  ' defined as B0
                        TXData(6) = DestinationAddress(1)  ' B1
                        TXData(7) = DestinationAddress(2)  ' B2
                        TXData(8) = DestinationAddress(3)  ' B3

                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Sends a 9-byte command made of 0xF7, 0x01 and seven zero bytes. Unlike the other
                ''' set calls, it takes no value from the caller.
                ''' </summary>
                Public Shared Function SetBroadcastMode(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///SET BROADCAST MODE TO SENSOR///////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries
                        Dim TXData(8) As Byte

                        TXData(0) = &HF7
                        TXData(1) = &H1
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = 0
                        TXData(6) = 0
                        TXData(7) = 0
                        TXData(8) = 0

                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        ' No address comparison follows here, so a valid frame from any sender is
                        ' returned with Valid True.
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' The command carries NodeID in byte 5 and the three bytes taken from Delay by the
                ''' GetMSB24 helpers in bytes 6 to 8. Delay is a Long, but only those three bytes
                ''' are sent.
                ''' </summary>
                Public Shared Function SetDelay(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal Delay As Long, ByVal NodeID As Byte)
                    '///SET DELAY TO NODE ON SENSOR////////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries
                        Dim TXData(8) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H2
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = NodeID          ' define A0 as Node I.D. (Node 1)
                        TXData(6) = NCDLib.Math.GetMSB24_MSB(Delay)  ' MSB (bits 16 -  23 )
                        TXData(7) = NCDLib.Math.GetMSB24_MID(Delay)   ' Middle (bits 8 - 15 )
                        TXData(8) = NCDLib.Math.GetMSB24_LSB(Delay)   ' LSB (bits 0 - 7 )
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)
                        Threading.Thread.Sleep(200)
                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Checks the level range before the retry loop, so an out-of-range level never
                ''' reaches the radio. Accepted levels go out as byte 5 of a 9-byte 0xF7 0x04
                ''' command.
                ''' </summary>
                Public Shared Function SetPowerLevel(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal PowerLevel As Integer)
                    '///SET POWER LEVEL TO SENSOR//////////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    ' Levels 0 through 4 pass this check, and any other value takes the early
                    ' return below.
                    If PowerLevel < 0 Or PowerLevel > 4 Then
                        ' After the message box, the call returns with Valid False and nothing is
                        ' sent.
                        MsgBox("Power Level Out of Range.  Valid Ranges are 1 through 4")
                        Return ResponseData
                    End If

                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(8) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H4
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = PowerLevel
                        TXData(6) = 0
                        TXData(7) = 0
                        TXData(8) = 0
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)
                        Threading.Thread.Sleep(200)
                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Unlike the 0xF7 commands above, this command starts with 0xF2 0x03 and is 22
                ''' bytes long.
                ''' </summary>
                Public Shared Function SetEncryptionKey(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer, ByVal Key() As Byte)
                    '///SET ENCRYPTION KEY TO SENSOR///////////////////////////////////////////////////////////////////////
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        ' Bytes 2 to 5 are zero and bytes 6 to 21 take Key(0) through Key(15) in
                        ' order. Key must hold at least 16 entries or the copy fails with an index
                        ' error, and entries past the sixteenth are ignored.
                        Dim TXData(21) As Byte

                        TXData(0) = &HF2
                        TXData(1) = &H3
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 0
                        TXData(5) = 0

                        'encryption key
                        TXData(6) = Key(0)
                        TXData(7) = Key(1)
                        TXData(8) = Key(2)
                        TXData(9) = Key(3)

                        TXData(10) = Key(4)
                        TXData(11) = Key(5)
                        TXData(12) = Key(6)
                        TXData(13) = Key(7)

                        TXData(14) = Key(8)
                        TXData(15) = Key(9)
                        TXData(16) = Key(10)
                        TXData(17) = Key(11)

                        TXData(18) = Key(12)
                        TXData(19) = Key(13)
                        TXData(20) = Key(14)
                        TXData(21) = Key(15)

                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Returns True only when both arrays have exactly 8 entries and each pair of
                ''' entries at the same position is equal. Arrays of any other length never match.
                ''' </summary>
                Public Shared Function SameAddress(ByVal Address1() As Byte, ByVal Address2() As Byte) As Boolean
                    '///TEST TO SEE IF TWO ADDRESSES MATCH////////////////////////////////////////////////////////////////
                    If Address1.Length <> 8 Then Return False
                    If Address2.Length <> 8 Then Return False
                    For i = 0 To 7 Step 1
                        If Address1(i) <> Address2(i) Then Return False
                    Next
                    Return True
                End Function

                ''' <summary>
                ''' The inverse of SameAddress, used by the configuration calls to test a reply's
                ''' sender. Address2 is typed As Array so the Addr field from Receive can be passed
                ''' in directly.
                ''' </summary>
                Public Shared Function NotSameAddress(ByVal Address1() As Byte, ByVal Address2 As Array) As Boolean
                    '///TEST TO SEE IF TWO ADDRESSES DO NOT MATCH/////////////////////////////////////////////////////////
                    If Address1.Length <> 8 Then Return True
                    ' Receive always builds Addr with 8 bytes, so in the callers shown here a
                    ' length mismatch can only come from the caller's Address argument.
                    If Address2.Length <> 8 Then Return True
                    For i = 0 To 7 Step 1
                        If Address1(i) <> Address2(i) Then Return True
                    Next
                    Return False
                End Function
#End Region

#Region "Get Functions"
                Public Shared Function GetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///GET PAN ID FROM SENSOR/////////////////////////////////////////////////////////////////////////////
                    System.Threading.Thread.Sleep(200)
                    ' The extra 200 ms wait before the first attempt applies only to the get
                    ' calls. Each attempt still waits 200 ms after sending.
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        ' The get commands are 5 bytes long: 0xF7, a command code, two zero bytes,
                        ' and a last byte of 13 (2 in GetRetries).
                        Dim TXData(4) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H19
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 13
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ' The value is built from Data(7) as the high byte and Data(8) as the
                            ' low byte, so a reply with fewer than 9 data bytes fails with an
                            ' index error.
                            ResponseData.PanID = NCDLib.Math.MSBLSB(ResponseData.Data(7), ResponseData.Data(8))
                            ' The Pan ID is already decoded into the result before this check, so
                            ' a reply from another sender keeps its decoded value but is marked
                            ' Valid False.
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Reads the retry setting from Data(7) of the reply and clamps it into the range 1
                ''' to 10 before the sender address is checked.
                ''' </summary>
                Public Shared Function GetRetries(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///GET RETRIES FROM SENSOR////////////////////////////////////////////////////////////////////////////
                    System.Threading.Thread.Sleep(200)
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(4) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H17
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 2
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ResponseData.Retries = ResponseData.Data(7)
                            ' Example: a reply byte of 0 becomes 1, 25 becomes 10, and 5 stays 5.
                            If ResponseData.Retries < 1 Then ResponseData.Retries = 1
                            If ResponseData.Retries > 10 Then ResponseData.Retries = 10
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Takes the four destination address bytes from Data(7) through Data(10), so the
                ''' reply must carry at least 11 data bytes.
                ''' </summary>
                Public Shared Function GetDestinationAddress(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///GET DESTINATION ADDRESS FROM SENSOR////////////////////////////////////////////////////////////////
                    System.Threading.Thread.Sleep(200)
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(4) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H18
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 13
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ' The bytes go into ResponseData.DestinationAddress at positions 0 to
                            ' 3, in the same order that SetDestinationAddress sends them.
                            ResponseData.DestinationAddress(0) = ResponseData.Data(7)                       ' defined as B0
                            ResponseData.DestinationAddress(1) = ResponseData.Data(8)                        '  B1
                            ResponseData.DestinationAddress(2) = ResponseData.Data(9)                        ' B2
                            ResponseData.DestinationAddress(3) = ResponseData.Data(10)                        'B3
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Decodes a three-byte delay and a node ID from the reply, using the same cycle of
                ''' send, wait, receive and address check as the other get calls.
                ''' </summary>
                Public Shared Function GetDelay(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///GET DELAY FROM NODE ON SENSOR//////////////////////////////////////////////////////////////////////
                    System.Threading.Thread.Sleep(200)
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(4) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H15
                        TXData(2) = 0  ' LSB
                        TXData(3) = 0   'MSB
                        TXData(4) = 13

                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ' Data(7), Data(8) and Data(9) are passed to MSBLSB24 in that order,
                            ' which matches the order in which SetDelay writes its three Delay
                            ' bytes.
                            ResponseData.Delay = NCDLib.Math.MSBLSB24(ResponseData.Data(7), ResponseData.Data(8), ResponseData.Data(9))
                            ' The node ID is read from Data(1), not from the Data(7) area where
                            ' the other values are found.
                            ResponseData.NodeID = ResponseData.Data(1)
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function

                ''' <summary>
                ''' Reads the power level from Data(7) and bounds it before the sender address is
                ''' checked.
                ''' </summary>
                Public Shared Function GetPowerLevel(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    '///GET POWER LEVEL FROM SENSOR////////////////////////////////////////////////////////////////////////
                    System.Threading.Thread.Sleep(200)
                    Dim RawData As New Raw_900HPS3B_Data
                    Dim ResponseData As New ResponseData
                    ResponseData.Valid = False

                    For RetryCount = 1 To Retries Step 1
                        Dim TXData(4) As Byte
                        TXData(0) = &HF7
                        TXData(1) = &H16
                        TXData(2) = 0
                        TXData(3) = 0
                        TXData(4) = 13
                        NCDLib.Wireless.S3B_API.Send(_ncd, Address, TXData)

                        Threading.Thread.Sleep(200)

                        RawData = NCDLib.Wireless.S3B_API.Receive(_ncd)
                        If RawData.Valid = True Then
                            ResponseData.Valid = True
                            ResponseData.Data = RawData.Data
                            ResponseData.PowerLevel = ResponseData.Data(7)
                            ' Low values are raised to 1, so a reply byte of 0 becomes 1.
                            If ResponseData.PowerLevel < 1 Then ResponseData.PowerLevel = 1
                            ' Values above 10 are replaced by 4, so 12 becomes 4. Values from 5 to
                            ' 10 pass through unchanged, so 7 stays 7.
                            If ResponseData.PowerLevel > 10 Then ResponseData.PowerLevel = 4
                            If NotSameAddress(Address, RawData.Addr) = True Then ResponseData.Valid = False
                            Return ResponseData
                        End If
                    Next
                    Return ResponseData

                End Function
#End Region

            End Class

#End Region

        End Class
    End Class
End Class
