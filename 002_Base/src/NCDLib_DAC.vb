' Covers two device types. PR53_7's input read and conversion helpers match PR53_6 except for the
' second header byte. PR53_8 writes and reads four analog outputs as 13-bit values, 0 to 8191.
' Frames go out through WriteBytesAPI, and fixed-length replies come back from ReadBytesAPI.
Imports System.IO.Ports
Imports System.Math
Imports System.Timers
Imports System.Net.Mail
Imports NCDEnterprise
Imports NCDEnterprise.NCDController
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class Device
            Public Class PR53_7
                ''' <summary>
                ''' Like PR53_6.ReadInputs, with header bytes 53, 7 and channels clamped to
                ''' 1..4. There are two reply bytes per channel, so 1 to 4 reads 8 bytes, and a
                ''' start above the stop requests none.
                ''' </summary>
                Public Shared Function ReadInputs(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer, Scale As Integer)
                    If StartChannel < 1 Then StartChannel = 1
                    If StartChannel > 4 Then StartChannel = 4
                    If StopChannel < 1 Then StopChannel = 1
                    If StopChannel > 4 Then StopChannel = 4
                    Dim RecLen As Integer = 0
                    For x As Integer = StartChannel To StopChannel
                        RecLen = RecLen + 2
                    Next
                    Dim ReadBuffer() As Byte
                    Dim Data(4) As Byte
                    Data(0) = 53
                    Data(1) = 7
                    Data(2) = StartChannel
                    Data(3) = StopChannel
                    Data(4) = Scale
                    WriteBytesAPI(ncdObj, True, Data)
                    ReadBuffer = ReadBytesAPI(ncdObj, True, RecLen)
                    ReadInputs = ReadBuffer
                End Function
                ''' <summary>
                ''' Returns MSB * 256 + LSB as text; MSB 2 and LSB 0 give "512".
                ''' </summary>
                Public Shared Function RawValue(MSB As Byte, LSB As Byte) As String
                    Dim NBR As Integer
                    NBR = CInt(MSB) * 256 + LSB
                    RawValue = NBR.ToString
                End Function
                Public Shared Function RawValueDec(MSB As Byte, LSB As Byte)
                    Dim NBR As Integer
                    NBR = CInt(MSB) * 256 + LSB
                    RawValueDec = NBR
                End Function
                ''' <summary>
                ''' Uses the same factors as PR53_6.RealValue: Scale 0 takes the larger one, and any
                ''' other Scale takes half of it. CInt rounds the result to whole mA. Example: 1000
                ''' with Scale 0 gives about 1.40, shown as "1 mA".
                ''' </summary>
                Public Shared Function RealValue(MSB As Byte, LSB As Byte, Scale As Integer) As String
                    Dim NBR As Integer
                    NBR = CInt(MSB) * 256 + LSB
                    Dim Value As Integer
                    If Scale = 0 Then
                        Value = CInt(NBR * 0.0014015416958655)
                    Else
                        Value = CInt(NBR * 0.00070077084793275)
                    End If
                    RealValue = Value.ToString + " mA"
                End Function
            End Class
            Public Class PR53_8
                ''' <summary>
                ''' Sets one output, 1 to 4, to 0 to 8191: 53, 8, 1, channel, high byte, low byte.
                ''' The board answers one byte, &amp;H55.
                ''' </summary>
                Public Shared Function SetOutput(ByRef ncdObj As NCDController, Channel As Integer, Value As Integer)
                    ' Value is split with integer division and Mod, so 5000 becomes 19 and 136 (19
                    ' * 256 + 136 = 5000). Neither Channel nor Value is range-checked here.
                    WriteBytesAPI(ncdObj, True, 53, 8, 1, Channel, Value \ 256, Value Mod 256)
                    ' The one reply byte is returned as Object and is not checked here.
                    SetOutput = ReadBytesAPI(ncdObj, True, 1)
                End Function
                ''' <summary>
                ''' 53, 8, 0 reads the four outputs: two bytes each, high byte first, channel 1 first.
                ''' </summary>
                Public Shared Function ReadOutputs(ByRef ncdObj As NCDController)
                    WriteBytesAPI(ncdObj, True, 53, 8, 0)
                    ReadOutputs = ReadBytesAPI(ncdObj, True, 8)
                End Function
                ''' <summary>
                ''' Takes a value already joined from its two bytes. The result is linear, keeps two
                ''' decimals and has no space before the unit. Example: 4096 gives 81920 / 8191 ≈
                ''' 10.0012, shown as "10.00mA".
                ''' </summary>
                Public Shared Function RealValue(Value As Integer) As String
                    ' 8191 is 20 mA, as the form's labels start.
                    RealValue = Format(Value * 20 / 8191, "0.00") + "mA"
                End Function
            End Class
        End Class
    End Class
End Class
