' Reads one framed wireless packet byte by byte from an NCDController, checks its structure, and
' decodes the sensor payload into a SensorData result. SensorDataCapture walks the frame in a
' fixed order: start byte, two length bytes, frame type, 8-byte source address, two more bytes, an
' options byte, a payload sized from the length, and a trailing byte. At the first missing or
' unexpected byte it returns a result that is still marked invalid. The payload's first nine bytes
' give node, firmware, battery, counter and sensor type, and the rest is checked against
' SensorDataLength before a per-type case decodes it. Typed values go to members reached through
' the SensorData type name, not the returned instance, so each call overwrites the values of the
' type it decodes.
Imports Base.NCDLib.Math

Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API
            ''' <summary>
            ''' Reads one frame from _ncd and returns a SensorData whose Valid flag says whether it
            ''' was read and accepted. SelectedAddress is either the literal "None", which accepts
            ''' any sender, or text holding two hex digits per address byte at positions 1-8 and
            ''' 10-17, with the ninth character skipped. Callers must check Valid before using any
            ''' field, because the early returns leave every field except Valid unset.
            ''' </summary>
            Public Shared Function SensorDataCapture(ByRef _ncd As NCDEnterprise.NCDController, ByVal SelectedAddress As String) As SensorData

                ' Sensors starts invalid and each early Return hands it back in that state; only
                ' the address step below sets Valid to True.
                Dim Sensors As New SensorData
                ' CapturedFrame collects every byte read, in order, so the raw frame can be
                ' returned as CompleteFrame at the end.
                Dim CapturedFrame As New ArrayList
                Dim Temp As Integer


                Sensors.Valid = False
                CapturedFrame.Clear()

                ' The first byte must be 126, the frame start marker; anything else, including a
                ' -1 meaning no byte, purges the controller input. The later early returns do not
                ' purge, so the next call resumes wherever this one stopped.
                Temp = _ncd.ReadByte()
                If Temp <> 126 Then
                    _ncd.Purge()
                    Return Sensors
                End If

                CapturedFrame.Add(Temp)

                ' The length arrives as two bytes, high byte first; a -1 from either means the
                ' frame ended early.
                Dim HighByte As Integer = _ncd.ReadByte()
                Dim LowByte As Integer = _ncd.ReadByte()
                If HighByte = -1 Or LowByte = -1 Then
                    Return Sensors
                Else
                    CapturedFrame.Add(HighByte)
                    CapturedFrame.Add(LowByte)
                End If

                ' FrameLength counts the bytes from the frame type through the end of the payload,
                ' excluding the start, length and trailing bytes. For example, high 0 and low 41
                ' give 41, so 41 - 12 = 29 payload bytes are read below.
                Dim FrameLength As Integer = (HighByte * 256) + LowByte

                ' The frame type must be 144; a -1 also fails this test, so no separate -1 check
                ' is needed here.
                Dim ZBTemp As Integer = _ncd.ReadByte()
                CapturedFrame.Add(ZBTemp)

                If ZBTemp <> 144 Then
                    Return Sensors
                End If

                ' The next 8 bytes are the sender address, kept in Address for the SelectedAddress
                ' comparison and for Sensors.Addr.
                Dim Address As New ArrayList
                For n As Integer = 1 To 8
                    Temp = _ncd.ReadByte()
                    If Temp <> -1 Then
                        Address.Add(Temp)
                        CapturedFrame.Add(Temp)
                    Else
                        Return Sensors
                    End If
                Next

                ' Two bytes are read into Rssi in turn, with the second overwriting the first.
                ' Each is only tested for -1 and recorded in CapturedFrame; nothing below reads
                ' Rssi.
                Dim Rssi As Integer = _ncd.ReadByte()
                CapturedFrame.Add(Rssi)
                If Rssi = -1 Then
                    Return Sensors
                Else

                    Rssi = _ncd.ReadByte()
                    CapturedFrame.Add(Rssi)
                    If Rssi = -1 Then
                        Return Sensors

                    Else

                        ' The options byte is only tested for -1 and recorded; its value is not
                        ' used.
                        Dim Options As Integer = _ncd.ReadByte()
                        CapturedFrame.Add(Options)
                        If Options = -1 Then
                            Return Sensors
                        End If

                        ' ZCB receives the application payload: FrameLength minus the 12 bytes
                        ' already counted (1 frame type, 8 address, 2 further bytes, 1 options).
                        Dim ZCB As New ArrayList

                        ' If FrameLength is 12 or less, the loop runs zero times and leaves ZCB
                        ' empty, which the ZCB.Count < 9 test below rejects.
                        For x As Integer = 1 To (FrameLength - 12)  ' change based on length of data received
                            Temp = _ncd.ReadByte()
                            If Temp <> -1 Then
                                ZCB.Add(Temp)
                                CapturedFrame.Add(Temp)
                            Else
                                Return Sensors
                            End If
                        Next

                        ' The trailing byte only has to be present. It is appended to
                        ' CapturedFrame and not read anywhere else.
                        Dim CheckSum As Integer = _ncd.ReadByte()
                        If CheckSum = -1 Then
                            Return Sensors
                        Else
                            CapturedFrame.Add(CheckSum)

                            ' Payload indices 0 to 8 are the header read below, so at least 9
                            ' bytes must exist. With exactly 9, DataFrame is empty and only types
                            ' whose SensorDataLength is 0 get past the length check.
                            If ZCB.Count < 9 Then
                                Return Sensors
                            End If

                            ' Converts the 8 address bytes from the ArrayList into a byte array
                            ' for Sensors.Addr.
                            Dim DataAddr(7) As Byte

                            For n As Integer = 0 To 7
                                DataAddr(n) = CByte(Address.Item(n))
                            Next

                            ' Payload keeps the whole application payload, header included, for
                            ' Data and CompletePayload.
                            Dim Payload((ZCB.Count - 1)) As Byte

                            For n As Integer = 0 To (ZCB.Count - 1)
                                Payload(n) = CByte(ZCB.Item(n))
                            Next

                            ' DataFrame takes ZCB from index 9 on. The upper bound Count - 10
                            ' gives Count - 9 elements, so a 29-byte payload leaves 20 bytes of
                            ' sensor data. A type needing 29 bytes therefore needs a 38-byte
                            ' payload, which is a FrameLength of 50.
                            Dim DataFrame((ZCB.Count - 10)) As Byte
                            Dim LoopEnd As Integer = ZCB.Count() - 1
                            Dim LengthSensorData As Integer = ZCB.Count() - 10

                            ' Shifts each index down by 9 so that DataFrame(0) is the first byte
                            ' after the header.
                            For n As Integer = 9 To LoopEnd
                                DataFrame(n - 9) = CByte(ZCB.Item(n))
                            Next

                            ' A requested address is parsed into Address2 and compared byte by
                            ' byte. In this branch Addr and Data are not assigned; only the "None"
                            ' branch fills them.
                            If SelectedAddress <> "None" Then
                                Dim Address2(7) As Byte

                                ' Mid is 1-based. Positions 1, 3, 5, 7 and then 10, 12, 14, 16
                                ' each give two hex digits, so character 9 is skipped. For example
                                ' "0011AABB:CCDDEEFF" yields the bytes 00, 11, AA, BB, CC, DD, EE,
                                ' FF.
                                Address2(0) = HexStringToDec(Mid(SelectedAddress, 1, 2))
                                Address2(1) = HexStringToDec(Mid(SelectedAddress, 3, 2))
                                Address2(2) = HexStringToDec(Mid(SelectedAddress, 5, 2))
                                Address2(3) = HexStringToDec(Mid(SelectedAddress, 7, 2))
                                Address2(4) = HexStringToDec(Mid(SelectedAddress, 10, 2))
                                Address2(5) = HexStringToDec(Mid(SelectedAddress, 12, 2))
                                Address2(6) = HexStringToDec(Mid(SelectedAddress, 14, 2))
                                Address2(7) = HexStringToDec(Mid(SelectedAddress, 16, 2))

                                ' Valid starts True and any mismatching byte clears it. The loop
                                ' does not exit early, so all 8 bytes are always compared.
                                Sensors.Valid = True

                                For n As Integer = 0 To 7
                                    If Address2(n) <> DataAddr(n) Then
                                        Sensors.Valid = False
                                    End If
                                Next
                            Else
                                ' With "None", any sender is accepted and the address and full
                                ' payload are stored on the result.
                                Sensors.Addr = DataAddr
                                Sensors.Data = Payload
                                Sensors.Valid = True
                            End If


                            ' Copies the collected bytes into a byte array: 3 leading bytes,
                            ' FrameLength bytes, then the trailing byte, so FrameLength 41 gives
                            ' 45 bytes.
                            Dim CapturedDataFrame() As Byte

                            ReDim CapturedDataFrame(CapturedFrame.Count - 1)

                            For x As Integer = 0 To CapturedFrame.Count - 1
                                CapturedDataFrame(x) = CByte(CapturedFrame(x))
                            Next

                            ' Decoding continues even when the address did not match. A rejected
                            ' frame therefore still carries its header fields and readings, with
                            ' Valid left False.
                            Sensors.CompletePayload = Payload

                            ' The header uses fixed offsets: 1 node ID, 2 firmware, 3-4 battery, 5
                            ' counter and 6-7 sensor type. Payload(0) and Payload(8) are not read
                            ' here.
                            Sensors.NodeID = Payload(1)
                            Sensors.Firmware = Payload(2)
                            ' The battery text is the 16-bit value from bytes 3 and 4 times
                            ' 0.00322. If MSBLSB yields 1000, the text is "3.22 Volts" and
                            ' BatteryInt, the voltage times 100 cut down by Int, is 322.
                            Sensors.Battery = (MSBLSB(Payload(3), Payload(4)) * 0.00322).ToString & " Volts"
                            Sensors.BatteryInt = Int((MSBLSB(Payload(3), Payload(4)) * 0.00322) * 100)
                            Sensors.Counter = Payload(5)
                            ' SensorType selects both the minimum length entry and the decoding
                            ' case below.
                            Sensors.SensorType = MSBLSB(Payload(6), Payload(7))
                            Sensors.SensorPayload = DataFrame
                            ' SensorReadings is reset to empty so the cases below can append to
                            ' it, starting with their own separators.
                            Sensors.SensorReadings = ""
                            Sensors.CompleteFrame = CapturedDataFrame

                            ' Rejects sensor data shorter than the highest byte the chosen case
                            ' reads, which would otherwise raise an index error inside the Select.
                            ' Valid is cleared even if the address matched. Types given 0 always
                            ' pass.
                            If DataFrame.Length < SensorDataLength(Sensors.SensorType) Then
                                Sensors.Valid = False
                                Return Sensors
                            End If

                            ' Each case sets Description, builds SensorReadings as display text,
                            ' and stores typed values in the per-type members of
                            ' SensorData.TypeData. Those members are reached through the type
                            ' name, not through Sensors, so every call decoding the same type
                            ' overwrites them.
                            Select Case Sensors.SensorType
                                Case 1
                                    Sensors.Description = "Temperature Humidity Sensor"
                                    ' Humidity is the 16-bit value from bytes 0-1 divided by 100.
                                    Sensors.SensorReadings = "Humidity: " + (MSBLSB(DataFrame(0), DataFrame(1)) / 100).ToString()
                                    Dim TempC As Short
                                    ' The signed value divided by 100 is a Double, and storing it
                                    ' in a Short rounds to a whole degree. For example, 2356 gives
                                    ' 23.56 and then 24, so every temperature field of this type
                                    ' loses its fraction.
                                    TempC = ToSigned16(DataFrame(2), DataFrame(3)) / 100
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + TempC.ToString()
                                    ' TemperatureDegrees takes the Celsius value as text, while
                                    ' TemperatureFahrenheit takes the number.
                                    SensorData.TypeData.Type1.Celsius = TemperatureDegrees(TempC.ToString())
                                    SensorData.TypeData.Type1.Fahrenheit = TemperatureFahrenheit(TempC)
                                    SensorData.TypeData.Type1.Humidity = (MSBLSB(DataFrame(0), DataFrame(1)) / 100).ToString() + "%"
                                Case 2
                                    Sensors.Description = "2-Channel Push Notification"
                                    ' Type 2 reports the two input bytes unchanged.
                                    Sensors.SensorReadings = "Input 1: " + DataFrame(0).ToString() + "  Input 2: " + DataFrame(1).ToString()
                                    SensorData.TypeData.Type2.Input1 = DataFrame(0)
                                    SensorData.TypeData.Type2.Input2 = DataFrame(1)
                                Case 3
                                    Sensors.Description = "10-Bit 2-Channel ADC"
                                    Sensors.SensorReadings = "ADC 1: " + MSBLSB(DataFrame(0), DataFrame(1)).ToString() + "  ADC 2: " + MSBLSB(DataFrame(2), DataFrame(3)).ToString()
                                    SensorData.TypeData.Type3.ADC1 = MSBLSB(DataFrame(0), DataFrame(1))
                                    SensorData.TypeData.Type3.ADC2 = MSBLSB(DataFrame(2), DataFrame(3))
                                    ' ADC counts are scaled by 0.00322265625, so 512 counts give
                                    ' 1.65 and 1023 give about 3.297.
                                    SensorData.TypeData.Type3.Voltage1 = CDec((MSBLSB(DataFrame(0), DataFrame(1)) * 0.00322265625))
                                    SensorData.TypeData.Type3.Voltage2 = CDec((MSBLSB(DataFrame(2), DataFrame(3)) * 0.00322265625))

                                Case 4
                                    Sensors.Description = "Thermocouple Sensor"
                                    Dim TempC As Integer
                                    ' The 32-bit signed value divided by 100 is rounded into an
                                    ' Integer, so 12345 becomes 123.45 and then 123.
                                    TempC = ToSigned32(DataFrame(0), DataFrame(1), DataFrame(2), DataFrame(3)) / 100
                                    Sensors.SensorReadings = "Temperature C: " + TempC.ToString()
                                    SensorData.TypeData.Type4.Celsius = TemperatureDegrees(TempC.ToString())
                                    SensorData.TypeData.Type4.Fahrenheit = TemperatureFahrenheit(TempC)
                                Case 5
                                    Sensors.Description = "Gyro/Magneto/Accelerometer/Temperature Sensor"

                                    ' Type 5 holds nine 3-byte signed values at offsets 0, 3, ...
                                    ' 24, each divided by 100000, followed by a 2-byte signed
                                    ' temperature at bytes 27-28. For example, a ToSigned24 result
                                    ' of 98000 reads as 0.98.
                                    Dim Data1, Data2, Data3, Data4, Data5, Data6, Data7, Data8, Data9 As Integer
                                    Dim Temperature As Short

                                    Data1 = ToSigned24(DataFrame(0), DataFrame(1), DataFrame(2))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "Acl X/g: " + (Data1 / 100000).ToString()
                                    Data2 = ToSigned24(DataFrame(3), DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Acl Y/g: " + (Data2 / 100000).ToString()
                                    Data3 = ToSigned24(DataFrame(6), DataFrame(7), DataFrame(8))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Acl Z/g: " + (Data3 / 100000).ToString()
                                    Data4 = ToSigned24(DataFrame(9), DataFrame(10), DataFrame(11))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Mag X/dps: " + (Data4 / 100000).ToString()
                                    Data5 = ToSigned24(DataFrame(12), DataFrame(13), DataFrame(14))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Mag Y/dps: " + (Data5 / 100000).ToString()
                                    Data6 = ToSigned24(DataFrame(15), DataFrame(16), DataFrame(17))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Mag Z/dps: " + (Data6 / 100000).ToString()
                                    Data7 = ToSigned24(DataFrame(18), DataFrame(19), DataFrame(20))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Gyro X: " + (Data7 / 100000).ToString()
                                    Data8 = ToSigned24(DataFrame(21), DataFrame(22), DataFrame(23))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Gyro Y: " + (Data8 / 100000).ToString()
                                    Data9 = ToSigned24(DataFrame(24), DataFrame(25), DataFrame(26))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Gyro Z: " + (Data9 / 100000).ToString()
                                    ' This temperature is the ToSigned16 value as is, with no
                                    ' division by 100 as in types 1 and 4.
                                    Temperature = ToSigned16(DataFrame(27), DataFrame(28))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()

                                    SensorData.TypeData.Type5.Acceleration_Xg = CDec(Data1 / 100000)
                                    SensorData.TypeData.Type5.Acceleration_Yg = CDec(Data2 / 100000)
                                    SensorData.TypeData.Type5.Acceleration_Zg = CDec(Data3 / 100000)
                                    SensorData.TypeData.Type5.Magneto_Xdps = CDec(Data4 / 100000)
                                    SensorData.TypeData.Type5.Magneto_Ydps = CDec(Data5 / 100000)
                                    SensorData.TypeData.Type5.Magneto_Zdps = CDec(Data6 / 100000)
                                    SensorData.TypeData.Type5.Gyro_X = CDec(Data7 / 100000)
                                    SensorData.TypeData.Type5.Gyro_Y = CDec(Data8 / 100000)
                                    SensorData.TypeData.Type5.Gyro_Z = CDec(Data9 / 100000)
                                    SensorData.TypeData.Type5.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type5.Fahrenheit = TemperatureFahrenheit(Temperature)

                                Case 6
                                    Sensors.Description = "Temperature/Barometeric Pressure"
                                    ' Type 6 has four 2-byte fields: temperature at bytes 0-1 used
                                    ' as is, absolute pressure at 2-3, relative pressure at 4-5
                                    ' and altitude change at 6-7.
                                    Dim Temperature, RelPressure, AltChange As Short

                                    Temperature = ToSigned16(DataFrame(0), DataFrame(1))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()
                                    ' Absolute pressure, bytes 2-3 divided by 1000, appears only
                                    ' in the readings text; no Type6 member receives it.
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Absolute Pressure: " + (MSBLSB(DataFrame(2), DataFrame(3)) / 1000).ToString()
                                    RelPressure = ToSigned16(DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Relative Pressure: " + (RelPressure / 1000).ToString()
                                    AltChange = ToSigned16(DataFrame(6), DataFrame(7))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Altitude Change: " + (AltChange / 100).ToString()
                                    ' The division is done in floating point before assignment, so
                                    ' a RelPressure of -1500 gives -1.5.
                                    SensorData.TypeData.Type6.RelativePressure = RelPressure / 1000
                                    SensorData.TypeData.Type6.AltitudeChange = AltChange / 100
                                    SensorData.TypeData.Type6.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type6.Fahrenheit = TemperatureFahrenheit(Temperature)
                                Case 7
                                    Sensors.Description = "Impact Detection"
                                    ' Type 7 holds nine signed 16-bit values at the even offsets 0
                                    ' through 16, stored without scaling.
                                    Dim X1, X2, X, Y1, Y2, Y, Z1, Z2, Z As Short
                                    X1 = ToSigned16(DataFrame(0), DataFrame(1))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "X1: " + X1.ToString()
                                    X2 = ToSigned16(DataFrame(2), DataFrame(3))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " X2: " + X2.ToString()
                                    X = ToSigned16(DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " X: " + X.ToString()
                                    Y1 = ToSigned16(DataFrame(6), DataFrame(7))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Y1: " + Y1.ToString()
                                    Y2 = ToSigned16(DataFrame(8), DataFrame(9))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Y2: " + Y2.ToString()
                                    Y = ToSigned16(DataFrame(10), DataFrame(11))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Y: " + Y.ToString()
                                    Z1 = ToSigned16(DataFrame(12), DataFrame(13))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Z1: " + Z1.ToString()
                                    Z2 = ToSigned16(DataFrame(14), DataFrame(15))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Z2: " + Z2.ToString()
                                    Z = ToSigned16(DataFrame(16), DataFrame(17))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Z: " + Z.ToString()

                                    SensorData.TypeData.Type7.X1 = CDec(X1)
                                    SensorData.TypeData.Type7.X2 = CDec(X2)
                                    SensorData.TypeData.Type7.X = CDec(X)
                                    SensorData.TypeData.Type7.Y1 = CDec(Y1)
                                    SensorData.TypeData.Type7.Y2 = CDec(Y2)
                                    SensorData.TypeData.Type7.Y = CDec(Y)
                                    SensorData.TypeData.Type7.Z1 = CDec(Z1)
                                    SensorData.TypeData.Type7.Z2 = CDec(Z2)
                                    SensorData.TypeData.Type7.Z = CDec(Z)

                                Case 8
                                    Sensors.Description = "Vibration Sensor"

                                    ' Type 8 uses the same byte layout and scaling as type 5: RMS,
                                    ' maximum and minimum per axis, then the temperature at bytes
                                    ' 27-28.
                                    Dim Data1, Data2, Data3, Data4, Data5, Data6, Data7, Data8, Data9 As Integer
                                    Dim Temperature As Short

                                    Data1 = ToSigned24(DataFrame(0), DataFrame(1), DataFrame(2))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "RMS X/g: " + (Data1 / 100000).ToString()
                                    Data2 = ToSigned24(DataFrame(3), DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " RMS Y/g: " + (Data2 / 100000).ToString()
                                    Data3 = ToSigned24(DataFrame(6), DataFrame(7), DataFrame(8))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " RMS Z/g: " + (Data3 / 100000).ToString()

                                    Data4 = ToSigned24(DataFrame(9), DataFrame(10), DataFrame(11))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX X/g: " + (Data4 / 100000).ToString()
                                    Data5 = ToSigned24(DataFrame(12), DataFrame(13), DataFrame(14))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX Y/g: " + (Data5 / 100000).ToString()
                                    Data6 = ToSigned24(DataFrame(15), DataFrame(16), DataFrame(17))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX Z/g: " + (Data6 / 100000).ToString()

                                    Data7 = ToSigned24(DataFrame(18), DataFrame(19), DataFrame(20))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN X/g: " + (Data7 / 100000).ToString()
                                    Data8 = ToSigned24(DataFrame(21), DataFrame(22), DataFrame(23))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN Y/g: " + (Data8 / 100000).ToString()
                                    Data9 = ToSigned24(DataFrame(24), DataFrame(25), DataFrame(26))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN Z/g: " + (Data9 / 100000).ToString()

                                    Temperature = ToSigned16(DataFrame(27), DataFrame(28))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()

                                    SensorData.TypeData.Type8.RMSX = CDec(Data1 / 100000)
                                    SensorData.TypeData.Type8.RMSY = CDec(Data2 / 100000)
                                    SensorData.TypeData.Type8.RMSZ = CDec(Data3 / 100000)
                                    SensorData.TypeData.Type8.MAXX = CDec(Data4 / 100000)
                                    SensorData.TypeData.Type8.MAXY = CDec(Data5 / 100000)
                                    SensorData.TypeData.Type8.MAXZ = CDec(Data6 / 100000)
                                    SensorData.TypeData.Type8.MINX = CDec(Data7 / 100000)
                                    SensorData.TypeData.Type8.MINY = CDec(Data8 / 100000)
                                    SensorData.TypeData.Type8.MINZ = CDec(Data9 / 100000)
                                    SensorData.TypeData.Type8.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type8.Fahrenheit = TemperatureFahrenheit(Temperature)

                                Case 9
                                    Sensors.Description = "16-Bit Proximity"
                                    ' Proximity is the 16-bit value as is, and lux is the second
                                    ' 16-bit value times 0.25, so 400 counts give 100.
                                    Sensors.SensorReadings = "Proximity: " + MSBLSB(DataFrame(0), DataFrame(1)).ToString() + "  Lux: " + (MSBLSB(DataFrame(2), DataFrame(3)) * 0.25).ToString()
                                    SensorData.TypeData.Type9.Proximity = MSBLSB(DataFrame(0), DataFrame(1))
                                    SensorData.TypeData.Type9.Lux = MSBLSB(DataFrame(2), DataFrame(3)) * 0.25

                                Case 10
                                    Sensors.Description = "16-Bit Light"
                                    Sensors.SensorReadings = "Lux: " + MSBLSB(DataFrame(0), DataFrame(1)).ToString()
                                    SensorData.TypeData.Type10.Lux = MSBLSB(DataFrame(0), DataFrame(1))
                                Case 13
                                    Sensors.Description = "24-Bit Current Monitor"
                                    ' The 3-byte value from MSBLSB24 is kept as Milliamps, and
                                    ' Amps divides it by 1000, so 2500 gives 2.5.
                                    Sensors.SensorReadings = "Current Amps: " + (MSBLSB24(DataFrame(0), DataFrame(1), DataFrame(2)) / 1000).ToString()
                                    SensorData.TypeData.Type13.Amps = (MSBLSB24(DataFrame(0), DataFrame(1), DataFrame(2)) / 1000)
                                    SensorData.TypeData.Type13.Milliamps = MSBLSB24(DataFrame(0), DataFrame(1), DataFrame(2))
                                Case 24
                                    Sensors.Description = "Activity Detection"
                                    ' Type 24 reads three signed 16-bit axes at bytes 0-5 and a
                                    ' temperature at bytes 6-7, all stored without scaling.
                                    Dim Data1, Data2, Data3 As Short
                                    Dim Temperature As Short

                                    Data1 = ToSigned16(DataFrame(0), DataFrame(1))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "ACC X/g: " + Data1.ToString()
                                    Data2 = ToSigned16(DataFrame(2), DataFrame(3))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ACC Y/g: " + Data2.ToString()
                                    Data3 = ToSigned16(DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ACC Z/g: " + Data3.ToString()

                                    Temperature = ToSigned16(DataFrame(6), DataFrame(7))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()

                                    SensorData.TypeData.Type24.Acceleration_Xg = CDec(Data1)
                                    SensorData.TypeData.Type24.Acceleration_Yg = CDec(Data2)
                                    SensorData.TypeData.Type24.Acceleration_Zg = CDec(Data3)
                                    SensorData.TypeData.Type24.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type24.Fahrenheit = TemperatureFahrenheit(Temperature)

                                Case 25
                                    Sensors.Description = "Asset Monitoring"
                                    ' Type 25 decodes exactly like type 24; only Description and
                                    ' the Type25 target differ.
                                    Dim Data1, Data2, Data3 As Short
                                    Dim Temperature As Short

                                    Data1 = ToSigned16(DataFrame(0), DataFrame(1))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "ACC X/g: " + Data1.ToString()
                                    Data2 = ToSigned16(DataFrame(2), DataFrame(3))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ACC Y/g: " + Data2.ToString()
                                    Data3 = ToSigned16(DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ACC Z/g: " + Data3.ToString()

                                    Temperature = ToSigned16(DataFrame(6), DataFrame(7))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()

                                    SensorData.TypeData.Type25.Acceleration_Xg = CDec(Data1)
                                    SensorData.TypeData.Type25.Acceleration_Yg = CDec(Data2)
                                    SensorData.TypeData.Type25.Acceleration_Zg = CDec(Data3)
                                    SensorData.TypeData.Type25.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type25.Fahrenheit = TemperatureFahrenheit(Temperature)

                                Case 35
                                    Sensors.Description = "32-Bit 1-Channel Counter"
                                    ' Type 35 is a single 4-byte count from bytes 0-3.
                                    Sensors.SensorReadings = "Counts: " + MSBLSB32(DataFrame(0), DataFrame(1), DataFrame(2), DataFrame(3)).ToString()
                                    SensorData.TypeData.Type35.Counter = MSBLSB32(DataFrame(0), DataFrame(1), DataFrame(2), DataFrame(3))
                                Case 36
                                    Sensors.Description = "16-Bit 2-Channel Counter"
                                    ' Type 36 has two 2-byte counts, at bytes 0-1 and 2-3.
                                    Sensors.SensorReadings = "Channel 1 Counts: " + MSBLSB(DataFrame(0), DataFrame(1)).ToString() + " Channel 2 Counts: " + MSBLSB(DataFrame(2), DataFrame(3)).ToString()
                                    SensorData.TypeData.Type36.Counter1 = MSBLSB(DataFrame(0), DataFrame(1))
                                    SensorData.TypeData.Type36.Counter2 = MSBLSB(DataFrame(2), DataFrame(3))
                                Case 37
                                    Sensors.Description = "7-Channel Push Notification + 2-Channel 10-Bit ADC"

                                    ' Bits 0 to 6 of byte 0 become the flags IN1 to IN7, each 1
                                    ' when its bit is set. For example, byte 0 = 5 (binary 101)
                                    ' gives IN1 = 1 and IN3 = 1 and all others 0. Bit 7 gets no
                                    ' flag but remains in AllInputs.
                                    Dim Data1, Data2, Data3, Data4, Data5, Data6, Data7 As Byte
                                    Data1 = 0
                                    If (DataFrame(0) And 1) = 1 Then Data1 = 1
                                    Data2 = 0
                                    If (DataFrame(0) And 2) = 2 Then Data2 = 1
                                    Data3 = 0
                                    If (DataFrame(0) And 4) = 4 Then Data3 = 1
                                    Data4 = 0
                                    If (DataFrame(0) And 8) = 8 Then Data4 = 1
                                    Data5 = 0
                                    If (DataFrame(0) And 16) = 16 Then Data5 = 1
                                    Data6 = 0
                                    If (DataFrame(0) And 32) = 32 Then Data6 = 1
                                    Data7 = 0
                                    If (DataFrame(0) And 64) = 64 Then Data7 = 1

                                    Sensors.SensorReadings = Sensors.SensorReadings + "IN1: " + Data1.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN2: " + Data2.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN3: " + Data3.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN4: " + Data4.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN5: " + Data5.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN6: " + Data6.ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " IN7: " + Data7.ToString()
                                    ' The two ADC channels sit at bytes 1-2 and 3-4, after the
                                    ' input byte, and are scaled to volts as in type 3.
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ADC1: " + MSBLSB(DataFrame(1), DataFrame(2)).ToString()
                                    Sensors.SensorReadings = Sensors.SensorReadings + " ADC2: " + MSBLSB(DataFrame(3), DataFrame(4)).ToString()

                                    SensorData.TypeData.Type37.AllInputs = DataFrame(0)
                                    SensorData.TypeData.Type37.IN1 = Data1
                                    SensorData.TypeData.Type37.IN2 = Data2
                                    SensorData.TypeData.Type37.IN3 = Data3
                                    SensorData.TypeData.Type37.IN4 = Data4
                                    SensorData.TypeData.Type37.IN5 = Data5
                                    SensorData.TypeData.Type37.IN6 = Data6
                                    SensorData.TypeData.Type37.IN7 = Data7
                                    SensorData.TypeData.Type37.ADC1 = MSBLSB(DataFrame(1), DataFrame(2))
                                    SensorData.TypeData.Type37.ADC2 = MSBLSB(DataFrame(3), DataFrame(4))
                                    SensorData.TypeData.Type37.Voltage1 = CDec((MSBLSB(DataFrame(1), DataFrame(2)) * 0.00322265625))
                                    SensorData.TypeData.Type37.Voltage2 = CDec((MSBLSB(DataFrame(3), DataFrame(4)) * 0.00322265625))

                                Case 40
                                    ' Type 40 repeats the type 8 layout and scaling into the
                                    ' Type40 members.
                                    Sensors.Description = "Vibration Sensor V2"

                                    Dim Data1, Data2, Data3, Data4, Data5, Data6, Data7, Data8, Data9 As Integer
                                    Dim Temperature As Short

                                    Data1 = ToSigned24(DataFrame(0), DataFrame(1), DataFrame(2))
                                    Sensors.SensorReadings = Sensors.SensorReadings + "RMS X/g: " + (Data1 / 100000).ToString()
                                    Data2 = ToSigned24(DataFrame(3), DataFrame(4), DataFrame(5))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " RMS Y/g: " + (Data2 / 100000).ToString()
                                    Data3 = ToSigned24(DataFrame(6), DataFrame(7), DataFrame(8))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " RMS Z/g: " + (Data3 / 100000).ToString()

                                    Data4 = ToSigned24(DataFrame(9), DataFrame(10), DataFrame(11))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX X/g: " + (Data4 / 100000).ToString()
                                    Data5 = ToSigned24(DataFrame(12), DataFrame(13), DataFrame(14))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX Y/g: " + (Data5 / 100000).ToString()
                                    Data6 = ToSigned24(DataFrame(15), DataFrame(16), DataFrame(17))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MAX Z/g: " + (Data6 / 100000).ToString()

                                    Data7 = ToSigned24(DataFrame(18), DataFrame(19), DataFrame(20))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN X/g: " + (Data7 / 100000).ToString()
                                    Data8 = ToSigned24(DataFrame(21), DataFrame(22), DataFrame(23))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN Y/g: " + (Data8 / 100000).ToString()
                                    Data9 = ToSigned24(DataFrame(24), DataFrame(25), DataFrame(26))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " MIN Z/g: " + (Data9 / 100000).ToString()

                                    Temperature = ToSigned16(DataFrame(27), DataFrame(28))
                                    Sensors.SensorReadings = Sensors.SensorReadings + " Temperature C: " + Temperature.ToString()

                                    SensorData.TypeData.Type40.RMSX = CDec(Data1 / 100000)
                                    SensorData.TypeData.Type40.RMSY = CDec(Data2 / 100000)
                                    SensorData.TypeData.Type40.RMSZ = CDec(Data3 / 100000)
                                    SensorData.TypeData.Type40.MAXX = CDec(Data4 / 100000)
                                    SensorData.TypeData.Type40.MAXY = CDec(Data5 / 100000)
                                    SensorData.TypeData.Type40.MAXZ = CDec(Data6 / 100000)
                                    SensorData.TypeData.Type40.MINX = CDec(Data7 / 100000)
                                    SensorData.TypeData.Type40.MINY = CDec(Data8 / 100000)
                                    SensorData.TypeData.Type40.MINZ = CDec(Data9 / 100000)
                                    SensorData.TypeData.Type40.Celsius = TemperatureDegrees(Temperature.ToString())
                                    SensorData.TypeData.Type40.Fahrenheit = TemperatureFahrenheit(Temperature)

                                ' Types 11, 12, 14 to 23, 38 and 39 match a case but decode
                                ' nothing. Description and the typed values are not set,
                                ' SensorReadings stays empty, and Valid keeps its value from the
                                ' address step. SensorDataLength returns 0 for these types, so any
                                ' length passes.
                                Case 11

                                Case 12

                                Case 14

                                Case 15

                                Case 16

                                Case 17

                                Case 18

                                Case 19

                                Case 20

                                Case 21

                                Case 22

                                Case 23

                                Case 38

                                Case 39

                            End Select

                            ' Valid is as the address step left it, so a frame of an undecoded or
                            ' unknown type still comes back valid when its address is accepted.
                            Return Sensors


                        End If

                    End If

                End If
            End Function

            ''' <summary>
            ''' Returns the minimum DataFrame byte count each decoding case needs, which is one past
            ''' the highest index it reads: 18 for type 7 (bytes 0-17) and 29 for types 5, 8 and 40
            ''' (bytes 0-28). Any other type returns 0, so the length check never rejects it. The
            ''' entries must stay in step with the cases in SensorDataCapture whenever a layout
            ''' changes.
            ''' </summary>
            Private Shared Function SensorDataLength(ByVal SensorType As Integer) As Integer
                Select Case SensorType
                    Case 2, 10
                        Return 2
                    Case 13
                        Return 3
                    Case 1, 3, 4, 9, 35, 36
                        Return 4
                    Case 37
                        Return 5
                    Case 6, 24, 25
                        Return 8
                    Case 7
                        Return 18
                    Case 5, 8, 40
                        Return 29
                    Case Else
                        Return 0
                End Select
            End Function

        End Class

    End Class

End Class
