Partial Public Class NCDLib
    ''' <summary>
    ''' The "I2C Basic" adapter: one I2C bus and a small configuration memory (FE 34 / FE 36). Its bus
    ''' is port 0 of the controller's I2C commands, so the chips shared with the Enterprise ports run
    ''' through Enterprise.Hardware.I2C.Chip with Port 0.
    ''' </summary>
    Public Class I2CBasic
        ''' <summary>The firmware version kept at F5 of the configuration memory; -1 when no reply.</summary>
        Public Shared Function GetVersion(ByRef ncdObj As NCDController) As Integer
            ' The request is FE 34, then location F5 of the configuration memory, then 0; the
            ' single answer byte is read back through the same API framing.
            WriteBytesAPI(ncdObj, True, New Byte() {&HFE, &H34, &HF5, 0})
            Return ReadByteAPI(ncdObj, True)
        End Function

        ''' <summary>The 7-bit addresses that answer on the bus, or Nothing when the adapter does not reply.</summary>
        Public Shared Function Scan(ByRef ncdObj As NCDController) As Byte()
            ' Port 0 is the adapter's only bus, so the scan is the Enterprise scan fixed to that
            ' port.
            Return Enterprise.Hardware.I2C.Scan(ncdObj, 0)
        End Function

        ''' <summary>
        ''' The adapter has no reset command of its own here; both resets hand straight on to
        ''' Enterprise.Setup, and nothing is read back in this class.
        ''' </summary>
        Public Shared Sub SoftReset(ByRef ncdObj As NCDController)
            Enterprise.Setup.Reboot_Soft(ncdObj)
        End Sub

        Public Shared Sub HardReset(ByRef ncdObj As NCDController)
            Enterprise.Setup.Reboot_Hard(ncdObj)
        End Sub

        ''' <summary>Writes WriteData (if any), waits Delay ms, then reads ReadCount bytes; Nothing when the read failed.</summary>
        Public Shared Function WriteRead(ByRef ncdObj As NCDController, Address As Integer, ReadCount As Integer, Delay As Integer, WriteData As Byte()) As Byte()
            ' Write phase: the fourth argument is the slot that the next call fills with
            ' ReadCount, so 0 here means WriteData is sent and nothing is read.
            Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, WriteData)
            ' A Delay of zero or less skips the wait, and the read follows at once; a positive
            ' Delay gives the chip time to prepare its answer between the two transfers.
            If Delay > 0 Then ncdObj.Sleep(Delay)
            ' Read phase: no data follows ReadCount, and whatever Transfer returns, Nothing
            ' included, is passed straight to the caller.
            Return Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, ReadCount)
        End Function

        ''' <summary>
        ''' Each wrapper below fixes port 0 and otherwise forwards its arguments unchanged, so the
        ''' chip behaviour comes from Enterprise.Hardware.I2C.Chip.
        ''' </summary>
        Public Class Chip
            ''' <summary>Eight I/O pins: IODIR 00 (1 = input), GPPU 06, GPIO 09.</summary>
            Public Class MCP23008
                Public Shared Sub GPIO_SetDirection(ByRef ncdObj As NCDController, Address As Integer, Direction As Integer)
                    ' Register 00 with read count 0. The mask keeps only the low eight bits so
                    ' CByte cannot throw; for example, 511 And &HFF writes 255, making all eight
                    ' pins inputs.
                    Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, 0, CByte(Direction And &HFF))
                End Sub
                ''' <summary>Pull-ups on or off for all eight pins.</summary>
                Public Shared Sub GPIO_PullUp(ByRef ncdObj As NCDController, Address As Integer, Enable As Boolean)
                    ' Both branches are CByte so the If yields a Byte. Register 06 is set all on
                    ' or all off, so single pins cannot be chosen here.
                    Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, 6, If(Enable, CByte(&HFF), CByte(0)))
                End Sub
                Public Shared Sub GPIO_Write(ByRef ncdObj As NCDController, Address As Integer, Value As Integer)
                    ' Register 09 takes the output levels; higher bits are dropped, so &H1A5
                    ' writes &HA5.
                    Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, 9, CByte(Value And &HFF))
                End Sub
                ''' <summary>The pin levels as one byte, or an empty array when the chip does not answer.</summary>
                Public Shared Function GPIO_Read(ByRef ncdObj As NCDController, Address As Integer) As Byte()
                    ' Register 09 is written first and one byte is read back. The If coalesces a
                    ' Nothing reply to an empty array, so callers test Length = 0 rather than
                    ' Nothing.
                    Return If(Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 1, 9), New Byte() {})
                End Function
            End Class

            ''' <summary>Two 8-pin ports (register bank 0): IODIRA/B 00/01, GPPUA/B 0C/0D, GPIOA/B 12/13.</summary>
            Public Class MCP23017
                ''' <summary>
                ''' The values are whole-port masks in IODIR form, 1 meaning input: OUTPUT makes all
                ''' eight pins outputs and INPUT makes all eight inputs. They are passed to
                ''' GPIO_SetDirection as Integers.
                ''' </summary>
                Public Enum GPIO_Direction As Integer
                    OUTPUT = 0
                    INPUT = &HFF
                End Enum

                Public Class PortA
                    Public Shared Sub GPIO_SetDirection(ByRef ncdObj As NCDController, Address As Integer, Direction As Integer)
                        ' IODIRA is register 00, the same write shape as the MCP23008 direction
                        ' call.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, 0, CByte(Direction And &HFF))
                    End Sub
                    Public Shared Sub GPIO_PullUp(ByRef ncdObj As NCDController, Address As Integer, Enable As Boolean)
                        ' GPPUA is register 0C; the whole port's pull-ups switch together.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, &HC, If(Enable, CByte(&HFF), CByte(0)))
                    End Sub
                    Public Shared Sub GPIO_Write(ByRef ncdObj As NCDController, Address As Integer, Value As Integer)
                        ' GPIOA is register 12; only the low eight bits of Value reach the pins.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, &H12, CByte(Value And &HFF))
                    End Sub
                End Class

                Public Class PortB
                    Public Shared Sub GPIO_SetDirection(ByRef ncdObj As NCDController, Address As Integer, Direction As Integer)
                        ' IODIRB is register 01, one above IODIRA in bank 0.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, 1, CByte(Direction And &HFF))
                    End Sub
                    Public Shared Sub GPIO_PullUp(ByRef ncdObj As NCDController, Address As Integer, Enable As Boolean)
                        ' GPPUB is register 0D.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, &HD, If(Enable, CByte(&HFF), CByte(0)))
                    End Sub
                    Public Shared Sub GPIO_Write(ByRef ncdObj As NCDController, Address As Integer, Value As Integer)
                        ' GPIOB is register 13.
                        Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, &H13, CByte(Value And &HFF))
                    End Sub
                    Public Shared Function GPIO_Read(ByRef ncdObj As NCDController, Address As Integer) As Byte()
                        ' Same pattern as the MCP23008 read: write register 13, read one byte, and
                        ' turn a Nothing reply into an empty array.
                        Return If(Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 1, &H13), New Byte() {})
                    End Function
                End Class
            End Class

            Public Class ADS1115
                Public Shared Function Read_Channel(ByRef ncdObj As NCDController, Address As Integer, Channel As Integer, Gain As Integer) As Long
                    ' Channel and Gain go through unchanged; the Long reading is whatever the
                    ' Enterprise routine returns for port 0.
                    Return Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(ncdObj, 0, Address, Channel, Gain)
                End Function
            End Class

            Public Class AS1115
                Public Shared Sub Init(ByRef ncdObj As NCDController, Address As Integer)
                    ' This Init maps to DisplayInit on the Enterprise side.
                    Enterprise.Hardware.I2C.Chip.AS1115.DisplayInit(ncdObj, 0, Address)
                End Sub
                Public Shared Sub DisplayValue(ByRef ncdObj As NCDController, Address As Integer, Value As Integer)
                    Enterprise.Hardware.I2C.Chip.AS1115.DisplayValue(ncdObj, 0, Address, Value)
                End Sub
                Public Shared Sub DisplayBrightness(ByRef ncdObj As NCDController, Address As Integer, Brightness As Integer)
                    Enterprise.Hardware.I2C.Chip.AS1115.DisplayBrightness(ncdObj, 0, Address, Brightness)
                End Sub
            End Class

            ''' <summary>
            ''' Every method here passes port 0 and the same False flag ahead of Address, so all
            ''' calls drive the display the same way through PCA8574_Display.
            ''' </summary>
            Public Class PCA8574_Display
                Public Shared Sub BacklightOn(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOn(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub BacklightOff(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOff(ncdObj, 0, False, Address)
                End Sub
                ''' <summary>
                ''' The 20x4 layout is chosen on the Enterprise side; this wrapper adds no setup of
                ''' its own.
                ''' </summary>
                Public Shared Sub Initialize20x4(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Initialize20x4(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub ClearDisplay(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.ClearDisplay(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub HomeCursor(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.HomeCursor(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub CursorLeft(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.CursorLeft(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub CursorRight(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.CursorRight(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayShiftLeft(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayShiftLeft(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayShiftRight(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayShiftRight(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayOnCursorOff(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorOff(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayOnCursorBlock(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorBlock(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayOnCursorUnderline(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorUnderline(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub DisplayOffCursorOff(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOffCursorOff(ncdObj, 0, False, Address)
                End Sub
                ''' <summary>
                ''' The four Line methods map one-to-one onto the Enterprise Line1_20x4 to
                ''' Line4_20x4 calls.
                ''' </summary>
                Public Shared Sub Line1_20x4(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line1_20x4(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub Line2_20x4(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line2_20x4(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub Line3_20x4(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line3_20x4(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub Line4_20x4(ByRef ncdObj As NCDController, Address As Integer)
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line4_20x4(ncdObj, 0, False, Address)
                End Sub
                Public Shared Sub Text(ByRef ncdObj As NCDController, Address As Integer, Text As String, Width As Integer)
                    ' Text and Width go through untouched, so any padding or cutting to Width
                    ' happens in the Enterprise routine.
                    Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(ncdObj, 0, False, Address, Text, Width)
                End Sub
            End Class

            ''' <summary>An eight-channel I2C multiplexer at 70-77.</summary>
            Public Class PCA9547
                ''' <summary>Connects downstream channel 1-8 (control byte 08 + channel - 1).</summary>
                Public Shared Sub ChannelSelect(ByRef ncdObj As NCDController, Address As Integer, Channel As Integer)
                    ' One control byte is written with no register and read count 0. The channel
                    ' is masked into 0-7 before 8 is added, so channel 3 gives &H0A, channel 9
                    ' wraps to &H08 like channel 1, and channel 0 wraps to &H0F like channel 8.
                    Enterprise.Hardware.I2C.Chip.Transfer(ncdObj, 0, Address, 0, CByte(8 + ((Channel - 1) And 7)))
                End Sub
            End Class

            Public Class PCA9634
                Public Shared Sub Setup(ByRef ncdObj As NCDController, Address As Integer, Frequency As Integer)
                    ' Frequency goes through unchanged for port 0.
                    Enterprise.Hardware.I2C.Chip.PCA9634.Setup(ncdObj, 0, Address, Frequency)
                End Sub
                Public Shared Sub SetChannel(ByRef ncdObj As NCDController, Address As Integer, Channel As Integer, Value As Integer)
                    ' Channel and Value are forwarded as given; any range limits are up to the
                    ' Enterprise routine.
                    Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(ncdObj, 0, Address, Channel, Value)
                End Sub
            End Class

            Public Class PCA9685
                Public Shared Sub Setup(ByRef ncdObj As NCDController, Address As Integer, Frequency As Integer)
                    ' Same forwarding as PCA9634.Setup, with port 0 fixed.
                    Enterprise.Hardware.I2C.Chip.PCA9685.Setup(ncdObj, 0, Address, Frequency)
                End Sub
                Public Shared Sub SetChannel(ByRef ncdObj As NCDController, Address As Integer, Channel As Integer, Value As Integer)
                    ' Channel and Value go through unchanged to the Enterprise PCA9685 routine.
                    Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(ncdObj, 0, Address, Channel, Value)
                End Sub
            End Class
        End Class
    End Class
End Class
