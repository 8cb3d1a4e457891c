' Builds short command frames for a ProXR controller and a PR53_6 input device, sends each through
' WriteBytesAPI, and returns whatever ReadBytesAPI reads back for a fixed or computed reply
' length. The counter calls share the header &HFD, &H14 and differ only in the third byte, 0 to 3,
' which is followed by the counter number. The macro calls share &HFD, &HE and choose the action
' by the third byte. Every call writes before it reads, so the bytes returned answer the frame
' just sent. PR53_6 pairs a read of two-byte channel values with helpers that turn one pair into a
' number or a milliamp string.
Imports System.IO.Ports
Imports System.Math
Imports System.Timers
Imports System.Net.Mail
Imports NCDEnterprise
Imports NCDEnterprise.NCDController
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class ProXR
            Public Class Counters
                ''' <summary>
                ''' The third byte is 0 here; IncreaseCounter, DecreaseCounter and GetCounter use 1,
                ''' 2 and 3. Counter must be 1 to 16. A value outside that range shows a message box
                ''' and ends the whole application through EndApp instead of raising an exception,
                ''' so a caller that must keep running has to check the range first. The 2-byte
                ''' reply is returned as Object, because the function declares no return type.
                ''' </summary>
                Public Shared Function ResetCounter(ByRef ncdObj As NCDController, Counter As Integer)
                    ' The test is Counter < 1, so a negative number also gets the "Zero" message.
                    If Counter < 1 Then
                        MsgBox("Counter Cannot be Zero")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    If Counter > 16 Then
                        MsgBox("Counter Cannot be Greater than 16")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    Dim Retvalue As Object
                    Dim b(3) As Byte
                    b(0) = &HFD
                    b(1) = &H14
                    b(2) = &H0
                    ' Counter is already limited to 1..16 and is narrowed from Integer to Byte
                    ' here. For counter 5 the frame is &HFD, &H14, &H00, &H05.
                    b(3) = Counter
                    WriteBytesAPI(ncdObj, True, b)
                    Retvalue = ReadBytesAPI(ncdObj, True, 2)
                    ResetCounter = Retvalue
                End Function
                ''' <summary>
                ''' Same frame, range rule and 2-byte reply as ResetCounter, with 1 as the third
                ''' byte.
                ''' </summary>
                Public Shared Function IncreaseCounter(ByRef ncdObj As NCDController, Counter As Integer)
                    If Counter < 1 Then
                        MsgBox("Counter Cannot be Zero")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    If Counter > 16 Then
                        MsgBox("Counter Cannot be Greater than 16")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    Dim Retvalue As Object
                    Dim b(3) As Byte
                    b(0) = &HFD
                    b(1) = &H14
                    b(2) = &H1
                    b(3) = Counter
                    WriteBytesAPI(ncdObj, True, b)
                    Retvalue = ReadBytesAPI(ncdObj, True, 2)
                    IncreaseCounter = Retvalue
                End Function
                ''' <summary>
                ''' Same as ResetCounter, with 2 as the third byte.
                ''' </summary>
                Public Shared Function DecreaseCounter(ByRef ncdObj As NCDController, Counter As Integer)
                    If Counter < 1 Then
                        MsgBox("Counter Cannot be Zero")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    If Counter > 16 Then
                        MsgBox("Counter Cannot be Greater than 16")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    Dim Retvalue As Object
                    Dim b(3) As Byte
                    b(0) = &HFD
                    b(1) = &H14
                    b(2) = &H2
                    b(3) = Counter
                    WriteBytesAPI(ncdObj, True, b)
                    Retvalue = ReadBytesAPI(ncdObj, True, 2)
                    DecreaseCounter = Retvalue
                End Function
                ''' <summary>
                ''' Same as ResetCounter, with 3 as the third byte; the 2 reply bytes are returned
                ''' without interpretation.
                ''' </summary>
                Public Shared Function GetCounter(ByRef ncdObj As NCDController, Counter As Integer)
                    If Counter < 1 Then
                        MsgBox("Counter Cannot be Zero")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    If Counter > 16 Then
                        MsgBox("Counter Cannot be Greater than 16")
                        CompilerServices.ProjectData.EndApp()
                    End If
                    Dim Retvalue As Object
                    Dim b(3) As Byte
                    b(0) = &HFD
                    b(1) = &H14
                    b(2) = &H3
                    b(3) = Counter
                    WriteBytesAPI(ncdObj, True, b)
                    Retvalue = ReadBytesAPI(ncdObj, True, 2)
                    GetCounter = Retvalue
                End Function
            End Class
        End Class
    End Class
