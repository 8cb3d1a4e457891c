' Drives an S3B radio over an NCDController link in two ways: binary API frames and a text command
' mode. PutAPICommand builds a set frame, and CommandSend appends the checksum, writes the frame
' and parses one reply frame. ApplyAPICommand then sends two follow-up frames so the new value
' takes effect, while GetAPICommand and GetAPICommandLong read values through CommandSend and
' CommandSendLong. PutATCommand and GetATCommand instead escape into command mode and exchange
' lines ending in a carriage return, each step gated on the previous acknowledgement. Sensor pitch
' goes through Send and Receive and reports through the Shared fields of
' SensorConfiguration.ResponseData, so every caller sees the latest result.
Imports NCDEnterprise

Partial Public Class NCDLib

    Partial Public Class Wireless


        Partial Public Class S3B_API

            Partial Public Class SensorConfiguration

                Partial Public Class Type47
                    '
                    '   Send command to set/change the sensors' Pitch
                    '
                    Public Shared Function SetPitch(ByRef _ncd As NCDController, ByVal Address() As Byte, ByVal Retries As Integer, Parameter As Long)
                        '
                        '   See Page 70 and 71 of the Wireless S3B manual for Details
                        '
                        Dim ResponseFrames As New Raw_900HPS3B_Data
                        ' RD is a fresh instance, but every field of
                        ' SensorConfiguration.ResponseData is Shared, so what the caller reads
                        ' through it are the class-wide values set below, not values held by this
                        ' instance.
                        Dim RD As New SensorConfiguration.ResponseData

                        ' Cleared before the first attempt so that a run where no attempt gets a
                        ' valid reply returns Valid False, including Retries of zero or less,
                        ' where the loop never runs and nothing is sent.
                        SensorConfiguration.ResponseData.Valid = False
                        Dim k As Integer
                        ' Each pass resends the whole frame; the first valid reply leaves the loop
                        ' through GoTo Found, so Retries bounds the number of attempts.
                        For k = 1 To Retries
                            Dim CT As Byte()
                            ' ReDim CT(6) gives seven bytes, indices 0 through 6: start byte,
                            ' command type, four zero bytes and the pitch value.
                            ReDim CT(6)
                            '   Start byte
                            CT(0) = &HF4
                            ' 1 - Command type
                            CT(1) = 3

                            ' Bytes 2 to 5 are always sent as zero for this command; only the last
                            ' byte carries the parameter.
                            CT(2) = 0
                            CT(3) = 0
                            CT(4) = 0
                            CT(5) = 0

                            ' Parameter is a Long but CT holds bytes, so the implicit narrowing
                            ' throws an OverflowException for values outside 0 to 255; a pitch of
                            ' 45 is sent as the single byte 45.
                            CT(6) = Parameter


                            Send(_ncd, Address, CT)
                            ' The 200 ms pause after each Send gives the sensor time to answer
                            ' before Receive reads.
                            System.Threading.Thread.Sleep(200)


                            ' ResponseFrames is kept outside the loop because its Addr is still
                            ' needed after the jump to Found.
                            ResponseFrames = Receive(_ncd)

                            If ResponseFrames.Valid Then
                                SensorConfiguration.ResponseData.Valid = True
                                ' Only Valid and Data of the shared result are written here; the
                                ' other shared fields keep whatever earlier code left in them.
                                SensorConfiguration.ResponseData.Data = ResponseFrames.Data
                                GoTo Found
                            End If
                        Next
                        '
                        '   Response from sensor is incorrect
                        '
                        Return RD
