' Sends PR53_11 commands headed &H35, &HB (53 and 11 in decimal) and returns the fixed-length
' reply that ReadBytesAPI reads.
Imports NCDEnterprise
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Partial Public Class Device
            Public Class PR53_11
                ''' <summary>
                ''' The third byte is 0, and a 7-byte reply is expected.
                ''' </summary>
                Public Shared Function IdentifyDevice(ByRef ncdObj As NCDController)
                    Dim Retvalue As Object
                    WriteBytesAPI(ncdObj, True, New Byte() {&H35, &HB, &H0})
                    Retvalue = ReadBytesAPI(ncdObj, True, 7)
                    IdentifyDevice = Retvalue
                End Function
                ''' <summary>
                ''' Channels are clamped to 1..4, and three reply bytes are counted per channel. So
                ''' 1 to 4 reads 12 bytes, and a start above the stop reads none. Unlike PR53_6, no
                ''' scale byte is sent.
                ''' </summary>
                Public Shared Function ReadCurrent(ByRef ncdObj As NCDController, StartChannel As Integer, StopChannel As Integer)
                    If StartChannel < 1 Then StartChannel = 1
                    If StartChannel > 4 Then StartChannel = 4
                    If StopChannel < 1 Then StopChannel = 1
                    If StopChannel > 4 Then StopChannel = 4
                    Dim RecLen As Integer = 0
                    For x As Integer = StartChannel To StopChannel
                        RecLen = RecLen + 3
                    Next
                    Dim ReadBuffer() As Byte
                    WriteBytesAPI(ncdObj, True, New Byte() {&H35, &HB, CByte(StartChannel), CByte(StopChannel)})
                    ReadBuffer = ReadBytesAPI(ncdObj, True, RecLen)
                    ReadCurrent = ReadBuffer
                End Function
            End Class
        End Class
    End Class
End Class
