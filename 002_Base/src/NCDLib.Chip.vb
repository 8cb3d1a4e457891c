Partial Public Class NCDLib
    ''' <summary>
    ''' Set while a screen drives a character display: the library then skips the waits the
    ''' display's controller needs between its start-up steps (frm20x4CLCD sets and clears it).
    ''' </summary>
    Public Shared HighSpeed As Boolean = False

    Partial Public Class Enterprise
        Partial Public Class Hardware
            Partial Public Class I2C
                ''' <summary>
                ''' Register operations of the I2C chips on the accessory boards, written from the chips'
                ''' data sheets. Every chip goes through Transfer, so I2CBasic (one bus, Port 0) and the
                ''' controller's ports 1-16 share one write/read path.
                ''' </summary>
                Public Class Chip
                    ''' <summary>
                    ''' Writes Data (register pointer first) to the chip at Address on Port, then reads
                    ''' ReadCount bytes from it. Port 0 is the I2C Basic adapter's only bus. Returns the
                    ''' bytes read, without the controller's leading status byte, or Nothing when a read
                    ''' got no reply of the asked length; with ReadCount 0 it returns the write's reply.
                    ''' </summary>
                    Public Shared Function Transfer(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, ReadCount As Integer, ParamArray Data() As Byte) As Byte()
                        Dim Reply As Byte() = Nothing
                        If Data.Length > 0 Then Reply = NCDLib.I2C.Write(ncdObj, Port, Address, Data)
                        If ReadCount = 0 Then Return Reply
                        Reply = NCDLib.I2C.Read(ncdObj, Port, Address, ReadCount)
                        If Reply Is Nothing OrElse Reply.Length <> ReadCount + 1 Then Return Nothing
                        Return Reply.Skip(1).ToArray
                    End Function

                    Public Class ADS1115
                        ''' <summary>
                        ''' Starts one single-shot conversion of AIN0-AIN3 (Channel 0-3) against ground with
                        ''' the 3-bit PGA code Gain, waits for it at 128 samples/s and returns the signed
                        ''' 16-bit result; 0 when the chip does not answer.
                        ''' </summary>
                        Public Shared Function Read_Channel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Gain As Integer) As Long
                            ' Config register 1: OS, MUX 100+channel, PGA, single-shot; 128 SPS, comparator off.
                            Transfer(ncdObj, Port, Address, 0, 1, CByte(&H80 Or ((4 + (Channel And 3)) << 4) Or ((Gain And 7) << 1) Or 1), &H83)
                            ncdObj.Sleep(9)
                            Dim R As Byte() = Transfer(ncdObj, Port, Address, 2, 0)
                            If R Is Nothing Then Return 0
                            Dim Value As Long = R(0) * 256L + R(1)
                            If Value > 32767 Then Value -= 65536
                            Return Value
                        End Function
                    End Class

                    Public Class ADS7828
                        ''' <summary>
                        ''' One 12-bit single-ended conversion of CH0-CH7 (internal reference on); 0 when
                        ''' the chip does not answer.
                        ''' </summary>
                        Public Shared Function Read_Channel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer) As Long
                            ' The select bits take the odd channels in the upper half: CH1 = 100, CH2 = 001.
                            Dim SelectBits As Integer = ((Channel And 1) << 2) Or ((Channel >> 1) And 3)
                            Dim R As Byte() = Transfer(ncdObj, Port, Address, 2, CByte(&H8C Or (SelectBits << 4)))
                            If R Is Nothing Then Return 0
                            Return (R(0) And &HF) * 256L + R(1)
                        End Function
                    End Class

                    ''' <summary>
                    ''' A three-digit LED display: digit registers 1-3 (hundreds first), decode mode 9,
                    ''' intensity 10, scan limit 11, shutdown 12.
                    ''' </summary>
                    Public Class AS1115
                        Public Shared Sub DisplayInit(ByRef ncdObj As NCDController, Port As Integer, Address As Integer)
                            Transfer(ncdObj, Port, Address, 0, &HC, 1)
                            Transfer(ncdObj, Port, Address, 0, 9, &HFF)
                            Transfer(ncdObj, Port, Address, 0, &HB, 2)
                        End Sub

                        ''' <summary>Shows Value (0-999) as three decimal digits.</summary>
                        Public Shared Sub DisplayValue(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Value As Integer)
                            Dim Digits As String = (Value Mod 1000).ToString("000")
                            For i As Integer = 0 To 2
                                Transfer(ncdObj, Port, Address, 0, CByte(i + 1), CByte(Val(Digits(i))))
                            Next
                        End Sub

                        Public Shared Sub DisplayBrightness(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Brightness As Integer)
                            Transfer(ncdObj, Port, Address, 0, &HA, CByte(Brightness And &HF))
                        End Sub

                        ''' <summary>Shows a port number given as Group tens and Value units (1, 3 shows 13).</summary>
                        Public Shared Sub Display(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Group As Integer, Value As Integer)
                            DisplayValue(ncdObj, Port, Address, Group * 10 + Value)
                        End Sub

                        ''' <summary>Starts the display on Port and shows that port's number there.</summary>
                        Public Shared Sub DisplayPortLocator(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Group As Integer, Value As Integer)
                            DisplayInit(ncdObj, Port, Address)
                            Display(ncdObj, Port, Address, Group, Value)
                        End Sub
                    End Class

                    ''' <summary>
                    ''' An HD44780 character display in 4-bit mode behind a PCF8574 expander: P0 RS, P2 E,
                    ''' P3 backlight, P4-P7 data. Each byte goes out as two nibbles, each strobed with E.
                    ''' Hardware (a controller with its own display driver) needs nothing else: the
                    ''' expander is driven directly on every firmware.
                    ''' </summary>
                    Public Class PCA8574_Display
                        Private Shared Backlight As Byte = 8

                        Private Shared Sub Send(ncdObj As NCDController, Port As Integer, Address As Integer, RS As Byte, Data As IEnumerable(Of Byte))
                            Dim Out As New List(Of Byte)
                            For Each B As Byte In Data
                                For Each Nibble As Integer In {B And &HF0, (B << 4) And &HF0}
                                    Out.Add(CByte(Nibble Or Backlight Or RS Or 4))
                                    Out.Add(CByte(Nibble Or Backlight Or RS))
                                Next
                            Next
                            Transfer(ncdObj, Port, Address, 0, Out.ToArray)
                        End Sub

                        Private Shared Sub Command(ncdObj As NCDController, Port As Integer, Address As Integer, Code As Byte)
                            Send(ncdObj, Port, Address, 0, {Code})
                            If Not HighSpeed Then ncdObj.Sleep(2)
                        End Sub

                        Public Shared Sub BacklightOn(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Backlight = 8
                            Transfer(ncdObj, Port, Address, 0, Backlight)
                        End Sub
                        Public Shared Sub BacklightOff(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Backlight = 0
                            Transfer(ncdObj, Port, Address, 0, Backlight)
                        End Sub

                        ''' <summary>
                        ''' The data sheet's 4-bit start: 3, 3, 3 then 2 as single nibbles 5 ms apart, then
                        ''' two lines of 5x8, display on, cursor moving right, clear.
                        ''' </summary>
                        Public Shared Sub Initialize20x4(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            For Each Nibble As Byte In {&H30, &H30, &H30, &H20}
                                Transfer(ncdObj, Port, Address, 0, CByte(Nibble Or Backlight Or 4), CByte(Nibble Or Backlight))
                                If Not HighSpeed Then ncdObj.Sleep(5)
                            Next
                            For Each Code As Byte In {&H28, &HC, &H6, &H1}
                                Command(ncdObj, Port, Address, Code)
                            Next
                        End Sub

                        Public Shared Sub ClearDisplay(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H1)
                        End Sub
                        Public Shared Sub HomeCursor(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H2)
                        End Sub
                        Public Shared Sub CursorLeft(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H10)
                        End Sub
                        Public Shared Sub CursorRight(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H14)
                        End Sub
                        Public Shared Sub DisplayShiftLeft(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H18)
                        End Sub
                        Public Shared Sub DisplayShiftRight(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H1C)
                        End Sub
                        Public Shared Sub DisplayOnCursorOff(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &HC)
                        End Sub
                        Public Shared Sub DisplayOnCursorBlock(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &HD)
                        End Sub
                        Public Shared Sub DisplayOnCursorUnderline(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &HE)
                        End Sub
                        Public Shared Sub DisplayOffCursorOff(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H8)
                        End Sub

                        ' The four lines of a 20x4 display start at 00, 40, 14 and 54 of its memory.
                        Public Shared Sub Line1_20x4(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H80)
                        End Sub
                        Public Shared Sub Line2_20x4(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &HC0)
                        End Sub
                        Public Shared Sub Line3_20x4(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &H94)
                        End Sub
                        Public Shared Sub Line4_20x4(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer)
                            Command(ncdObj, Port, Address, &HD4)
                        End Sub

                        ''' <summary>Writes Text at the cursor, padded with spaces or cut to Width characters.</summary>
                        Public Shared Sub Text(ByRef ncdObj As NCDController, Port As Integer, Hardware As Boolean, Address As Integer, Text As String, Width As Integer)
                            Send(ncdObj, Port, Address, 1, (If(Text, "") & Space(Width)).Substring(0, Width).Select(Function(C) CByte(AscW(C) And &HFF)))
                        End Sub
                    End Class

                    ''' <summary>
                    ''' Eight LED outputs with a fixed PWM rate: individual PWM registers 02-09, output
                    ''' modes in LEDOUT0/1 (0C, 0D).
                    ''' </summary>
                    Public Class PCA9634
                        ''' <summary>Wakes the chip and puts every output under its PWM register. The chip's PWM rate is fixed, so Frequency changes nothing.</summary>
                        Public Shared Sub Setup(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Frequency As Integer)
                            Transfer(ncdObj, Port, Address, 0, 0, 0)
                            Transfer(ncdObj, Port, Address, 0, &HC, &HAA)
                            Transfer(ncdObj, Port, Address, 0, &HD, &HAA)
                        End Sub

                        ''' <summary>Channel 1-8; Value 0-4095 is scaled to the chip's 8-bit duty cycle.</summary>
                        Public Shared Sub SetChannel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Value As Integer)
                            Transfer(ncdObj, Port, Address, 0, CByte(1 + Channel), CByte((Value >> 4) And &HFF))
                        End Sub
                    End Class

                    ''' <summary>Sixteen 12-bit PWM outputs; LEDn_ON/OFF at 06 + 4n, prescaler at FE.</summary>
                    Public Class PCA9685
                        ''' <summary>
                        ''' Sets the PWM frequency: the prescaler is round(25 MHz / (4096 x Frequency)) - 1,
                        ''' held to the chip's 3-255 (1526 Hz down to 24 Hz). It is written while the chip
                        ''' sleeps; then the chip wakes with register auto-increment on.
                        ''' </summary>
                        Public Shared Sub Setup(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Frequency As Integer)
                            Dim Prescale As Integer = Safe.Limit_Value(CInt(System.Math.Round(25000000.0 / (4096.0 * System.Math.Max(Frequency, 1)))) - 1, 3, 255)
                            Transfer(ncdObj, Port, Address, 0, 0, &H10)
                            Transfer(ncdObj, Port, Address, 0, &HFE, CByte(Prescale))
                            Transfer(ncdObj, Port, Address, 0, 0, &H20)
                        End Sub

                        ''' <summary>Channel 1-16 turns on at count 0 and off at Value (0-4095).</summary>
                        Public Shared Sub SetChannel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Value As Integer)
                            Transfer(ncdObj, Port, Address, 0, CByte(6 + 4 * (Channel - 1)), 0, 0, CByte(Value And &HFF), CByte((Value >> 8) And &HF))
                        End Sub
                    End Class
                End Class
            End Class
        End Class
    End Class
End Class