' Reached only from inside the loop, with a valid reply held in ResponseFrames.
Found:
                        '
                        '   Check for proper addressing... If the response came from another address, then send back valid=false with the data
                        '   from the received response
                        '
                        If NotSameAddress(Address, ResponseFrames.Addr) Then
                            SensorConfiguration.ResponseData.Valid = False
                        End If

                        ' The function has no As clause, so it returns Object; the caller gets RD,
                        ' whose shared fields hold the outcome.
                        Return RD

                    End Function
                End Class

                ''' <summary>
                ''' Every member is Shared, so this class is one global result slot: each SetPitch
                ''' call overwrites Valid and Data for all readers, and overlapping calls see each
                ''' other's values.
                ''' </summary>
                Public Class ResponseData

                    Public Shared CompleteFrame As System.Array
                    Public Shared Addr As System.Array
                    Public Shared Data As System.Array
                    Public Shared Valid As Boolean = False
                    Public Shared PanID As Integer
                    Public Shared Retries As Integer
                    Public Shared Delay As Long
                    Public Shared PowerLevel As Integer
                    ''' <summary>
                    ''' ChangeDetection and Calibration are arrays of six System.Array entries each,
                    ''' indices 0 to 5.
                    ''' </summary>
                    Public Shared ChangeDetection(5) As System.Array
                    Public Shared Calibration(5) As System.Array
                    Public Shared NodeID As Object
                    Public Shared Pitch As Integer
                    Public Shared Roll As Integer
                    ''' <summary>
                    ''' Eight bytes, indices 0 to 7, the same size as the address PutDestination
                    ''' expects.
                    ''' </summary>
                    Public Shared DestinationAddress(7) As Byte

                End Class
            End Class

            ''' <summary>
            ''' Radio commands on the NCDController; setters return True only when every frame or
            ''' line they send gets a valid reply, and the safe flag adds waits of two to three
            ''' seconds per step on top of the short fixed delays.
            ''' </summary>
            Public Class Command
                '
                '   Set or Reset the Sleep Mode
                '   SM
                '   TRUE = set
                '   FALSE - Reset
                '
                Public Shared Function SetSleepMode(ByRef _ncd As NCDController, ByVal Status As Boolean, ByVal Safe As Boolean) As Boolean

                    ' PutAPICommand takes its parameter as a byte array, so even this single flag
                    ' is wrapped in one: 0 for False, 1 for True.
                    Dim P(0) As Byte

                    If Status = False Then
                        P(0) = &H0
                    Else
                        P(0) = &H1
                    End If

                    Return PutAPICommand(_ncd, "SM", Safe, P)

                End Function
                '
                '   Set the channel mask (Over Ride the Default)
                '
                Public Shared Function SetChannelMask868MHz(ByRef _ncd As NCDController, ByVal Mask() As Byte, ByVal safe As Boolean) As Boolean
                    '   Default to NO
                    Dim RetVal As Boolean = False

                    ' The mask must be exactly four bytes; any other length returns False without
                    ' sending anything, so the radio's current mask is left unchanged.
                    If Mask.Length = 4 Then
                        RetVal = PutAPICommand(_ncd, "CM", safe, Mask)
                    Else
                        RetVal = False
                    End If

                    Return RetVal

                End Function
                '
                '   Erase Current Encryption Key
                '
                Public Shared Function EncryptionKey(ByRef _ncd As NCDController, ByVal safe As Boolean) As Boolean
                    '
                    '   Set a Bogus Key
                    '
                    Dim P(15) As Byte
                    ' k steps by two from 0 to 14, so the loop runs eight times and fills all 16
                    ' bytes with the repeating pair &H55, &HAA; Loop Until k > 15 ends it when k
                    ' reaches 16.
                    Dim k As Integer = 0

                    Do
                        P(k + 0) = &H55
                        P(k + 1) = &HAA
                        k = k + 2

                    Loop Until k > 15
                    '   Peform Command
                    Return PutAPICommand(_ncd, "KY", safe, P)

                End Function
                '
                '   Set the Encryption Key
                '
                Public Shared Function SetEncryptionKey(ByRef _ncd As NCDController, ByVal EKey() As Byte, ByVal safe As Boolean) As Boolean
                    '   Default to NO
                    Dim RetVal As Boolean = False

                    ' Only a 16-byte key is sent; any other length returns False without touching
                    ' the radio. EKey must not be Nothing, since Length is read first.
                    If EKey.Length = 16 Then
                        RetVal = PutAPICommand(_ncd, "KY", safe, EKey)
                    Else
                        RetVal = False
                    End If

                    Return RetVal

                End Function
                '
                '   Enable or Disable Encryption
                '
                Public Shared Function Encryption(ByRef _ncd As NCDController, ByVal Status As Boolean, ByVal safe As Boolean) As Boolean

                    ' Same one-byte encoding as SetSleepMode: 1 enables, 0 disables, written as
                    ' the EE value.
                    Dim P(0) As Byte

                    If Status = False Then
                        P(0) = &H0
                    Else
                        P(0) = &H1
                    End If

                    Return PutAPICommand(_ncd, "EE", safe, P)

                End Function
                '
                '   Set Destination
                '
                Public Shared Function PutDestination(ByRef _ncd As NCDController, ByVal Address() As Byte, ByVal safe As Boolean) As Boolean
                    ' Address must hold at least eight bytes: bytes 0 to 3 become the DH value and
                    ' bytes 4 to 7 the DL value, the same high-half-first layout GetSerialNumber
                    ' returns.
                    Dim adh(3) As Byte
                    Dim adl(3) As Byte
                    Dim RetVal As Boolean = False

                    adh(0) = Address(0)
                    adh(1) = Address(1)
                    adh(2) = Address(2)
                    adh(3) = Address(3)
                    adl(0) = Address(4)
                    adl(1) = Address(5)
                    adl(2) = Address(6)
                    adl(3) = Address(7)
                    '
                    '   Note...If either fail, then don't set the Destination
                    '
                    If PutDestinationHigh(_ncd, adh, safe) Then
                        If PutDestinationLow(_ncd, adl, safe) Then
                            RetVal = True
                        End If
                    End If

                    Return RetVal

                End Function
                '
                '   High address section of address of the Remote to communicate with
                '
                Public Shared Function PutDestinationHigh(ByRef _ncd As NCDController, ByVal SN() As Byte, ByVal safe As Boolean) As Boolean
                    ' Only the first four bytes of SN are copied, so a longer array is accepted;
                    ' fewer than four raises an index error.
                    Dim s(3) As Byte
                    s(0) = SN(0)
                    s(1) = SN(1)
                    s(2) = SN(2)
                    s(3) = SN(3)
                    Return PutAPICommand(_ncd, "DH", safe, s)

                End Function
                '
                '   Low address section of address of the Remote to communicate with
                '
                Public Shared Function PutDestinationLow(ByRef _ncd As NCDController, ByVal SN() As Byte, ByVal safe As Boolean) As Boolean
                    ' Same four-byte copy as PutDestinationHigh, written as the DL value.
                    Dim s(3) As Byte
                    s(0) = SN(0)
                    s(1) = SN(1)
                    s(2) = SN(2)
                    s(3) = SN(3)
                    Return PutAPICommand(_ncd, "DL", safe, s)

                End Function
                '
                '   Set the Baud Rate
                '
                Public Shared Function SetBaudRate(ByRef _ncd As NCDController, ByVal Rate As Integer, ByVal safe As Boolean) As Boolean
                    Dim P(0) As Byte

                    ' Rate is narrowed to a byte, so it must be a code from 0 to 255; larger or
                    ' negative values throw on conversion.
                    P(0) = Rate
                    Return PutAPICommand(_ncd, "BD", safe, P)

                End Function
                '
                '   Convert the 8 Serial Number bytes into Printable Characters on the Module...
                '
                Public Shared Function ConvertSerialNumberToPrintLabel(ByVal SN() As Byte) As String

                    ' When SN is Nothing the function reaches End Function without a Return, so
                    ' the caller gets Nothing.
                    If SN IsNot Nothing Then
                        Dim highnibble As Integer
                        Dim lownibble As Integer
                        Dim tmp As String = ""

                        ' Exactly eight bytes are read, producing 16 hex characters; an SN shorter
                        ' than eight raises an index error.
                        For k = 0 To 7
                            lownibble = SN(k) And &HF
                            ' The upper four bits are kept in place rather than shifted, so Hex
                            ' gives two digits and Mid takes the first; byte &H3C gives "30" then
                            ' "3", and its low nibble gives "C". A zero upper nibble gives Hex
                            ' "0", which still yields one digit.
                            highnibble = (SN(k) And &HF0)
                            tmp = tmp + Mid(Hex((highnibble)).ToString, 1, 1)
                            tmp = tmp + Mid(Hex((lownibble)).ToString, 1, 1)
                            ' After the fourth byte a line break splits the label into two rows of
                            ' eight characters, the high half above the low half.
                            If k = 3 Then
                                tmp = tmp + vbNewLine
                            End If
                        Next
                        Return tmp

                    End If
                    '   Oops Error
                End Function
                '
                '   Response to request showing the available
                '   frequencies which the module can operate on.
                '
                '   Returns new Available Frequency Return class
                '
                Public Shared Function GetAvailableFrequencies(ByRef _ncd As NCDController) As AFReturnValue
                    Dim RV As New AFReturnValue
                    ' GetAPICommandLong returns the payload bytes after the first six; seven
                    ' values come from a reply whose length field is 14.
                    Dim AV As APIReturnValue = GetAPICommandLong(_ncd, "AF")
                    Dim Cnt As Integer = 0

                    If AV IsNot Nothing Then
                        If AV.Success Then
                            If AV.Values IsNot Nothing Then
                                Debug.Print("Available Frequencies:")
                                ' The loop only logs each byte and counts them; the count decides
                                ' success below.
                                For Each By As Integer In AV.Values
                                    Debug.Print(Hex(By).ToString)
                                    Cnt = Cnt + 1

                                Next
                            End If
                        End If
                    End If
                    '
                    '   Only look for the first 7 values
                    '
                    If Cnt = 7 Then
                        ' Exactly seven values are required; any other count leaves Success False
                        ' and Values as seven zero bytes.
                        RV.Values(0) = AV.Values(0)
                        RV.Values(1) = AV.Values(1)
                        RV.Values(2) = AV.Values(2)
                        RV.Values(3) = AV.Values(3)
                        RV.Values(4) = AV.Values(4)
                        RV.Values(5) = AV.Values(5)
                        RV.Values(6) = AV.Values(6)
                        RV.Success = True
                    Else
                        '
                        '   Failed
                        '
                    End If

                    ' RV is always returned, never Nothing, so callers test Success.
                    Return RV

                End Function
                '
                '   Get the Serial Number for this module
                '   The format is the bytes of the high and low sections
                '
                '   Returns new SN Return class if Nothing then, function faulded
                '
                Public Shared Function GetSerialNumber(ByRef _ncd As NCDController) As SNReturnValue
                    Dim RV As New SNReturnValue
                    ' SL is queried even if SH fails. Each query goes through CommandSend, which
                    ' yields four data bytes per valid reply, so two valid replies give Cnt = 8.
                    Dim AV As APIReturnValue = GetAPICommand(_ncd, "SH")
                    Dim AV1 As APIReturnValue = GetAPICommand(_ncd, "SL")
                    Dim Cnt As Integer = 0

                    RV.Success = False

                    If AV IsNot Nothing Then
                        If AV.Success Then
                            If AV.Values IsNot Nothing Then
                                Debug.Print("Serial Number High:")
                                For Each By As Integer In AV.Values
                                    Debug.Print(Hex(By).ToString)
                                    Cnt = Cnt + 1

                                Next
                            End If
                        End If
                    End If

                    If AV1 IsNot Nothing Then
                        If AV1.Success Then
                            If AV1.Values IsNot Nothing Then
                                Debug.Print("Serial Number High:")
                                For Each By As Integer In AV1.Values
                                    Debug.Print(Hex(By).ToString)
                                    Cnt = Cnt + 1

                                Next
                            End If
                        End If
                    End If

                    ' Any other count, such as 4 when only one query succeeded, skips the only
                    ' Return, and the function ends without one, so the caller gets Nothing rather
                    ' than an RV with Success False.
                    If Cnt = 8 Then

                        ' High half first: bytes 0 to 3 come from SH and bytes 4 to 7 from SL.
                        RV.Values(0) = AV.Values(0)
                        RV.Values(1) = AV.Values(1)
                        RV.Values(2) = AV.Values(2)
                        RV.Values(3) = AV.Values(3)
                        RV.Values(4) = AV1.Values(0)
                        RV.Values(5) = AV1.Values(1)
                        RV.Values(6) = AV1.Values(2)
                        RV.Values(7) = AV1.Values(3)
                        RV.Success = True

                        Return RV
                    Else
                        '
                        '   Failed
                        '
                    End If

                End Function
                '
                '   Place the radio in API mode and look for the Modules Serial Number
                '
                '   Returns True if found the High Serial Number
                '
                Public Shared Function GotoAPIMode(ByRef _ncd As NCDController, ByVal safe As Boolean) As Boolean

                    Dim RetVal As Boolean = False
                    ' PutATCommand takes its parameters as an ArrayList, and each is later sent as
                    ' two hex characters; 1 becomes the characters "0" and "1".
                    Dim AVS As New ArrayList
                    AVS.Add(1)
                    ' The outcome of the command-mode step is only logged; success of the whole
                    ' call is decided by the SH query that follows.
                    If PutATCommand(_ncd, "AP", safe, AVS) Then
                        Debug.Print("AT Mode Success")
                    Else
                        Debug.Print("AT Mode Failed")
                    End If

                    ' This reads SH through an API frame; a valid reply with data shows the radio
                    ' now answers API frames, and that alone sets RetVal.
                    Dim AV As APIReturnValue = GetAPICommand(_ncd, "SH")

                    If AV IsNot Nothing Then
                        If AV.Success Then
                            If AV.Values IsNot Nothing Then
                                Debug.Print("Serial Number High:")
                                For Each By As Integer In AV.Values
                                    Debug.Print(Hex(By).ToString)
                                Next
                                ' RetVal becomes True whenever Values is not Nothing, however many
                                ' bytes came back.
                                RetVal = True
                            End If
                        End If
                    End If

                    Return RetVal

                End Function
                '
                '   Place the radio in AT mode
                '
                '
                Public Shared Function GotoATMode(ByRef _ncd As NCDController, ByVal safe As Boolean) As Boolean
                    Debug.Print("Switching to AT Mode")
                    Dim RetVal As Boolean
                    ' Writes 0 to AP through an API frame, so this only takes effect while the
                    ' radio still accepts API frames.
                    Dim ATC(0) As Byte
                    ATC(0) = 0
                    RetVal = False
                    If PutAPICommand(_ncd, "AP", safe, ATC) Then
                        RetVal = True
                        Debug.Print("Success")
                    Else
                        Debug.Print("Failed")
                    End If
                    RetVal = RetVal
                    Return RetVal

                End Function
                '
                '   Convert value to chars for the AT command
                '
                Public Shared Function GetByteArray(b As Byte) As Byte()
                    ' Two bytes for the two upper-case hex characters of b: b = 1 gives "01",
                    ' returned as the character codes 48 and 49, and b = 171 gives "AB".
                    Dim dir(1) As Byte
                    Dim s As String = b.ToString("X2")
                    Dim a() As Char = s.ToCharArray()
                    dir(0) = Asc(a(0))
                    dir(1) = Asc(a(1))
                    Return dir

                End Function
                '
                '   Put an AT Command with options
                '
                '   return True if succeeded
                '
                Public Shared Function PutATCommand(ByRef _ncd As NCDController, ByVal ATCommand As String, ByVal Safe As Boolean, ByVal Parameter As ArrayList) As Boolean

                    ' The one-second idle before the escape bytes is applied on every call, even
                    ' when Safe is False.
                    _ncd.Sleep(1000)
                    Dim RetVal As Boolean = False
                    ' Purge is the short delay after every write before reading. A Safe call that
                    ' succeeds takes about 1 + 3 + 4 × 2 seconds plus five 50 ms delays, about
                    ' 12.25 s.
                    Dim Purge As Integer = 50
                    Dim ATReply() As Byte

                    ' Three identical escape bytes with no line ending; the reply must be the
                    ' fixed three-byte acknowledgement ending in &HD before anything else is sent.
                    Dim Data(2) As Byte
                    Data(0) = &H2B
                    Data(1) = &H2B
                    Data(2) = &H2B
                    WriteBytes(_ncd, 0, Data)
                    If Safe = True Then _ncd.Sleep(3000)
                    _ncd.Sleep(Purge)

                    ' ReadBytesRAW returning Nothing means no reply, and the call ends with False.
                    ATReply = ReadBytesRAW(_ncd)
                    If ATReply Is Nothing Then
                        GoTo Done
                    End If
                    ' From here on, any runtime error, such as a reply shorter than three bytes
                    ' making ATReply(2) out of range, jumps to Done and returns False.
                    On Error GoTo Done

                    If (ATReply(0) = &H4F) And (ATReply(1) = &H4B) And (ATReply(2) = &HD) Then
                        '
                        '   We in command mode
                        '
                        Dim DATA1(4 + (2 * Parameter.Count)) As Byte
                        ' DATA1 holds 5 + 2n bytes for n parameters: two prefix bytes, two command
                        ' characters, two hex characters per parameter and the closing &HD. With
                        ' one parameter, as in GotoAPIMode, that is 7 bytes.
                        DATA1(0) = &H41
                        DATA1(1) = &H54
                        ' Only the first two characters of ATCommand are used. A shorter string
                        ' makes Mid return an empty string, which Asc rejects with an error that
                        ' On Error routes to Done.
                        DATA1(2) = Asc(Mid(ATCommand, 1, 1))
                        DATA1(3) = Asc(Mid(ATCommand, 2, 1))
                        For k = 0 To Parameter.Count - 1
                            Debug.Print(Parameter(k).ToString)
                            ' Each parameter must convert to a Byte for GetByteArray; a value
                            ' above 255 raises an error and the call returns False through On
                            ' Error.
                            Dim V As Byte() = GetByteArray(Parameter(k))
                            DATA1(4 + (2 * k)) = V(0)
                            DATA1(4 + (2 * k) + 1) = V(1)

                        Next

                        DATA1(4 + (2 * Parameter.Count)) = &HD
                        WriteBytes(_ncd, 0, DATA1)
                        If Safe = True Then _ncd.Sleep(2000)
                        _ncd.Sleep(Purge)
                        Dim ATReply1() As Byte
                        ATReply1 = ReadBytesRAW(_ncd)
                        If ATReply1 Is Nothing Then
                            GoTo Done
                        End If
                        ' Each later step runs only after the previous acknowledgement, so an
                        ' unacknowledged step leaves the remaining lines unsent, including the
                        ' exit from command mode.
                        If (ATReply1(0) = &H4F) And (ATReply1(1) = &H4B) And (ATReply1(2) = &HD) Then
                            ' After the setting come three fixed five-byte lines: this one, the
                            ' one marked below as forcing the new setting to run, and the exit
                            ' from command mode. RetVal is True only when all five
                            ' acknowledgements match.
                            Dim DATA2(4) As Byte
                            DATA2(0) = &H41
                            DATA2(1) = &H54
                            DATA2(2) = &H57
                            DATA2(3) = &H52
                            DATA2(4) = &HD
                            WriteBytes(_ncd, 0, DATA2)
                            If Safe = True Then _ncd.Sleep(2000)
                            _ncd.Sleep(Purge)
                            Dim ATReply2() As Byte
                            ATReply2 = ReadBytesRAW(_ncd)
                            If ATReply2 Is Nothing Then
                                GoTo Done
                            End If

                            If (ATReply2(0) = &H4F) And (ATReply2(1) = &H4B) And (ATReply2(2) = &HD) Then
                                '   Force possible new setting to be run before proceeding...
                                Dim DATA3(4) As Byte
                                DATA3(0) = &H41
                                DATA3(1) = &H54
                                DATA3(2) = &H41
                                DATA3(3) = &H43
                                DATA3(4) = &HD
                                WriteBytes(_ncd, 0, DATA3)
                                If Safe = True Then _ncd.Sleep(2000)
                                _ncd.Sleep(Purge)
                                Dim ATReply3() As Byte
                                ATReply3 = ReadBytesRAW(_ncd)
                                If ATReply3 Is Nothing Then
                                    GoTo Done
                                End If

                                If (ATReply3(0) = &H4F) And (ATReply3(1) = &H4B) And (ATReply3(2) = &HD) Then
                                    '
                                    '   Exit command mode
                                    '
                                    Dim DATA4(4) As Byte
                                    DATA4(0) = &H41
                                    DATA4(1) = &H54
                                    DATA4(2) = &H43
                                    DATA4(3) = &H4E
                                    DATA4(4) = &HD
                                    WriteBytes(_ncd, 0, DATA4)
                                    If Safe = True Then _ncd.Sleep(2000)
                                    _ncd.Sleep(Purge)
                                    Dim ATReply4() As Byte
                                    ATReply4 = ReadBytesRAW(_ncd)
                                    If ATReply4 Is Nothing Then
                                        GoTo Done
                                    End If

                                    If (ATReply4(0) = &H4F) And (ATReply4(1) = &H4B) And (ATReply4(2) = &HD) Then
                                        RetVal = True
                                    End If
                                End If
                            End If

                        End If
                    End If

