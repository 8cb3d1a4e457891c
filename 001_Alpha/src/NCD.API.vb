Imports System.ComponentModel
Imports System.IO.Ports
Imports NCDEnterprise

Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API

            ''' <summary>
            ''' Reads one frame from the controller, byte by byte, and returns it decoded. Valid
            ''' ends True only when every structural check passes and, unless SelectedAddress is
            ''' "None", all eight address bytes match. Run is True on return only for frames that
            ''' reached the decode stage or matched the test pattern. Unknown marks a sensor type
            ''' with no case, or a decode that threw.
            ''' </summary>
            Public Shared Function SensorDataCapture(ByRef _ncd As NCDEnterprise.NCDController, SelectedAddress As String) As SensorData
                ' RtnData is new on every call, so its flags always start from the defaults set
                ' just below. Only the shared TypeData fields carry over between calls.
                Dim RtnData As New SensorData
                ' TempArrayList collects the bytes of the frame in the order they arrive, starting
                ' with the header. It is turned into CompleteFrame only after the checksum has
                ' been read, so its fixed positions depend on every earlier append happening in
                ' this exact order.
                Dim TempArrayList As New ArrayList

                'INIT
                RtnData.Valid = False
                ' Run stays False through every structural rejection below. Only two paths set it
                ' True: the test-pattern branch and the end of the header decode.
                RtnData.Run = False
                ' Unknown is set only inside the decode stage, either by Case Else or by the
                ' Catch. Any frame that stops before the Select returns with Unknown False.
                RtnData.Unknown = False
                TempArrayList.Clear()

                'READ VALUE
                Dim _HeaderByte As Integer = _ncd.ReadByte
                ' A -1 from a failed read also fails this test and ends in the purge branch.
                If _HeaderByte = 126 Then
                    ' The header goes in first, so position 0 of CompleteFrame is always 126. The
                    ' fixed positions used later, such as 22 to 24 for the test pattern and 12 to
                    ' 14 for the single bytes, count from this entry.
                    TempArrayList.Add(_HeaderByte)

                    'READ VALUE
                    Dim _MSB As Integer = _ncd.ReadByte
                    ' Both length bytes are read before either one is checked. The second read is
                    ' therefore attempted even when the first has already returned -1.
                    Dim _LSB As Integer = _ncd.ReadByte

                    ' Every read in this method treats -1 as a failed read, and each one is
                    ' checked before the frame goes further.
                    If (_MSB = -1 Or _LSB = -1) Then
                        ' A failed length read returns a result with Valid False, Run False and no
                        ' Addr, Data or CompleteFrame. Whatever part of the frame is still pending
                        ' is left for the next call.
                        System.Diagnostics.Debug.Print("---------------------ERROR MSB LSB REJECTION")
                        GoTo ExitFunction

                    Else
                        ' The two length bytes are stored at positions 1 and 2 of CompleteFrame.
                        ' From here on the length itself lives only in _ADDED_MSB_LSB.
                        TempArrayList.Add(_MSB)
                        TempArrayList.Add(_LSB)

                        ' The two bytes form a big-endian length. MSB 0 with LSB 40 gives 40, and
                        ' MSB 1 with LSB 0 gives 256. The length covers the frame ID, the 8
                        ' address bytes, the three single bytes and the payload. It does not cover
                        ' the header, the length bytes or the checksum.
                        Dim _ADDED_MSB_LSB As Integer = ((_MSB * 256) + _LSB)
                        ' Lengths of 192 and up are refused before any more bytes are consumed.
                        ' This caps the payload read at 179 bytes, which is 191 minus 12.
                        If (_ADDED_MSB_LSB >= 192) Then
                            RtnData.Valid = False
                            ' A length of 191 passes and 192 fails. With an MSB of 1 the total is
                            ' already at least 256, so every LSB fails. Only an MSB of 0 can pass.
                            System.Diagnostics.Debug.Print("---------------------ERROR 1: REJECTED")
                            GoTo ExitFunction
                        End If

                        'READ FRAME ID
                        Dim _FRAMEID As Integer = _ncd.ReadByte
                        ' The frame ID goes to position 3 of CompleteFrame. Since only 144 gets
                        ' past the check below, any frame that reaches CompleteFrame carries 144
                        ' at that position.
                        TempArrayList.Add(_FRAMEID)
                        ' Only frame ID 144 is parsed, and a -1 read also fails here. The bytes
                        ' already collected are dropped with the local lists on exit.
                        If (_FRAMEID <> 144) Then
                            GoTo ExitFunction
                        End If

                        'Create Temp Address Array
                        Dim AddressArraybyte(7) As Byte
                        ' TempAddress holds only the address bytes, kept apart from TempArrayList
                        ' so the copy into AddressArraybyte can use indexes 0 to 7 directly.
                        ' Inside TempArrayList the same bytes sit at positions 4 to 11.
                        Dim TempAddress As New ArrayList
                        'Get Enough Address Bytes
                        For i As Integer = 1 To 8
                            ' The loop stops at the first -1. TempAddress therefore has all eight
                            ' entries only when the loop finishes, and the copy step further down
                            ' depends on that.
                            Dim _ReadData As Integer = _ncd.ReadByte
                            If _ReadData <> -1 Then
                                ' This is the i-th address byte, stored at index i minus 1. The
                                ' first byte received is the one compared against the first hex
                                ' pair of SelectedAddress.
                                TempAddress.Add(_ReadData)
                                ' Every byte read is also appended to TempArrayList, so
                                ' CompleteFrame stays in arrival order.
                                TempArrayList.Add(_ReadData)
                            Else
                                System.Diagnostics.Debug.Print("---------------------ERROR ADDRESS REJECTION")
                                GoTo ExitFunction
                            End If
                        Next

                        'Get Reserved 1 Byte
                        Dim Reserved1 As Integer = _ncd.ReadByte
                        ' This first single byte lands at position 12 of CompleteFrame. It is
                        ' appended before its -1 check. On rejection the local lists are
                        ' discarded, so the order only matters for frames that go on.
                        TempArrayList.Add(Reserved1)
                        If (Reserved1 = -1) Then
                            System.Diagnostics.Debug.Print("---------------------ERROR RESERVED 1 REJECTION")
                            GoTo ExitFunction
                        End If

                        'Get Reserved 1 Byte
                        Reserved1 = _ncd.ReadByte
                        ' Reusing Reserved1 overwrites the position-12 value, and this byte is
                        ' stored at position 13. Type 27 reads Reserved1 later, so it sees this
                        ' byte and not the one before it.
                        TempArrayList.Add(Reserved1)
                        If (Reserved1 = -1) Then
                            GoTo ExitFunction
                        End If

                        'Get Reserved 2 Byte
                        Dim Reserved2 As Integer = _ncd.ReadByte
                        ' Reserved2 is kept only at position 14 of CompleteFrame. Nothing later in
                        ' the method reads the variable itself, so this byte matters only to
                        ' callers who inspect CompleteFrame.
                        TempArrayList.Add(Reserved2)
                        If (Reserved2 = -1) Then
                            System.Diagnostics.Debug.Print("---------------------ERROR RESERVED 2 REJECTION")
                            GoTo ExitFunction
                        End If

                        'Get Full Packet
                        Dim TempFullPacket As New ArrayList
                        ' This reads the frame length minus 12 payload bytes. The 12 are the frame
                        ' ID, the 8 address bytes and the three single bytes above. A length of 40
                        ' reads 28 bytes. A length of 12 or less makes the loop run zero times and
                        ' leaves the payload empty, which the payload-size check below refuses.
                        For i As Integer = 1 To (_ADDED_MSB_LSB - 12)
                            ' Index 0 of TempFullPacket corresponds to position 15 of
                            ' CompleteFrame. Adding 15 to any payload index gives its place in the
                            ' whole frame. That is how positions 22 to 24 used by the test-pattern
                            ' check map to payload bytes 7 to 9.
                            Dim _ReadData As Integer = _ncd.ReadByte
                            If _ReadData <> -1 Then
                                ' Payload bytes go to both lists: TempFullPacket for decoding and
                                ' TempArrayList for CompleteFrame.
                                TempFullPacket.Add(_ReadData)
                                TempArrayList.Add(_ReadData)
                            Else
                                System.Diagnostics.Debug.Print("---------------------ERROR FULL PACKET REJECTION")
                                GoTo ExitFunction
                            End If
                        Next

                        'Get Checksum
                        Dim _Checksum As Integer = _ncd.ReadByte
                        ' Unlike the earlier bytes, the checksum is tested for -1 before it is
                        ' appended. A failed checksum read therefore adds nothing to
                        ' TempArrayList.
                        If (_Checksum = -1) Then
                            System.Diagnostics.Debug.Print("---------------------ERROR CHECKSUM REJECTION")
                            GoTo ExitFunction
                        End If
                        ' The checksum becomes the last entry of CompleteFrame. For a length of 40
                        ' the frame is 44 bytes long and the checksum sits at index 43.
                        TempArrayList.Add(_Checksum)

                        'Get Device Address of Node
                        For i As Integer = 0 To 7
                            ' The copy runs only after every read has succeeded, so TempAddress
                            ' has all eight entries. Each entry is an Integer from ReadByte that
                            ' passed the -1 test, and it is narrowed to Byte here.
                            AddressArraybyte(i) = TempAddress(i)
                        Next

                        'Get No Address Packet Data
                        Dim TempPacketData(TempFullPacket.Count - 1) As Byte
                        ' With an empty payload, Count minus 1 is -1, which declares a zero-length
                        ' array, and this loop runs zero times. The payload-size check below then
                        ' rejects the frame before anything indexes into it.
                        For i As Integer = 0 To TempFullPacket.Count - 1
                            TempPacketData(i) = TempFullPacket(i)
                        Next

                        'If Test Mode Comms Check Wake Up Run Once Only
                        If _ADDED_MSB_LSB = 28 Then
                            ' The three positions are compared with 82, 85 and 78 in turn, and
                            ' only when all three match is Run set. A 28-byte frame with any other
                            ' bytes there goes through the normal decode.
                            If TempArrayList(22) = 82 Then
                                If TempArrayList(23) = 85 Then
                                    If TempArrayList(24) = 78 Then
                                        System.Diagnostics.Debug.Print("---------------------ERROR 2: REJECTED")
                                        ' Valid False and Run True together mark the test frame.
                                        ' Parsing continues: the address compare below can set
                                        ' Valid True again, and the Run branch afterwards clears
                                        ' it for good.
                                        RtnData.Valid = False
                                        RtnData.Run = True
                                    End If
                                End If
                            End If
                        End If

                        'Get Sensor Packet & Remove Address
                        Dim TempSensorPacketByte As Integer = TempFullPacket.Count - 10
                        ' The check needs at least 11 payload bytes, which is a frame length of 23
                        ' or more. A 10-byte payload gives 0 and is refused. An 11-byte payload
                        ' gives 1 and leaves a 2-byte sensor packet. A matched test frame has 16
                        ' payload bytes, so it passes.
                        If TempSensorPacketByte < 1 Then
                            RtnData.Valid = False
                            System.Diagnostics.Debug.Print("---------------------ERROR 3: REJECTED")
                            GoTo ExitFunction
                        End If

                        ' VB array bounds are inclusive, so this holds Count minus 9 bytes. A
                        ' 28-byte payload gives indices 0 to 18, which is 19 bytes: exactly
                        ' payload bytes 9 to 27.
                        Dim TempFullSensorPacket(TempSensorPacketByte) As Byte
                        ' TempFullPacketCount is the last payload index. Because the loop below
                        ' starts at 9, payload bytes 0 to 8 go only to TempPacketData and the
                        ' header fields. The sensor packet starts at payload byte 9.
                        Dim TempFullPacketCount As Integer = TempFullPacket.Count - 1
                        For i As Integer = 9 To TempFullPacketCount
                            ' The check above guarantees the sensor packet has at least two bytes.
                            ' Any decode case that reads only indexes 0 and 1 therefore cannot run
                            ' past the end.
                            TempFullSensorPacket(i - 9) = TempFullPacket(i)
                        Next

                        'Compare Address


                        If SelectedAddress <> "None" Then
                            'Manipulate Byte Data
                            Dim TempData(7) As Byte
                            ' SelectedAddress is read as 17 characters, two hex digits per address
                            ' byte, at 1-based positions 1, 3, 5, 7, then 10, 12, 14, 16.
                            ' Character 9 is skipped, so the text has the form AABBCCDD, one
                            ' separator character, then EEFF0011. The first pair is compared with
                            ' the first address byte received.
                            TempData(0) = Math.HexStringToDec(Mid(SelectedAddress, 1, 2))
                            ' Each pair is passed to Math.HexStringToDec and stored in a Byte
                            ' slot. A SelectedAddress shorter than 17 characters gives Mid shorter
                            ' or empty pieces for the later pairs.
                            TempData(1) = Math.HexStringToDec(Mid(SelectedAddress, 3, 2))
                            TempData(2) = Math.HexStringToDec(Mid(SelectedAddress, 5, 2))
                            TempData(3) = Math.HexStringToDec(Mid(SelectedAddress, 7, 2))
                            TempData(4) = Math.HexStringToDec(Mid(SelectedAddress, 10, 2))
                            TempData(5) = Math.HexStringToDec(Mid(SelectedAddress, 12, 2))
                            TempData(6) = Math.HexStringToDec(Mid(SelectedAddress, 14, 2))
                            ' TempData(7) comes from characters 16 and 17, so the text must be at
                            ' least 17 characters long for every pair to be complete.
                            TempData(7) = Math.HexStringToDec(Mid(SelectedAddress, 16, 2))
                            ' Valid is set first and cleared by any mismatching byte. The loop
                            ' compares all eight pairs without stopping, so the debug output
                            ' always shows the full comparison. A mismatch does not stop parsing:
                            ' the frame is still decoded and returned with Valid False.
                            RtnData.Valid = True


                            For i As Integer = 0 To 7
                                ' Each line prints the expected byte, then "=", then the received
                                ' byte, both in decimal. This lets the debug output be matched
                                ' against the first eight entries after the frame ID.
                                System.Diagnostics.Debug.Print(TempData(i).ToString + "=" + AddressArraybyte(i).ToString)
                                ' The bytes are compared in the same order they were received. An
                                ' address whose bytes are right but in a different order fails.
                                If TempData(i) <> AddressArraybyte(i) Then
                                    RtnData.Valid = False
                                    System.Diagnostics.Debug.Print("---------------------ERROR 4: REJECTED")
                                End If
                            Next

                            ' The verdict is printed once, after all eight pairs, so it reflects
                            ' the whole compare.
                            System.Diagnostics.Debug.Print("End Comparing Address" + RtnData.Valid.ToString)
                            ' Addr and Data are filled on both branches. A caller therefore gets
                            ' the received address and the full payload even when a mismatch has
                            ' left Valid False.
                            RtnData.Addr = AddressArraybyte
                            RtnData.Data = TempPacketData

                        Else
                            'We are not checking for the address
                            System.Diagnostics.Debug.Print("---------------------PARSE SUCCESSFUL")
                            ' Without a selected address, every frame that gets through the
                            ' structural checks is accepted here. This includes a matched test
                            ' frame, which the branch below then rejects.
                            RtnData.Addr = AddressArraybyte
                            RtnData.Data = TempPacketData
                            ' Valid True here can still be undone in two ways: the test-pattern
                            ' branch forces it False, and the Catch clears it if decoding throws.
                            RtnData.Valid = True
                        End If


                        'Get Complete Packet
                        Dim CompleteFrame(TempArrayList.Count - 1) As Byte
                        ' CompleteFrame runs from the header to the checksum, which is the length
                        ' plus 4 bytes. A length of 40 gives 44 entries.
                        For i As Integer = 0 To TempArrayList.Count - 1
                            CompleteFrame(i) = TempArrayList(i)
                        Next

                        ' Run is still False unless the test pattern matched. A matched test frame
                        ' takes the Else branch and is rejected whatever the address compare
                        ' decided.
                        If RtnData.Run = False Then


                            'Re-Combine Testing Consolidation
                            RtnData.CompletePayload = TempPacketData
                            ' Payload layout: byte 1 is the node ID, byte 2 the firmware, bytes 3
                            ' and 4 the battery, byte 5 the counter, and bytes 6 and 7 the sensor
                            ' type. Sensor data starts at byte 9. Bytes 0 and 8 are not decoded
                            ' here. CompletePayload keeps all of these bytes, while SensorPayload
                            ' starts at byte 9.
                            RtnData.NodeID = TempPacketData(1)
                            ' Firmware, like NodeID and Counter, is a single raw payload byte with
                            ' no scaling.
                            RtnData.Firmware = TempPacketData(2)
                            ' A raw battery value of 1000 gives "3.22 Volts". BatteryInt keeps the
                            ' same voltage as whole hundredths, so 3.22 V gives 322. Int
                            ' truncates, so a product that lands just under a whole number, such
                            ' as 321.9999, becomes 321.
                            RtnData.Battery = (Math.MSBLSB(TempPacketData(3), TempPacketData(4)) * 0.00322).ToString + " Volts"
                            RtnData.BatteryInt = Int((Math.MSBLSB(TempPacketData(3), TempPacketData(4)) * 0.00322) * 100)
                            ' The counter is stored exactly as received. It is not compared with
                            ' earlier frames here, so repeated or skipped counts are not detected
                            ' in this method.
                            RtnData.Counter = TempPacketData(5)
                            ' The sensor type is a 16-bit value. That is why numbers above 255,
                            ' such as 506 and 509, appear among the cases below.
                            RtnData.SensorType = Math.MSBLSB(TempPacketData(6), TempPacketData(7))
                            ' This prints only on the debug output and has no effect on the
                            ' result.
                            If RtnData.SensorType = 25 Then
                                Debug.Print("SENSOR TYPE 25 DETECTED")
                            End If
                            ' SensorPayload receives the same array that every case below indexes
                            ' as TempFullSensorPacket. Its index 0 is payload byte 9.
                            RtnData.SensorPayload = TempFullSensorPacket
                            ' Cases that append with + start from this empty string, so readings
                            ' never carry over from an earlier frame.
                            RtnData.SensorReadings = ""


                            ' CompleteFrame is attached only on this path. A matched test frame
                            ' returns without CompleteFrame, CompletePayload or any header field
                            ' set.
                            RtnData.CompleteFrame = CompleteFrame
                            ' Run is also set on success. A Run of False on return therefore means
                            ' the frame never reached this stage.
                            RtnData.Run = True
                        Else
                            ' Only a frame that matched the test pattern reaches this. Valid is
                            ' forced False even when the address matched.
                            RtnData.Valid = False
                            ' This marker separates the test-pattern rejection from the earlier
                            ' ones in the debug output.
                            System.Diagnostics.Debug.Print("---------------------ERROR 6: REJECTED")
                            RtnData.Run = True
                            GoTo ExitFunction
                        End If

                        ' From here on every failure is caught, so the decode stage never jumps to
                        ' ExitFunction. It returns either after the Select or from the Catch.
                        System.Diagnostics.Debug.Print("---------------------EXTRACTING DATA FROM PACKET")
                        ' This repeats the earlier debug print for type 25. It changes nothing in
                        ' the result.
                        If RtnData.SensorType = 25 Then
                            Debug.Print("SENSOR TYPE 25 DETECTED")
                        End If

                        ' Each case below reads fixed offsets into TempFullSensorPacket and never
                        ' checks its length first. A frame too short for its type throws
                        ' IndexOutOfRangeException, and the Catch turns that into Valid False and
                        ' Unknown True. Example: type 5 reads up to index 28, so it needs 29
                        ' sensor bytes. That means a 38-byte payload and a frame length of at
                        ' least 50. Shared TypeData fields assigned before the failing read keep
                        ' their new values.
                        Try
                            ' Types with no case, such as 11 or 38, fall to Case Else.
                            Select Case RtnData.SensorType
                                ' Type 1 reads sensor bytes 0 to 3. It needs 4 sensor bytes, which
                                ' is a frame length of at least 25.
                                Case 1 '"Temperature Humidity Sensor"
                                    RtnData.Description = "Temperature Humidity Sensor"
                                    ' Humidity is unsigned hundredths and temperature is signed
                                    ' hundredths. A raw 4567 gives 45.67, and a raw -250 gives
                                    ' -2.5.
                                    RtnData.SensorReadings = "Humidity: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString
                                    ' The signed 16-bit value divided by 100 is held as a Decimal.
                                    ' Its string form is both the text shown and the input to
                                    ' TemperatureDegrees.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Appending keeps the humidity text set on the line above. The
                                    ' whole reading becomes one string with the humidity first.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type1
                                    SensorData.TypeData.Type1.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Fahrenheit is given the Decimal itself, while Celsius just
                                    ' above is given its string form.
                                    SensorData.TypeData.Type1.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Humidity is stored as text with a percent sign, so a raw
                                    ' 4567 gives "45.67%". ToString uses the current culture, so
                                    ' the decimal separator can differ between machines.
                                    SensorData.TypeData.Type1.Humidity = (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString & "%"

                                ' Type 2 reads only bytes 0 and 1. The payload-size check always
                                ' provides these, so this case cannot throw on a short frame.
                                Case 2 '"2-Channel Push Notification"
                                    RtnData.Description = "2-Channel Push Notification"
                                    ' Each input is one raw byte, shown without scaling.
                                    RtnData.SensorReadings = "Input 1: " + TempFullSensorPacket(0).ToString + "  Input 2: " + TempFullSensorPacket(1).ToString
                                    'Type2
                                    SensorData.TypeData.Type2.Input1 = TempFullSensorPacket(0)
                                    ' Both inputs are stored as raw bytes, so any value from 0 to
                                    ' 255 is kept without change.
                                    SensorData.TypeData.Type2.Input2 = TempFullSensorPacket(1)

                                ' Type 3 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 3 '"10-Bit 2-Channel ADC"
                                    RtnData.Description = "10-Bit 2-Channel ADC"
                                    ' The text shows the raw ADC counts only. Voltages appear only
                                    ' in the typed fields.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  ADC 2: " + Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)).ToString
                                    'Type3
                                    SensorData.TypeData.Type3.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' CInt on the 16-bit integer value does no rounding, so ADC2
                                    ' equals the raw count.
                                    SensorData.TypeData.Type3.ADC2 = CInt(Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)))
                                    ' Voltage is the raw value times 0.00322265625. A raw 512
                                    ' gives exactly 1.65, and a raw 1023 gives about 3.297.
                                    SensorData.TypeData.Type3.Voltage1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00322265625
                                    ' Each voltage is decoded again from the same bytes rather
                                    ' than from ADC1 or ADC2, so the count and the voltage always
                                    ' come from one reading.
                                    SensorData.TypeData.Type3.Voltage2 = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) * 0.00322265625

                                ' Type 4 reads bytes 0 to 3 as one signed 32-bit value, so it
                                ' needs a frame length of at least 25.
                                Case 4 '"Thermocouple Sensor"
                                    RtnData.Description = "Thermocouple Sensor"
                                    ' The temperature is a signed 32-bit value in hundredths of a
                                    ' degree, so a raw 2537 gives 25.37.
                                    Dim _DegC As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Decimal division keeps the hundredths exactly, so a raw
                                    ' -2537 shows as -25.37.
                                    RtnData.SensorReadings = "Temperature C: " + _DegC.ToString
                                    'Type4
                                    SensorData.TypeData.Type4.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' As in type 1, Celsius gets the string form and Fahrenheit
                                    ' the Decimal.
                                    SensorData.TypeData.Type4.Fahrenheit = Math.TemperatureFahrenheit(_DegC)

                                ' Type 5 starts from the empty SensorReadings and builds the whole
                                ' text by appending. It is the only case whose text labels begin
                                ' with "Acl".
                                Case 5 '"Gyro/Magneto/Accelerometer/Temperature Sensor"
                                    RtnData.Description = "Gyro/Magneto/Accelerometer/Temperature Sensor"
                                    Dim _Value As Decimal
                                    ' Nine signed 24-bit values come first: three for
                                    ' acceleration, three for the magnetometer and three for the
                                    ' gyro. A signed 16-bit temperature follows at bytes 27 and
                                    ' 28. The text divides each value by 100000, so a raw 98100
                                    ' shows as 0.981.
                                    _Value = Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) 'L3996
                                    ' Decimal.Divide keeps an exact decimal result, so a raw 1
                                    ' shows as 0.00001 and a raw -98100 as -0.981.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "Acl X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Acl Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)) 'L3996
                                    ' _Value is reused for all nine readings. Each line overwrites
                                    ' it before its own text is appended.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Acl Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) 'LSM9DS1
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Mag X/dps: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) 'LSM9DS1
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Mag Y/dps: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)) 'LSM9DS1
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Mag Z/dps: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Gyro X: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Gyro Y: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Gyro Z: " + Decimal.Divide(_Value, 100000).ToString
                                    ' This temperature is used without scaling, as whole degrees.
                                    Dim _Temperature As Int16 = Math.ToSigned16(TempFullSensorPacket(27), TempFullSensorPacket(28))
                                    ' The temperature is shown in whole degrees, unlike the
                                    ' hundredths used by types 1 and 4.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _Temperature.ToString
                                    'Type5
                                    SensorData.TypeData.Type5.Acceleration_Xg = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)), 100000)
                                    ' The typed fields decode the same bytes with the same divisor
                                    ' as the text, so a typed value and its text always agree.
                                    SensorData.TypeData.Type5.Acceleration_Yg = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)), 100000)
                                    SensorData.TypeData.Type5.Acceleration_Zg = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)), 100000)
                                    SensorData.TypeData.Type5.Magneto_Xdps = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)), 100000)
                                    SensorData.TypeData.Type5.Magneto_Ydps = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)), 100000)
                                    SensorData.TypeData.Type5.Magneto_Zdps = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)), 100000)
                                    SensorData.TypeData.Type5.Gyro_X = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)), 100000)
                                    SensorData.TypeData.Type5.Gyro_Y = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)), 100000)
                                    SensorData.TypeData.Type5.Gyro_Z = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)), 100000)
                                    ' TemperatureDegrees gets the string form of the whole-degree
                                    ' Int16, and TemperatureFahrenheit on the next line gets the
                                    ' Int16 itself.
                                    SensorData.TypeData.Type5.Celsius = Math.TemperatureDegrees(_Temperature.ToString)
                                    SensorData.TypeData.Type5.Fahrenheit = Math.TemperatureFahrenheit(_Temperature)

                                ' Type 6 reads bytes 0 to 7, which is 8 sensor bytes and a frame
                                ' length of at least 29.
                                Case 6 '"Temperature/Barometeric Pressure"
                                    RtnData.Description = "Temperature/Barometeric Pressure"
                                    ' Temperature is at bytes 0 and 1 in whole degrees. Absolute
                                    ' pressure is unsigned at bytes 2 and 3, and relative pressure
                                    ' signed at bytes 4 and 5, both in thousandths. Altitude
                                    ' change is signed at bytes 6 and 7 in hundredths.
                                    Dim _Temperature As Int16 = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The text starts with a space because SensorReadings is empty
                                    ' when this case begins.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _Temperature.ToString
                                    ' Absolute pressure is unsigned thousandths, so a raw 50000
                                    ' shows as 50. It appears only in the text, and no Type6 field
                                    ' receives it.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Absolute Pressure: " + (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 1000).ToString
                                    ' The signed 16-bit value is widened to Int32 and then held as
                                    ' a Decimal, which keeps the dividing below exact.
                                    Dim _RelativePressure As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))), Int32)
                                    ' A raw -1500 shows as -1.5.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Relative Pressure: " + (_RelativePressure / 1000).ToString
                                    ' The altitude change also goes through Int32 into a Decimal.
                                    Dim _AltitudeChange As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(6), TempFullSensorPacket(7))), Int32)
                                    ' A raw -150 shows as -1.5.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Altitude Change: " + (_AltitudeChange / 100).ToString
                                    'Type6
                                    SensorData.TypeData.Type6.RelativePressure = Convert.ToInt32(_RelativePressure / 1000)
                                    ' Convert.ToInt32 rounds half to even. A raw -150 shows as
                                    ' -1.5 in the text but is stored as -2. The relative pressure
                                    ' above is rounded the same way, so a raw 2500 (2.5) stores 2.
                                    SensorData.TypeData.Type6.AltitudeChange = Convert.ToInt32(_AltitudeChange / 100)
                                    ' The temperature fields get the whole-degree value read from
                                    ' bytes 0 and 1.
                                    SensorData.TypeData.Type6.Celsius = Math.TemperatureDegrees(_Temperature.ToString)
                                    SensorData.TypeData.Type6.Fahrenheit = Math.TemperatureFahrenheit(_Temperature)

                                ' Type 7 reads bytes 0 to 17, which is 18 sensor bytes and a frame
                                ' length of at least 39.
                                Case 7 '"Impact Detection"
                                    RtnData.Description = "Impact Detection"
                                    ' Nine signed 16-bit values fill bytes 0 to 17. They are
                                    ' widened to Int32 and kept without scaling.
                                    Dim _X1 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))), Int32)
                                    ' The text starts with "X1:" and no leading space, since
                                    ' SensorReadings is empty on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "X1: " + _X1.ToString
                                    Dim _X2 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " X2: " + _X2.ToString
                                    Dim _X As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " X: " + _X.ToString
                                    Dim _Y1 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(6), TempFullSensorPacket(7))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Y1: " + _Y1.ToString
                                    Dim _Y2 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(8), TempFullSensorPacket(9))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Y2: " + _Y2.ToString
                                    Dim _Y As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(10), TempFullSensorPacket(11))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Y: " + _Y.ToString
                                    Dim _Z1 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(12), TempFullSensorPacket(13))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Z1: " + _Z1.ToString
                                    Dim _Z2 As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(14), TempFullSensorPacket(15))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Z2: " + _Z2.ToString
                                    Dim _Z As Decimal = CType((Math.ToSigned16(TempFullSensorPacket(16), TempFullSensorPacket(17))), Int32)
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Z: " + _Z.ToString
                                    'Type7
                                    SensorData.TypeData.Type7.X1 = _X1
                                    ' Each typed field takes the Decimal already built for the
                                    ' text, so the text and the field cannot differ.
                                    SensorData.TypeData.Type7.X2 = _X2
                                    SensorData.TypeData.Type7.X = _X
                                    SensorData.TypeData.Type7.Y1 = _Y1
                                    SensorData.TypeData.Type7.Y2 = _Y2
                                    SensorData.TypeData.Type7.Y = _Y
                                    SensorData.TypeData.Type7.Z1 = _Z1
                                    SensorData.TypeData.Type7.Z2 = _Z2
                                    SensorData.TypeData.Type7.Z = _Z

                                ' Type 8 needs 29 sensor bytes, the same as type 5, so a frame
                                ' length of at least 50.
                                Case 8 '"Vibration Sensor"
                                    RtnData.Description = "Vibration Sensor"
                                    Dim _Value As Decimal
                                    ' RMS, maximum and minimum per axis are signed 24-bit values.
                                    ' Text and typed fields both divide by 100000, so a raw -50000
                                    ' gives -0.5. The temperature at bytes 27 and 28 is in whole
                                    ' degrees.
                                    _Value = Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) 'L3996
                                    ' The first entry has no leading space because SensorReadings
                                    ' is empty when the case starts.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "RMS X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    ' Bytes 27 and 28 end the block, giving the whole-degree
                                    ' temperature.
                                    Dim _Temperature As Int16 = Math.ToSigned16(TempFullSensorPacket(27), TempFullSensorPacket(28))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _Temperature.ToString

                                    'Type8
                                    SensorData.TypeData.Type8.RMSX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)), 100000)
                                    ' The typed fields decode the bytes again instead of reusing
                                    ' _Value, which by now holds only the last, MIN Z value.
                                    SensorData.TypeData.Type8.RMSY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)), 100000)
                                    SensorData.TypeData.Type8.RMSZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)), 100000)
                                    SensorData.TypeData.Type8.MAXX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)), 100000)
                                    SensorData.TypeData.Type8.MAXY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)), 100000)
                                    SensorData.TypeData.Type8.MAXZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)), 100000)
                                    SensorData.TypeData.Type8.MINX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)), 100000)
                                    SensorData.TypeData.Type8.MINY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)), 100000)
                                    SensorData.TypeData.Type8.MINZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)), 100000)
                                    SensorData.TypeData.Type8.Celsius = Math.TemperatureDegrees(_Temperature.ToString)
                                    SensorData.TypeData.Type8.Fahrenheit = Math.TemperatureFahrenheit(_Temperature)

                                ' Type 9 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 9 '"16-Bit Proximity"
                                    RtnData.Description = "16-Bit Proximity"
                                    ' Lux is the raw value times 0.25. CInt rounds half to even,
                                    ' so raw 6 (1.5) stores 2 and raw 10 (2.5) also stores 2. The
                                    ' text keeps 1.5 and 2.5.
                                    RtnData.SensorReadings = "Proximity: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Lux: " + (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) * 0.25).ToString
                                    'Type9
                                    SensorData.TypeData.Type9.Proximity = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The raw product is stored after CInt, so the stored Lux can
                                    ' differ from the text by the rounding step.
                                    SensorData.TypeData.Type9.Lux = CInt(Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) * 0.25)
                                ' Type 10 reads bytes 1 and 2 and never byte 0. It needs 3 sensor
                                ' bytes, which is a frame length of at least 24.
                                Case 10 '"16-Bit Light"
                                    RtnData.Description = "16-Bit Light"
                                    ' The lux is shown unscaled, so a raw 300 shows as 300.
                                    RtnData.SensorReadings = "Lux: " + Math.MSBLSB(TempFullSensorPacket(1), TempFullSensorPacket(2)).ToString
                                    'Type10
                                    Dim _Lux As Int32 = Math.MSBLSB(TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    ' The field receives the same unscaled value that the text
                                    ' shows.
                                    SensorData.TypeData.Type10.Lux = _Lux

                                ' Type 12 reads bytes 0 to 11, so it needs a frame length of at
                                ' least 33.
                                Case 12 '"3-Channel Thermocouple Sensor"
                                    RtnData.Description = "3-Channel Thermocouple Sensor"
                                    ' Three channels, each a signed 32-bit value in hundredths, at
                                    ' bytes 0 to 3, 4 to 7 and 8 to 11.
                                    Dim _DegC1 As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    Dim _DegC2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    ' Each channel is decoded in full before any text is built, so
                                    ' a frame too short for channel 3 throws before SensorReadings
                                    ' changes.
                                    Dim _DegC3 As Decimal = Math.ToSigned32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100

                                    ' This assignment starts the text over rather than appending.
                                    RtnData.SensorReadings = "Temperature Channel 1: C: " + _DegC1.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + "Temperature Channel 2: C: " + _DegC2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + "Temperature Channel 3: C: " + _DegC3.ToString
                                    'Type12
                                    SensorData.TypeData.Type12.Celsius1 = Math.TemperatureDegrees(_DegC1.ToString)
                                    ' Each channel gets its own numbered Celsius and Fahrenheit
                                    ' pair, and the numbers match the channel order in the packet.
                                    SensorData.TypeData.Type12.Fahrenheit1 = Math.TemperatureFahrenheit(_DegC1)
                                    SensorData.TypeData.Type12.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type12.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)
                                    SensorData.TypeData.Type12.Celsius3 = Math.TemperatureDegrees(_DegC3.ToString)
                                    SensorData.TypeData.Type12.Fahrenheit3 = Math.TemperatureFahrenheit(_DegC3)


                                ' The type number is above 255, so it needs both type bytes. The
                                ' case reads bytes 0 to 2, which is a frame length of at least 24.
                                Case 509 '"24-Bit Current Monitor"
                                    ' This case stores its values in the Type13 fields.
                                    RtnData.Description = "24-Bit Current Monitor"
                                    ' The value is a 24-bit reading in bytes 0 to 2, stored raw as
                                    ' milliamps and divided by 1000 for amps. A raw 1500 gives 1.5
                                    ' A.
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    'Type13
                                    SensorData.TypeData.Type13.Amps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    ' Milliamps holds the raw 24-bit integer, and Amps on the line
                                    ' above holds the same value divided by 1000.
                                    SensorData.TypeData.Type13.Milliamps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2))

                                ' Type 14 reads only bytes 0 and 1, which the payload-size check
                                ' always provides, so it cannot throw on a short frame.
                                Case 14 '"10-Bit 1-Channel 4-20mA"
                                    RtnData.Description = "10-Bit 1-Channel 4-20mA"
                                    ' Current is the raw value times 0.02, so a raw 1000 gives 20.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Current 1: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.02).ToString
                                    'Type14
                                    SensorData.TypeData.Type14.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' The same raw value drives both typed fields, so Current1 is
                                    ' always ADC1 times 0.02.
                                    SensorData.TypeData.Type14.Current1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.02

                                ' Type 15 reads only bytes 0 and 1, which are always present.
                                Case 15 '"10-Bit 1-Channel ADC"
                                    RtnData.Description = "10-Bit 1-Channel ADC"
                                    ' The text shows only the raw count. The voltage appears only
                                    ' in the typed field.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString
                                    'Type15
                                    SensorData.TypeData.Type15.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' This uses the same voltage scale as type 3, so a raw 512
                                    ' gives 1.65.
                                    SensorData.TypeData.Type15.Voltage1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00322265625

                                ' Type 16 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 16 '"Soil Moisture Sensor"
                                    RtnData.Description = "Soil Moisture Sensor"
                                    'Type16
                                    SensorData.TypeData.Type16.ADC1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The ADC fields stay unscaled. Only the second channel's
                                    ' voltage is derived from ADC2, and the percentage uses ADC1
                                    ' alone.
                                    SensorData.TypeData.Type16.ADC2 = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3))
                                    ' Both voltages use the same multiplier as types 3 and 15.
                                    SensorData.TypeData.Type16.Voltage1 = (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))) * 0.00322265625
                                    SensorData.TypeData.Type16.Voltage2 = (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3))) * 0.00322265625
                                    ' The percentage is measured against 870 and capped at 100.
                                    ' Int truncates, so raw 435 gives 50, raw 500 gives 57 (from
                                    ' 57.47), and raw 900 gives 100.
                                    If SensorData.TypeData.Type16.ADC1 >= 870 Then
                                        ' Any raw value at or above 870 is shown as exactly 100.
                                        SensorData.TypeData.Type16.Percentage = 100
                                    Else
                                        ' ADC1 below 870 gives a percentage from 0 to 99.
                                        SensorData.TypeData.Type16.Percentage = Int(100 * (SensorData.TypeData.Type16.ADC1 / 870))
                                    End If
                                    ' The text is built after Percentage, so it shows the capped,
                                    ' truncated value rather than the raw ratio.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Soil: " + SensorData.TypeData.Type16.Percentage.ToString + "%"

                                Case 17 '"24-Bit AC Voltage Monitor"
                                    ' Type 17 reads bytes 0 to 2, so it needs a frame length of at
                                    ' least 24.
                                    RtnData.Description = "24-Bit AC Voltage Monitor"
                                    'Type17

                                    RtnData.SensorReadings = "AC Voltage: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    ' The value is in thousandths, so a raw 120000 gives 120.
                                    SensorData.TypeData.Type17.Volts = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000

                                ' Type 18 reads bytes 0 to 4, so it needs a frame length of at
                                ' least 26.
                                Case 18 '"Frequency Measurement"
                                    ' Frequency is a 24-bit value at bytes 0 to 2 in thousandths.
                                    ' Duty is a 16-bit value at bytes 3 and 4 in hundredths, so a
                                    ' raw 5000 gives 50.
                                    Dim _Frequency As Decimal = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    ' A raw 12345678 frequency gives 12345.678.
                                    Dim _Duty As Decimal = Math.MSBLSB(TempFullSensorPacket(3), TempFullSensorPacket(4)) / 100
                                    ' Description is set only after both reads succeed. A frame
                                    ' too short for type 18 therefore reaches the Catch with
                                    ' Description never set.
                                    RtnData.Description = "Frequency Measurement"
                                    ' The text takes the same two Decimals that go to the typed
                                    ' fields.
                                    RtnData.SensorReadings = "Frequency: " + _Frequency.ToString + "  Duty: " + _Duty.ToString
                                    'Type18
                                    SensorData.TypeData.Type18.Frequency = _Frequency
                                    ' DutyCycle is in percent hundredths, so it reads 50 for a raw
                                    ' 5000.
                                    SensorData.TypeData.Type18.DutyCycle = _Duty

                                ' Type 19 reads bytes 0 to 6, so it needs a frame length of at
                                ' least 28.
                                Case 19 '"24-Bit Dual Current Monitor"
                                    RtnData.Description = "24-Bit Dual Current Monitor"
                                    ' The channels sit at bytes 0 to 2 and 4 to 6. Byte 3 is not
                                    ' read.
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    ' The second channel's text carries no label of its own and
                                    ' follows the first after a single space.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000).ToString
                                    'Type19
                                    SensorData.TypeData.Type19.Amps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    ' Channel 1 goes to the unnumbered fields and channel 2 to the
                                    ' fields ending in 2.
                                    SensorData.TypeData.Type19.Milliamps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    ' Amps2 is the raw value from bytes 4 to 6 divided by 1000.
                                    SensorData.TypeData.Type19.Amps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000
                                    SensorData.TypeData.Type19.Milliamps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6))

                                ' Type 20 reads bytes 0 to 5, so it needs a frame length of at
                                ' least 27.
                                Case 20 '"Precision Pressure & Temperature"
                                    RtnData.Description = "Precision Pressure & Temperature"
                                    RtnData.SensorReadings = ""
                                    ' Pressure is a signed 32-bit value in thousandths. The
                                    ' temperature is stored in an Int16 after dividing by 100, so
                                    ' the conversion rounds half to even: raw 2450 gives 24, raw
                                    ' 2537 gives 25, and raw 2550 gives 26.
                                    Dim _Pressure As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 1000
                                    ' A raw 101325000 shows as 101325. The text begins with a
                                    ' space because it was reset to empty just above.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Pressure Pascal: " + _Pressure.ToString
                                    ' The division gives a fractional result that is narrowed into
                                    ' the Int16, so the hundredths are lost before the value is
                                    ' shown.
                                    Dim _DegC As Int16 = Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100
                                    ' The text shows the rounded whole degrees, not the
                                    ' hundredths.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type20
                                    SensorData.TypeData.Type20.Pressure = _Pressure
                                    ' Both temperature fields take the whole-degree value.
                                    SensorData.TypeData.Type20.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Pressure keeps its thousandths, but the temperature fields
                                    ' hold whole degrees.
                                    SensorData.TypeData.Type20.Fahrenheit = Math.TemperatureFahrenheit(_DegC)

                                ' Type 21 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 21 '"AMS Pressure & Temperature"
                                    RtnData.Description = "AMS Pressure & Temperature"
                                    ' The same two bytes are shown twice: read unsigned here and
                                    ' signed under Pressure PSI. The two agree for raw values
                                    ' below 32768.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Pressure: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString
                                    ' The signed reading is the one kept in the typed field.
                                    Dim _Pressure As Decimal = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Pressure PSI: " + _Pressure.ToString
                                    ' As in type 20, the temperature rounds to whole degrees on
                                    ' its way into the Int16.
                                    Dim _DegC As Int16 = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type21
                                    SensorData.TypeData.Type21.Pressure = _Pressure
                                    ' Pressure is stored from the signed reading, so it can be
                                    ' negative.
                                    SensorData.TypeData.Type21.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type21.Fahrenheit = Math.TemperatureFahrenheit(_DegC)

                                ' Type 22 reads only byte 0, which is always present, so it cannot
                                ' throw on a short frame.
                                Case 22 '"Voltage Detection Input"
                                    ' The input text and the typed field both hold the raw byte.
                                    RtnData.Description = "Voltage Detection Input"
                                    ' A single raw byte.
                                    RtnData.SensorReadings = "Input: " + TempFullSensorPacket(0).ToString
                                    'Type22
                                    SensorData.TypeData.Type22.Input = TempFullSensorPacket(0)

                                Case 23 '"2-Channel Thermocouple Sensor"
                                    ' Type 23 reads bytes 0 to 7, so it needs a frame length of at
                                    ' least 29.
                                    RtnData.Description = "2-Channel Thermocouple Sensor"
                                    ' Two channels, each a signed 32-bit value in hundredths, at
                                    ' bytes 0 to 3 and 4 to 7.
                                    Dim _DegC1 As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Both channels are decoded before any text is built, so a
                                    ' short frame throws before SensorReadings changes.
                                    Dim _DegC2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    ' This assignment starts the text over rather than appending.
                                    RtnData.SensorReadings = "Temperature Channel 1: C: " + _DegC1.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + "Temperature Channel 2: C: " + _DegC2.ToString
                                    'Type23
                                    SensorData.TypeData.Type23.Celsius1 = Math.TemperatureDegrees(_DegC1.ToString)
                                    SensorData.TypeData.Type23.Fahrenheit1 = Math.TemperatureFahrenheit(_DegC1)
                                    SensorData.TypeData.Type23.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type23.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)

                                ' Type 24 reads bytes 0 to 7, so it needs a frame length of at
                                ' least 29.
                                Case 24 '"Activity Detection"
                                    RtnData.Description = "Activity Detection"
                                    ' _Value is a Decimal holding whole signed values, and it is
                                    ' reused for all three axes.
                                    Dim _Value As Decimal
                                    ' Three signed 16-bit accelerations are kept without scaling.
                                    ' A signed 16-bit temperature at bytes 6 and 7 is in whole
                                    ' degrees.
                                    _Value = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The text starts without a leading space, since
                                    ' SensorReadings is empty on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "ACC X/g: " + _Value.ToString
                                    _Value = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ACC Y/g: " + _Value.ToString
                                    _Value = Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ACC Z/g: " + _Value.ToString
                                    Dim _Temperature As Int16 = Math.ToSigned16(TempFullSensorPacket(6), TempFullSensorPacket(7))
                                    ' The temperature is shown in whole degrees.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _Temperature.ToString
                                    'Type24
                                    SensorData.TypeData.Type24.Acceleration_Xg = CType((Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))), Int32)
                                    ' Each typed axis is decoded again from its bytes and widened
                                    ' to Int32, matching the value shown in the text.
                                    SensorData.TypeData.Type24.Acceleration_Yg = CType((Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3))), Int32)
                                    SensorData.TypeData.Type24.Acceleration_Zg = CType((Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))), Int32)
                                    ' Celsius gets the string form of the whole-degree value, and
                                    ' Fahrenheit gets the Int16.
                                    SensorData.TypeData.Type24.Celsius = Math.TemperatureDegrees(_Temperature.ToString)
                                    SensorData.TypeData.Type24.Fahrenheit = Math.TemperatureFahrenheit(_Temperature)

                                ' Type 25 reads bytes 0 to 5, so it needs a frame length of at
                                ' least 27.
                                Case 25 '"Asset Monitoring"
                                    RtnData.Description = "Asset Monitoring"
                                    ' _Value is reused for all three axes, exactly as in type 24.
                                    Dim _Value As Decimal
                                    ' Same acceleration layout as type 24. The temperature is not
                                    ' read, and both temperature fields are fixed at 0.
                                    _Value = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The text uses the same labels and format as type 24.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "ACC X/g: " + _Value.ToString
                                    _Value = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ACC Y/g: " + _Value.ToString
                                    _Value = Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ACC Z/g: " + _Value.ToString
                                    Dim _Temperature As Int16 = 0
                                    'Type25
                                    SensorData.TypeData.Type25.Acceleration_Xg = CType((Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1))), Int32)
                                    ' The typed axes are widened to Int32, as in type 24.
                                    SensorData.TypeData.Type25.Acceleration_Yg = CType((Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3))), Int32)
                                    SensorData.TypeData.Type25.Acceleration_Zg = CType((Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5))), Int32)
                                    ' The temperature fields are set to 0 on every type 25 frame,
                                    ' whatever the packet holds.
                                    SensorData.TypeData.Type25.Celsius = 0
                                    SensorData.TypeData.Type25.Fahrenheit = 0
                                ' Type 26 reads bytes 0 to 5, so it needs a frame length of at
                                ' least 27.
                                Case 26 '"Pressure & Temperature Sensor"
                                    RtnData.Description = "Pressure & Temperature Sensor"
                                    RtnData.SensorReadings = ""
                                    ' Pressure is a signed 32-bit value in hundredths. The
                                    ' temperature is stored in an Int16, so it rounds to whole
                                    ' degrees as in type 20.
                                    Dim _Pressure As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' A raw 1450 gives 14.5. The text begins with a space because
                                    ' it was reset to empty just above.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Pressure PSI: " + _Pressure.ToString
                                    Dim _DegC As Int16 = Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100
                                    ' The temperature shows in whole degrees.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type26
                                    SensorData.TypeData.Type26.Pressure = _Pressure
                                    ' Celsius gets the string form of the whole-degree Int16.
                                    SensorData.TypeData.Type26.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type26.Fahrenheit = Math.TemperatureFahrenheit(_DegC)

                                ' Type 27 reads bytes 0 to 15, so it needs 16 sensor bytes and a
                                ' frame length of at least 37.
                                Case 27 '"Air Quality Sensor"
                                    RtnData.Description = "Air Quality Sensor"
                                    ' This prefix stays only while the values below are being
                                    ' decoded. A frame that throws before the final text keeps
                                    ' "IAQ " as its reading.
                                    RtnData.SensorReadings = "IAQ "
                                    ' Reserved1 here is the byte at frame position 13. A value of
                                    ' 0 means ready, and any other value means not ready.
                                    If Reserved1 = 0 Then
                                        ' GasReady is set before any sensor byte is read. A frame
                                        ' that later throws still leaves GasReady updated from
                                        ' this frame.
                                        SensorData.TypeData.Type27.GasReady = True
                                    Else
                                        SensorData.TypeData.Type27.GasReady = False
                                    End If
                                    ' Temperature is signed hundredths at bytes 0 and 1. Pressure
                                    ' is a 32-bit value in hundredths at bytes 2 to 5. Humidity is
                                    ' a 32-bit value in thousandths at bytes 6 to 9. Gas is a
                                    ' 32-bit value at bytes 10 to 13, and IAQ a 16-bit value at
                                    ' bytes 14 and 15.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100
                                    'Type27
                                    SensorData.TypeData.Type27.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Fahrenheit gets the Decimal directly, and Celsius gets its
                                    ' string form.
                                    SensorData.TypeData.Type27.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Pressure is in hundredths, so a raw 10132500 gives 101325.
                                    SensorData.TypeData.Type27.Pressure = Math.MSBLSB32(TempFullSensorPacket(2), TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100
                                    ' Humidity is stored as text with a percent sign, so a raw
                                    ' 45500 gives "45.5%".
                                    SensorData.TypeData.Type27.Humidity = (Math.MSBLSB32(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8), TempFullSensorPacket(9)) / 1000).ToString & "%"
                                    ' Gas is stored as the raw 32-bit value with no scaling.
                                    SensorData.TypeData.Type27.Gas = Math.MSBLSB32(TempFullSensorPacket(10), TempFullSensorPacket(11), TempFullSensorPacket(12), TempFullSensorPacket(13))
                                    ' IAQ is the unscaled 16-bit value, and it leads the final
                                    ' text.
                                    SensorData.TypeData.Type27.IAQ = Math.MSBLSB(TempFullSensorPacket(14), TempFullSensorPacket(15))

                                    ' This assignment replaces the "IAQ " text set at the top of
                                    ' the case.
                                    RtnData.SensorReadings = "IAQ: " + SensorData.TypeData.Type27.IAQ.ToString
                                    ' The text shows _DegC in hundredths, not the stored Celsius
                                    ' field.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " C: " + _DegC.ToString
                                    ' Humidity already carries its percent sign, so none is added
                                    ' here.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " H: " + SensorData.TypeData.Type27.Humidity
                                    ' Pressure is shown in its scaled form, so 101325 for a raw
                                    ' 10132500.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " P: " + SensorData.TypeData.Type27.Pressure.ToString
                                ' Type 28 reads bytes 0 to 10, so it needs a frame length of at
                                ' least 32.
                                Case 28 '"24-Bit 3-Channel Current Monitor"
                                    RtnData.Description = "24-Bit 3-Channel Current Monitor"
                                    ' Three channels at bytes 0, 4 and 8. Each is 3 bytes long,
                                    ' with one unread byte before the next.
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    ' The second and third channels follow the first, each
                                    ' separated by a single space.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000).ToString
                                    'Type28
                                    SensorData.TypeData.Type28.Amps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    ' Each channel keeps its raw milliamps beside the amps value
                                    ' derived from it.
                                    SensorData.TypeData.Type28.Milliamps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    SensorData.TypeData.Type28.Amps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000
                                    SensorData.TypeData.Type28.Milliamps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6))
                                    SensorData.TypeData.Type28.Amps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000
                                    SensorData.TypeData.Type28.Milliamps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10))
                                ' Same layout and the same Type28 fields as type 28. A frame of
                                ' either type overwrites the values of the other.
                                Case 506 '"24-Bit 3-Channel Current Monitor"
                                    ' Type 506 reads bytes 0 to 10, the same as type 28, so it
                                    ' also needs a frame length of at least 32.
                                    RtnData.Description = "24-Bit 3-Channel Current Monitor"
                                    ' The text has the same form as type 28.
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000).ToString
                                    'Type28
                                    SensorData.TypeData.Type28.Amps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    SensorData.TypeData.Type28.Milliamps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    SensorData.TypeData.Type28.Amps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000
                                    SensorData.TypeData.Type28.Milliamps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6))
                                    SensorData.TypeData.Type28.Amps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000
                                    SensorData.TypeData.Type28.Milliamps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10))

                                ' Type 29 reads only bytes 0 and 1, which are always present, so
                                ' it cannot throw on a short frame.
                                Case 29 '"Linear Displacement Sensor"
                                    RtnData.Description = "Linear Displacement Sensor"
                                    ' This text is replaced further down once Percent is known.
                                    RtnData.SensorReadings = "ADC: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString
                                    'Type29
                                    SensorData.TypeData.Type29.ADC = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' Percent is measured against 1023 and truncated, so a raw 512
                                    ' gives 50.
                                    SensorData.TypeData.Type29.Percent = Int(100 * (SensorData.TypeData.Type29.ADC / 1023))
                                    ' This final text shows the raw count followed by the
                                    ' truncated percentage.
                                    RtnData.SensorReadings = "ADC: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + " " + SensorData.TypeData.Type29.Percent.ToString + "%"
                                ' Type 30 reads only bytes 0 and 1, which are always present.
                                Case 30 '"Structural Monitoring Sensor"
                                    RtnData.Description = "Structural Monitoring Sensor"
                                    ' As in type 29, this text is replaced after Percent is
                                    ' computed.
                                    RtnData.SensorReadings = "ADC: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString
                                    'Type30
                                    SensorData.TypeData.Type30.ADC = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' Same scale as type 29: a raw 512 gives 50.
                                    SensorData.TypeData.Type30.Percent = Int(100 * (SensorData.TypeData.Type30.ADC / 1023))
                                    ' The final text has the same form as type 29.
                                    RtnData.SensorReadings = "ADC: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + " " + SensorData.TypeData.Type30.Percent.ToString + "%"
                                ' Type 31 reads bytes 0 to 11, so it needs a frame length of at
                                ' least 33.
                                Case 31 '"Air Quality Sensor"
                                    RtnData.Description = "Air Quality TVOC eCO2 Temperature and Humidity Sensor"
                                    ' Humidity is at bytes 0 and 1 and temperature at bytes 2 and
                                    ' 3. eCO2, TVOC, H2 and ethanol follow as unscaled 16-bit
                                    ' values at bytes 4 to 11.
                                    RtnData.SensorReadings = "Humidity: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString
                                    ' The temperature is signed hundredths, so a raw -250 gives
                                    ' -2.5.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type31
                                    SensorData.TypeData.Type31.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Fahrenheit gets the Decimal, and Celsius gets its string
                                    ' form.
                                    SensorData.TypeData.Type31.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Humidity is stored as text with a percent sign, as in type
                                    ' 1.
                                    SensorData.TypeData.Type31.Humidity = (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString & "%"
                                    ' eCO2, TVOC, H2 and ethanol are stored as raw 16-bit values.
                                    SensorData.TypeData.Type31.eCO2 = Math.MSBLSB(TempFullSensorPacket(4), TempFullSensorPacket(5))
                                    SensorData.TypeData.Type31.TVOC = Math.MSBLSB(TempFullSensorPacket(6), TempFullSensorPacket(7))
                                    SensorData.TypeData.Type31.H2 = Math.MSBLSB(TempFullSensorPacket(8), TempFullSensorPacket(9))
                                    SensorData.TypeData.Type31.Ethanol = Math.MSBLSB(TempFullSensorPacket(10), TempFullSensorPacket(11))

                                    ' The four gas values are appended after the temperature, in
                                    ' the order they occupy in the packet.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " eCO2: " + SensorData.TypeData.Type31.eCO2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " TVOC: " + SensorData.TypeData.Type31.TVOC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " H2: " + SensorData.TypeData.Type31.H2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Ethanol: " + SensorData.TypeData.Type31.Ethanol.ToString
                                ' Type 32 needs 44 sensor bytes, which is a 53-byte payload and a
                                ' frame length of at least 65.
                                Case 32 '"Particulate Matter Sensor"
                                    RtnData.Description = "Particulate Matter Sensor"
                                    ' Ten signed 32-bit values in hundredths fill bytes 0 to 39,
                                    ' in the order of the fields below. Humidity follows at bytes
                                    ' 40 and 41, and a signed temperature at bytes 42 and 43. The
                                    ' frame needs 44 sensor bytes.
                                    Dim _A1 As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Every concentration is a signed 32-bit value, so a raw 1234
                                    ' gives 12.34.
                                    Dim _A2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    Dim _A3 As Decimal = Math.ToSigned32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    Dim _A4 As Decimal = Math.ToSigned32(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14), TempFullSensorPacket(15)) / 100
                                    Dim _A5 As Decimal = Math.ToSigned32(TempFullSensorPacket(16), TempFullSensorPacket(17), TempFullSensorPacket(18), TempFullSensorPacket(19)) / 100
                                    Dim _A6 As Decimal = Math.ToSigned32(TempFullSensorPacket(20), TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)) / 100
                                    Dim _A7 As Decimal = Math.ToSigned32(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26), TempFullSensorPacket(27)) / 100
                                    Dim _A8 As Decimal = Math.ToSigned32(TempFullSensorPacket(28), TempFullSensorPacket(29), TempFullSensorPacket(30), TempFullSensorPacket(31)) / 100
                                    Dim _A9 As Decimal = Math.ToSigned32(TempFullSensorPacket(32), TempFullSensorPacket(33), TempFullSensorPacket(34), TempFullSensorPacket(35)) / 100
                                    Dim _A10 As Decimal = Math.ToSigned32(TempFullSensorPacket(36), TempFullSensorPacket(37), TempFullSensorPacket(38), TempFullSensorPacket(39)) / 100
                                    ' Humidity is unsigned hundredths and is kept as a Decimal,
                                    ' not as text with a percent sign.
                                    Dim _A11 As Decimal = Math.MSBLSB(TempFullSensorPacket(40), TempFullSensorPacket(41)) / 100
                                    ' The temperature is signed hundredths, so a raw -250 gives
                                    ' -2.5.
                                    Dim _A12 As Decimal = Math.ToSigned16(TempFullSensorPacket(42), TempFullSensorPacket(43)) / 100
                                    ' The text shows only the typical particle size. The other
                                    ' eleven values exist only in the typed fields.
                                    RtnData.SensorReadings = "TPS: " + _A10.ToString
                                    'Type32
                                    SensorData.TypeData.Type32.MassConcentration_PM1_0 = _A1
                                    ' The mass concentrations come first, in the order their
                                    ' fields are named.
                                    SensorData.TypeData.Type32.MassConcentration_PM2_5 = _A2
                                    SensorData.TypeData.Type32.MassConcentration_PM4_0 = _A3
                                    SensorData.TypeData.Type32.MassConcentration_PM10_0 = _A4
                                    SensorData.TypeData.Type32.NumberConcentration_PM0_5 = _A5
                                    SensorData.TypeData.Type32.NumberConcentration_PM1_0 = _A6
                                    SensorData.TypeData.Type32.NumberConcentration_PM2_5 = _A7
                                    SensorData.TypeData.Type32.NumberConcentration_PM4_0 = _A8
                                    SensorData.TypeData.Type32.NumberConcentration_PM10_0 = _A9
                                    SensorData.TypeData.Type32.TypicalParticleSize = _A10
                                    ' Humidity here is a Decimal with no percent sign, unlike type
                                    ' 1.
                                    SensorData.TypeData.Type32.Humidity = _A11
                                    ' Celsius gets the string form of _A12.
                                    SensorData.TypeData.Type32.Celsius = Math.TemperatureDegrees(_A12.ToString)
                                    SensorData.TypeData.Type32.Fahrenheit = Math.TemperatureFahrenheit(_A12)
                                ' Type 33 reads only byte 0, so it cannot throw on a short frame.
                                Case 33 '"Current Detection Sensor"
                                    ' The raw byte goes to both the text and the typed field.
                                    RtnData.Description = "Current Detection Sensor"
                                    ' A single raw byte.
                                    RtnData.SensorReadings = "Current Sensor: " + TempFullSensorPacket(0).ToString
                                    'Type33
                                    SensorData.TypeData.Type33.Input1 = TempFullSensorPacket(0)
                                ' Type 34 reads only bytes 0 and 1, which are always present.
                                Case 34 '"Tank Level Sensor"
                                    RtnData.Description = "Tank Level Sensor"
                                    ' Millimetres are kept raw, and inches are millimetres divided
                                    ' by 25.4. A raw 254 gives 10.
                                    Dim _t1 As Decimal = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' Dividing by 25.4 gives a long fraction. A raw 100 gives
                                    ' about 3.937, and the text shows it without rounding.
                                    Dim _t2 As Decimal = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 25.4
                                    ' The text places "Inches:" directly before the value, with no
                                    ' space after the colon.
                                    RtnData.SensorReadings = "mm: " + _t1.ToString + " Inches:" + _t2.ToString
                                    'Type34
                                    SensorData.TypeData.Type34.mm = _t1.ToString
                                    ' Both typed fields are stored as strings, not numbers.
                                    SensorData.TypeData.Type34.Inches = _t2.ToString
                                ' Type 35 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 35 '"32-Bit 1-Channel Counter"
                                    ' The count is shown and stored without scaling.
                                    RtnData.Description = "32-Bit 1-Channel Counter"
                                    ' One 32-bit count in bytes 0 to 3.
                                    RtnData.SensorReadings = "Counts: " + Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)).ToString
                                    'Type35
                                    SensorData.TypeData.Type35.Counter = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3))
                                ' Type 36 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 36 '"16-Bit 2-Channel Counter"
                                    ' Both channel counts appear on one line of text.
                                    RtnData.Description = "16-Bit 2-Channel Counter"
                                    ' Two 16-bit counts, at bytes 0 and 1 and at bytes 2 and 3.
                                    RtnData.SensorReadings = "Channel 1 Counts: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + " Channel 2 Counts: " + Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)).ToString
                                    'Type36
                                    SensorData.TypeData.Type36.Counter1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' Counter2 comes from bytes 2 and 3.
                                    SensorData.TypeData.Type36.Counter2 = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3))
                                ' Type 37 reads bytes 0 to 4, so it needs a frame length of at
                                ' least 26.
                                Case 37 '"7-Channel Push Notification + 2-Channel 10-Bit ADC"
                                    RtnData.Description = "7-Channel Push Notification + 2-Channel 10-Bit ADC"
                                    ' Bits 0 to 6 of byte 0 become IN1 to IN7, and bit 7 is
                                    ' ignored. A byte of &H45 sets IN1, IN3 and IN7. The two ADC
                                    ' readings follow at bytes 1 and 2 and at bytes 3 and 4.
                                    Dim _IN1 As Byte = 0
                                    ' Each test masks one bit and compares the result with that
                                    ' bit's own value, so each input ends up as 0 or 1.
                                    If (TempFullSensorPacket(0) And &H1) = 1 Then _IN1 = 1
                                    Dim _IN2 As Byte = 0
                                    ' Bit 1 of byte 0 drives IN2.
                                    If (TempFullSensorPacket(0) And &H2) = 2 Then _IN2 = 1
                                    Dim _IN3 As Byte = 0
                                    If (TempFullSensorPacket(0) And &H4) = 4 Then _IN3 = 1
                                    Dim _IN4 As Byte = 0
                                    If (TempFullSensorPacket(0) And &H8) = 8 Then _IN4 = 1
                                    Dim _IN5 As Byte = 0
                                    If (TempFullSensorPacket(0) And &H10) = 16 Then _IN5 = 1
                                    Dim _IN6 As Byte = 0
                                    If (TempFullSensorPacket(0) And &H20) = 32 Then _IN6 = 1
                                    Dim _IN7 As Byte = 0
                                    ' Bit 6 is the highest bit tested. Bit 7 has no input of its
                                    ' own.
                                    If (TempFullSensorPacket(0) And &H40) = 64 Then _IN7 = 1
                                    ' The input text starts without a leading space, since
                                    ' SensorReadings is empty on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + "IN1: " + _IN1.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN2: " + _IN2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN3: " + _IN3.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN4: " + _IN4.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN5: " + _IN5.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN6: " + _IN6.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " IN7: " + _IN7.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ADC1: " + Math.MSBLSB(TempFullSensorPacket(1), TempFullSensorPacket(2)).ToString
                                    ' The second ADC comes from bytes 3 and 4.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ADC2: " + Math.MSBLSB(TempFullSensorPacket(3), TempFullSensorPacket(4)).ToString
                                    'Type37
                                    SensorData.TypeData.Type37.AllInputs = TempFullSensorPacket(0)
                                    ' AllInputs on the line before keeps the whole byte, including
                                    ' bit 7, while each IN field holds a single bit.
                                    SensorData.TypeData.Type37.IN1 = _IN1
                                    SensorData.TypeData.Type37.IN2 = _IN2
                                    SensorData.TypeData.Type37.IN3 = _IN3
                                    SensorData.TypeData.Type37.IN4 = _IN4
                                    SensorData.TypeData.Type37.IN5 = _IN5
                                    SensorData.TypeData.Type37.IN6 = _IN6
                                    SensorData.TypeData.Type37.IN7 = _IN7
                                    ' The ADC fields are unscaled. The voltages below use the same
                                    ' multiplier as type 3.
                                    SensorData.TypeData.Type37.ADC1 = Math.MSBLSB(TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    SensorData.TypeData.Type37.ADC2 = Math.MSBLSB(TempFullSensorPacket(3), TempFullSensorPacket(4))
                                    SensorData.TypeData.Type37.Voltage1 = Math.MSBLSB(TempFullSensorPacket(1), TempFullSensorPacket(2)) * 0.00322265625
                                    SensorData.TypeData.Type37.Voltage2 = Math.MSBLSB(TempFullSensorPacket(3), TempFullSensorPacket(4)) * 0.00322265625

                                ' Type 39 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 39 '"RTD Temperature Sensor"
                                    RtnData.Description = "RTD Temperature Sensor"
                                    ' The temperature is a signed 32-bit value in hundredths.
                                    Dim _DegC As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Decimal keeps the hundredths exactly.
                                    RtnData.SensorReadings = "Temperature C: " + _DegC.ToString
                                    'Type39
                                    SensorData.TypeData.Type39.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Fahrenheit gets the Decimal, and Celsius gets its string
                                    ' form.
                                    SensorData.TypeData.Type39.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                ' Type 40 needs 29 sensor bytes, which is a frame length of at
                                ' least 50.
                                Case 40 '"Vibration Sensor V2"
                                    RtnData.Description = "Vibration Sensor V2"
                                    ' _Value is reused for all nine readings, as in type 8.
                                    Dim _Value As Decimal
                                    ' Same layout and scaling as type 8.
                                    _Value = Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + "RMS X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    ' The temperature is shown in whole degrees.
                                    Dim _Temperature As Int16 = Math.ToSigned16(TempFullSensorPacket(27), TempFullSensorPacket(28))
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _Temperature.ToString

                                    'Type40
                                    SensorData.TypeData.Type40.RMSX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)), 100000)
                                    ' Type 40 has its own fields, separate from Type8, so a frame
                                    ' of one type leaves the other's values unchanged.
                                    SensorData.TypeData.Type40.RMSY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)), 100000)
                                    SensorData.TypeData.Type40.RMSZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)), 100000)
                                    SensorData.TypeData.Type40.MAXX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)), 100000)
                                    SensorData.TypeData.Type40.MAXY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)), 100000)
                                    SensorData.TypeData.Type40.MAXZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)), 100000)
                                    SensorData.TypeData.Type40.MINX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)), 100000)
                                    SensorData.TypeData.Type40.MINY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)), 100000)
                                    SensorData.TypeData.Type40.MINZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)), 100000)
                                    ' Celsius gets the string form of the Int16.
                                    SensorData.TypeData.Type40.Celsius = Math.TemperatureDegrees(_Temperature.ToString)
                                    SensorData.TypeData.Type40.Fahrenheit = Math.TemperatureFahrenheit(_Temperature)

                                ' Type 41 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 41 '"16-Bit RPM Proximity Sensor"
                                    RtnData.Description = "16-Bit RPM Proximity Sensor"
                                    ' Two unscaled 16-bit values.
                                    RtnData.SensorReadings = "Base: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  RPM: " + Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)).ToString
                                    'Type41
                                    SensorData.TypeData.Type41.Base = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' RPM comes from bytes 2 and 3.
                                    SensorData.TypeData.Type41.RPM = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3))
                                ' Type 42 reads only bytes 0 and 1, which are always present.
                                Case 42 '"0-24VDC 10-Bit 1-Channel ADC"
                                    RtnData.Description = "0-24VDC 10-Bit 1-Channel ADC"
                                    ' The text shows only the raw count.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString
                                    'Type42
                                    SensorData.TypeData.Type42.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' Voltage is the raw value times 0.0387, so a raw 620 gives
                                    ' 23.994.
                                    SensorData.TypeData.Type42.Voltage1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.0387
                                ' Type 43 reads bytes 0 to 9, so it needs a frame length of at
                                ' least 31.
                                Case 43 '"Dual Temperature Humidity Current Sensor"
                                    ' Current is byte 0, humidity bytes 2 and 3, temperature bytes
                                    ' 4 and 5, second humidity bytes 6 and 7, and second
                                    ' temperature bytes 8 and 9. Byte 1 is not read.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100
                                    ' The second temperature is signed hundredths, read from bytes
                                    ' 8 and 9.
                                    Dim _DegC2 As Decimal = Math.ToSigned16(TempFullSensorPacket(8), TempFullSensorPacket(9)) / 100
                                    ' Current is a single raw byte held as a Decimal, so it can
                                    ' only be from 0 to 255.
                                    Dim Current As Decimal = TempFullSensorPacket(0)
                                    ' Description is set only after the two temperatures and the
                                    ' current have been read. A frame too short for bytes 8 and 9
                                    ' reaches the Catch without it.
                                    RtnData.Description = "Dual Temperature Humidity Current Detection Sensor"
                                    ' The text shows only the first humidity.
                                    RtnData.SensorReadings = "Humidity: " + (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " TC1: " + _DegC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " TC2: " + _DegC2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " CURRENT: " + Current.ToString
                                    'Type43
                                    SensorData.TypeData.Type43.Current = Current
                                    ' Humidity is stored as text with a percent sign, as in type
                                    ' 1.
                                    SensorData.TypeData.Type43.Humidity = (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100).ToString & "%"
                                    SensorData.TypeData.Type43.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type43.Fahrenheit = Math.TemperatureFahrenheit(_DegC)

                                    ' The second humidity comes from bytes 6 and 7.
                                    SensorData.TypeData.Type43.Humidity2 = (Math.MSBLSB(TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100).ToString & "%"
                                    SensorData.TypeData.Type43.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type43.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)

                                ' Type 44 reads bytes 0 to 7, so it needs a frame length of at
                                ' least 29.
                                Case 44 '"CO2 Temperature Humidity Sensor"
                                    RtnData.Description = "CO2 Temperature Humidity Sensor"
                                    ' CO2 is a 32-bit value in hundredths at bytes 0 to 3.
                                    ' Humidity at bytes 4 and 5 is stored without a percent sign,
                                    ' which the text adds. Temperature is signed hundredths at
                                    ' bytes 6 and 7.
                                    SensorData.TypeData.Type44.CO2 = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' A raw 4550 gives "45.5", stored without a percent sign.
                                    SensorData.TypeData.Type44.Humidity = (Math.MSBLSB(TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100).ToString
                                    ' The temperature is signed hundredths.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    ' This case passes the Decimal to TemperatureDegrees and
                                    ' stores the string form of its result, unlike most cases,
                                    ' which pass a string in.
                                    SensorData.TypeData.Type44.Celsius = Math.TemperatureDegrees(_DegC).ToString
                                    ' Fahrenheit is likewise stored as the string form of its
                                    ' result.
                                    SensorData.TypeData.Type44.Fahrenheit = Math.TemperatureFahrenheit(_DegC).ToString
                                    ' The text begins with a space because SensorReadings is empty
                                    ' on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " CO2: " + SensorData.TypeData.Type44.CO2.ToString + " Humidity: " + SensorData.TypeData.Type44.Humidity + "% Celsius: " + _DegC.ToString
                                ' Type 45 reads only bytes 0 and 1, which are always present.
                                Case 45 '"16-Bit 1-Channel 4-20mA"
                                    RtnData.Description = "16-Bit 1-Channel 4-20mA"
                                    ' Current is the raw value times 0.00069343, so a raw 10000
                                    ' gives 6.9343.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Current 1: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00069343).ToString
                                    'Type45
                                    SensorData.TypeData.Type45.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' Current1 is the raw count times 0.00069343.
                                    SensorData.TypeData.Type45.Current1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00069343
                                ' Type 46 reads only byte 0, so it cannot throw on a short frame.
                                Case 46 '"PIR Motion Detection"
                                    ' The raw byte goes to both the text and the typed field.
                                    RtnData.Description = "PIR Motion Detection"
                                    ' A single raw byte.
                                    RtnData.SensorReadings = "Motion Detected: " + TempFullSensorPacket(0).ToString
                                    'Type46
                                    SensorData.TypeData.Type46.Input1 = TempFullSensorPacket(0)
                                ' Type 47 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 47 '"Tilt Sensor"
                                    RtnData.Description = "Tilt Sensor"
                                    ' Roll and pitch are signed hundredths, so a raw -1234 gives
                                    ' -12.34.
                                    RtnData.SensorReadings = "Roll: " + (Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString
                                    ' Pitch comes from bytes 2 and 3.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Pitch: " + (Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100).ToString
                                    ' The typed fields repeat the same decoding as the text.
                                    SensorData.TypeData.Type47.Roll = Math.ToSigned16(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100
                                    SensorData.TypeData.Type47.Pitch = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                ' Type 48 reads only bytes 0 and 1, which are always present.
                                Case 48 '"16-Bit 1-Channel 4-20mA"
                                    ' Same decode as type 45, kept in Type48's own fields.
                                    RtnData.Description = "16-Bit 1-Channel 4-20mA"
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Current 1: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00069343).ToString
                                    'Type48
                                    SensorData.TypeData.Type48.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    ' Type48 has its own fields, separate from Type45.
                                    SensorData.TypeData.Type48.Current1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.00069343
                                ' Type 50 fills the vibration fields, then the thermocouple, then
                                ' the current, in the order they sit in the packet.
                                Case 50 '"Predictive Maintenance Sensor"
                                    RtnData.Description = "Predictive Maintenance Sensor"
                                    ' The vibration block matches type 8 in bytes 0 to 28. A
                                    ' signed 32-bit thermocouple value in hundredths follows at
                                    ' bytes 29 to 32, then a 24-bit current in thousandths at
                                    ' bytes 33 to 35. The frame needs 36 sensor bytes, which means
                                    ' a 45-byte payload and a length of 57.
                                    RtnData.SensorReadings = "Vibration: "
                                    ' _Value is reused for all nine vibration readings.
                                    Dim _Value As Decimal
                                    _Value = Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + "RMS X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN X/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Y/g: " + Decimal.Divide(_Value, 100000).ToString
                                    _Value = Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)) 'L3996
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MIN Z/g: " + Decimal.Divide(_Value, 100000).ToString
                                    ' The vibration temperature is in whole degrees.
                                    Dim _VibrationTemperature As Int16 = Math.ToSigned16(TempFullSensorPacket(27), TempFullSensorPacket(28))
                                    ' The text uses the label "VTemp" to tell it apart from the
                                    ' thermocouple value.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " VTemp C: " + _VibrationTemperature.ToString

                                    'Type50
                                    SensorData.TypeData.Type50.RMSX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)), 100000)
                                    ' Type 50 has its own fields, separate from Type8 and Type40.
                                    SensorData.TypeData.Type50.RMSY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(3), TempFullSensorPacket(4), TempFullSensorPacket(5)), 100000)
                                    SensorData.TypeData.Type50.RMSZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(6), TempFullSensorPacket(7), TempFullSensorPacket(8)), 100000)
                                    SensorData.TypeData.Type50.MAXX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)), 100000)
                                    SensorData.TypeData.Type50.MAXY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)), 100000)
                                    SensorData.TypeData.Type50.MAXZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)), 100000)
                                    SensorData.TypeData.Type50.MINX = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20)), 100000)
                                    SensorData.TypeData.Type50.MINY = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)), 100000)
                                    SensorData.TypeData.Type50.MINZ = Decimal.Divide(Math.ToSigned24(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26)), 100000)
                                    ' Celsius gets the string form of the Int16.
                                    SensorData.TypeData.Type50.Vibration_Celsius = Math.TemperatureDegrees(_VibrationTemperature.ToString)
                                    SensorData.TypeData.Type50.Vibration_Fahrenheit = Math.TemperatureFahrenheit(_VibrationTemperature)

                                    ' The thermocouple value is signed hundredths, so a raw 2537
                                    ' gives 25.37.
                                    Dim _DegC As Decimal = Math.ToSigned32(TempFullSensorPacket(29), TempFullSensorPacket(30), TempFullSensorPacket(31), TempFullSensorPacket(32)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Therm C: " + _DegC.ToString
                                    SensorData.TypeData.Type50.Thermocouple_Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type50.Thermocouple_Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' The current is a 24-bit value in thousandths, so a raw 1500
                                    ' gives 1.5.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Amps: " + (Math.MSBLSB24(TempFullSensorPacket(33), TempFullSensorPacket(34), TempFullSensorPacket(35)) / 1000).ToString
                                    SensorData.TypeData.Type50.Amps = Math.MSBLSB24(TempFullSensorPacket(33), TempFullSensorPacket(34), TempFullSensorPacket(35)) / 1000
                                    ' Milliamps holds the raw 24-bit value.
                                    SensorData.TypeData.Type50.Milliamps = Math.MSBLSB24(TempFullSensorPacket(33), TempFullSensorPacket(34), TempFullSensorPacket(35))


                                ' Type 51 needs 23 sensor bytes, which is a frame length of at
                                ' least 44.
                                Case 51 '"24-Bit 6-Channel Current Monitor"
                                    RtnData.Description = "24-Bit 6-Channel Current Monitor"
                                    ' Six channels sit at bytes 0, 4, 8, 12, 16 and 20, each 3
                                    ' bytes long. The frame needs 23 sensor bytes.
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000).ToString
                                    ' Each later channel follows the one before after a single
                                    ' space, with no label of its own.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(16), TempFullSensorPacket(17), TempFullSensorPacket(18)) / 1000).ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " " + (Math.MSBLSB24(TempFullSensorPacket(20), TempFullSensorPacket(21), TempFullSensorPacket(22)) / 1000).ToString

                                    'Type51
                                    SensorData.TypeData.Type51.Amps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2)) / 1000
                                    ' Each channel keeps its raw milliamps beside the amps value
                                    ' derived from it.
                                    SensorData.TypeData.Type51.Milliamps = Math.MSBLSB24(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2))
                                    SensorData.TypeData.Type51.Amps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6)) / 1000
                                    SensorData.TypeData.Type51.Milliamps2 = Math.MSBLSB24(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6))
                                    SensorData.TypeData.Type51.Amps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10)) / 1000
                                    SensorData.TypeData.Type51.Milliamps3 = Math.MSBLSB24(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10))
                                    SensorData.TypeData.Type51.Amps4 = Math.MSBLSB24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14)) / 1000
                                    SensorData.TypeData.Type51.Milliamps4 = Math.MSBLSB24(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14))
                                    SensorData.TypeData.Type51.Amps5 = Math.MSBLSB24(TempFullSensorPacket(16), TempFullSensorPacket(17), TempFullSensorPacket(18)) / 1000
                                    SensorData.TypeData.Type51.Milliamps5 = Math.MSBLSB24(TempFullSensorPacket(16), TempFullSensorPacket(17), TempFullSensorPacket(18))
                                    SensorData.TypeData.Type51.Amps6 = Math.MSBLSB24(TempFullSensorPacket(20), TempFullSensorPacket(21), TempFullSensorPacket(22)) / 1000
                                    SensorData.TypeData.Type51.Milliamps6 = Math.MSBLSB24(TempFullSensorPacket(20), TempFullSensorPacket(21), TempFullSensorPacket(22))

                                ' Type 52 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 52 '"16-Bit 2-Channel 4-20mA"
                                    RtnData.Description = "16-Bit 2-Channel 4-20mA"
                                    ' The multiplier here is 0.0006863, so a raw 10000 gives
                                    ' 6.863.
                                    RtnData.SensorReadings = "ADC 1: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString + "  Current 1: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.0006863).ToString
                                    ' The second channel's text is appended to the first.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ADC 2: " + Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)).ToString + "  Current 2: " + (Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) * 0.0006863).ToString

                                    'Type52
                                    SensorData.TypeData.Type52.ADC1 = CInt(Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)))
                                    SensorData.TypeData.Type52.Current1 = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) * 0.0006863
                                    ' ADC2 comes from bytes 2 and 3.
                                    SensorData.TypeData.Type52.ADC2 = CInt(Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)))
                                    SensorData.TypeData.Type52.Current2 = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) * 0.0006863

                                ' Type 53 reads bytes 0 to 47, so it needs 48 sensor bytes and a
                                ' frame length of at least 69.
                                Case 53 '"CO2 Temperature Humidity PM Sensor"
                                    RtnData.Description = "CO2 Temperature Humidity PM Sensor"
                                    'Starting PM Sensor
                                    Dim _A1 As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' The first 40 bytes follow the same layout as type 32.
                                    Dim _A2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    Dim _A3 As Decimal = Math.ToSigned32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    Dim _A4 As Decimal = Math.ToSigned32(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14), TempFullSensorPacket(15)) / 100
                                    Dim _A5 As Decimal = Math.ToSigned32(TempFullSensorPacket(16), TempFullSensorPacket(17), TempFullSensorPacket(18), TempFullSensorPacket(19)) / 100
                                    Dim _A6 As Decimal = Math.ToSigned32(TempFullSensorPacket(20), TempFullSensorPacket(21), TempFullSensorPacket(22), TempFullSensorPacket(23)) / 100
                                    Dim _A7 As Decimal = Math.ToSigned32(TempFullSensorPacket(24), TempFullSensorPacket(25), TempFullSensorPacket(26), TempFullSensorPacket(27)) / 100
                                    Dim _A8 As Decimal = Math.ToSigned32(TempFullSensorPacket(28), TempFullSensorPacket(29), TempFullSensorPacket(30), TempFullSensorPacket(31)) / 100
                                    Dim _A9 As Decimal = Math.ToSigned32(TempFullSensorPacket(32), TempFullSensorPacket(33), TempFullSensorPacket(34), TempFullSensorPacket(35)) / 100
                                    Dim _A10 As Decimal = Math.ToSigned32(TempFullSensorPacket(36), TempFullSensorPacket(37), TempFullSensorPacket(38), TempFullSensorPacket(39)) / 100
                                    ' The concentrations go into the Type53 fields in the same
                                    ' order as in type 32.
                                    SensorData.TypeData.Type53.MassConcentration_PM1_0 = _A1
                                    SensorData.TypeData.Type53.MassConcentration_PM2_5 = _A2
                                    SensorData.TypeData.Type53.MassConcentration_PM4_0 = _A3
                                    SensorData.TypeData.Type53.MassConcentration_PM10_0 = _A4
                                    SensorData.TypeData.Type53.NumberConcentration_PM0_5 = _A5
                                    SensorData.TypeData.Type53.NumberConcentration_PM1_0 = _A6
                                    SensorData.TypeData.Type53.NumberConcentration_PM2_5 = _A7
                                    SensorData.TypeData.Type53.NumberConcentration_PM4_0 = _A8
                                    SensorData.TypeData.Type53.NumberConcentration_PM10_0 = _A9
                                    SensorData.TypeData.Type53.TypicalParticleSize = _A10
                                    ' A raw 4550 gives "45.5", stored without a percent sign.
                                    SensorData.TypeData.Type53.Humidity = (Math.MSBLSB(TempFullSensorPacket(40), TempFullSensorPacket(41)) / 100).ToString
                                    ' The temperature is signed hundredths, read from bytes 42 and
                                    ' 43.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(42), TempFullSensorPacket(43)) / 100
                                    ' CO2 is a 32-bit value in hundredths, read from bytes 44 to
                                    ' 47.
                                    SensorData.TypeData.Type53.CO2 = Math.MSBLSB32(TempFullSensorPacket(44), TempFullSensorPacket(45), TempFullSensorPacket(46), TempFullSensorPacket(47)) / 100
                                    'End CO2 / Start Temperature Humidity
                                    SensorData.TypeData.Type53.Celsius = Math.TemperatureDegrees(_DegC).ToString
                                    ' Fahrenheit is stored as the string form of its result, as in
                                    ' type 44.
                                    SensorData.TypeData.Type53.Fahrenheit = Math.TemperatureFahrenheit(_DegC).ToString
                                    ' The text begins with a space because SensorReadings is empty
                                    ' on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " CO2: " + SensorData.TypeData.Type53.CO2.ToString + " Humidity: " + SensorData.TypeData.Type53.Humidity + "% Celsius: " + _DegC.ToString
                                    ' The PM text shows only the typical particle size.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " PM:" + SensorData.TypeData.Type53.TypicalParticleSize.ToString

                                ' Type 55 reads bytes 0 to 11, so it needs a frame length of at
                                ' least 33.
                                Case 55 '"3-Channel RTD Temperature Sensor"
                                    RtnData.Description = "3-Channel RTD Temperature Sensor"
                                    ' Three channels, each a signed 32-bit value in hundredths, at
                                    ' bytes 0 to 3, 4 to 7 and 8 to 11.
                                    Dim _DegC1 As Decimal = Math.ToSigned32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    Dim _DegC2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    Dim _DegC3 As Decimal = Math.ToSigned32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    ' This assignment starts the text over rather than appending.
                                    RtnData.SensorReadings = "Celsius C1: " + _DegC1.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " C2: " + _DegC2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " C3: " + _DegC3.ToString
                                    'Type55
                                    SensorData.TypeData.Type55.Celsius = Math.TemperatureDegrees(_DegC1.ToString)
                                    ' The first channel goes to the unnumbered fields, and
                                    ' channels 2 and 3 to the numbered ones.
                                    SensorData.TypeData.Type55.Fahrenheit = Math.TemperatureFahrenheit(_DegC1)
                                    SensorData.TypeData.Type55.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type55.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)
                                    SensorData.TypeData.Type55.Celsius3 = Math.TemperatureDegrees(_DegC3.ToString)
                                    SensorData.TypeData.Type55.Fahrenheit3 = Math.TemperatureFahrenheit(_DegC3)

                                ' Type 61 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 61 '"pH Sensor"
                                    RtnData.Description = "pH Sensor"
                                    ' pH is in hundredths, so a raw 700 gives 7.
                                    RtnData.SensorReadings = "pH: " + (Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100).ToString
                                    ' The temperature is signed hundredths.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type61
                                    SensorData.TypeData.Type61.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' Fahrenheit gets the Decimal, and Celsius gets its string
                                    ' form.
                                    SensorData.TypeData.Type61.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' The typed pH value is the same one shown in the text.
                                    SensorData.TypeData.Type61.pH = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)) / 100

                                ' Type 62 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 62 '"ORP Sensor"
                                    RtnData.Description = "ORP Sensor"
                                    ' ORP is kept unscaled. The temperature is signed hundredths.
                                    RtnData.SensorReadings = "ORP: " + Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1)).ToString
                                    ' The temperature is signed hundredths.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString
                                    'Type62
                                    SensorData.TypeData.Type62.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type62.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' ORP is stored raw.
                                    SensorData.TypeData.Type62.ORP = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))

                                ' Type 63 reads bytes 0 to 7, so it needs a frame length of at
                                ' least 29.
                                Case 63 '"ORP and pH Sensor"
                                    RtnData.Description = "ORP and pH Sensor"
                                    ' ORP is at bytes 0 and 1 and its temperature at bytes 2 and
                                    ' 3. pH is at bytes 4 and 5 in hundredths, and its temperature
                                    ' at bytes 6 and 7.
                                    SensorData.TypeData.Type63.ORP = Math.MSBLSB(TempFullSensorPacket(0), TempFullSensorPacket(1))
                                    ' The ORP temperature comes from bytes 2 and 3.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    SensorData.TypeData.Type63.ORPCelsius = Math.TemperatureDegrees(_DegC.ToString)
                                    ' A raw 700 gives a pH of 7.
                                    SensorData.TypeData.Type63.pH = Math.MSBLSB(TempFullSensorPacket(4), TempFullSensorPacket(5)) / 100
                                    ' The pH temperature comes from bytes 6 and 7.
                                    Dim _DegC2 As Decimal = Math.ToSigned16(TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    SensorData.TypeData.Type63.pHCelsius = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type63.pHFahrenheit = Math.TemperatureFahrenheit(_DegC2)
                                    ' The ORP Fahrenheit is set last, but it uses _DegC, the ORP
                                    ' temperature.
                                    SensorData.TypeData.Type63.ORPFahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' The text shows only ORP and pH. Both temperatures exist only
                                    ' in the typed fields.
                                    RtnData.SensorReadings = "ORP:" + SensorData.TypeData.Type63.ORP.ToString + " pH:" + SensorData.TypeData.Type63.pH.ToString

                                ' Type 64 reads bytes 0 to 13, so it needs a frame length of at
                                ' least 35.
                                Case 64 '"EC Sensor"
                                    ' EC, TDS and salinity are 32-bit values in hundredths at
                                    ' bytes 0 to 11. The temperature is signed hundredths at bytes
                                    ' 12 and 13.
                                    SensorData.TypeData.Type64.EC = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' TDS comes from bytes 4 to 7.
                                    SensorData.TypeData.Type64.TDS = Math.MSBLSB32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    SensorData.TypeData.Type64.Salinity = Math.MSBLSB32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    ' The temperature is signed hundredths, read from bytes 12 and
                                    ' 13.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(12), TempFullSensorPacket(13)) / 100
                                    SensorData.TypeData.Type64.ECCelsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type64.ECFahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Description is set only after every value has been read. A
                                    ' frame too short for type 64 reaches the Catch without it.
                                    RtnData.Description = "EC Sensor"
                                    RtnData.SensorReadings = "EC: " + SensorData.TypeData.Type64.EC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " TDS: " + SensorData.TypeData.Type64.TDS.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Sal: " + SensorData.TypeData.Type64.Salinity.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temp C: " + _DegC.ToString

                                ' Type 65 reads bytes 0 to 9, so it needs a frame length of at
                                ' least 31.
                                Case 65 '"DO2 Sensor"
                                    ' DO2 and saturation are 32-bit values in hundredths at bytes
                                    ' 0 to 7. The temperature is signed hundredths at bytes 8 and
                                    ' 9.
                                    SensorData.TypeData.Type65.DO2 = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Saturation comes from bytes 4 to 7.
                                    SensorData.TypeData.Type65.DO2Saturation = Math.MSBLSB32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    ' The temperature is signed hundredths.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(8), TempFullSensorPacket(9)) / 100
                                    SensorData.TypeData.Type65.DO2Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type65.DO2Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Description is set only after every value has been read.
                                    RtnData.Description = "DO2 Sensor"
                                    RtnData.SensorReadings = "DO2: " + SensorData.TypeData.Type65.DO2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " DO2S: " + SensorData.TypeData.Type65.DO2Saturation.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Temperature C: " + _DegC.ToString

                                ' Type 66 reads bytes 0 to 23, so it needs a frame length of at
                                ' least 45.
                                Case 66 '"EC & DO2 Sensor"
                                    ' The EC block matches type 64 at bytes 0 to 13. The DO2 block
                                    ' matches type 65, shifted to bytes 14 to 23.
                                    SensorData.TypeData.Type66.EC = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' TDS comes from bytes 4 to 7, as in type 64.
                                    SensorData.TypeData.Type66.TDS = Math.MSBLSB32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    SensorData.TypeData.Type66.Salinity = Math.MSBLSB32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    ' The EC temperature comes from bytes 12 and 13.
                                    Dim _DegC As Decimal = Math.ToSigned16(TempFullSensorPacket(12), TempFullSensorPacket(13)) / 100
                                    SensorData.TypeData.Type66.ECCelsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type66.ECFahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' DO2 comes from bytes 14 to 17.
                                    SensorData.TypeData.Type66.DO2 = Math.MSBLSB32(TempFullSensorPacket(14), TempFullSensorPacket(15), TempFullSensorPacket(16), TempFullSensorPacket(17)) / 100
                                    SensorData.TypeData.Type66.DO2Saturation = Math.MSBLSB32(TempFullSensorPacket(18), TempFullSensorPacket(19), TempFullSensorPacket(20), TempFullSensorPacket(21)) / 100
                                    ' The DO2 temperature comes from bytes 22 and 23.
                                    Dim _DegC2 As Decimal = Math.ToSigned16(TempFullSensorPacket(22), TempFullSensorPacket(23)) / 100
                                    SensorData.TypeData.Type66.DO2Celsius = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type66.DO2Fahrenheit = Math.TemperatureFahrenheit(_DegC2)
                                    ' Description is set only after every value has been read.
                                    RtnData.Description = "EC & DO2 Sensor"
                                    RtnData.SensorReadings = "EC: " + SensorData.TypeData.Type66.EC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " TDS: " + SensorData.TypeData.Type66.TDS.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Sal: " + SensorData.TypeData.Type66.Salinity.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " ECTemp C: " + _DegC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " DO2: " + SensorData.TypeData.Type66.DO2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " DO2S: " + SensorData.TypeData.Type66.DO2Saturation.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " DO2Temp C: " + _DegC2.ToString

                                ' Type 67 reads bytes 0 to 3, so it needs a frame length of at
                                ' least 25.
                                Case 67 '"PAR Sensor"
                                    RtnData.Description = "PAR Sensor"
                                    ' One 32-bit value in hundredths.
                                    SensorData.TypeData.Type67.PAR = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' A raw 123456 gives 1234.56.
                                    RtnData.SensorReadings = "PAR: " + SensorData.TypeData.Type67.PAR.ToString

                                ' Type 69 reads bytes 0 to 15, so it needs a frame length of at
                                ' least 37.
                                Case 69 '"Soil Moisture Sensor"
                                    ' Four 32-bit values in hundredths: moisture at bytes 0 to 3,
                                    ' temperature at bytes 4 to 7, EC at bytes 8 to 11 and
                                    ' salinity at bytes 12 to 15.
                                    SensorData.TypeData.Type69.SoilMoisture = Math.MSBLSB32(TempFullSensorPacket(0), TempFullSensorPacket(1), TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' The temperature is first stored as the text form of the raw
                                    ' value divided by 100.
                                    SensorData.TypeData.Type69.SoilTemperatureCelsius = (Math.MSBLSB32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100).ToString
                                    ' Fahrenheit is worked out from that text form.
                                    SensorData.TypeData.Type69.SoilTemperatureFahrenheit = Math.TemperatureFahrenheit(SensorData.TypeData.Type69.SoilTemperatureCelsius)
                                    ' The next assignment then replaces Celsius with the
                                    ' TemperatureDegrees result for the same raw value.
                                    SensorData.TypeData.Type69.SoilTemperatureCelsius = Math.TemperatureDegrees((Math.MSBLSB32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100).ToString)
                                    ' EC comes from bytes 8 to 11.
                                    SensorData.TypeData.Type69.SoilEC = Math.MSBLSB32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    SensorData.TypeData.Type69.SoilSalinity = Math.MSBLSB32(TempFullSensorPacket(12), TempFullSensorPacket(13), TempFullSensorPacket(14), TempFullSensorPacket(15)) / 100
                                    ' Description is set only after every value has been read.
                                    RtnData.Description = "Soil Moisture EC Salinity Temperature Sensor"
                                    ' The text begins with a space because SensorReadings is empty
                                    ' on entry.
                                    RtnData.SensorReadings = RtnData.SensorReadings + " SM: " + SensorData.TypeData.Type69.SoilMoisture.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " STC: " + SensorData.TypeData.Type69.SoilTemperatureCelsius.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " SEC: " + SensorData.TypeData.Type69.SoilEC.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " SSAL: " + SensorData.TypeData.Type69.SoilSalinity.ToString
                                ' Type 80 reads bytes 0 to 45, so it needs 46 sensor bytes and a
                                ' frame length of at least 67.
                                Case 80 '"Vibraion Temperature Sensor"
                                    'Type 80
                                    SensorData.TypeData.Type80.ModeOfOperation = TempFullSensorPacket(0)
                                    ' ModeOfOperation on the line before and Data_Rate here are
                                    ' single raw bytes.
                                    SensorData.TypeData.Type80.Data_Rate = TempFullSensorPacket(1)
                                    ' This temperature is read unsigned, so a raw 2537 gives
                                    ' 25.37.
                                    Dim _DegC As Decimal = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    ' Celsius gets the string form.
                                    SensorData.TypeData.Type80.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type80.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' Each axis uses 14 bytes. RMS acceleration, maximum
                                    ' acceleration and RMS velocity are unscaled. Displacement and
                                    ' the three peak frequencies are in hundredths. X sits at
                                    ' bytes 4 to 17.
                                    SensorData.TypeData.Type80.RMS_ACC_X = Math.MSBLSB(TempFullSensorPacket(4), TempFullSensorPacket(5))
                                    SensorData.TypeData.Type80.MAX_ACC_X = Math.MSBLSB(TempFullSensorPacket(6), TempFullSensorPacket(7))
                                    SensorData.TypeData.Type80.RMS_VEL_X = Math.MSBLSB(TempFullSensorPacket(8), TempFullSensorPacket(9))
                                    ' A raw 1234 displacement gives 12.34.
                                    SensorData.TypeData.Type80.RMS_DIS_X = Math.MSBLSB(TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    SensorData.TypeData.Type80.FRQ_1PK_X = Math.MSBLSB(TempFullSensorPacket(12), TempFullSensorPacket(13)) / 100
                                    SensorData.TypeData.Type80.FRQ_2PK_X = Math.MSBLSB(TempFullSensorPacket(14), TempFullSensorPacket(15)) / 100
                                    SensorData.TypeData.Type80.FRQ_3PK_X = Math.MSBLSB(TempFullSensorPacket(16), TempFullSensorPacket(17)) / 100
                                    ' Y uses the same order as X, at bytes 18 to 31.
                                    SensorData.TypeData.Type80.RMS_ACC_Y = Math.MSBLSB(TempFullSensorPacket(18), TempFullSensorPacket(19))
                                    SensorData.TypeData.Type80.MAX_ACC_Y = Math.MSBLSB(TempFullSensorPacket(20), TempFullSensorPacket(21))
                                    SensorData.TypeData.Type80.RMS_VEL_Y = Math.MSBLSB(TempFullSensorPacket(22), TempFullSensorPacket(23))
                                    SensorData.TypeData.Type80.RMS_DIS_Y = Math.MSBLSB(TempFullSensorPacket(24), TempFullSensorPacket(25)) / 100
                                    SensorData.TypeData.Type80.FRQ_1PK_Y = Math.MSBLSB(TempFullSensorPacket(26), TempFullSensorPacket(27)) / 100
                                    SensorData.TypeData.Type80.FRQ_2PK_Y = Math.MSBLSB(TempFullSensorPacket(28), TempFullSensorPacket(29)) / 100
                                    SensorData.TypeData.Type80.FRQ_3PK_Y = Math.MSBLSB(TempFullSensorPacket(30), TempFullSensorPacket(31)) / 100
                                    ' Z uses the same order again, at bytes 32 to 45.
                                    SensorData.TypeData.Type80.RMS_ACC_Z = Math.MSBLSB(TempFullSensorPacket(32), TempFullSensorPacket(33))
                                    SensorData.TypeData.Type80.MAX_ACC_Z = Math.MSBLSB(TempFullSensorPacket(34), TempFullSensorPacket(35))
                                    SensorData.TypeData.Type80.RMS_VEL_Z = Math.MSBLSB(TempFullSensorPacket(36), TempFullSensorPacket(37))
                                    SensorData.TypeData.Type80.RMS_DIS_Z = Math.MSBLSB(TempFullSensorPacket(38), TempFullSensorPacket(39)) / 100
                                    SensorData.TypeData.Type80.FRQ_1PK_Z = Math.MSBLSB(TempFullSensorPacket(40), TempFullSensorPacket(41)) / 100
                                    SensorData.TypeData.Type80.FRQ_2PK_Z = Math.MSBLSB(TempFullSensorPacket(42), TempFullSensorPacket(43)) / 100
                                    SensorData.TypeData.Type80.FRQ_3PK_Z = Math.MSBLSB(TempFullSensorPacket(44), TempFullSensorPacket(45)) / 100
                                    ' Description is set only after all 46 bytes have been read.
                                    RtnData.Description = "Vibration Sensor V3"
                                    ' The text shows only the temperature and the X axis. Y and Z
                                    ' exist only in the typed fields.
                                    RtnData.SensorReadings = "Temp C: " + SensorData.TypeData.Type80.Celsius.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_ACC_X: " + SensorData.TypeData.Type80.RMS_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX_ACC_X: " + SensorData.TypeData.Type80.MAX_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_VEL_X: " + SensorData.TypeData.Type80.RMS_VEL_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_DIS_X: " + SensorData.TypeData.Type80.RMS_DIS_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_1PK_X: " + SensorData.TypeData.Type80.FRQ_1PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_2PK_X: " + SensorData.TypeData.Type80.FRQ_2PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_3PK_X: " + SensorData.TypeData.Type80.FRQ_3PK_X.ToString
                                ' Type 81 fills the first sensor's fields first, then the second
                                ' sensor's.
                                Case 81 '"Vibration Senor Dual Temp"
                                    ' The first sensor uses the type 80 layout in bytes 0 to 45.
                                    ' Byte 46 is a single byte. The second sensor's temperature is
                                    ' at bytes 47 and 48, and its axes start at byte 49, the same
                                    ' per-axis layout shifted by 45. The frame needs 91 sensor
                                    ' bytes, which means a 100-byte payload and a length of 112.
                                    SensorData.TypeData.Type81.ModeOfOperation = TempFullSensorPacket(0)
                                    ' Data_Rate is a single raw byte.
                                    SensorData.TypeData.Type81.Data_Rate = TempFullSensorPacket(1)
                                    ' The first temperature is read unsigned.
                                    Dim _DegC As Decimal = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    SensorData.TypeData.Type81.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type81.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' The first sensor's X axis starts at byte 4.
                                    SensorData.TypeData.Type81.RMS_ACC_X = Math.MSBLSB(TempFullSensorPacket(4), TempFullSensorPacket(5))
                                    SensorData.TypeData.Type81.MAX_ACC_X = Math.MSBLSB(TempFullSensorPacket(6), TempFullSensorPacket(7))
                                    SensorData.TypeData.Type81.RMS_VEL_X = Math.MSBLSB(TempFullSensorPacket(8), TempFullSensorPacket(9))
                                    SensorData.TypeData.Type81.RMS_DIS_X = Math.MSBLSB(TempFullSensorPacket(10), TempFullSensorPacket(11)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_X = Math.MSBLSB(TempFullSensorPacket(12), TempFullSensorPacket(13)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_X = Math.MSBLSB(TempFullSensorPacket(14), TempFullSensorPacket(15)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_X = Math.MSBLSB(TempFullSensorPacket(16), TempFullSensorPacket(17)) / 100
                                    SensorData.TypeData.Type81.RMS_ACC_Y = Math.MSBLSB(TempFullSensorPacket(18), TempFullSensorPacket(19))
                                    SensorData.TypeData.Type81.MAX_ACC_Y = Math.MSBLSB(TempFullSensorPacket(20), TempFullSensorPacket(21))
                                    SensorData.TypeData.Type81.RMS_VEL_Y = Math.MSBLSB(TempFullSensorPacket(22), TempFullSensorPacket(23))
                                    SensorData.TypeData.Type81.RMS_DIS_Y = Math.MSBLSB(TempFullSensorPacket(24), TempFullSensorPacket(25)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_Y = Math.MSBLSB(TempFullSensorPacket(26), TempFullSensorPacket(27)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_Y = Math.MSBLSB(TempFullSensorPacket(28), TempFullSensorPacket(29)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_Y = Math.MSBLSB(TempFullSensorPacket(30), TempFullSensorPacket(31)) / 100
                                    SensorData.TypeData.Type81.RMS_ACC_Z = Math.MSBLSB(TempFullSensorPacket(32), TempFullSensorPacket(33))
                                    SensorData.TypeData.Type81.MAX_ACC_Z = Math.MSBLSB(TempFullSensorPacket(34), TempFullSensorPacket(35))
                                    SensorData.TypeData.Type81.RMS_VEL_Z = Math.MSBLSB(TempFullSensorPacket(36), TempFullSensorPacket(37))
                                    SensorData.TypeData.Type81.RMS_DIS_Z = Math.MSBLSB(TempFullSensorPacket(38), TempFullSensorPacket(39)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_Z = Math.MSBLSB(TempFullSensorPacket(40), TempFullSensorPacket(41)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_Z = Math.MSBLSB(TempFullSensorPacket(42), TempFullSensorPacket(43)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_Z = Math.MSBLSB(TempFullSensorPacket(44), TempFullSensorPacket(45)) / 100
                                    ' Data_Rate2 is the raw byte 46.
                                    SensorData.TypeData.Type81.Data_Rate2 = TempFullSensorPacket(46)
                                    ' The second temperature is read unsigned, from bytes 47 and
                                    ' 48.
                                    Dim _DegC2 As Decimal = Math.MSBLSB(TempFullSensorPacket(47), TempFullSensorPacket(48)) / 100
                                    SensorData.TypeData.Type81.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type81.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)
                                    ' The second sensor's X axis starts at byte 49, which is 45
                                    ' bytes past the first sensor's X axis.
                                    SensorData.TypeData.Type81.RMS_ACC_X2 = Math.MSBLSB(TempFullSensorPacket(49), TempFullSensorPacket(50))
                                    SensorData.TypeData.Type81.MAX_ACC_X2 = Math.MSBLSB(TempFullSensorPacket(51), TempFullSensorPacket(52))
                                    SensorData.TypeData.Type81.RMS_VEL_X2 = Math.MSBLSB(TempFullSensorPacket(53), TempFullSensorPacket(54))
                                    SensorData.TypeData.Type81.RMS_DIS_X2 = Math.MSBLSB(TempFullSensorPacket(55), TempFullSensorPacket(56)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_X2 = Math.MSBLSB(TempFullSensorPacket(57), TempFullSensorPacket(58)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_X2 = Math.MSBLSB(TempFullSensorPacket(59), TempFullSensorPacket(60)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_X2 = Math.MSBLSB(TempFullSensorPacket(61), TempFullSensorPacket(62)) / 100
                                    SensorData.TypeData.Type81.RMS_ACC_Y2 = Math.MSBLSB(TempFullSensorPacket(63), TempFullSensorPacket(64))
                                    SensorData.TypeData.Type81.MAX_ACC_Y2 = Math.MSBLSB(TempFullSensorPacket(65), TempFullSensorPacket(66))
                                    SensorData.TypeData.Type81.RMS_VEL_Y2 = Math.MSBLSB(TempFullSensorPacket(67), TempFullSensorPacket(68))
                                    SensorData.TypeData.Type81.RMS_DIS_Y2 = Math.MSBLSB(TempFullSensorPacket(69), TempFullSensorPacket(70)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_Y2 = Math.MSBLSB(TempFullSensorPacket(71), TempFullSensorPacket(72)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_Y2 = Math.MSBLSB(TempFullSensorPacket(73), TempFullSensorPacket(74)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_Y2 = Math.MSBLSB(TempFullSensorPacket(75), TempFullSensorPacket(76)) / 100
                                    SensorData.TypeData.Type81.RMS_ACC_Z2 = Math.MSBLSB(TempFullSensorPacket(77), TempFullSensorPacket(78))
                                    SensorData.TypeData.Type81.MAX_ACC_Z2 = Math.MSBLSB(TempFullSensorPacket(79), TempFullSensorPacket(80))
                                    SensorData.TypeData.Type81.RMS_VEL_Z2 = Math.MSBLSB(TempFullSensorPacket(81), TempFullSensorPacket(82))
                                    SensorData.TypeData.Type81.RMS_DIS_Z2 = Math.MSBLSB(TempFullSensorPacket(83), TempFullSensorPacket(84)) / 100
                                    SensorData.TypeData.Type81.FRQ_1PK_Z2 = Math.MSBLSB(TempFullSensorPacket(85), TempFullSensorPacket(86)) / 100
                                    SensorData.TypeData.Type81.FRQ_2PK_Z2 = Math.MSBLSB(TempFullSensorPacket(87), TempFullSensorPacket(88)) / 100
                                    SensorData.TypeData.Type81.FRQ_3PK_Z2 = Math.MSBLSB(TempFullSensorPacket(89), TempFullSensorPacket(90)) / 100
                                    ' Description is set only after all 91 bytes have been read.
                                    RtnData.Description = "Dual Vibration Sensor V3"
                                    ' As with type 80, the text shows only the first sensor's
                                    ' temperature and X axis.
                                    RtnData.SensorReadings = "Temp C: " + SensorData.TypeData.Type81.Celsius.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_ACC_X: " + SensorData.TypeData.Type81.RMS_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX_ACC_X: " + SensorData.TypeData.Type81.MAX_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_VEL_X: " + SensorData.TypeData.Type81.RMS_VEL_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_DIS_X: " + SensorData.TypeData.Type81.RMS_DIS_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_1PK_X: " + SensorData.TypeData.Type81.FRQ_1PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_2PK_X: " + SensorData.TypeData.Type81.FRQ_2PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_3PK_X: " + SensorData.TypeData.Type81.FRQ_3PK_X.ToString

                                ' Bytes 2 and 3 hold a temperature in hundredths. Bytes 4 to 7
                                ' hold a signed 32-bit thermocouple value in hundredths. Bytes 8
                                ' to 11 hold a 32-bit current in thousandths.
                                Case 82
                                    ' Type 82 needs 54 sensor bytes, which is a frame length of at
                                    ' least 75.
                                    SensorData.TypeData.Type82.ModeOfOperation = TempFullSensorPacket(0)
                                    ' Data_Rate is a single raw byte.
                                    SensorData.TypeData.Type82.Data_Rate = TempFullSensorPacket(1)
                                    ' The vibration temperature is read unsigned.
                                    Dim _DegC As Decimal = Math.MSBLSB(TempFullSensorPacket(2), TempFullSensorPacket(3)) / 100
                                    SensorData.TypeData.Type82.Celsius = Math.TemperatureDegrees(_DegC.ToString)
                                    SensorData.TypeData.Type82.Fahrenheit = Math.TemperatureFahrenheit(_DegC)
                                    ' The thermocouple value is signed hundredths, so a raw 2537
                                    ' gives 25.37.
                                    Dim _DegC2 As Decimal = Math.ToSigned32(TempFullSensorPacket(4), TempFullSensorPacket(5), TempFullSensorPacket(6), TempFullSensorPacket(7)) / 100
                                    RtnData.SensorReadings = "Thermocouple C: " + _DegC2.ToString
                                    SensorData.TypeData.Type82.Celsius2 = Math.TemperatureDegrees(_DegC2.ToString)
                                    SensorData.TypeData.Type82.Fahrenheit2 = Math.TemperatureFahrenheit(_DegC2)
                                    RtnData.Description = "24-Bit Current Monitor"
                                    RtnData.SensorReadings = "Current Amps: " + (Math.MSBLSB32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 1000).ToString
                                    ' Amps is the 32-bit value from bytes 8 to 11 divided by 1000.
                                    SensorData.TypeData.Type82.Amps = Math.MSBLSB32(TempFullSensorPacket(8), TempFullSensorPacket(9), TempFullSensorPacket(10), TempFullSensorPacket(11)) / 1000


                                    ' The vibration block uses the type 80 per-axis layout
                                    ' starting at byte 12: X at bytes 12 to 25, Y at 26 to 39 and
                                    ' Z at 40 to 53. The frame needs 54 sensor bytes.
                                    SensorData.TypeData.Type82.RMS_ACC_X = Math.MSBLSB(TempFullSensorPacket(12), TempFullSensorPacket(13))
                                    ' The X axis starts at byte 12 and follows the type 80 order.
                                    SensorData.TypeData.Type82.MAX_ACC_X = Math.MSBLSB(TempFullSensorPacket(14), TempFullSensorPacket(15))
                                    SensorData.TypeData.Type82.RMS_VEL_X = Math.MSBLSB(TempFullSensorPacket(16), TempFullSensorPacket(17))
                                    SensorData.TypeData.Type82.RMS_DIS_X = Math.MSBLSB(TempFullSensorPacket(18), TempFullSensorPacket(19)) / 100
                                    SensorData.TypeData.Type82.FRQ_1PK_X = Math.MSBLSB(TempFullSensorPacket(20), TempFullSensorPacket(21)) / 100
                                    SensorData.TypeData.Type82.FRQ_2PK_X = Math.MSBLSB(TempFullSensorPacket(22), TempFullSensorPacket(23)) / 100
                                    SensorData.TypeData.Type82.FRQ_3PK_X = Math.MSBLSB(TempFullSensorPacket(24), TempFullSensorPacket(25)) / 100
                                    SensorData.TypeData.Type82.RMS_ACC_Y = Math.MSBLSB(TempFullSensorPacket(26), TempFullSensorPacket(27))
                                    SensorData.TypeData.Type82.MAX_ACC_Y = Math.MSBLSB(TempFullSensorPacket(28), TempFullSensorPacket(29))
                                    SensorData.TypeData.Type82.RMS_VEL_Y = Math.MSBLSB(TempFullSensorPacket(30), TempFullSensorPacket(31))
                                    SensorData.TypeData.Type82.RMS_DIS_Y = Math.MSBLSB(TempFullSensorPacket(32), TempFullSensorPacket(33)) / 100
                                    SensorData.TypeData.Type82.FRQ_1PK_Y = Math.MSBLSB(TempFullSensorPacket(34), TempFullSensorPacket(35)) / 100
                                    SensorData.TypeData.Type82.FRQ_2PK_Y = Math.MSBLSB(TempFullSensorPacket(36), TempFullSensorPacket(37)) / 100
                                    SensorData.TypeData.Type82.FRQ_3PK_Y = Math.MSBLSB(TempFullSensorPacket(38), TempFullSensorPacket(39)) / 100
                                    SensorData.TypeData.Type82.RMS_ACC_Z = Math.MSBLSB(TempFullSensorPacket(40), TempFullSensorPacket(41))
                                    SensorData.TypeData.Type82.MAX_ACC_Z = Math.MSBLSB(TempFullSensorPacket(42), TempFullSensorPacket(43))
                                    SensorData.TypeData.Type82.RMS_VEL_Z = Math.MSBLSB(TempFullSensorPacket(44), TempFullSensorPacket(45))
                                    SensorData.TypeData.Type82.RMS_DIS_Z = Math.MSBLSB(TempFullSensorPacket(46), TempFullSensorPacket(47)) / 100
                                    SensorData.TypeData.Type82.FRQ_1PK_Z = Math.MSBLSB(TempFullSensorPacket(48), TempFullSensorPacket(49)) / 100
                                    SensorData.TypeData.Type82.FRQ_2PK_Z = Math.MSBLSB(TempFullSensorPacket(50), TempFullSensorPacket(51)) / 100
                                    SensorData.TypeData.Type82.FRQ_3PK_Z = Math.MSBLSB(TempFullSensorPacket(52), TempFullSensorPacket(53)) / 100
                                    ' This is the Description that a type 82 frame returns with.
                                    RtnData.Description = "Vibration V3 + Temperature + Current "
                                    ' This assignment starts the final text.
                                    RtnData.SensorReadings = " Temp C: " + SensorData.TypeData.Type82.Celsius2.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Amps: " + SensorData.TypeData.Type82.Amps.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " Vib Tmp C: " + SensorData.TypeData.Type82.Celsius.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_ACC_X: " + SensorData.TypeData.Type82.RMS_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " MAX_ACC_X: " + SensorData.TypeData.Type82.MAX_ACC_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_VEL_X: " + SensorData.TypeData.Type82.RMS_VEL_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " RMS_DIS_X: " + SensorData.TypeData.Type82.RMS_DIS_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_1PK_X: " + SensorData.TypeData.Type82.FRQ_1PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_2PK_X: " + SensorData.TypeData.Type82.FRQ_2PK_X.ToString
                                    RtnData.SensorReadings = RtnData.SensorReadings + " FRQ_3PK_X: " + SensorData.TypeData.Type82.FRQ_3PK_X.ToString

                                ' For an unknown type, Valid keeps the value it already had. So a
                                ' frame from a matching address can return with both Valid and
                                ' Unknown True, with CompleteFrame and the payload fields filled
                                ' and SensorReadings empty.
                                Case Else
                                    RtnData.Unknown = True

                            End Select
                            ' This is the only return that follows a completed decode. By this
                            ' point the shared TypeData for this sensor type holds this frame's
                            ' values.
                            Return RtnData

                        Catch ex As Exception
                            ' Debug.Print compiles only when DEBUG is defined, so release builds
                            ' show none of this log.
                            System.Diagnostics.Debug.Print("********************************************************************")
                            System.Diagnostics.Debug.Print("*************** PARSE ERROR ****************************************")
                            System.Diagnostics.Debug.Print("********************************************************************")
                            ' The sensor type is already set before the Select, so it can be
                            ' printed here.
                            System.Diagnostics.Debug.Print("*********** Sensor Type: " & RtnData.SensorType.ToString & "******************************")
                            System.Diagnostics.Debug.Print("********************************************************************")
                            ' The inner Try keeps an error raised while logging from escaping. The
                            ' method then still returns the flagged result below.
                            Try
                                If TempFullSensorPacket IsNot Nothing Then
                                    ' The loop dumps every sensor byte with its index. Comparing
                                    ' the last index printed with the offsets the failing case
                                    ' reads shows how short the packet was.
                                    For tmpIndex = 0 To TempFullSensorPacket.Length - 1
                                        System.Diagnostics.Debug.Print("**********" + tmpIndex.ToString + " - " + TempFullSensorPacket(tmpIndex).ToString + "**********")
                                    Next
                                Else
                                    ' This prints only when the sensor array is Nothing.
                                    System.Diagnostics.Debug.Print("*************** NO DATA RETURNED ***********************************")
                                End If
                                System.Diagnostics.Debug.Print("********************************************************************")
                            Catch
                                'DO NOTHING
                            End Try

                            ' Any decode exception returns Valid False and Unknown True. Header
                            ' fields, payloads and CompleteFrame assigned before the Select stay
                            ' on RtnData.
                            RtnData.Valid = False
                            RtnData.Unknown = True
                            ' This return carries Run True and CompleteFrame set.
                            Return RtnData
                        End Try

                    End If
                Else
                    ' Only a bad first byte purges the controller. Every later rejection stops
                    ' partway and leaves the rest of that frame unread. The next call then starts
                    ' inside those leftover bytes and purges them here, unless one of them happens
                    ' to be 126.
                    _ncd.Purge()
                    ' The rejected value is printed, which is -1 for a failed read.
                    System.Diagnostics.Debug.Print("---------------------ERROR HEADER REJECTION:" + _HeaderByte.ToString)
                End If
' Every jump here happens with Valid False. Fields assigned before the jump stay set on RtnData. A
' frame rejected because of the test pattern also returns with Run True.
ExitFunction:
                ' Every completed decode returns earlier. Only rejections and the test-pattern
                ' branch arrive here.
                Return RtnData
            End Function
        End Class
    End Class
End Class
