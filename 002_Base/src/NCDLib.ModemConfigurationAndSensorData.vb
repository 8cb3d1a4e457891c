Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API

            Partial Public Class SensorConfiguration

                ''' <summary>
                ''' Declared without a return type, so it returns Object.
                ''' </summary>
                Public Shared Function GetCalibration(ByRef _ncd As NCDEnterprise.NCDController, ByVal Address() As Byte, ByVal Retries As Integer)
                    'For reading calibration parameters from the transmitter

                    Dim Response As Raw_900HPS3B_Data = New Raw_900HPS3B_Data                   'Objects for returning data
                    ' ResponseData has only Shared members, so RD carries no data of its own.
                    ' Callers read the shared fields of SensorConfiguration.ResponseData, not
                    ' those of S3B_API.ResponseData used by CommandSend.
                    Dim RD As SensorConfiguration.ResponseData = New SensorConfiguration.ResponseData

                    ' Cleared before the loop so that Valid stays False when every retry fails, or
                    ' when Retries is 0 or less and the loop never runs.
                    SensorConfiguration.ResponseData.Valid = False

                    For x As Integer = 1 To Retries

                        ' The array holds six bytes; index 5 is never assigned and stays 0.
                        Dim Command(5) As Byte                                                  'Command for the transmitter
                        Command(0) = 247                                                        'Start
                        Command(1) = 2                                                          'Size(MSB) Amount of Bytes(LSB) to Follow
                        Command(2) = 0
                        Command(3) = 0
                        Command(4) = 13                                                         'Checksum found in XCTU

                        S3B_API.Send(_ncd, Address, Command)                                    'Send command to the Transmitter
                        ' Response is replaced on each attempt, and only the latest one is
                        ' checked.
                        Response = S3B_API.Receive(_ncd)                                        'Receive a response

                        If Response.Valid Then
                            'Successful response from the transmitter so check....

                            SensorConfiguration.ResponseData.Valid = True                       'The reponse was valid
                            SensorConfiguration.ResponseData.Data = Response.Data               'You are storing the data here

                            ' Data must hold at least 12 elements for indices 7 to 11 to exist.
                            ' Only five bytes are copied, so Calibration(5) is not written here.
                            SensorConfiguration.ResponseData.Calibration(0) = SensorConfiguration.ResponseData.Data(7) 'These are examples of how to store response data to a member of the structure
                            SensorConfiguration.ResponseData.Calibration(1) = SensorConfiguration.ResponseData.Data(8)
                            SensorConfiguration.ResponseData.Calibration(2) = SensorConfiguration.ResponseData.Data(9)
                            SensorConfiguration.ResponseData.Calibration(3) = SensorConfiguration.ResponseData.Data(10)
                            SensorConfiguration.ResponseData.Calibration(4) = SensorConfiguration.ResponseData.Data(11)

                            ' Returns on the first valid reply, and the remaining retries are
                            ' skipped.
                            Return RD                                                           'Return the response
                        End If
                    Next

                    ' Reached only when no attempt produced a valid reply.
                    Return RD                                                                   'Return the response
                End Function

                ''' <summary>
                ''' This class is separate from S3B_API.ResponseData, though it shares some member
                ''' names. All its members are Shared, so only one set exists for the process.
                ''' </summary>
                Public Class ResponseData
                    Public Shared CompleteFrame As System.Array
                    Public Shared Addr As System.Array
                    Public Shared Data As System.Array
                    Public Shared PanID As Integer
                    Public Shared Retries As Integer
                    Public Shared Delay As Long
                    Public Shared PowerLevel As Integer
                    Public Shared DestinationAddress(7) As Byte
                    Public Shared Valid As Boolean = False
                    Public Shared ChangeDetection(5) As Byte
                    Public Shared Calibration(5) As Byte
                End Class
            End Class

#Region "Modem Configuration Commands"
            ''' <summary>
            ''' All members are Shared, so there is one set of response fields for the whole
            ''' process. Each CommandSend or RemoteCommandSend call overwrites them, and creating an
            ''' instance gives no separate copy.
            ''' </summary>
            Public Class ResponseData
                Public Shared CompleteFrame As System.Array
                Public Shared Addr As System.Array
                Public Shared Data As System.Array
                Public Shared Valid As Boolean
            End Class

            Public Class ModemConfiguration

                Public Shared Function GetPanID(ByRef _ncd As NCDEnterprise.NCDController) As Integer                                                                              'Get PANID from non-volatile memory in the Modem
                    Dim _PanID As Integer = 0                                                                       'Variable for holding Pan ID

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    ' The size counts the type byte and the three name bytes that follow it. The
                    ' start byte, the size bytes and the checksum are not counted.
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(8)                                                                                  'Command is AT Type
                    Command.Add(AscW("["))
                    Command.Add(AscW("I"))
                    Command.Add(AscW("D"))  'Command Name

                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    If S3B_API.ResponseData.Valid AndAlso S3B_API.ResponseData.CompleteFrame(7) = 0 Then            'Checks for a valid response
                        ' CompleteFrame(8) and (9) are the fifth and sixth bytes after the
                        ' response type at index 3. An invalid response returns 0, which cannot be
                        ' told apart from a Pan ID of 0.
                        _PanID = NCDLib.Math.MSBLSB(S3B_API.ResponseData.CompleteFrame(8), S3B_API.ResponseData.CompleteFrame(9))
                    End If                                                                                          'Function generates Pan ID from response data
                    Return _PanID                                                                                   'Return the Pan ID
                End Function

                Public Shared Function GetPreamble(ByRef _ncd As NCDEnterprise.NCDController) As Integer                                                                              'Get Preamble from non-volatile memory in the Modem
                    Dim _Preamble As Integer = 0                                                                    'Variable for holding Preamble

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(8)                                                                                  'Command is AT Type
                    Command.Add(AscW("d"))
                    Command.Add(AscW("H"))
                    Command.Add(AscW("P"))  'Command Name

                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    If S3B_API.ResponseData.Valid AndAlso S3B_API.ResponseData.CompleteFrame(7) = 0 Then
                        ' Only the single byte at index 8 is taken, and an invalid response
                        ' returns 0.
                        _Preamble = S3B_API.ResponseData.CompleteFrame(8)
                    End If                                                                                          'Checks for a valid response
                    Return _Preamble                                                                                'Return the Preamble
                End Function

                Public Shared Function GetEncryptionEnabled(ByRef _ncd As NCDEnterprise.NCDController) As Boolean                                                                              'Get the encryption setting from non-volatile memory in the Modem
                    Dim _Encryption As Boolean = False                                                              'Variable for holding the encryption flag

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(8)                                                                                  'Command is AT Type
                    Command.Add(AscW("h"))
                    Command.Add(AscW("E"))
                    Command.Add(AscW("E"))  'Command Name

                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    If S3B_API.ResponseData.Valid AndAlso S3B_API.ResponseData.CompleteFrame(7) = 0 Then
                        ' Only a value of exactly 1 counts as enabled. Any other value, or an
                        ' invalid response, returns False.
                        If S3B_API.ResponseData.CompleteFrame(8) = 1 Then _Encryption = True
                    End If                                                                                          'Checks for a valid response
                    Return _Encryption                                                                              'Return the encryption flag
                End Function

                Public Shared Function GetDestinationHigh(ByRef _ncd As NCDEnterprise.NCDController) As Byte()                                                                              'Get the High bytes of the Destination Address of a transmitters
                    Dim _Address(3) As Byte                                                                         'Array for holding the address read from the Modem

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(8)                                                                                  'Command is AT Type
                    Command.Add(AscW("u"))
                    Command.Add(AscW("D"))
                    Command.Add(AscW("H"))  'Command Name

                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    If S3B_API.ResponseData.Valid AndAlso S3B_API.ResponseData.CompleteFrame(7) = 0 Then            'Checks for a valid response
                        ' Four bytes from indices 8 to 11 are taken in order. On an invalid
                        ' response, the array comes back as four zero bytes.
                        _Address(0) = S3B_API.ResponseData.CompleteFrame(8)
                        _Address(1) = S3B_API.ResponseData.CompleteFrame(9)
                        _Address(2) = S3B_API.ResponseData.CompleteFrame(10)
                        _Address(3) = S3B_API.ResponseData.CompleteFrame(11)
                    End If
                    Return _Address                                                                                 'Return the Destination Address High Set
                End Function

                Public Shared Function GetDestinationLow(ByRef _ncd As NCDEnterprise.NCDController) As Byte()                                                                              'Get the Low bytes of the Destination Address of a transmitters
                    Dim _Address(3) As Byte                                                                         'Array for holding the address read from the Modem

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(8)                                                                                  'Command is AT Type
                    Command.Add(AscW("v"))
                    Command.Add(AscW("D"))
                    Command.Add(AscW("L"))  'Command Name

                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    If S3B_API.ResponseData.Valid AndAlso S3B_API.ResponseData.CompleteFrame(7) = 0 Then            'Checks for a valid response
                        ' Same layout as GetDestinationHigh; an invalid response returns four zero
                        ' bytes.
                        _Address(0) = S3B_API.ResponseData.CompleteFrame(8)
                        _Address(1) = S3B_API.ResponseData.CompleteFrame(9)
                        _Address(2) = S3B_API.ResponseData.CompleteFrame(10)
                        _Address(3) = S3B_API.ResponseData.CompleteFrame(11)
                    End If
                    Return _Address                                                                                 'Return the Destination Address
                End Function

                Public Shared Function SetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal PanID As Integer) As Boolean                                                                'Write to non-volatile memory in the Modem
                    Dim _Success As Boolean = False                                                                 'Variable for holding success flag

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    ' Six bytes: the type, the three name bytes and the two data bytes of the Pan
                    ' ID.
                    Command.Add(6)                                                                                  'Command Size LSB
                    Command.Add(9)                                                                                  'Command is AT Write
                    Command.Add(AscW("í"))  '237dec
                    Command.Add(AscW("I"))
                    Command.Add(AscW("D"))  'Command Name
                    Command.Add(NCDLib.Math.GetMSB(PanID))  'Data MSB
                    Command.Add(NCDLib.Math.GetLSB(PanID))  'Data LSB
                    CommandSend(_ncd, Command)                                                                      'Call the send command subrutine
                    ' Success means a complete reply frame of type &H88 arrived. The content of
                    ' the reply is not examined.
                    If S3B_API.ResponseData.Valid Then _Success = True                                              'Checks for a valid response
                    Return _Success                                                                                 'Returns the status of the Function
                End Function