Done:
                    Return RetVal

                End Function
                '
                '
                '   Get an AT Command Value from the radio

                '   Returns new ATReturnValue Class if Nothing then, function faulded
                '
                Public Shared Function GetATCommand(ByRef _ncd As NCDController, ByVal ATCommand As String) As ATReturnValue
                    Dim RV As New ATReturnValue

                    RV.Success = False
                    ' Unlike PutATCommand, this read path has no Safe flag and no initial
                    ' one-second pause, and it waits 150 ms after each write.
                    Dim Purge As Integer = 150
                    Dim ATReply() As Byte

                    Dim Data(2) As Byte
                    Data(0) = &H2B
                    Data(1) = &H2B
                    Data(2) = &H2B
                    WriteBytes(_ncd, 0, Data)

                    _ncd.Sleep(Purge)

                    ATReply = ReadBytesRAW(_ncd)
                    If ATReply Is Nothing Then
                        Return RV
                    End If
                    ' If the escape is not acknowledged, execution skips this block and reaches
                    ' End Function without a Return, so the caller gets Nothing instead of RV.
                    If (ATReply(0) = &H4F) And (ATReply(1) = &H4B) And (ATReply(2) = &HD) Then
                        ' The size comes from the command length; for a two-character command it
                        ' gives indices 0 to 4, exactly the prefix, the two characters and the &HD
                        ' written below.
                        Dim DATA1(System.Linq.Enumerable.Count(ATCommand) + 2) As Byte
                        DATA1(0) = &H41
                        DATA1(1) = &H54
                        DATA1(2) = Asc(Mid(ATCommand, 1, 1))
                        DATA1(3) = Asc(Mid(ATCommand, 2, 1))
                        DATA1(4) = &HD
                        WriteBytes(_ncd, 0, DATA1)
                        _ncd.Sleep(Purge)
                        Dim ATReply1() As Byte
                        ' ATReply1 is the value itself, not an acknowledgement, so it is not
                        ' pattern-checked here; it is held until command mode has been left.
                        ATReply1 = ReadBytesRAW(_ncd)
                        If ATReply1 Is Nothing Then
                            Return RV
                        End If

                        Dim DATA2(4) As Byte
                        DATA2(0) = &H41
                        DATA2(1) = &H54
                        DATA2(2) = &H43
                        DATA2(3) = &H4E
                        DATA2(4) = &HD
                        WriteBytes(_ncd, 0, DATA2)
                        _ncd.Sleep(Purge)
                        Dim ATReply2() As Byte
                        ATReply2 = ReadBytesRAW(_ncd)
                        If ATReply2 Is Nothing Then
                            Return RV
                        End If
                        ' Success needs both the exit acknowledgement and a value line ending in
                        ' &HD. Values drops that final byte, so a four-byte reply yields three
                        ' bytes, and a reply of only &HD yields an empty array.
                        If (ATReply2(0) = &H4F) And (ATReply2(1) = &H4B) And (ATReply2(2) = &HD) Then
                            If ATReply1(ATReply1.Length - 1) = &HD Then
                                '
                                '   Response was valid remove the last byte (<cr>)
                                '
                                Dim TMP(ATReply1.Length - 2) As Byte
                                For k = 0 To (ATReply1.Length - 2)
                                    TMP(k) = ATReply1(k)
                                Next
                                RV.Success = True
                                RV.Values = TMP
                                Return RV
                            Else
                                Return RV
                            End If
                        Else
                            Return RV
                        End If

                    End If
                End Function
                '
                '   Type 2B Command to change Settable Frame Options
                '
                Public Shared Function PutAPICommand(ByRef _ncd As NCDController, ByVal ATCommand As String, ByVal Safe As Boolean, ByVal Parameter() As Byte) As Boolean

                    Dim RetVal As Boolean = False

                    ' LEN counts the bytes from the frame type through the last parameter, which
                    ' is n + 4 for n parameter bytes. A one-byte value such as SetSleepMode's
                    ' gives 5, and a 16-byte key gives 20.
                    Dim LEN As Integer = System.Linq.Enumerable.Count(Parameter) - 1 + 5
                    '
                    '   Parameter bytes - 1
                    ' +5 - Frame type + Frame ID + Command byte 1 + Command byte 2 + 1
                    '
                    RetVal = False

                    Dim BA As New ArrayList
                    BA.Add(&H7E)
                    ' The length high byte is always 0, and CommandSend narrows every entry to a
                    ' byte, so LEN must stay at or below 255.
                    BA.Add(0)
                    BA.Add(LEN)
                    BA.Add(&H9)          ' Send Frame with no ack...
                    BA.Add(&HED)         ' Frame ID
                    BA.Add(Asc(Mid(ATCommand, 1, 1)))      ' AT Command
                    BA.Add(Asc(Mid(ATCommand, 2, 1)))      ' AT Command


                    Dim RV As ResponseData

                    For k = 0 To System.Linq.Enumerable.Count(Parameter) - 1
                        BA.Add(Parameter(k))
                    Next

                    ' CommandSend appends the checksum to BA. Only the reply's Valid flag is used
                    ' here; its data bytes are ignored for a set.
                    RV = CommandSend(_ncd, BA)

                    If Safe = True Then _ncd.Sleep(2000)

                    If RV.Valid Then
                        Debug.Print("------------------------------------------------Command Sent")
                        RetVal = True
                    Else
                        Debug.Print("------------------------------------------------Command Failed")
                    End If

                    ' The apply step runs only after the set frame got a valid reply, and its
                    ' outcome replaces RetVal, so True means the set, WR and AC frames all got
                    ' valid replies.
                    If RetVal Then
                        Dim tmp As Boolean
                        tmp = ApplyAPICommand(_ncd, Safe)
                        If Safe = True Then _ncd.Sleep(2000)
                        RetVal = tmp
                    End If

                    RetVal = RetVal
                    Return RetVal

                End Function
                '
                '   For the API command, need to run WR and then AC after the setting wait 2 sec
                '   after WR to allow the settings can be applied.
                '
                '   return TRUE if Command was Sent and Received properly
                '
                Public Shared Function ApplyAPICommand(ByRef _ncd As NCDController, ByVal safe As Boolean) As Boolean
                    '
                    ' version for no coordinator
                    '
                    Dim RetVal As Boolean = False

                    'Command = WR Expecting a response from the remote
                    Dim CC1 As Boolean = False
                    Dim CC2 As Boolean = False
                    ' Length 4 covers the frame type, the byte in the frame ID position (&H5C
                    ' here, &H5D in the second frame) and two command bytes. These IDs differ from
                    ' the &HED used by PutAPICommand and the &H5B used by reads.
                    Dim BA As New ArrayList
                    BA.Add(&H7E)
                    BA.Add(0)
                    BA.Add(4)
                    BA.Add(9)           ' Send Frame with no ack...
                    BA.Add(&H5C)
                    BA.Add(&H57)
                    BA.Add(&H52)
                    Dim RV As ResponseData
                    '
                    '   WR Command
                    '
                    RV = CommandSend(_ncd, BA)
                    ' The second frame is sent even when this reply is invalid; each outcome is
                    ' only recorded in CC1 or CC2 and combined at the end.
                    If RV.Valid Then
                        Debug.Print("------------------------------------------------Command 1 Sent")
                        CC1 = True
                    Else
                        Debug.Print("------------------------------------------------Command 1 Failed")
                    End If
                    '
                    '   AC Command
                    '   Wait a moment
                    If safe = True Then _ncd.Sleep(2000)

                    Dim BB As New ArrayList
                    BB.Add(&H7E)
                    BB.Add(0)
                    BB.Add(4)
                    BB.Add(9)           ' Send Frame with no ack...
                    BB.Add(&H5D)
                    BB.Add(&H41)
                    BB.Add(&H43)
                    Dim RV2 As ResponseData

                    RV2 = CommandSend(_ncd, BB)

                    If safe = True Then _ncd.Sleep(2000)

                    If RV2.Valid Then
                        Debug.Print("------------------------------------------------Command 2 Sent")
                        CC2 = True
                    Else
                        Debug.Print("------------------------------------------------Command 2 Failed")
                    End If

                    If (CC1 = True) And (CC2 = True) Then
                        RetVal = True

                    End If

                    RetVal = RetVal
                    Return RetVal

                End Function
                '
                '   Long Range 868MHz Mode
                '
                Public Shared Function SetLongRange868MHzMode(ByRef _ncd As NCDController) As APIReturnValue
                    ' Sends nothing and always returns Nothing, so callers must test for Nothing
                    ' before reading Success.
                    Dim RV As APIReturnValue = Nothing
                    Return RV

                End Function
                '
                '   Get an API Command Value from the radio
                '
                '   Returns new APIReturnValue Class
                '
                Public Shared Function GetAPICommand(ByRef _ncd As NCDController, ByVal ATCommand As String) As APIReturnValue
                    ' RV starts with Success False and no Values; both are set only from a valid
                    ' reply.
                    Dim RV As New APIReturnValue
                    Dim BA As New ArrayList

                    RV.Success = False
                    BA.Add(&H7E)
                    BA.Add(0)
                    BA.Add(4)
                    ' Length 4 covers frame type 8, frame ID &H5B and the two command characters.
                    ' No parameter bytes follow, unlike PutAPICommand's set frame.
                    BA.Add(8)
                    BA.Add(&H5B)
                    BA.Add(Asc(Mid(ATCommand, 1, 1)))      ' AT Command
                    BA.Add(Asc(Mid(ATCommand, 2, 1)))      ' AT Command

                    Dim Response As ResponseData = CommandSend(_ncd, BA)

                    If Response.Valid Then
                        ' Through CommandSend, Values holds the last four payload bytes of the
                        ' reply.
                        RV.Values = Response.Data
                        RV.Success = True
                    End If

                    Return RV

                End Function
                '
                '   Get an API Command Value with a long response from the radio
                '
                '   Returns new APIReturnValue Class
                '
                Public Shared Function GetAPICommandLong(ByRef _ncd As NCDController, ByVal ATCommand As String) As APIReturnValue
                    Dim RV As New APIReturnValue
                    Dim BA As New ArrayList

                    RV.Success = False
                    BA.Add(&H7E)
                    BA.Add(0)
                    BA.Add(4)
                    BA.Add(8)
                    BA.Add(&H5B)
                    BA.Add(Asc(Mid(ATCommand, 1, 1)))      ' AT Command
                    BA.Add(Asc(Mid(ATCommand, 2, 1)))      ' AT Command

                    ' The request is identical to GetAPICommand's; only the reply parsing differs,
                    ' since CommandSendLong keeps every payload byte after the sixth rather than
                    ' the last four.
                    Dim Response As ResponseData = CommandSendLong(_ncd, BA)

                    If Response.Valid Then
                        RV.Values = Response.Data
                        RV.Success = True
                    End If

                    Return RV

                End Function
                '
                '   Add the check sum, send the frame and read back the response frame
                '
                Public Shared Function CommandSend(ByRef _ncd As NCDController, ByVal Command As ArrayList) As ResponseData
                    ' A 50 ms pause before each write spaces consecutive frames, since every API
                    ' frame in this class passes through here or through CommandSendLong.
                    _ncd.Sleep(50)
                    Dim CheckSum As Integer = 0
                    Dim Frame() As Byte
                    Dim RD As ResponseData
                    Dim Received As ArrayList
                    Dim StartByte, LenHigh, LenLow, FrameLength, FrameType As Integer
                    Dim Payload As ArrayList
                    Dim FrameCheckSum As Integer
                    Dim CompleteFrame() As Byte
                    Dim DataStart As Integer
                    Dim DataBytes() As Byte

                    ' The checksum covers every byte after the start byte and the two length bytes
                    ' and equals 255 minus the low byte of their sum. For the WR frame in
                    ' ApplyAPICommand: 9 + 92 + 87 + 82 = 270, 270 Mod 256 = 14, checksum 241.
                    ' Command.Add changes the caller's ArrayList, so each send needs a freshly
                    ' built list.
                    For k = 3 To Command.Count - 1
                        CheckSum = CheckSum + Command(k)
                    Next
                    CheckSum = 255 - (CheckSum Mod 256)
                    Command.Add(CheckSum)

                    ReDim Frame(Command.Count - 1)
                    For k = 0 To Command.Count - 1
                        ' Each entry is narrowed to a byte here, so every value in the list, LEN
                        ' included, must lie within 0 to 255.
                        Frame(k) = Command(k)
                    Next
                    WriteBytes(_ncd, 0, Frame)

                    RD = New ResponseData
                    Received = New ArrayList
                    RD.Valid = False
                    Received.Clear()

                    ' ReadByte returning -1 is treated as no byte. A wrong start byte also purges
                    ' the input, so leftover bytes are dropped before the next exchange.
                    StartByte = _ncd.ReadByte()
                    If StartByte <> &H7E Then
                        _ncd.Purge()
                        Return RD
                    Else
                        Received.Add(StartByte)
                        LenHigh = _ncd.ReadByte()
                        LenLow = _ncd.ReadByte()
                        If (LenHigh = -1) Or (LenLow = -1) Then
                            Return RD
                        Else
                            Received.Add(LenHigh)
                            Received.Add(LenLow)
                            ' FrameLength counts the bytes after the length field, the frame type
                            ' included and the checksum excluded; high 0 and low 9 give 9.
                            FrameLength = (LenHigh * 256) + LenLow
                            FrameType = _ncd.ReadByte()
                            Received.Add(FrameType)
                            ' Only a reply of type &H88 is parsed. Any other type returns Valid
                            ' False without purging, so the rest of that frame stays in the input.
                            If FrameType <> &H88 Then
                                Return RD
                            Else
                                Payload = New ArrayList
                                ' The frame type was already read, hence FrameLength - 1 payload
                                ' bytes; a -1 at any point abandons the frame with Valid False.
                                For k = 1 To FrameLength - 1
                                    Dim B As Integer = _ncd.ReadByte()
                                    If B <> -1 Then
                                        Payload.Add(B)
                                        Received.Add(B)
                                    Else
                                        Return RD
                                    End If
                                Next
                                FrameCheckSum = _ncd.ReadByte()
                                If FrameCheckSum = -1 Then
                                    Return RD
                                Else
                                    ' CompleteFrame holds the whole reply, from the start byte
                                    ' through the checksum.
                                    Received.Add(FrameCheckSum)
                                    ReDim CompleteFrame(Received.Count - 1)
                                    For k = 0 To Received.Count - 1
                                        CompleteFrame(k) = Received(k)
                                    Next
                                    Debug.Print("Total Frame Length: " & FrameLength.ToString)
                                    Debug.Print(" Est. Frame Length: " & (FrameLength - 5).ToString)
                                    ' Payload holds FrameLength - 1 bytes, so starting at
                                    ' FrameLength - 5 leaves exactly the last four bytes.
                                    ' FrameLength 9 gives a payload of 8 and data from indices 4
                                    ' to 7, and FrameLength 5 gives all four payload bytes.
                                    DataStart = FrameLength - 5
                                    ReDim DataBytes(Payload.Count - 1 - DataStart)
                                    For k = DataStart To Payload.Count - 1
                                        DataBytes(k - DataStart) = Payload(k)
                                    Next
                                    RD.Data = DataBytes
                                    RD.CompleteFrame = CompleteFrame
                                    RD.Valid = True
                                    Return RD
                                End If
                            End If
                        End If
                    End If

                End Function
                '
                '   Add the check sum, send the frame and read back a long response frame
                '
                Public Shared Function CommandSendLong(ByRef _ncd As NCDController, ByVal Command As ArrayList) As ResponseData
                    ' Same pause, checksum, write and reply framing as CommandSend; only the
                    ' extraction of data bytes differs.
                    _ncd.Sleep(50)
                    Dim CheckSum As Integer = 0
                    Dim Frame() As Byte
                    Dim RD As ResponseData
                    Dim Received As ArrayList
                    Dim StartByte, LenHigh, LenLow, FrameLength, FrameType As Integer
                    Dim Payload As ArrayList
                    Dim FrameCheckSum As Integer
                    Dim CompleteFrame() As Byte
                    Dim DataLength As Integer
                    Dim DataBytes() As Byte

                    For k = 3 To Command.Count - 1
                        CheckSum = CheckSum + Command(k)
                    Next
                    CheckSum = 255 - (CheckSum Mod 256)
                    Command.Add(CheckSum)

                    ReDim Frame(Command.Count - 1)
                    For k = 0 To Command.Count - 1
                        Frame(k) = Command(k)
                    Next
                    WriteBytes(_ncd, 0, Frame)

                    RD = New ResponseData
                    Received = New ArrayList
                    RD.Valid = False
                    Received.Clear()

                    StartByte = _ncd.ReadByte()
                    If StartByte <> &H7E Then
                        _ncd.Purge()
                        Return RD
                    Else
                        Received.Add(StartByte)
                        LenHigh = _ncd.ReadByte()
                        LenLow = _ncd.ReadByte()
                        If (LenHigh = -1) Or (LenLow = -1) Then
                            Return RD
                        Else
                            Received.Add(LenHigh)
                            Received.Add(LenLow)
                            FrameLength = (LenHigh * 256) + LenLow
                            FrameType = _ncd.ReadByte()
                            Received.Add(FrameType)
                            If FrameType <> &H88 Then
                                Return RD
                            Else
                                Payload = New ArrayList
                                For k = 1 To FrameLength - 1
                                    Dim B As Integer = _ncd.ReadByte()
                                    If B <> -1 Then
                                        Payload.Add(B)
                                        Received.Add(B)
                                    Else
                                        Return RD
                                    End If
                                Next
                                FrameCheckSum = _ncd.ReadByte()
                                If FrameCheckSum = -1 Then
                                    Return RD
                                Else
                                    Received.Add(FrameCheckSum)
                                    ReDim CompleteFrame(Received.Count - 1)
                                    For k = 0 To Received.Count - 1
                                        CompleteFrame(k) = Received(k)
                                    Next
                                    Debug.Print("Total Frame Length: " & FrameLength.ToString)
                                    Debug.Print(" Est. Frame Length: " & (FrameLength - 7).ToString)
                                    ' The data are the payload bytes after the first six. With
                                    ' FrameLength 14 the payload has 13 bytes, DataLength is 7,
                                    ' and the data come from indices 6 to 12, the seven values
                                    ' GetAvailableFrequencies requires.
                                    DataLength = FrameLength - 7
                                    ReDim DataBytes(DataLength - 1)
                                    For k = 0 To DataLength - 1
                                        DataBytes(k) = Payload(k + 6)
                                        Debug.Print(k.ToString & " " & Payload(k + 6).ToString)
                                    Next
                                    RD.Data = DataBytes
                                    RD.CompleteFrame = CompleteFrame
                                    RD.Valid = True
                                    Return RD
                                End If
                            End If
                        End If
                    End If

                End Function

                ''' <summary>
                ''' Fixed seven-byte buffer, filled only when GetAvailableFrequencies sees exactly
                ''' seven values; otherwise it stays zero.
                ''' </summary>
                Public Class AFReturnValue
                    Public Success As Boolean
                    Public Values(6) As Byte
                End Class
                ''' <summary>
                ''' Eight bytes: the SH half in indices 0 to 3 and the SL half in 4 to 7.
                ''' </summary>
                Public Class SNReturnValue

                    Public Success As Boolean
                    Public Values(7) As Byte
                End Class
                ''' <summary>
                ''' Values is Nothing until GetATCommand assigns the reply without its trailing
                ''' &amp;HD.
                ''' </summary>
                Public Class ATReturnValue

                    Public Success As Boolean
                    Public Values() As Byte

                End Class
                ''' <summary>
                ''' Values is Nothing until a valid reply's data are assigned, so with Success False
                ''' it may still be Nothing.
                ''' </summary>
                Public Class APIReturnValue

                    Public Success As Boolean
                    Public Values() As Byte

                End Class
            End Class
            ''' <summary>
            ''' Per-call result of CommandSend and CommandSendLong, unlike the all-Shared
            ''' SensorConfiguration.ResponseData. Those two methods set CompleteFrame, Data and
            ''' Valid and leave Addr unset.
            ''' </summary>
            Public Class ResponseData

                Public CompleteFrame As System.Array
                Public Addr As System.Array
                Public Data As System.Array
                Public Valid As Boolean

            End Class
            Partial Public Class Modem

            End Class

        End Class

    End Class
End Class