End Class
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class ProXR
            Public Class Macros
                ''' <summary>
                ''' Sends &amp;HFD, &amp;HE, 0 with no macro number. Like every macro call, it waits
                ''' for a 4-byte reply and returns it as Object.
                ''' </summary>
                Public Shared Function Cancel_All_Macros(ByRef ncdObj As NCDController)
                    Dim b(2) As Byte
                    b(0) = &HFD
                    b(1) = &HE
                    b(2) = &H0
                    WriteBytesAPI(ncdObj, True, b)
                    Dim Retvalue As Object
                    Retvalue = ReadBytesAPI(ncdObj, True, 4)
                    Cancel_All_Macros = Retvalue
                End Function
                ''' <summary>
                ''' Macro numbers 1 to 32 go straight into the third byte. That keeps them apart
                ''' from the 0, &amp;H21 (33) and &amp;H22 (34) used by the other macro calls. Macro
                ''' is a Byte, so the low check only catches 0. An out-of-range number shows a
                ''' message box and ends the application. Example: macro 7 sends &amp;HFD, &amp;HE,
                ''' &amp;H07.
                ''' </summary>
                Public Shared Function Trigger_Macro(ByRef ncdObj As NCDController, Macro As Byte)
                    If Macro < 1 Or Macro > 32 Then
                        MsgBox("Macro Number is Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                        Dim b(2) As Byte
                        b(0) = &HFD
                        b(1) = &HE
                        b(2) = Macro
                        WriteBytesAPI(ncdObj, True, b)
                        Dim Retvalue As Object
                        Retvalue = ReadBytesAPI(ncdObj, True, 4)
                        Trigger_Macro = Retvalue
                    End If
                End Function
                ''' <summary>
                ''' Neither byte is checked, so the caller splits any 16-bit value. For example, 300
                ''' is sent as MSB 1 and LSB 44, because 1 * 256 + 44 = 300.
                ''' </summary>
                Public Shared Function Trigger_Macro_Word(ByRef ncdObj As NCDController, MSB As Byte, LSB As Byte)
                    Dim b(4) As Byte
                    b(0) = &HFD
                    b(1) = &HE
                    b(2) = &H21
                    b(3) = MSB
                    b(4) = LSB
                    WriteBytesAPI(ncdObj, True, b)
                    Dim Retvalue As Object
                    Retvalue = ReadBytesAPI(ncdObj, True, 4)
                    Trigger_Macro_Word = Retvalue
                End Function
                ''' <summary>
                ''' The third byte is &amp;H22, and no argument follows it.
                ''' </summary>
                Public Shared Function Trigger_All_Macros(ByRef ncdObj As NCDController)
                    Dim b(2) As Byte
                    b(0) = &HFD
                    b(1) = &HE
                    b(2) = &H22
                    WriteBytesAPI(ncdObj, True, b)
                    Dim Retvalue As Object
                    Retvalue = ReadBytesAPI(ncdObj, True, 4)
                    Trigger_All_Macros = Retvalue
                End Function
            End Class
        End Class
    End Class
End Class
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class Device
            Public Class PR53_6
                ''' <summary>
                ''' Both bounds are clamped to 1..4 and never rejected. The loop counts two reply
                ''' bytes per channel, so StartChannel 2 and StopChannel 3 read 4 bytes, and a start
                ''' above the stop reads 0. Scale is sent unchecked as the fifth byte.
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
                    ' The header bytes 53 and 6 are written in decimal here, unlike the hex
                    ' headers above.
                    Data(0) = 53
                    Data(1) = 6
                    Data(2) = StartChannel
                    Data(3) = StopChannel
                    Data(4) = Scale
                    WriteBytesAPI(ncdObj, True, Data)
                    ReadBuffer = ReadBytesAPI(ncdObj, True, RecLen)
                    ReadInputs = ReadBuffer
                End Function
                ''' <summary>
                ''' CInt widens MSB before multiplying, so the product does not overflow a Byte and
                ''' the result runs from 0 to 65535. Example: MSB 1 and LSB 44 give "300".
                ''' </summary>
                Public Shared Function RawValue(MSB As Byte, LSB As Byte) As String
                    Dim NBR As Integer
                    NBR = CInt(MSB) * 256 + LSB
                    RawValue = NBR.ToString
                End Function
                ''' <summary>
                ''' Same sum as RawValue, but returned as a boxed Integer instead of text.
                ''' </summary>
                Public Shared Function RawValueDec(MSB As Byte, LSB As Byte)
                    Dim NBR As Integer
                    NBR = CInt(MSB) * 256 + LSB
                    RawValueDec = NBR
                End Function
                ''' <summary>
                ''' Scale 0 uses the larger factor, and any other Scale uses one exactly half as
                ''' large. CInt rounds the product to a whole number, so fractions of a mA are lost.
                ''' Example: MSB 10 and LSB 0 give 2560; the first factor gives about 3.59, shown as
                ''' "4 mA", and Scale 1 gives about 1.79, shown as "2 mA".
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
        End Class
    End Class
End Class