#Region "S3B Command Send"

                ''' <summary>
                ''' Callers read the reply from the shared ResponseData fields rather than from the
                ''' returned object, because ResponseData has no instance members. This call appends
                ''' the checksum to the caller's ArrayList, so a list must not be passed in twice
                ''' without clearing it.
                ''' </summary>
                Public Shared Function CommandSend(ByRef _ncd As NCDEnterprise.NCDController, ByVal Command As ArrayList) As ResponseData
                    Dim Checksum As Integer = 0                                                                             'Variable for generating a checksum
                    ' The checksum covers everything after the start byte and the two length
                    ' bytes, which is why the loop begins at index 3.
                    For x = 3 To Command.Count - 1                                                                          'Loop through the command array generating a checksum from the data
                        Checksum += Command.Item(x)
                    Next
                    ' Example for GetPreamble: 8 + 100 + 72 + 80 = 260, 260 Mod 256 = 4, so the
                    ' checksum is 255 - 4 = 251. The result always lies from 0 to 255, so it fits
                    ' the Byte copy below.
                    Checksum = 255 - (Checksum Mod 256)                                                                     'This is the correct formula for generating a checksum
                    Command.Add(Checksum)                                                                                   'Add the checksum to the end of the array
                    ' Every item in the list must be from 0 to 255, because each one is converted
                    ' to Byte here and a larger value throws an overflow.
                    Dim CommandSequence(Command.Count - 1) As Byte                                                          'Copy the Array list to a traditional array
                    For i As Integer = 0 To Command.Count - 1
                        CommandSequence(i) = Command.Item(i)
                    Next

                    WriteBytes(_ncd, 0, CommandSequence)                                                                    'Write the data to the serial port

                    Dim response As New ResponseData                                                                        'Declares a variable to hold the Response Data
                    Dim ByteArray As New ArrayList                                                                          'Declare an ArrayList to hold the incoming response data
                    ' Valid is cleared before any read so that every early return leaves it False.
                    ' CompleteFrame is not cleared, so after a failure it still holds the previous
                    ' frame, and callers must test Valid before indexing it.
                    ResponseData.Valid = False                                                                              'Start off assuming the reponse data is not valid
                    ByteArray.Clear()                                                                                       'Clear the ByteArray so we can start storing incoming data
                    Dim Start As Integer = _ncd.ReadByte                                                                    'Read in the first byte
                    ' Only this failure path calls Purge. The other early returns leave the port
                    ' as it is.
                    If Start <> &H7E Then                                                                                   'If it is not 7E then something is wrong
                        _ncd.Purge()
                        Return response
                    Else
                        ByteArray.Add(Start)                                                                                'This is the Start byte
                        Dim MSB = _ncd.ReadByte                                                                             'Get the MSB of the datasize
                        Dim LSB = _ncd.ReadByte                                                                             'Get the LSB of the datasize
                        ' A -1 means no byte arrived, so the frame is abandoned with Valid False.
                        If MSB = -1 Or LSB = -1 Then Return response                                                        'Invalid Size so return the response as false
                        ByteArray.Add(MSB)                                                                                  'Store the size data
                        ByteArray.Add(LSB)

                        ' Example: MSB 0 and LSB 7 give a DataSize of 7. The size counts the
                        ' response type byte but not the start, length or checksum bytes.
                        Dim DataSize As Integer = (MSB * 256) + LSB                                                         'Calculate the datasize by adding MSB and LSB

                        Dim ResponseType As Integer = _ncd.ReadByte                                                         'Read in the response type
                        ByteArray.Add(ResponseType)
                        ' The type byte is stored before it is tested. A missing byte reads as -1
                        ' and fails this test as well.
                        If Not ResponseType = &H88 Then Return response                                                     'The Reponse type is not what we expected so return false

                        Dim DataArray As ArrayList = New ArrayList
                        ' The loop starts at 1 because the response type byte already counted
                        ' toward DataSize. With a DataSize of 0 or 1, no data bytes are read.
                        For i = 1 To DataSize - 1                                                                           'Note, we assume the first byte read was the response type so we read in starting with the first databyte
                            Dim data As Integer = _ncd.ReadByte                                                             'Generate the dataArray based on the size information and store it for passing back in the response data
                            If Not data = -1 Then
                                DataArray.Add(data)
                                ByteArray.Add(data)                                                                         'Store the byte for checksum calculations
                            Else
                                Return response
                            End If
                        Next
                        Dim check As Integer = _ncd.ReadByte
                        If check = -1 Then Return response                                                                  'Reading in the checksum
                        ByteArray.Add(check)
                        Checksum = 0
                        For x As Integer = 3 To ByteArray.Count - 1                                                         'The type, data and checksum bytes must sum to FF
                            Checksum += ByteArray.Item(x)
                        Next
                        If (Checksum Mod 256) <> 255 Then Return response

                        ' The frame is the start byte, two length bytes, the type, DataSize - 1
                        ' data bytes and the checksum, which makes DataSize + 4 bytes. A DataSize
                        ' of 7 gives indices 0 to 10.
                        Dim CompleteFrame(ByteArray.Count - 1) As Byte
                        For x As Integer = 0 To ByteArray.Count - 1                                                         'Store all the data for later use in the CompleteFrame Array
                            CompleteFrame(x) = ByteArray.Item(x)
                        Next

                        ' Valid is set only after every byte, checksum included, has been read and
                        ' copied, so a True flag always means CompleteFrame holds one whole frame
                        ' from this call.
                        ResponseData.CompleteFrame = CompleteFrame
                        ResponseData.Valid = True
                    End If
                End Function

                ''' <summary>
                ''' Uses the same checksum handling and the same shared ResponseData as CommandSend.
                ''' The reply must be of type &amp;H90, and it also fills Addr and Data.
                ''' </summary>
                Public Shared Function RemoteCommandSend(ByRef _ncd As NCDEnterprise.NCDController, ByVal Command As ArrayList) As ResponseData
                    Dim Checksum As Integer = 0                                                                         'Variable for generating a checksum
                    For x = 3 To Command.Count - 1                                                                      'Loop through the command array generating a checksum from the data
                        Checksum += Command.Item(x)
                    Next
                    Checksum = 255 - (Checksum Mod 256)                                                                 'This is the correct formula for generating a checksum
                    Command.Add(Checksum)                                                                               'Add the checksum to the end of the array
                    Dim CommandSequence(Command.Count - 1) As Byte                                                      'Copy the Array list to a traditional array
                    For i As Integer = 0 To Command.Count - 1
                        CommandSequence(i) = Command.Item(i)
                    Next

                    WriteBytes(_ncd, 0, CommandSequence)                                                                'Write the data to the serial port

                    Dim response As New ResponseData                                                                    'Declares a variable to hold the Response Data
                    Dim ByteArray As New ArrayList                                                                      'Declare an ArrayList to hold the incoming response data
                    ResponseData.Valid = False                                                                          'Start off assuming the reponse data is not valid
                    ByteArray.Clear()                                                                                   'Clear the ByteArray so we can start storing incoming data
                    Dim Start As Integer = _ncd.ReadByte                                                                'Read in the first byte
                    If Start <> &H7E Then                                                                               'If it is not 7E then something is wrong
                        _ncd.Purge()
                        Return response
                    Else
                        ByteArray.Add(Start)                                                                            'This is the Start byte
                        Dim MSB = _ncd.ReadByte                                                                         'Get the MSB of the datasize
                        Dim LSB = _ncd.ReadByte                                                                         'Get the LSB of the datasize
                        If MSB = -1 Or LSB = -1 Then Return response                                                    'Invalid Size so return the response as false
                        ByteArray.Add(MSB)                                                                              'Store the size data
                        ByteArray.Add(LSB)

                        Dim DataSize As Integer = (MSB * 256) + LSB                                                     'Calculate the datasize by adding MSB and LSB

                        Dim ResponseType As Integer = _ncd.ReadByte                                                     'Read in the response type
                        ByteArray.Add(ResponseType)
                        ' A reply of any other type, including &H88, fails here.
                        If Not ResponseType = &H90 Then Return response                                                 'The Reponse type is not what we expected so return false

                        Dim Addr As ArrayList = New ArrayList                                                           'Reading in the Address Array
                        ' Exactly eight address bytes follow the type byte. A missing one ends the
                        ' read with Valid False.
                        For i = 1 To 8
                            Dim AddrByte As Integer = _ncd.ReadByte
                            If Not AddrByte = -1 Then
                                Addr.Add(AddrByte)
                                ByteArray.Add(AddrByte)
                            Else
                                Return response
                            End If
                        Next

                        ' The RSSI, packet count and status bytes are kept only in CompleteFrame;
                        ' none of them is stored in a field of its own.
                        Dim LinkRSSI As Integer = _ncd.ReadByte                                                         'Read in LinkRSSI
                        ByteArray.Add(LinkRSSI)
                        If LinkRSSI = -1 Then Return response
                        Dim LivePacketCount = _ncd.ReadByte                                                             'Read in the LivePacketCount
                        ByteArray.Add(LivePacketCount)
                        If LivePacketCount = -1 Then Return response
                        Dim ModemStatus As Integer = _ncd.ReadByte                                                      'Read in ModemStatus
                        ByteArray.Add(ModemStatus)
                        If ModemStatus = -1 Then Return response

                        Dim Data As ArrayList = New ArrayList                                                           'Reading in the Data Array
                        ' DataSize - 12, because the size already counts the type byte, eight
                        ' address bytes and three status bytes. Example: a DataSize of 20 gives 8
                        ' payload bytes. With a DataSize of 12 or less the loop does not run and
                        ' Data stays empty.
                        For i = 1 To DataSize - 12
                            Dim ReadInt As Integer = _ncd.ReadByte
                            If Not ReadInt = -1 Then
                                Data.Add(ReadInt)
                                ByteArray.Add(ReadInt)
                            Else
                                Return response
                            End If
                        Next

                        Dim check As Integer = _ncd.ReadByte
                        If check = -1 Then Return response                                                              'Reading in the checksum
                        ByteArray.Add(check)
                        Checksum = 0
                        For x As Integer = 3 To ByteArray.Count - 1                                                     'The type, data and checksum bytes must sum to FF
                            Checksum += ByteArray.Item(x)
                        Next
                        If (Checksum Mod 256) <> 255 Then Return response

                        ' When control reaches here, the address loop has read exactly eight
                        ' bytes, so Item(0) to Item(7) exist.
                        Dim AddrArray(7) As Byte
                        For i = 0 To 7
                            AddrArray(i) = Addr.Item(i)
                        Next
                        ' With no payload bytes the upper bound is -1, which makes DataArray an
                        ' empty array rather than Nothing.
                        Dim DataArray(Data.Count - 1) As Byte                                                           'Generate the dataArray based on the size information and store it for passing back in the response data
                        For i = 0 To Data.Count - 1
                            DataArray(i) = Data.Item(i)
                        Next

                        Dim CompleteFrame(ByteArray.Count - 1) As Byte                                                  'Store all the data for later use in the CompleteFrame Array
                        For x As Integer = 0 To ByteArray.Count - 1
                            CompleteFrame(x) = ByteArray.Item(x)
                        Next

                        ' Addr, Data and CompleteFrame are all written before Valid is set, so a
                        ' True flag never pairs with fields left from an earlier frame.
                        ResponseData.Addr = AddrArray
                        ResponseData.Data = DataArray
                        ResponseData.CompleteFrame = CompleteFrame
                        ResponseData.Valid = True
                    End If
                End Function
