''' <summary>
''' Members this part's callers use that no other file holds.
''' </summary>
Partial Public Class NCDLib

    ''' <summary>
    ''' Reads unframed bytes, as a radio modem answers an AT command ("OK" and a carriage return),
    ''' until none arrives within the read timeout. Returns Nothing when nothing came.
    ''' </summary>
    Public Shared Function ReadBytesRAW(ByRef ncdObj As NCDController) As Byte()
        Dim Received As New List(Of Byte)
        Dim B As Integer = ncdObj.ReadByte()
        While B <> -1
            Received.Add(CByte(B))
            B = ncdObj.ReadByte()
        End While
        If Received.Count = 0 Then Return Nothing
        Return Received.ToArray()
    End Function

    ''' <summary>
    ''' Sends data given as an array of any numbers (the screens pass NumericUpDown values), each
    ''' converted to a byte, as one API frame.
    ''' </summary>
    Public Overloads Shared Function WriteBytesAPI(ByRef ncdObj As NCDController, UsingAPI As Boolean, data As Array) As Boolean
        Return Global.Base.NCDLib.WriteBytesAPI(ncdObj, UsingAPI, data.Cast(Of Object).Select(Function(X) CByte(X)).ToArray)
    End Function

    ''' <summary>
    ''' Writes raw bytes to a radio modem, waits Sleep ms, then reads its answer for up to Timeout ms:
    ''' until a carriage return ends an AT answer ("OK" after "+++" and its guard time), or until an
    ''' API frame (7E, length, data, checksum) is complete. Returns what came, or Nothing.
    ''' </summary>
    Public Shared Function WriteBytesSafe(ByRef ncdObj As NCDController, Sleep As Integer, Timeout As Integer, ParamArray data As Byte()) As Byte()
        ncdObj.Purge()
        ncdObj.WriteBytes(data)
        If Sleep > 0 Then ncdObj.Sleep(Sleep)
        Dim Received As New List(Of Byte)
        Dim Until As DateTime = DateTime.Now.AddMilliseconds(Timeout)
        While DateTime.Now < Until
            Dim B As Integer = ncdObj.ReadByte()
            If B = -1 Then Continue While
            Received.Add(CByte(B))
            If Received(0) <> &H7E AndAlso B = 13 Then Exit While
            If Received(0) = &H7E AndAlso Received.Count >= 4 AndAlso Received.Count = Received(1) * 256 + Received(2) + 4 Then Exit While
        End While
        If Received.Count = 0 Then Return Nothing
        Return Received.ToArray()
    End Function

    Partial Public Class Wireless
        Partial Public Class S3B_API
            Partial Public Class SensorConfiguration
                ''' <summary>
                ''' The tilt sensor's angles: F4 02 sets the roll and F4 03 the pitch (00 00 00 00, then the
                ''' value); F4 12 and F4 13 read them back, the angle at Data(7) of the answer.
                ''' </summary>
                Partial Public Class Type47
                    Public Shared Function SetRoll(ByRef _ncd As NCDController, ByVal Address() As Byte, ByVal Retries As Integer, Parameter As Long) As ResponseData
                        Return Exchange(_ncd, Address, Retries, New Byte() {&HF4, 2, 0, 0, 0, 0, CByte(Parameter)})
                    End Function
                    Public Shared Function GetRoll(ByRef _ncd As NCDController, ByVal Address() As Byte, ByVal Retries As Integer) As ResponseData
                        Dim RD As ResponseData = Exchange(_ncd, Address, Retries, New Byte() {&HF4, &H12, 0, 0, 0})
                        If ResponseData.Valid Then ResponseData.Roll = ResponseData.Data(7)
                        Return RD
                    End Function
                    Public Shared Function GetPitch(ByRef _ncd As NCDController, ByVal Address() As Byte, ByVal Retries As Integer) As ResponseData
                        Dim RD As ResponseData = Exchange(_ncd, Address, Retries, New Byte() {&HF4, &H13, 0, 0, 0})
                        If ResponseData.Valid Then ResponseData.Pitch = ResponseData.Data(7)
                        Return RD
                    End Function
                    ''' <summary>Sends CT up to Retries times, 200 ms apart; Valid only for an answer from Address.</summary>
                    Private Shared Function Exchange(_ncd As NCDController, Address() As Byte, Retries As Integer, CT() As Byte) As ResponseData
                        ResponseData.Valid = False
                        For k As Integer = 1 To Retries
                            Send(_ncd, Address, CT)
                            Global.System.Threading.Thread.Sleep(200)
                            Dim Frame As Raw_900HPS3B_Data = Receive(_ncd)
                            If Frame.Valid Then
                                ResponseData.Data = Frame.Data
                                ResponseData.Valid = Not NotSameAddress(Address, Frame.Addr)
                                Exit For
                            End If
                        Next
                        Return New ResponseData
                    End Function
                End Class
            End Class
        End Class
    End Class

End Class
