Partial Public Class NCDLib
    Partial Public Class Enterprise
        ''' <summary>
        ''' Controller diagnostics and the four number counters. The class name hides the System
        ''' namespace inside Enterprise, so code here names it Global.System.
        ''' </summary>
        Public Class System
            Public Class Diagnostics
                ''' <summary>
                ''' 14 bytes: source COM, the I2C port of COM0-COM2, SetI2CPort, speed code, then
                ''' SSP1CON1, SSP2CON1, SSP1CON2, SSP2CON2, SSP1CON3, SSP2CON3, SSP1STAT, SSP2STAT.
                ''' </summary>
                Public Shared Function Read(ByRef ncdObj As NCDController) As Byte()
                    Return Ask(ncdObj, &HD0)
                End Function
                ''' <summary>Releases both I2C modules and their ports.</summary>
                Public Shared Function ClearI2CPorts(ByRef ncdObj As NCDController) As Byte()
                    Return Ask(ncdObj, &HD1)
                End Function
                ''' <summary>Starts both I2C modules again at their stored speeds.</summary>
                Public Shared Function InitI2CPorts(ByRef ncdObj As NCDController) As Byte()
                    Return Ask(ncdObj, &HD2)
                End Function
                ''' <summary>BD 00 reads the port selection; BD 00 and a third byte are the diagnostics commands.</summary>
                Private Shared Function Ask(ncdObj As NCDController, Command As Byte) As Byte()
                    WriteBytesAPI(ncdObj, True, New Byte() {&HBD, 0, Command})
                    Return ReadUnknownNumberOfBytesAPI(ncdObj, True)
                End Function
            End Class

            ''' <summary>
            ''' Counters 1-4 are 32-bit values, MSB first, in the controller's external memory at
            ''' 5776 + 4 x (counter - 1), the block frmNumberCounters lists. Each call returns the
            ''' value after the operation (0 when the memory did not answer).
            ''' </summary>
            Public Class NumberCounters
                Public Shared Function ReadCounter(ByRef ncdObj As NCDController, Counter As Integer) As UInt32
                    Dim B As Array = Setup.EEPROM_Read(ncdObj, True, Location(Counter), 4)
                    If B Is Nothing OrElse B.Length <> 4 Then Return 0
                    Return CUInt(B(0)) << 24 Or CUInt(B(1)) << 16 Or CUInt(B(2)) << 8 Or CUInt(B(3))
                End Function
                Public Shared Function SetCounter(ByRef ncdObj As NCDController, Counter As Integer, Value As UInt32) As UInt32
                    Setup.EEPROM_Write(ncdObj, True, Location(Counter), New Byte() {CByte(Value >> 24), CByte(Value >> 16 And &HFF), CByte(Value >> 8 And &HFF), CByte(Value And &HFF)})
                    Return ReadCounter(ncdObj, Counter)
                End Function
                Public Shared Function ResetCounter(ByRef ncdObj As NCDController, Counter As Integer) As UInt32
                    Return SetCounter(ncdObj, Counter, 0)
                End Function
                Public Shared Function IncreaseCounter(ByRef ncdObj As NCDController, Counter As Integer) As UInt32
                    Dim Value As UInt32 = ReadCounter(ncdObj, Counter)
                    Return SetCounter(ncdObj, Counter, If(Value = UInt32.MaxValue, 0UI, Value + 1UI))
                End Function
                ''' <summary>Stops at 0.</summary>
                Public Shared Function DecreaseCounter(ByRef ncdObj As NCDController, Counter As Integer) As UInt32
                    Dim Value As UInt32 = ReadCounter(ncdObj, Counter)
                    Return SetCounter(ncdObj, Counter, If(Value = 0UI, 0UI, Value - 1UI))
                End Function
                Private Shared Function Location(Counter As Integer) As Integer
                    Return 5776 + 4 * (Counter - 1)
                End Function
            End Class
        End Class

        ''' <summary>
        ''' The PR53 boards this part's screens add. Commands are 35, the board number, then its
        ''' arguments; outputs take 35, board, first channel, last channel, value MSB, LSB and are
        ''' answered with one byte. Power-up settings live in external memory where the screens read them.
        ''' </summary>
        Partial Public Shadows Class Device
            Inherits Global.Base.NCDLib.Enterprise.Device

            Friend Shared Function SetOutputs(ncdObj As NCDController, Board As Byte, StartChannel As Integer, StopChannel As Integer, Value As Integer) As Integer
                WriteBytesAPI(ncdObj, True, New Byte() {53, Board, CByte(StartChannel), CByte(StopChannel), Math.GetMSB(Value), Math.GetLSB(Value)})
                Return ReadByteAPI(ncdObj, True)
            End Function

            ''' <summary>Writes Values as MSB/LSB pairs at Location.</summary>
            Friend Shared Function StoreWords(ncdObj As NCDController, Location As Integer, ParamArray Values() As Integer) As Object
                Return Setup.EEPROM_Write(ncdObj, True, Location, Values.SelectMany(Function(V) {Math.GetMSB(V), Math.GetLSB(V)}).ToArray)
            End Function

            Public Shadows Class PR53_7
                Inherits Global.Base.NCDLib.Enterprise.Device.PR53_7
                ''' <summary>
                ''' Milliamps with a per-channel calibration: Calibration / 10,000,000 mA per count at
                ''' gain one (Scale 1), twice that at Scale 0, as the fixed factors of the three-argument
                ''' form (7008 there). Two decimals, e.g. "12.37 mA".
                ''' </summary>
                Public Overloads Shared Function RealValue(MSB As Byte, LSB As Byte, Scale As Integer, Calibration As Integer) As String
                    Dim mA As Double = (CInt(MSB) * 256 + LSB) * Calibration / 10000000.0
                    If Scale = 0 Then mA *= 2
                    Return String.Format("{0:0.00}", mA) & " mA"
                End Function
            End Class

            ''' <summary>Four 0-10 V inputs; the gain-one scale (1) halves the volts per count.</summary>
            Public Class PR53_9
                Protected Const Board As Byte = 9
                Public Shared Function ReadInputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Scale As Integer) As Byte()
                    Return Read(ncdObj, Board, 4, StartChannel, StopChannel, Scale)
                End Function
                ''' <summary>2 bytes per channel of StartChannel-StopChannel (held to 1..Channels).</summary>
                Protected Shared Function Read(ncdObj As NCDController, Id As Byte, Channels As Integer, StartChannel As Integer, StopChannel As Integer, Scale As Integer) As Byte()
                    StartChannel = Safe.Limit_Value(StartChannel, 1, Channels)
                    StopChannel = Safe.Limit_Value(StopChannel, 1, Channels)
                    WriteBytesAPI(ncdObj, True, New Byte() {53, Id, CByte(StartChannel), CByte(StopChannel), CByte(Scale)})
                    Return ReadBytesAPI(ncdObj, True, 2 * (StopChannel - StartChannel + 1))
                End Function
                Public Shared Function RawValue(MSB As Byte, LSB As Byte) As String
                    Return RawValueDec(MSB, LSB).ToString
                End Function
                Public Shared Function RawValueDec(MSB As Byte, LSB As Byte) As Integer
                    Return CInt(MSB) * 256 + LSB
                End Function
                ''' <summary>Volts with three decimals: 10 V is 32767 counts at Scale 0 and 65535 at Scale 1.</summary>
                Public Shared Function RealValue(MSB As Byte, LSB As Byte, Scale As Integer) As String
                    Dim Volts As Double = RawValueDec(MSB, LSB) * 10.0 / If(Scale = 0, 32767, 65535)
                    Return String.Format("{0:0.000}", Volts) & "V"
                End Function
            End Class

            ''' <summary>Two 0-10 V inputs (as PR53-9) and two 12-bit outputs.</summary>
            Public Class PR53_25
                Inherits PR53_9
                Public Shared Shadows Function ReadInputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Scale As Integer) As Byte()
                    Return Read(ncdObj, 25, 2, StartChannel, StopChannel, Scale)
                End Function
                Public Shared Function SetOutputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Value As Integer) As Integer
                    Return Device.SetOutputs(ncdObj, 25, StartChannel, StopChannel, Value)
                End Function
                ''' <summary>Option 0 last state, 1 off, 2 the stored preset: bits 6 and 7 of memory 7608.</summary>
                Public Shared Function StorePowerUpDefaultOptions(ByRef ncdObj As NCDController, PowerUpOption As Integer) As Object
                    Return Setup.EEPROM_Write(ncdObj, True, 7608, New Byte() {CByte((PowerUpOption And 3) << 6)})
                End Function
                Public Shared Function StorePowerUpDefaultState(ByRef ncdObj As NCDController, Value1 As Integer, Value2 As Integer) As Object
                    Return StoreWords(ncdObj, 7600, Value1, Value2)
                End Function
            End Class

            ''' <summary>Four 0-10 V outputs (0-4095); power-up values at 7600, option at 7633.</summary>
            Public Class PR53_14
                Public Shared Function SetOutputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Value As Integer) As Integer
                    Return Device.SetOutputs(ncdObj, 14, StartChannel, StopChannel, Value)
                End Function
                Public Shared Function StorePowerUpDefaultOptions(ByRef ncdObj As NCDController, PowerUpOption As Integer) As Object
                    Return Setup.EEPROM_Write(ncdObj, True, 7633, New Byte() {CByte(PowerUpOption)})
                End Function
                Public Shared Function StorePowerUpDefaultState(ByRef ncdObj As NCDController, Value1 As Integer, Value2 As Integer, Value3 As Integer, Value4 As Integer) As Object
                    Return StoreWords(ncdObj, 7600, Value1, Value2, Value3, Value4)
                End Function
            End Class

            ''' <summary>Four 0-20 mA outputs (0-15250); power-up values at 7616, option at 7632.</summary>
            Public Class PR53_33
                Public Shared Function SetOutputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Value As Integer) As Integer
                    Return Device.SetOutputs(ncdObj, 33, StartChannel, StopChannel, Value)
                End Function
                Public Shared Function StorePowerUpDefaultOptions(ByRef ncdObj As NCDController, PowerUpOption As Integer) As Object
                    Return Setup.EEPROM_Write(ncdObj, True, 7632, New Byte() {CByte(PowerUpOption)})
                End Function
                Public Shared Function StorePowerUpDefaultState(ByRef ncdObj As NCDController, Value1 As Integer, Value2 As Integer, Value3 As Integer, Value4 As Integer) As Object
                    Return StoreWords(ncdObj, 7616, Value1, Value2, Value3, Value4)
                End Function
            End Class
        End Class
    End Class
End Class
