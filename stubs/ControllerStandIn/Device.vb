' The memories and answers of the controller stand-in (see Server.vb for what it is). R = reply length in bytes.
' API payloads:
'   FE 21 → 1 (85 run, 86 configuration)      FE 21 8C 56 d → 1 (d seconds of configuration mode; 0 ends, 255 keeps)
'   FE 21 8C 63 / FE 21 8C C7 (reboot) → none  FE F8 / FE F9 (E3C all) → none      FE FC dev → 2
'   FE 32 H L n → n+1 from internal EEPROM (1 KiB)   FE 33 H L data → 1 (0x55)
'   FE 34 H L n [00] → n from external FRAM (64 KiB)  FE 35 H L data → 1, stores at most the 16 data bytes of one
'     block (the FRAM editor sends 16; ProXR's relay record, address and status writes send 16 and a 00 that is not data)
'   FE 35 00 H L + 16 + 00 (OLED store) → 1
'   FE 34 a n / FE 35 a n → n+1 and FE 36 a data → 1: the 1-byte-address memory (256 bytes)
'   FE 96+ch → 1, FE 9E+ch → 2, FE A6 → 8, FE A7 → 16 (A/D, also raw)
'   FE C0+n [ch] (AD1216 boards 0-2, 16 12-bit inputs each): n 0-2 → 16 (8-bit), 3/11/16 ch → 1, 4-6 → 32 and
'     7/15/17 ch → 2 (12-bit, low byte first), 8-10 → 18 and 12-14 → 34 (FE, the 8- or 12-bit data, low byte of the sum)
'   BD port FD cmd bank [relay group | hi lo] → 2 status bytes [relays 9-16, relays 1-8], kept in FRAM at
'     (port-1)*16 + (bank-1)*2; bank 0 = all eight banks
'   FD 0D ... (timers), FD 11 s, FD 12 o, FD 13 → 1      FD 0E ... (macros) → 4
'   FD 14 op n (counter n 1-16: op 0 reset, 1 up, 2 down, 3 read) → 2, value MSB first
'   BD 00 → 6 [source COM, COM0 port, COM1 port, COM2 port, SetI2CPort, speed]   BD p → 1 (selects I2C port p)
'   BD port C0 00 00 → the port's device addresses (00 when none)
'   BD 00 D0 → 14 (the six of BD 00, then SSP1CON1 SSP2CON1 SSP1CON2 SSP2CON2 SSP1CON3 SSP2CON3 SSP1STAT SSP2STAT
'     as a healthy bus has them)   BD 00 D1 (clear the I2C ports) / BD 00 D2 (start them again) → 1
'   BE addr reg data.. 00 → 1 (stores from reg in the device's register file on the selected port)
'   BF addr n 00 → n (from the last register written)      BC FF 00 → 1 (port)   BC p 00 → 1
'   BC port+50 cnt addr*2 data.. 00 → 1     BC port+50 1 addr*2+1 n → n+1 (status, data)
'   Devices at 48-4B are 16-bit converters (ADS1115, ADS7828): one word per register or command byte.
'   35 06 s e scale / 35 07 s e scale → 2 per channel s..e, MSB first (PR53-6, PR53-7; also 09 PR53-9, 19 PR53-25)
'   35 0E/19/21 s e H L → 1 (sets outputs s..e of a PR53-14, PR53-25, PR53-33), in the same form as 35 08 below
'   35 08 00 → 8 (the four PR53-8 outputs, MSB first)   35 08 01 ch H L → 1 (sets output ch). The 35 08 form
'     is this stand-in's own, in the same "35 product ..." form as the other PR53 boards; the program's
'     PR53-8 screen (NCDLib.Enterprise.Device.PR53_8) sends it.
'   35 0B 00 → 7 (PR53-11 identity)   35 0B s e → 3 per channel (mA, 24 bits MSB first)
'   14 00 y (OLED page) → 1      00 03 lo hi → 17 (FRAM block + checksum)      00 04 lo hi + 16 + cks → none
'   anything else → 1 (0x55), logged as not known to the stand-in
' Raw: FE 21 → 1, FE F6 → 4, FE 96..A7 as above, FE 06 x and FE 07 ch lvl (PWM) → none, 00 01 blk / 00 03 lo hi → 17 (EEPROM / FRAM
'   block + checksum), 00 02 blk + 16 + cks / 00 04 lo hi + 16 + cks → 1 (0x55).
' Radio (7E frames, checksum FF - sum): AT 08 id c1 c2 → 88 id c1 c2 00 value; AT 09 id c1 c2 value → stored,
'   88 id c1 c2 00; AT 09 without value (AC, WR) → none; TX 10 to a listed sensor → 90 from it with 15 bytes
'   (values from index 7, the remote configuration reads F7 cmd 00 00 0D 00 and sets F7 cmd x x x a b c d).
' Seed values come from standin-data.txt beside the program; nothing is saved.
Namespace ControllerStandIn

    Friend Class Device
        Private Shared ReadOnly Ack As Byte() = {&H55}
        Private ReadOnly EEPROM(1023) As Byte
        Private ReadOnly FRAM(65535) As Byte
        Private ReadOnly Small(255) As Byte
        Private ReadOnly Counters(16) As Integer
        Private ConfigUntil As DateTime = DateTime.MinValue
        Private SelectedPort As Integer = 1
        Private ReadOnly Devices As New Dictionary(Of Integer, Byte())
        Private ReadOnly Registers As New Dictionary(Of Integer, Byte())
        Friend ReadOnly Values As New Dictionary(Of String, Integer())
        Private ReadOnly AT As New Dictionary(Of String, Byte())
        Private ReadOnly Sensors As New List(Of Sensor)
        Private NextSensor As Integer
        Private Configuring As Boolean
        Private ReadOnly Random As New Random()

        Public Sub New(DataFile As String)
            For Each Key In {"pr53-6", "pr53-7", "pr53-8", "pr53-9", "pr53-11", "pr53-25", "ad"}
                Values(Key) = New Integer(7) {}
            Next
            Values("pr53-11-id") = {1, 20, 4, 1, 0, 0, 0}
            Values("ad1216") = New Integer(47) {}
            If Not File.Exists(DataFile) Then
                Server.Log("No " & DataFile & ": memories start empty")
                Exit Sub
            End If
            For Each Line In File.ReadAllLines(DataFile)
                Dim T As String() = Line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If T.Length < 2 OrElse T(0).StartsWith("#") Then Continue For
                Dim Numbers As Integer() = {}
                If T(0) <> "modem" AndAlso T(0) <> "sensor" Then Numbers = T.Skip(1).Select(Function(X) If(X.StartsWith("0x"), Convert.ToInt32(X.Substring(2), 16), CInt(X))).ToArray
                Select Case T(0).ToLower
                    Case "eeprom", "fram"
                        Dim Memory As Byte() = If(T(0).ToLower = "eeprom", EEPROM, FRAM)
                        For I = 1 To Numbers.Length - 1
                            Memory(Numbers(0) + I - 1) = CByte(Numbers(I))
                        Next
                    Case "i2c"
                        Devices(Numbers(0)) = Numbers.Skip(1).Select(Function(X) CByte(X)).ToArray
                    Case "modem"
                        AT(T(1)) = HexBytes(T(2))
                    Case "sensor"
                        Sensors.Add(New Sensor With {.Address = HexBytes(T(1)), .Type = CInt(T(2)), .Node = CByte(T(3)), .Data = HexBytes(T(4))})
                    Case Else
                        Values(T(0).ToLower) = Numbers
                End Select
            Next
        End Sub

        Private Shared Function HexBytes(Text As String) As Byte()
            Return Enumerable.Range(0, Text.Length \ 2).Select(Function(I) Convert.ToByte(Text.Substring(I * 2, 2), 16)).ToArray
        End Function

        Private Shared Function Read(Memory As Byte(), Address As Integer, Count As Integer) As Byte()
            Return Enumerable.Range(0, Count).Select(Function(I) Memory((Address + I) Mod Memory.Length)).ToArray
        End Function

        Private Shared Sub Write(Memory As Byte(), Address As Integer, Data As IEnumerable(Of Byte))
            Dim I As Integer = 0
            For Each B In Data
                Memory((Address + I) Mod Memory.Length) = B
                I += 1
            Next
        End Sub

        Private Shared Function WithChecksum(Block As Byte()) As Byte()
            Return Block.Concat({CByte(Block.Sum(Function(X) CInt(X)) And &HFF)}).ToArray
        End Function

        Private Function Mode() As Byte
            Return If(DateTime.Now < ConfigUntil, 86, 85)
        End Function

        ''' <summary>Reply payload to an API payload, or Nothing for the commands that get no reply.</summary>
        Public Function Api(P As Byte(), ByRef Note As String) As Byte()
            SyncLock Me
                Dim Reply As Byte() = Nothing
                Try
                    Select Case P(0)
                        Case &HFE : Reply = Setup(P)
                        Case &HBD : Reply = If(P.Length >= 5 AndAlso P(2) = &HFD, Relay(P), I2CPort(P))
                        Case &HFD : Reply = ProXR(P)
                        Case &HBE, &HBF, &HBC : Reply = I2CBus(P)
                        Case &H35 : Reply = PR53(P)
                        Case &H14 : Reply = Ack
                        Case 0
                            Reply = Raw(P)
                            If P(1) = 4 Then Return Nothing
                    End Select
                Catch ex As Exception
                    Reply = Nothing
                End Try
                If Reply Is Nothing AndAlso Not Silent(P) Then
                    Note = ", not known to the stand-in"
                    Reply = Ack
                End If
                Return Reply
            End SyncLock
        End Function

        ''' <summary>Commands that the program sends without reading a reply.</summary>
        Private Function Silent(P As Byte()) As Boolean
            If P.Length < 2 OrElse P(0) <> &HFE Then Return False
            If P(1) = &HF8 OrElse P(1) = &HF9 Then Return True
            If P.Length = 6 AndAlso P(1) = &H21 AndAlso P(2) = &H8C AndAlso P(3) = &H56 Then Return True ' frmKFX's lock
            Return P.Length = 4 AndAlso P(1) = &H21 AndAlso P(2) = &H8C AndAlso (P(3) = &H63 OrElse P(3) = &HC7)
        End Function

        Private Function Setup(P As Byte()) As Byte()
            Dim Address As Integer = If(P.Length >= 4, P(2) * 256 + P(3), 0)
            Select Case P(1)
                Case &H21
                    If P.Length = 2 Then Return {Mode()}
                    If P.Length = 5 AndAlso P(2) = &H8C AndAlso P(3) = &H56 Then
                        ConfigUntil = If(P(4) = 0, DateTime.MinValue, If(P(4) = 255, DateTime.MaxValue, DateTime.Now.AddSeconds(P(4))))
                        Return {Mode()}
                    End If
                    If Silent(P) Then ConfigUntil = DateTime.MinValue ' a reboot leaves configuration mode
                Case &H32 : If P.Length = 5 Then Return Read(EEPROM, Address, P(4) + 1)
                Case &H33 : If P.Length > 4 Then Write(EEPROM, Address, P.Skip(4)) : Return Ack
                Case &H34
                    If P.Length = 4 Then Return Read(Small, P(2), P(3) + 1)
                    Return Read(FRAM, Address, P(4))
                Case &H35
                    If P.Length <= 4 Then Return Read(Small, P(2), If(P.Length = 4, P(3), 0) + 1) ' FE 35 a [n]: frmKFX
                    If P.Length = 22 AndAlso P(2) = 0 Then Return Ack ' OLED image store (3-byte address), not kept
                    Write(FRAM, Address, P.Skip(4).Take(16))
                    Return Ack
                Case &H36 : Write(Small, P(2), P.Skip(3)) : Return Ack
                Case &HFC : Return {&H55, P(2)}
                Case &H96 To &HA7 : Return AD(P(1))
                Case &HC0 To &HD1 : Return AD1216(P(1) - &HC0, P)
            End Select
            Return Nothing
        End Function

        Private Function AD(C As Integer) As Byte()
            Dim V As Integer() = Values("ad")
            If C <= &H9D Then Return {CByte(V(C - &H96) >> 2 And &HFF)}
            If C <= &HA5 Then Return {CByte(V(C - &H9E) >> 8 And &HFF), CByte(V(C - &H9E) And &HFF)}
            If C = &HA6 Then Return V.Take(8).Select(Function(X) CByte(X >> 2 And &HFF)).ToArray
            Return V.Take(8).SelectMany(Function(X) {CByte(X >> 8 And &HFF), CByte(X And &HFF)}).ToArray
        End Function

        ''' <summary>AD1216 reply to FE C0+N: the board and the reply form of each N are in the two strings.</summary>
        Private Function AD1216(N As Integer, P As Byte()) As Byte()
            Dim Kind As Char = "BBBbWWWwCCCbDDDwbw"(N)
            Dim V As Integer() = Values("ad1216").Skip(16 * Val("012001200121012122"(N))).Take(16).ToArray
            If Kind = "b"c OrElse Kind = "w"c Then V = {V(P(2))}
            Dim R As New List(Of Byte)
            For Each X In V
                If "BbC".Contains(Kind) Then R.Add(CByte(X >> 4 And &HFF)) Else R.AddRange({CByte(X And &HFF), CByte(X >> 8 And &HFF)})
            Next
            If Kind = "C"c OrElse Kind = "D"c Then
                R.Insert(0, &HFE)
                R.Add(CByte(R.Sum(Function(X) CInt(X)) And &HFF))
            End If
            Return R.ToArray
        End Function

        Private Function Relay(P As Byte()) As Byte()
            Dim Banks As IEnumerable(Of Integer) = If(P(4) = 0, Enumerable.Range(1, 8), {CInt(P(4))})
            Dim First As Integer = -1
            For Each Bank In Banks
                Dim A As Integer = ((P(1) - 1) * 16 + (Bank - 1) * 2) And &HFFFF
                Dim V As Integer = FRAM(A) * 256 + FRAM(A + 1)
                Dim Lo As Integer = V And &HFF
                Select Case P(3)
                    Case 0 To 3
                        Dim Mask As Integer = 0
                        For R = System.Math.Max(1, CInt(P(5))) To System.Math.Min(16, CInt(P(5)) + P(6))
                            Mask = Mask Or (1 << (R - 1))
                        Next
                        If P(3) = 0 Then V = V And Not Mask
                        If P(3) = 1 Then V = V Or Mask
                        If P(3) = 2 Then V = V Xor Mask
                    Case 4 : V = V Xor &HFFFF
                    Case 5 : V = Reverse(V, 16)
                    Case 6 : V = (V << 1 Or V >> 15) And &HFFFF
                    Case 7 : V = (V >> 1 Or V << 15) And &HFFFF
                    Case 8 : V = (V And &HFF00) Or Reverse(Lo, 8)
                    Case 9 : V = (V And &HFF00) Or ((Lo << 1 Or Lo >> 7) And &HFF)
                    Case &HA : V = (V And &HFF00) Or ((Lo >> 1 Or Lo << 7) And &HFF)
                    Case &HB : V = P(5) * 256 + P(6)
                    Case &HC : V = Random.Next(65536)
                    Case &H10
                    Case Else : Return Nothing
                End Select
                FRAM(A) = CByte(V >> 8)
                FRAM(A + 1) = CByte(V And &HFF)
                If First < 0 Then First = A
            Next
            Return Read(FRAM, First, 2)
        End Function

        Private Shared Function Reverse(V As Integer, Bits As Integer) As Integer
            Dim R As Integer = 0
            For I = 0 To Bits - 1
                If (V And (1 << I)) <> 0 Then R = R Or (1 << (Bits - 1 - I))
            Next
            Return R
        End Function

        Private Function ProXR(P As Byte()) As Byte()
            Select Case P(1)
                Case &HD, &H11, &H12, &H13 : Return Ack
                Case &HE : Return {&H55, 0, 0, 0}
                Case &H14
                    Dim N As Integer = P(3)
                    If N < 1 OrElse N > 16 Then Return Nothing
                    If P(2) = 0 Then Counters(N) = 0
                    If P(2) = 1 Then Counters(N) = (Counters(N) + 1) And &HFFFF
                    If P(2) = 2 Then Counters(N) = System.Math.Max(0, Counters(N) - 1)
                    Return {CByte(Counters(N) >> 8), CByte(Counters(N) And &HFF)}
            End Select
            Return Nothing
        End Function

        Private Function I2CPort(P As Byte()) As Byte()
            If P.Length = 2 AndAlso P(1) = 0 Then
                Return {0, CByte(SelectedPort), 1, 1, CByte(SelectedPort), EEPROM((769 + SelectedPort) And &H3FF)}
            End If
            If P.Length = 2 Then
                SelectedPort = P(1)
                Return Ack
            End If
            If P(2) = &HC0 Then Return If(Devices.ContainsKey(P(1)), Devices(P(1)), {CByte(0)})
            If P(1) = 0 AndAlso P(2) = &HD0 Then Return I2CPort({&HBD, 0}).Concat(New Byte() {&H28, &H28, &H20, &H20, 0, 0, 8, 8}).ToArray
            If P(1) = 0 AndAlso (P(2) = &HD1 OrElse P(2) = &HD2) Then Return Ack
            Return Nothing
        End Function

        ''' <summary>Register file of one I2C device: 256 registers (bytes, or words at 48-4B), then the register pointer.</summary>
        Private Function RegisterFile(Port As Integer, Address As Integer) As Byte()
            Dim Key As Integer = Port * 256 + (Address And &HFF)
            If Not Registers.ContainsKey(Key) Then Registers(Key) = New Byte(256 * Width(Address)) {}
            Return Registers(Key)
        End Function

        Private Shared Function Width(Address As Integer) As Integer
            Return If(Address >= &H48 AndAlso Address <= &H4B, 2, 1)
        End Function

        Private Function I2CRead(Port As Integer, Address As Integer, Count As Integer) As Byte()
            Dim F As Byte() = RegisterFile(Port, Address)
            Dim P As Integer = F.Length - 1
            Dim R As Byte() = Enumerable.Range(0, Count).Select(Function(I) F((F(P) * Width(Address) + I) Mod P)).ToArray
            If P = 256 Then F(P) = CByte((F(P) + Count) And &HFF)
            Return R
        End Function

        Private Function I2CWrite(Port As Integer, Address As Integer, Data As Byte()) As Byte()
            Dim F As Byte() = RegisterFile(Port, Address)
            If Data.Length = 0 Then Return Ack
            Dim P As Integer = F.Length - 1
            F(P) = Data(0)
            For I = 1 To Data.Length - 1
                F((Data(0) * Width(Address) + I - 1) Mod P) = Data(I)
            Next
            Return Ack
        End Function

        Private Function I2CBus(P As Byte()) As Byte()
            Select Case P(0)
                ' The library ends BE with a 00 that is not data; the OLED's BE 3C 40 + 128 has none, and loses its last byte.
                Case &HBE : Return I2CWrite(SelectedPort, P(1), P.Skip(2).Take(P.Length - 3).ToArray)
                Case &HBF : Return I2CRead(SelectedPort, P(1), P(2))
            End Select
            If P.Length = 3 AndAlso P(1) = &HFF Then Return {CByte(SelectedPort)}
            If P.Length = 3 Then
                SelectedPort = P(1)
                Return Ack
            End If
            If P(1) < 50 Then Return Nothing
            If (P(3) And 1) = 1 Then Return Ack.Concat(I2CRead(P(1) - 50, P(3) >> 1, P(4))).ToArray
            Return I2CWrite(P(1) - 50, P(3) >> 1, P.Skip(4).Take(P(2) - 1).ToArray)
        End Function

        Private Function PR53(P As Byte()) As Byte()
            Select Case P(1)
                Case 14, 33 : If P.Length = 6 Then Return Ack
                Case 6, 7, 9, 11, 25
                    If P(1) = 25 AndAlso P.Length = 6 Then Return Ack
                    If P(1) = 11 AndAlso P(2) = 0 Then Return Values("pr53-11-id").Select(Function(X) CByte(X)).ToArray
                    Dim V As Integer() = Values("pr53-" & P(1).ToString)
                    Dim Width As Integer = If(P(1) = 11, 3, 2)
                    Dim R As New List(Of Byte)
                    For Ch = P(2) To P(3)
                        For I = Width - 1 To 0 Step -1
                            R.Add(CByte(V(Ch - 1) >> (8 * I) And &HFF))
                        Next
                    Next
                    Return R.ToArray
                Case 8
                    Dim V As Integer() = Values("pr53-8")
                    If P(2) = 0 Then Return V.Take(4).SelectMany(Function(X) {CByte(X >> 8 And &HFF), CByte(X And &HFF)}).ToArray
                    V(P(3) - 1) = P(4) * 256 + P(5)
                    Return Ack
            End Select
            Return Nothing
        End Function

        ''' <summary>Reply to a raw FE or block-protocol command (also the API block commands 00 03/00 04).</summary>
        Public Function Raw(C As Byte()) As Byte()
            SyncLock Me
                If C(0) = &HFE Then
                    If C(1) = &H21 Then Return {Mode()}
                    If C(1) = &HF6 Then Return {65, 4, 1, 0}
                    If C(1) = 6 OrElse C(1) = 7 Then Return Nothing
                    Return AD(C(1))
                End If
                Select Case C(1)
                    Case 1 : Return WithChecksum(Read(EEPROM, C(2) * 16, 16))
                    Case 2 : Write(EEPROM, C(2) * 16, C.Skip(3).Take(16))
                    Case 3 : Return WithChecksum(Read(FRAM, (C(2) + C(3) * 256) * 16, 16))
                    Case 4 : Write(FRAM, (C(2) + C(3) * 256) * 16, C.Skip(4).Take(16))
                End Select
                Return Ack
            End SyncLock
        End Function

        ''' <summary>Reply frame to a 7E radio frame body (without start, length and checksum), or Nothing.</summary>
        Public Function Radio(F As Byte()) As Byte()
            SyncLock Me
                If F.Length >= 4 AndAlso (F(0) = 8 OrElse F(0) = 9) Then
                    Dim Name As String = ChrW(F(2)) & ChrW(F(3))
                    Dim Head As Byte() = {&H88, F(1), F(2), F(3), 0}
                    If F.Length > 4 Then
                        AT(Name) = F.Skip(4).ToArray
                        If Name = "ID" Then Configuring = False
                        Return Sensor.Frame(Head)
                    End If
                    If F(0) = 9 Then Return Nothing
                    Return Sensor.Frame(Head.Concat(If(AT.ContainsKey(Name), AT(Name), New Byte(3) {})).ToArray)
                End If
                If F.Length >= 16 AndAlso F(0) = &H10 Then
                    Dim Target As Byte() = F.Skip(2).Take(8).ToArray
                    Dim S As Sensor = Sensors.FirstOrDefault(Function(X) X.Address.SequenceEqual(Target))
                    If S IsNot Nothing Then
                        Configuring = True
                        Return S.Configure(F.Skip(14).ToArray)
                    End If
                End If
                Return Nothing
            End SyncLock
        End Function

        ''' <summary>The next listed sensor's reading frame; only sensors on the modem's PAN ID are heard. On PAN 7BCD
        ''' (where the program looks for sensors in configuration mode) every sensor sends its "PGM" frame until the program
        ''' sends one of them a configuration packet; while that one is being configured none does, until the modem's PAN ID
        ''' is set again (the viewer sets it when its Setup screen closes and when it opens).</summary>
        Public Function NextSensorFrame() As Byte()
            SyncLock Me
                Dim Pan As Byte() = If(AT.ContainsKey("ID"), AT("ID"), {})
                For Tries = 1 To Sensors.Count
                    Dim S As Sensor = Sensors(NextSensor Mod Sensors.Count)
                    NextSensor += 1
                    If Pan.SequenceEqual({CByte(&H7B), CByte(&HCD)}) Then Return If(Configuring, Nothing, S.Announce())
                    If S.Settings(&H19).SequenceEqual(Pan) Then Return S.Reading()
                Next
                Return Nothing
            End SyncLock
        End Function
    End Class

    ''' <summary>One wireless sensor heard through the modem: its readings and its remote settings.</summary>
    Friend Class Sensor
        Public Address As Byte(), Type As Integer, Node As Byte, Data As Byte(), Counter As Byte
        ' Keyed by the read command: 19 PAN ID, 17 retries, 18 destination, 15 delay, 16 power, 1A change detection, 02 calibration.
        Public ReadOnly Settings As New Dictionary(Of Integer, Byte()) From {
            {&H19, {&H7F, &HFF}}, {&H17, {3}}, {&H18, {0, 0, 0, 0, 0, 0, &HFF, &HFF}}, {&H15, {0, 2, &H58}},
            {&H16, {4}}, {&H1A, {0, 0, 0, 0, 0}}, {2, {0, 0, 0, 0, 0}}}

        ''' <summary>A 7E frame around Body, checksum FF minus the low byte of the body's sum.</summary>
        Public Shared Function Frame(Body As Byte()) As Byte()
            Dim F As New List(Of Byte) From {&H7E, CByte(Body.Length >> 8), CByte(Body.Length And &HFF)}
            F.AddRange(Body)
            F.Add(CByte(255 - (Body.Sum(Function(X) CInt(X)) Mod 256)))
            Return F.ToArray
        End Function

        ''' <summary>A received-packet frame (90) from this sensor: address, FF FE, options, payload.</summary>
        Private Function Received(Payload As IEnumerable(Of Byte)) As Byte()
            Return Frame({CByte(&H90)}.Concat(Address).Concat({CByte(&HFF), CByte(&HFE), CByte(1)}).Concat(Payload).ToArray)
        End Function

        ''' <summary>Payload: 7F, node, firmware, battery (2), counter, type (2), reserved, readings.</summary>
        Public Function Reading() As Byte()
            Counter = CByte((Counter + 1) And &HFF)
            Return Received(New Byte() {&H7F, Node, 2, 3, &HE8, Counter, CByte(Type >> 8), CByte(Type And &HFF), 0}.Concat(Data))
        End Function

        ''' <summary>The frame of a sensor in configuration mode: "PGM" at payload index 7.</summary>
        Public Function Announce() As Byte()
            Return Received(New Byte() {&H7F, Node, 2, 3, &HE8, Counter, 0}.Concat(Text.Encoding.ASCII.GetBytes("PGM")))
        End Function

        ''' <summary>Answers a remote configuration packet: reads are 6 bytes (F7 cmd 00 00 0D 00), sets 9 (F7 cmd 00 00 00 a b c d).</summary>
        Public Function Configure(D As Byte()) As Byte()
            Dim Value As Byte() = {}
            If D.Length = 6 AndAlso D(0) = &HF7 AndAlso Settings.ContainsKey(D(1)) Then Value = Settings(D(1))
            If D.Length = 9 AndAlso D(0) = &HF7 Then
                Select Case D(1)
                    Case 1 : Settings(&H18) = {0, 0, 0, 0, 0, 0, &HFF, &HFF}
                    Case 2
                        Node = D(5)
                        Settings(&H15) = {D(6), D(7), D(8)}
                    Case 3 : Array.Copy(D, 5, Settings(&H18), 4, 4)
                    Case 4 : Settings(&H16) = {D(5)}
                    Case 5 : Settings(&H19) = {D(5), D(6)}
                    Case 6 : Settings(&H17) = {D(6)}
                End Select
            End If
            ' Seven header bytes, then the value padded to eight bytes (the program reads from index 7).
            Return Received(New Byte() {&H7C, Node, D(0), D(1), 0, 0, 0}.Concat(Value).Concat(New Byte(7 - Value.Length) {}))
        End Function
    End Class

End Namespace