#End Region

                ''' <summary>
                ''' Builds and writes one frame itself instead of calling CommandSend, and reads no
                ''' reply. True only means the bytes were passed to WriteBytes, not that the modem
                ''' accepted them.
                ''' </summary>
                Public Shared Function QueCommand(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
                    Dim _Success As Boolean = False

                    Dim Command As ArrayList = New ArrayList                                                        'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(9)                                                                                  'Command is AT Write
                    Command.Add(AscW("ï"))  '239dec
                    Command.Add(AscW("A"))
                    Command.Add(AscW("C"))  'Command Name
                    Dim Checksum As Integer = 0                                                                     'Calculate the Checksum
                    For x = 3 To Command.Count - 1
                        Checksum += Command.Item(x)
                    Next
                    Checksum = 255 - (Checksum Mod 256)
                    Command.Add(Checksum)

                    Dim CommandSequence(Command.Count - 1) As Byte                                                  'Copy the Array list to a traditional array
                    For i As Integer = 0 To Command.Count - 1
                        CommandSequence(i) = Command.Item(i)
                    Next

                    WriteBytes(_ncd, 0, CommandSequence)                                                            'Write the data to the serial port
                    _Success = True

                    Return _Success
                End Function
                ''' <summary>
                ''' Sends two frames back to back: first the "WR" frame, then the same frame
                ''' QueCommand sends. No reply is read to either, so True only means both writes
                ''' were made.
                ''' </summary>
                Public Shared Function ApplyCommand(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
                    Dim _Success As Boolean = False

                    Dim Command As ArrayList = New ArrayList                                                         'Commands are always sent in Array Lists
                    Command.Add(126)                                                                                 'Command begins with 7E
                    Command.Add(0)                                                                                   'Command size MSB
                    Command.Add(4)                                                                                   'Command Size LSB
                    Command.Add(9)                                                                                   'Command is AT Write
                    Command.Add(AscW("î"))  '238dec
                    Command.Add(AscW("W"))
                    Command.Add(AscW("R"))  'Command Name
                    Dim Checksum As Integer = 0                                                                      'Calculate the Checksum
                    For x = 3 To Command.Count - 1
                        Checksum += Command.Item(x)
                    Next
                    Checksum = 255 - (Checksum Mod 256)
                    Command.Add(Checksum)

                    Dim CommandSequence(Command.Count - 1) As Byte                                                   'Copy the Array list to a traditional array
                    For i As Integer = 0 To Command.Count - 1
                        CommandSequence(i) = Command.Item(i)
                    Next
                    WriteBytes(_ncd, 0, CommandSequence)                                                            'Write the data to the serial port


                    ' The list still holds the first frame and its checksum. Without clearing it,
                    ' the second frame would carry both, and its checksum would be summed over the
                    ' wrong bytes.
                    Command.Clear()
                    Checksum = 0

                    Command.Add(126)                                                                                'Command begins with 7E
                    Command.Add(0)                                                                                  'Command size MSB
                    Command.Add(4)                                                                                  'Command Size LSB
                    Command.Add(9)                                                                                  'Command is AT Write
                    Command.Add(AscW("ï"))  '239dec
                    Command.Add(AscW("A"))
                    Command.Add(AscW("C"))  'Command Name
                    Checksum = 0                                                                     'Calculate the Checksum
                    For x = 3 To Command.Count - 1
                        Checksum += Command.Item(x)
                    Next
                    Checksum = 255 - (Checksum Mod 256)
                    Command.Add(Checksum)

                    Dim CommandSequence2(Command.Count - 1) As Byte                                                  'Copy the Array list to a traditional array
                    For i As Integer = 0 To Command.Count - 1
                        CommandSequence2(i) = Command.Item(i)
                    Next
                    WriteBytes(_ncd, 0, CommandSequence2)                                                            'Write the data to the serial port


                    _Success = True

                    Return _Success
                End Function
            End Class

#End Region

#Region "Sensor Data Class"
            ''' <summary>
            ''' SensorData fields belong to each instance, but every field inside TypeData is
            ''' Shared. Decoding a second reading of the same type therefore overwrites the values
            ''' of the first.
            ''' </summary>
            Public Class SensorData

                Public Addr As System.Array
                Public Data As System.Array
                Public Valid As Boolean
                Public Description As String
                Public SensorReadings As String
                Public Firmware, NodeID As Byte
                Public Battery As String
                Public BatteryInt As Decimal
                Public CompleteFrame As System.Array
                Public CompletePayload As System.Array
                Public SensorPayload As System.Array
                Public Counter As Byte
                Public SensorType As Integer

                Public Class TypeData
                    Public Class Type1
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                    End Class
                    Public Class Type2
                        Public Shared Input1 As Byte
                        Public Shared Input2 As Byte
                    End Class
                    Public Class Type3
                        Public Shared ADC1 As Integer
                        Public Shared ADC2 As Integer
                        Public Shared Voltage1 As Decimal
                        Public Shared Voltage2 As Decimal
                    End Class
                    Public Class Type4
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class
                    Public Class Type5
                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal
                        Public Shared Magneto_Xdps As Decimal
                        Public Shared Magneto_Ydps As Decimal
                        Public Shared Magneto_Zdps As Decimal
                        Public Shared Gyro_X As Decimal
                        Public Shared Gyro_Y As Decimal
                        Public Shared Gyro_Z As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class
                    Public Class Type6
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared RelativePressure As Integer
                        Public Shared AltitudeChange As Integer
                    End Class
                    Public Class Type7
                        Public Shared X1 As Decimal
                        Public Shared X2 As Decimal
                        Public Shared X As Decimal
                        Public Shared Y1 As Decimal
                        Public Shared Y2 As Decimal
                        Public Shared Y As Decimal
                        Public Shared Z1 As Decimal
                        Public Shared Z2 As Decimal
                        Public Shared Z As Decimal
                    End Class
                    Public Class Type8
                        Public Shared RMSX As Decimal
                        Public Shared RMSY As Decimal
                        Public Shared RMSZ As Decimal
                        Public Shared MAXX As Decimal
                        Public Shared MAXY As Decimal
                        Public Shared MAXZ As Decimal
                        Public Shared MINX As Decimal
                        Public Shared MINY As Decimal
                        Public Shared MINZ As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class
                    Public Class Type9
                        Public Shared Proximity As Integer
                        Public Shared Lux As Integer
                    End Class
                    Public Class Type10
                        Public Shared Lux As Integer
                    End Class
                    Public Class Type13
                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal
                    End Class
                    Public Class Type24
                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class
                    Public Class Type25
                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type35
                        Public Shared Counter As Long
                    End Class

                    Public Class Type36
                        Public Shared Counter1 As Integer
                        Public Shared Counter2 As Integer
                    End Class
                    Public Class Type37
                        Public Shared AllInputs As Byte
                        Public Shared IN1 As Byte
                        Public Shared IN2 As Byte
                        Public Shared IN3 As Byte
                        Public Shared IN4 As Byte
                        Public Shared IN5 As Byte
                        Public Shared IN6 As Byte
                        Public Shared IN7 As Byte
                        Public Shared ADC1 As Integer
                        Public Shared ADC2 As Integer
                        Public Shared Voltage1 As Decimal
                        Public Shared Voltage2 As Decimal
                    End Class

                    Public Class Type40
                        Public Shared RMSX As Decimal
                        Public Shared RMSY As Decimal
                        Public Shared RMSZ As Decimal
                        Public Shared MAXX As Decimal
                        Public Shared MAXY As Decimal
                        Public Shared MAXZ As Decimal
                        Public Shared MINX As Decimal
                        Public Shared MINY As Decimal
                        Public Shared MINZ As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class
                End Class
            End Class

            ''' <summary>
            ''' Unlike the ResponseData classes, these fields belong to each instance, so each
            ''' instance keeps its own data.
            ''' </summary>
            Public Class Raw_900HPS3B_Data
                Public Addr As System.Array
                Public Data As System.Array
                Public Valid As Boolean
            End Class
#End Region

        End Class
    End Class


    Public Class Safe
        ''' <summary>
        ''' Declared without a return type, so it returns Object holding a Boolean. The message is
        ''' shown only when the version is too low and DialogBox is True; otherwise the check is
        ''' silent.
        ''' </summary>
        Public Shared Function FusionFirmwareVersionCheck(RequiredFirmwareVersionLarge As Integer, RequiredFirmwareVersionSmall As Integer, CurrentFirmwareVersionLarge As Integer, CurrentFirmwareVersionSmall As Integer, DialogBox As Boolean)
            'This function compares two firmware versions and makes sure that the current firmware vesrion is larger or equal to the required version.  If the current version is lower than the required version, a message is displayed 
            'to the user to ask for a firmware update.  No other user prompts should be displayed.  A Boolean value of True is returned if the firmware is ok and false if it is not.  For sake of ilustration lets use a 4.3 example 
            'RequiredFirmwareVersionLarge would be 3 and RequiredFirmwareVersionSmall would be 3 (smaller number is assumed to be a bug fix). CurrentFirmwareVersionLarge = 3 and CurrentFirmwareVersionSmall = 2.  Code would display message if needed

            FusionFirmwareVersionCheck = False                                                          'Firmware is not valid, must be proven here for the version to be valid

            Dim RequiredFirmwareVersion As Integer = 0                                                  'Variable formated as Larger version + smaller version
            Dim CurrentFirmwareVersion As Integer = 0                                                   'Variable formated as Larger version + smaller version
            ' Example: required 3.3 gives 3 * 256 + 3 = 771 and current 3.2 gives 770, so the
            ' check fails. The ordering holds only while the small number stays from 0 to 255;
            ' 3.256 would equal 4.0, both being 1024.
            RequiredFirmwareVersion = (RequiredFirmwareVersionLarge * 256) + RequiredFirmwareVersionSmall                        'Turns both required version numbers into a usable format for comparison, the 256 is used just as a multiplier to keep values spaced and different
            CurrentFirmwareVersion = (CurrentFirmwareVersionLarge * 256) + CurrentFirmwareVersionSmall                           'Turns both current version numbers into a usable format for comparison

            ' Equal versions pass.
            If CurrentFirmwareVersion >= RequiredFirmwareVersion Then                                   'If the current firmware version is greater than or equal to the required firmware
                FusionFirmwareVersionCheck = True
            Else
                If DialogBox = True Then
                    ' Both versions are shown after a fixed "4." prefix.
                    MsgBox("Fusion Firmware Version 4." & Str(RequiredFirmwareVersionLarge) & "." & Str(RequiredFirmwareVersionSmall) & " or Later is Required to Set Counter Events, Please Contact Contoso Support to Arrange for a Firmware Upgrade.  Your Fusion Controller is Using Firmware Version 4." & Str(CurrentFirmwareVersionLarge) & "." & Str(CurrentFirmwareVersionSmall) & ".")
                End If
            End If

            Return FusionFirmwareVersionCheck
        End Function

        ''' <summary>
        ''' Clamps to 0 to 255; for example, 300 gives 255 and -4 gives 0. Declared without a return
        ''' type, so the Integer comes back as Object, and the same holds for the limits below.
        ''' </summary>
        Public Shared Function Limit_8BIT(Value As Integer)
            If Value > 255 Then Value = 255
            If Value < 0 Then Value = 0
            Return Value
        End Function
        ''' <summary>
        ''' Example: 1500 gives 1023.
        ''' </summary>
        Public Shared Function Limit_10BIT(Value As Integer)
            If Value > 1023 Then Value = 1023
            If Value < 0 Then Value = 0
            Return Value
        End Function
        ''' <summary>
        ''' Example: 5000 gives 4095.
        ''' </summary>
        Public Shared Function Limit_12BIT(Value As Integer)
            If Value > 4095 Then Value = 4095
            If Value < 0 Then Value = 0
            Return Value
        End Function
        ''' <summary>
        ''' Example: 70000 gives 65535, and -1 gives 0.
        ''' </summary>
        Public Shared Function Limit_16BIT(Value As Integer)
            If Value > 65535 Then Value = 65535
            If Value < 0 Then Value = 0
            Return Value
        End Function
        ''' <summary>
        ''' The upper limit is applied first, then the lower one, so if LowerLimit is greater than
        ''' UpperLimit every Value returns LowerLimit. Example: Limit_Value(50, 0, 40) gives 40.
        ''' </summary>
        Public Shared Function Limit_Value(Value As Integer, LowerLimit As Integer, UpperLimit As Integer)
            If Value > UpperLimit Then Value = UpperLimit
            If Value < LowerLimit Then Value = LowerLimit
            Return Value
        End Function
    End Class
    Partial Public Class Fusion

        Public Const CON_BlockCount As Integer = 64                      'This is all the blocks that are in the Firmwares NVRam array
        'These constants are for doing reads and writes of the blocks in nvram, and so doing saves using a loop.
        Public Const CON_AllConfiguration As Integer = 0
        Public Const CON_DeviceConfiguration As Integer = 1
        Public Const CON_ProxrRelayMap As Integer = 2
        Public Const CON_Taralist As Integer = 3
        Public Const CON_ReactorStandard As Integer = 4
        Public Const CON_ReactorTLEE As Integer = 5
        Public Const CON_RemoteAccess As Integer = 6
        Public Const MAX_DATA_SIZE As Integer = 33024

    End Class

End Class
