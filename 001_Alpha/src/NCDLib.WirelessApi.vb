' Builds binary command frames for a radio module, writes them through an NCDController and, for
' queries and set commands, reads back one reply frame and checks it. Every frame starts with 7E
' and two length bytes and ends with a checksum. CommandSend, RemoteCommandSend, QueCommand and
' ApplyCommand compute that checksum over the bytes from index 3 on and append it. The Get and Set
' methods only fill a command list and pass it to CommandSend, which returns a ResponseData;
' callers test Valid before indexing CompleteFrame. SensorData and its nested TypeData classes
' only declare fields for decoded readings; the TypeData fields are Shared, so each TypeN holds
' one set of values for the whole process.
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Net.Sockets
Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API
            Partial Public Class Modem

#Region "Query"
                ''' <summary>
                ''' Returns the RSSI of the Specified S3B Module
                ''' </summary>
                ''' <param name="_ncd">NCD Device Object</param>
                ''' <returns>Signal strength byte from the response frame. 0 if no valid response</returns>
                ''' <remarks></remarks>
                Public Shared Function GetRSSI(ByRef _ncd As NCDEnterprise.NCDController) As Integer
                    ' Nothing converts to 0 for an Integer, so an invalid reply or a reply whose
                    ' byte 7 is not zero returns 0, which cannot be told apart from a reply that
                    ' carries 0 in byte 8.
                    Dim ID As Integer = Nothing
                    Dim Command As New ArrayList

                    ' Layout shared by the query frames: the 7E start byte, length 00 04, then the
                    ' four bytes the length counts, which are type 08, one byte that differs per
                    ' query, and two command letters. The list must not already hold a checksum,
                    ' because CommandSend appends one.
                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    ' Length 4 counts only bytes 3 to 6, so the start byte, the two length bytes
                    ' and the checksum are excluded. Adding a byte to the frame means raising this
                    ' value by one.
                    Command.Add(4)
                    Command.Add(8)
                    ' Worked checksum for this frame: the bytes from index 3 are 8, 82, 68 and 66,
                    ' which sum to 224, so CommandSend appends 255 - 224 = 31 (1F hex).
                    Command.Add(Asc("R"))
                    Command.Add(Asc("D"))
                    Command.Add(Asc("B"))

                    ' CommandSend adds the checksum to Command itself before writing, then reads a
                    ' single reply from _ncd.
                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    ' In a reply accepted by CommandSend, byte 3 is 88. Bytes 4 to 6 are not
                    ' compared with the request, byte 7 must be 0 here, and the value starts at
                    ' byte 8. Example: the reply 7E 00 06 88 52 44 42 00 28 77 returns 28 hex,
                    ' which is 40.
                    If answer.Valid AndAlso answer.CompleteFrame(7) = 0 Then
                        ID = answer.CompleteFrame(8)
                    End If

                    Return ID
                End Function
                ''' <summary>
                ''' Returns the PanID of the Specified S3B Module
                ''' </summary>
                ''' <param name="_ncd">NCD Device Object</param>
                ''' <returns>See Page 35 POpERA+ Technical Users Manual for range of values</returns>
                ''' <remarks></remarks>
                Public Shared Function GetPanID(ByRef _ncd As NCDEnterprise.NCDController) As Integer
                    ' Returns 0 when the reply is invalid or byte 7 is not zero.
                    Dim value As Integer = Nothing
                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    Command.Add(4)
                    Command.Add(8)
                    ' The byte before the letters is the only one that differs from the other
                    ' queries apart from the letters themselves. CommandSend never matches a reply
                    ' against it.
                    Command.Add(Asc("["))
                    Command.Add(Asc("I"))
                    Command.Add(Asc("D"))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    If answer.Valid AndAlso answer.CompleteFrame(7) = 0 Then
                        ' Bytes 8 and 9 go to MSBLSB in that order. A valid reply shorter than 10
                        ' bytes makes this indexing throw, and the exception reaches the caller
                        ' because nothing here catches it.
                        value = NCDLib.Math.MSBLSB(answer.CompleteFrame(8), answer.CompleteFrame(9))
                    End If
                    Return value
                End Function
                ''' <summary>
                ''' Returns the Preamble ID of the Specified S3B Module
                ''' </summary>
                ''' <param name="_ncd">NCD Device Object</param>
                ''' <returns>Value of 0 - 20. Default is 0</returns>
                ''' <remarks></remarks>
                Public Shared Function GetPreamble(ByRef _ncd As NCDEnterprise.NCDController) As Integer
                    ' Same default rule as GetRSSI: 0 for an invalid reply or a nonzero byte 7.
                    Dim value As Integer = Nothing
                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    Command.Add(4)
                    Command.Add(8)
                    Command.Add(Asc("d"))
                    Command.Add(Asc("H"))
                    Command.Add(Asc("P"))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    If answer.Valid AndAlso answer.CompleteFrame(7) = 0 Then
                        ' Only byte 8 is taken, and any further bytes before the checksum are
                        ' ignored.
                        value = answer.CompleteFrame(8)
                    End If
                    Return value
                End Function
                ''' <summary>
                ''' Returns whether encryption is enabled on the Specified S3B Module
                ''' </summary>
                ''' <param name="_ncd">NCD Device Object</param>
                ''' <returns>True if the module reports encryption enabled</returns>
                ''' <remarks></remarks>
                Public Shared Function GetEncryptionEnabled(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
                    ' Nothing gives False for a Boolean. An invalid reply, a nonzero byte 7, and
                    ' any byte 8 other than exactly 1 therefore all report False.
                    Dim value As Boolean = Nothing
                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    Command.Add(4)
                    Command.Add(8)
                    Command.Add(Asc("h"))
                    Command.Add(Asc("E"))
                    Command.Add(Asc("E"))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    If answer.Valid AndAlso answer.CompleteFrame(7) = 0 Then
                        If answer.CompleteFrame(8) = 1 Then
                            value = True
                        End If
                    End If
                    Return value
                End Function
                ''' <summary>
                ''' Returns the MAC address currently stored in the module 
                ''' </summary>
                ''' <param name="_ncd"></param>
                ''' <returns>4 byte array containing the high 4 bytes of the MAC address "AA.BB.CC.DD.xx.xx.xx.xx" </returns>
                ''' <remarks>Returns 0s if not set</remarks>
                Public Shared Function GetDestinationHigh(ByRef _ncd As NCDEnterprise.NCDController) As Byte()
                    ' Four zero bytes are the result when the reply is invalid or when both
                    ' attempts throw. The array is shared by both attempts, so bytes written
                    ' before an exception in the first attempt stay in place.
                    Dim value(0 To 3) As Byte
                    Dim Command As New ArrayList
                    ' Records whether the single allowed retry has been used.
                    Dim retried As Boolean = False
                    ' Any exception from building, sending or reading restarts the attempt.
                    ' The attempt is restarted once; if the exception recurs, zeros are
                    ' returned. An invalid reply does not throw; it returns zeros without
                    ' a retry.
                    Do
                        Try
                            ' Clear is needed on each pass because CommandSend appends the
                            ' checksum to this same list. Without it, a retry would send the first
                            ' attempt's bytes and checksum followed by a second copy of the frame.
                            Command.Clear()
                            Command.Add(Asc("~"))
                            Command.Add(Asc(ControlChars.NullChar))
                            Command.Add(4)
                            Command.Add(8)
                            Command.Add(Asc("u"))
                            Command.Add(Asc("D"))
                            Command.Add(Asc("H"))

                            Dim answer As ResponseData = CommandSend(_ncd, Command)
                            ' Byte 7 is not checked here, unlike the other queries, so any valid
                            ' reply fills the four bytes. A valid reply shorter than 12 bytes
                            ' throws on this indexing and leads to the retry.
                            If answer.Valid Then
                                value(0) = answer.CompleteFrame(8)
                                value(1) = answer.CompleteFrame(9)
                                value(2) = answer.CompleteFrame(10)
                                value(3) = answer.CompleteFrame(11)
                            End If

                            ' Debug.Print output appears only in builds with DEBUG defined and has
                            ' no effect on the result.
                            Debug.Print(".................................GET DESTINATION HIGH FINISHED")

                            Return value
                        Catch
                            ' The Do loop has no exit condition, so the Return after success and
                            ' this Return on the second exception are its only ways out.
                            If retried Then Return value
                            retried = True
                            Debug.Print(".................................GET DESTINATION HIGH RETRY")
                        End Try
                    Loop
                End Function
                ''' <summary>
                ''' Returns the MAC address currently stored in the module 
                ''' </summary>
                ''' <param name="_ncd"></param>
                ''' <returns>4 byte array containing the low 4 bytes of the MAC address "xx.xx.xx.xx.AA.BB.CC.DD" </returns>
                ''' <remarks>Returns 0s if not set</remarks>
                Public Shared Function GetDestinationLow(ByRef _ncd As NCDEnterprise.NCDController) As Byte()
                    ' There is no retry here, unlike GetDestinationHigh, so an exception from
                    ' CommandSend or from indexing a short reply reaches the caller.
                    Dim value(0 To 3) As Byte
                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    Command.Add(4)
                    Command.Add(8)
                    Command.Add(Asc("v"))
                    Command.Add(Asc("D"))
                    Command.Add(Asc("L"))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    ' Bytes 8 to 11 are copied in order, so value(0) holds byte 8. A nonzero byte
                    ' 7 leaves all four bytes at 0.
                    If answer.Valid AndAlso answer.CompleteFrame(7) = 0 Then
                        value(0) = answer.CompleteFrame(8)
                        value(1) = answer.CompleteFrame(9)
                        value(2) = answer.CompleteFrame(10)
                        value(3) = answer.CompleteFrame(11)
                    End If

                    Return value
                End Function

#End Region

#Region "Set"
                ''' <summary>
                ''' Sends one frame of type 09 that carries the letters 'ID' and two bytes taken
                ''' from PanID. Returns True when CommandSend gets any valid reply of type 88. Byte
                ''' 7 of that reply is not examined, so True means a correctly checksummed reply
                ''' arrived, not that the value was taken.
                ''' </summary>
                Public Shared Function SetPanID(ByRef _ncd As NCDEnterprise.NCDController, ByVal PanID As Integer) As Boolean
                    Dim value As Boolean = False

                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    ' Length 6 counts 09, ED, 'I', 'D' and the two PanID bytes.
                    Command.Add(6)
                    ' The type is 9 here, where the queries use 8. The reply is still read by
                    ' CommandSend, which accepts only type 88.
                    Command.Add(9)
                    Command.Add(&HED)
                    Command.Add(Asc("I"))
                    Command.Add(Asc("D"))
                    Command.Add(NCDLib.Math.GetMSB(PanID))
                    Command.Add(NCDLib.Math.GetLSB(PanID))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    If answer.Valid Then
                        ' The comparison with 31693 only chooses which debug message is printed;
                        ' both branches return True.
                        If PanID = 31693 Then
                            Debug.Print(".................................PAN ID CONFIG MODE")
                        Else
                            Debug.Print(".................................PAN ID RUN MODE")
                        End If
                        value = True
                    Else
                        Debug.Print(".................................PAN ID FAILED TO SET")
                    End If

                    Return value
                End Function
                ''' <summary>
                ''' Sends 'KY' followed by sixteen key bytes and returns True on any valid reply,
                ''' again without looking at byte 7. Key must have at least 17 elements because
                ''' indices 1 through 16 are sent. Key(0) is never used, and a shorter array throws
                ''' IndexOutOfRangeException while the list is built, before anything is written.
                ''' </summary>
                Public Shared Function SetEncryptionKey(ByRef _ncd As NCDEnterprise.NCDController, ByVal Key() As Byte) As Boolean
                    Dim value As Boolean = False

                    Dim Command As New ArrayList

                    Command.Add(Asc("~"))
                    Command.Add(Asc(ControlChars.NullChar))
                    ' Length 20 is 09, D5, 'K' and 'Y' plus the 16 key bytes. Changing the key
                    ' size means changing this byte and the Key indices together.
                    Command.Add(20)
                    Command.Add(9)
                    Command.Add(&HD5)
                    Command.Add(Asc("K"))
                    Command.Add(Asc("Y"))
                    Command.Add(Key(1))
                    Command.Add(Key(2))
                    Command.Add(Key(3))
                    Command.Add(Key(4))
                    Command.Add(Key(5))
                    Command.Add(Key(6))
                    Command.Add(Key(7))
                    Command.Add(Key(8))
                    Command.Add(Key(9))
                    Command.Add(Key(10))
                    Command.Add(Key(11))
                    Command.Add(Key(12))
                    Command.Add(Key(13))
                    Command.Add(Key(14))
                    Command.Add(Key(15))
                    Command.Add(Key(16))

                    Dim answer As ResponseData = CommandSend(_ncd, Command)
                    If answer.Valid Then
                        value = True
                        Debug.Print(".................................ENCRYPTION KEY STORED")
                    Else
                        Debug.Print(".................................ENCRYPTION KEY FAILED TO SET")
                    End If

                    Return value
                End Function

#End Region

#Region "Send Command"
                ''' <summary>
                ''' Appends the checksum to Command, so the caller's list is modified, and writes
                ''' the whole frame with NCDLib.WriteBytes. It then reads one reply byte by byte
                ''' with _ncd.ReadByte. Valid becomes True only when the reply starts with 7E, has
                ''' type 88, every byte arrives and the checksum holds. On any failure Valid stays
                ''' False and CompleteFrame is left unassigned, so callers must test Valid first.
                ''' </summary>
                Public Shared Function CommandSend(ByRef _ncd As NCDEnterprise.NCDController, Command As ArrayList) As ResponseData
                    Dim sum As Integer = 0
                    ' The checksum covers index 3 onward, which is the type byte and everything
                    ' after it, never the start byte or the length bytes. Sum Mod 256 keeps the
                    ' appended value within 0 to 255.
                    For i = 3 To Command.Count - 1
                        sum += Command(i)
                    Next
                    sum = 255 - (sum Mod 256)
                    Command.Add(sum)

                    ' Each list entry is converted to Byte. An entry outside 0 to 255 fails this
                    ' conversion, which happens before anything is written.
                    Dim data(0 To Command.Count - 1) As Byte
                    For i = 0 To Command.Count - 1
                        data(i) = Command(i)
                    Next

                    NCDLib.WriteBytes(_ncd, 0, data)

                    Dim value As New ResponseData
                    Dim response As New ArrayList

                    ' Valid starts False, so every early Return below reports failure.
                    value.Valid = False
                    response.Clear()

                    'Read Header
                    Dim d1 As Integer = _ncd.ReadByte
                    ' 126 is 7E, the start byte, and -1 marks a read that produced no byte. Any
                    ' other first byte, including -1, goes to the final Else, which calls
                    ' _ncd.Purge and returns the invalid result.
                    If (d1 = 126) Then
                        response.Add(d1)
                        Dim d2 As Integer = _ncd.ReadByte : Dim d3 As Integer = _ncd.ReadByte
                        If (d2 = -1 Or d3 = -1) Then
                            Return value
                        End If
                        response.Add(d2) : response.Add(d3)
                        ' len counts the type byte plus the bytes after it up to, but not
                        ' including, the checksum; d2 is the high byte. Example: 00 06 gives 6.
                        Dim len As Integer = (d2 * 256) + d3
                        'Get frame type
                        Dim d4 As Integer = _ncd.ReadByte
                        ' d4 is not checked for -1 separately. A -1 is not 88 hex, so it falls
                        ' into the invalid return.
                        response.Add(d4)
                        If d4 = &H88 Then
                            Dim rd As New ArrayList
                            ' The type byte has already been read, so len - 1 bytes remain before
                            ' the checksum, and a len of 0 or 1 reads none. With len 6 this loop
                            ' reads five bytes.
                            For j = 1 To len - 1
                                Dim at As Integer = _ncd.ReadByte
                                If Not at = -1 Then
                                    rd.Add(at)
                                    response.Add(at)
                                Else
                                    Return value
                                End If
                            Next
                            ' The received checksum is kept as the last byte of CompleteFrame;
                            ' the type, data and checksum bytes must sum to FF.
                            Dim cs As Integer = _ncd.ReadByte
                            If cs = -1 Then
                                Return value
                            Else
                                response.Add(cs)
                            End If
                            ' Example: the bytes 88 52 44 42 00 28 sum to 392, whose low byte is
                            ' 136, so the received checksum must be 119 (77 hex). 392 + 119 = 511,
                            ' and 511 Mod 256 is 255.
                            sum = 0
                            For i = 3 To response.Count - 1
                                sum += response(i)
                            Next
                            ' A checksum mismatch returns without calling Purge.
                            If (sum Mod 256) <> 255 Then Return value

                            ' CompleteFrame holds the whole reply from the 7E start byte through
                            ' the checksum, so the byte positions used by the Get methods count
                            ' from that start byte.
                            Dim cf2(0 To response.Count - 1) As Byte
                            For i = 0 To response.Count - 1
                                cf2(i) = response(i)
                            Next
                            value.CompleteFrame = cf2
                            value.Valid = True
                        Else
                            ' A reply of any other type is not read further, so its remaining
                            ' bytes are left unread on _ncd.
                            Return value
                        End If
                    Else
                        _ncd.Purge()
                        Return value
                    End If

                    Return value
                End Function
                ''' <summary>
                ''' Uses the same framing and checksum as CommandSend but accepts only a reply of
                ''' type 90 and splits it. The eight bytes after the type become Addr, the next
                ''' three bytes are kept only in CompleteFrame, and the bytes before the checksum
                ''' become Data.
                ''' </summary>
                Public Shared Function RemoteCommandSend(ByRef _ncd As NCDEnterprise.NCDController, Command As ArrayList) As ResponseData
                    Dim sum As Integer = 0
                    For i = 3 To Command.Count - 1
                        sum += Command(i)
                    Next
                    sum = 255 - (sum Mod 256)
                    Command.Add(sum)

                    Dim data(0 To Command.Count - 1) As Byte
                    For i = 0 To Command.Count - 1
                        data(i) = Command(i)
                    Next

                    NCDLib.WriteBytes(_ncd, 0, data)

                    Dim value As New ResponseData
                    Dim response As New ArrayList

                    value.Valid = False
                    response.Clear()

                    'Read Header
                    Dim d1 As Integer = _ncd.ReadByte
                    ' As in CommandSend, any first byte other than 7E, including -1, leads to
                    ' Purge and an invalid result.
                    If (d1 = 126) Then
                        response.Add(d1)
                        Dim d2 As Integer = _ncd.ReadByte : Dim d3 As Integer = _ncd.ReadByte
                        If (d2 = -1 Or d3 = -1) Then
                            Return value
                        End If
                        response.Add(d2) : response.Add(d3)
                        Dim len As Integer = (d2 * 256) + d3
                        'Get frame type
                        Dim d4 As Integer = _ncd.ReadByte
                        response.Add(d4)
                        If d4 = &H90 Then
                            Dim SendingAddress As New ArrayList
                            ' The eight bytes after the type are stored in the order received, in
                            ' SendingAddress and in response.
                            For SendingAddressIndex = 1 To 8
                                Dim Value1 As Integer = _ncd.ReadByte
                                If Not Value1 = -1 Then
                                    SendingAddress.Add(Value1)
                                    response.Add(Value1)
                                Else
                                    Return value
                                End If
                            Next


                            ' Each of these three reads is added to response before its -1 check.
                            ' On -1 the method returns at once, so the added -1 never reaches a
                            ' result.
                            Dim rd1 As Integer = _ncd.ReadByte : response.Add(rd1)
                            If rd1 = -1 Then
                                Return value
                            End If
                            Dim padding As Integer = _ncd.ReadByte : response.Add(padding)
                            If padding = -1 Then
                                Return value
                            End If
                            Dim receiveoptions As Integer = _ncd.ReadByte : response.Add(receiveoptions)
                            If receiveoptions = -1 Then
                                Return value
                            End If

                            Dim dd As New ArrayList
                            ' 12 is the type byte, eight address bytes and the three single bytes
                            ' above, all counted in len. Example: len 16 leaves 4 data bytes, and
                            ' a len of 12 or less reads none, leaving Data empty.
                            For j = 1 To len - 12
                                Dim at As Integer = _ncd.ReadByte
                                If Not at = -1 Then
                                    dd.Add(at)
                                    response.Add(at)
                                Else
                                    Return value
                                End If
                            Next
                            Dim cs As Integer = _ncd.ReadByte
                            If cs = -1 Then
                                Return value
                            Else
                                response.Add(cs)
                            End If
                            ' The same test as in CommandSend: the bytes from the type through the
                            ' checksum must total 255 modulo 256.
                            sum = 0
                            For i = 3 To response.Count - 1
                                sum += response(i)
                            Next
                            If (sum Mod 256) <> 255 Then Return value

                            ' Every entry is between 0 and 255 at this point, because any -1
                            ' caused an earlier return, so these Byte conversions cannot fail.
                            Dim daddr(0 To 7) As Byte
                            For index = 0 To 7
                                daddr(index) = SendingAddress(index)
                            Next


                            Dim data2(0 To dd.Count - 1) As Byte
                            For i = 0 To dd.Count - 1
                                data2(i) = dd(i)
                            Next

                            Dim completeframe(0 To response.Count - 1) As Byte
                            For i = 0 To response.Count - 1
                                completeframe(i) = response(i)
                            Next
                            ' On success all four fields are set. On failure none of Addr, Data
                            ' and CompleteFrame is assigned.
                            value.Addr = daddr
                            value.Data = data2
                            value.CompleteFrame = completeframe
                            value.Valid = True
                        Else
                            Return value
                        End If
                    Else
                        _ncd.Purge()
                        Return value
                    End If

                    Return value
                End Function

                ''' <summary>
                ''' Writes one type 09 frame with EF and the letters 'A' and 'C' (65 and 67). It
                ''' returns True unconditionally: no reply is read, so True only means WriteBytes
                ''' returned without throwing.
                ''' </summary>
                Public Shared Function QueCommand(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
                    Dim value As Boolean = False
                    Dim Command As New ArrayList
                    Command.Add(&H7E)
                    Command.Add(&H0)
                    Command.Add(&H4)
                    Command.Add(&H9)
                    Command.Add(&HEF)
                    Command.Add(65)
                    Command.Add(67)

                    ' The checksum is built inline as in CommandSend: 9 + 239 + 65 + 67 = 380,
                    ' whose low byte is 124, so 131 (83 hex) is appended.
                    Dim sum As Integer = 0
                    For i = 3 To Command.Count - 1
                        sum += Command(i)
                    Next
                    sum = 255 - (sum Mod 256)
                    Command.Add(sum)

                    Dim data(0 To Command.Count - 1) As Byte
                    For i = 0 To Command.Count - 1
                        data(i) = Command(i)
                    Next

                    NCDLib.WriteBytes(_ncd, 0, data)

                    value = True

                    Return value
                End Function
                ''' <summary>
                ''' Writes two type 09 frames back to back: first 'W','R' with EE, then 'A','C' with
                ''' EF, which is byte for byte the frame QueCommand sends. Returns True without
                ''' reading any reply, so the order of the two writes is the only sequencing it
                ''' guarantees.
                ''' </summary>
                Public Shared Function ApplyCommand(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
                    Dim value As Boolean = False
                    Dim Command As New ArrayList
                    Command.Add(&H7E)
                    Command.Add(&H0)
                    Command.Add(&H4)
                    Command.Add(&H9)
                    Command.Add(&HEE)
                    Command.Add(Asc("W"))
                    Command.Add(Asc("R"))
                    ' Checksum of the first frame: 9 + 238 + 87 + 82 = 416, whose low byte is 160,
                    ' so 95 (5F hex) is appended.
                    Dim sum As Integer = 0
                    For i = 3 To Command.Count - 1
                        sum += Command(i)
                    Next
                    sum = 255 - (sum Mod 256)
                    Command.Add(sum)

                    Dim data(0 To Command.Count - 1) As Byte
                    For i = 0 To Command.Count - 1
                        data(i) = Command(i)
                    Next

                    NCDLib.WriteBytes(_ncd, 0, data)

                    ' Clearing the list and resetting sum make the second checksum cover only the
                    ' second frame. Without Clear, the first frame and its checksum would be sent
                    ' again in front of it.
                    Command.Clear()
                    sum = 0
                    Command.Add(126)
                    Command.Add(0)
                    Command.Add(4)
                    Command.Add(9)
                    Command.Add(&HEF)
                    Command.Add(Asc("A"))
                    Command.Add(Asc("C"))

                    sum = 0
                    For i = 3 To Command.Count - 1
                        sum += Command(i)
                    Next
                    sum = 255 - (sum Mod 256)
                    Command.Add(sum)
                    Dim data2(0 To Command.Count - 1) As Byte
                    For i = 0 To Command.Count - 1
                        data2(i) = Command(i)
                    Next
                    NCDLib.WriteBytes(_ncd, 0, data2)
                    value = True
                    Return value
                End Function
#End Region

            End Class
            Partial Public Class SensorData
                ''' <summary>
                ''' Addr, Data and the other array fields are typed as System.Array rather than
                ''' Byte(), so any array type can be stored and callers must cast to read elements.
                ''' </summary>
                Public Addr As System.Array
                Public Data As System.Array
                Public Valid As Boolean
                Public Run As Boolean
                ''' <summary>
                ''' Unknown is the only SensorData field with an initializer. Valid and Run also
                ''' start False as Boolean fields.
                ''' </summary>
                Public Unknown As Boolean = False

                Public Description As String
                Public SensorReadings As String
                Public Firmware As Byte
                Public NodeID As Byte
                ''' <summary>
                ''' Battery is held as a String and BatteryInt as a Decimal; nothing here keeps the
                ''' two in step.
                ''' </summary>
                Public Battery As String
                Public BatteryInt As Decimal

                Public CompleteFrame As System.Array

                ''' <summary>
                ''' CompleteFrame, CompletePayload and SensorPayload are independent arrays; no code
                ''' here derives one from another.
                ''' </summary>
                Public CompletePayload As System.Array
                Public SensorPayload As System.Array

                Public Counter As Byte
                Public SensorType As Integer

#Region "Resultant Data"
                Partial Public Class TypeData
#Region "Type0"
                    ''' <summary>
                    ''' Every field in the TypeData classes is Shared, so each TypeN holds one set
                    ''' of values for the whole process, shared by all SensorData instances. The
                    ''' last write wins, and creating an instance of a TypeN stores nothing of its
                    ''' own.
                    ''' </summary>
                    Public Class Type1
                        ''' <summary>
                        ''' Temperatures and humidity are Strings in every class that has them,
                        ''' while most other readings are Decimal or Integer, so callers parse the
                        ''' text before doing arithmetic.
                        ''' </summary>
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                    End Class

                    ''' <summary>
                    ''' The digital input classes keep raw bytes: two here, one each in Type22,
                    ''' Type33 and Type46, and AllInputs plus IN1 to IN7 in Type37.
                    ''' </summary>
                    Public Class Type2
                        Public Shared Input1 As Byte
                        Public Shared Input2 As Byte
                    End Class

                    ''' <summary>
                    ''' The ADC fields are Integer and the matching Voltage fields are Decimal; the
                    ''' two are stored separately and nothing here converts one into the other.
                    ''' </summary>
                    Public Class Type3
                        Public Shared ADC1 As Integer
                        Public Shared ADC2 As Integer

                        Public Shared Voltage1 As Decimal
                        Public Shared Voltage2 As Decimal
                    End Class

                    Public Class Type4
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    ''' <summary>
                    ''' Nine Decimal motion values, three per axis for each of the three groups,
                    ''' plus one temperature pair as Strings.
                    ''' </summary>
                    Public Class Type5
                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal

                        Public Shared Magneto_Xdps As Decimal               'Magnetic Field
                        Public Shared Magneto_Ydps As Decimal
                        Public Shared Magneto_Zdps As Decimal

                        Public Shared Gyro_X As Decimal             'Rotations
                        Public Shared Gyro_Y As Decimal
                        Public Shared Gyro_Z As Decimal

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type6
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared RelativePressure As Integer
                        Public Shared AltitudeChange As Integer
                    End Class

                    ''' <summary>
                    ''' Type7 keeps three Decimals per axis; nothing in the class ties X to X1 and
                    ''' X2.
                    ''' </summary>
                    Public Class Type7
                        Public Shared X1 As Decimal
                        Public Shared X2 As Decimal
                        Public Shared X As Decimal

                        Public Shared Y1 As Decimal
                        Public Shared Y2 As Decimal
                        Public Shared Y As Decimal

                        Public Shared Z1 As Decimal
                        Public Shared Z2 As Decimal
                        Public Shared Z As Decimal
                    End Class

                    ''' <summary>
                    ''' Type8 and Type40 have identical fields. Type50 repeats the RMS, MAX and MIN
                    ''' set and adds thermocouple temperatures and one current pair.
                    ''' </summary>
                    Public Class Type8
                        Public Shared RMSX As Decimal
                        Public Shared RMSY As Decimal
                        Public Shared RMSZ As Decimal

                        Public Shared MAXX As Decimal
                        Public Shared MAXY As Decimal
                        Public Shared MAXZ As Decimal

                        Public Shared MINX As Decimal
                        Public Shared MINY As Decimal
                        Public Shared MINZ As Decimal

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type9
                        Public Shared Proximity As Integer
                        Public Shared Lux As Integer
                    End Class

                    Public Class Type10
                        Public Shared Lux As Integer
                    End Class

                    ''' <summary>
                    ''' Three temperature pairs numbered 1 to 3; Type55 has the same shape but
                    ''' leaves the first pair unnumbered.
                    ''' </summary>
                    Public Class Type12
                        Public Shared Celsius1 As String
                        Public Shared Fahrenheit1 As String
                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String
                        Public Shared Celsius3 As String
                        Public Shared Fahrenheit3 As String
                    End Class

                    ''' <summary>
                    ''' Amps and Milliamps pairs recur: one in Type13, two in Type19, three in
                    ''' Type28 and six in Type51, numbered from the second pair on.
                    ''' </summary>
                    Public Class Type13
                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal
                    End Class

                    ''' <summary>
                    ''' Type14, Type45 and Type48 hold the same ADC1 and Current1 pair, and Type52
                    ''' holds two such pairs.
                    ''' </summary>
                    Public Class Type14
                        ' Current Loop 1
                        Public Shared ADC1 As Integer
                        Public Shared Current1 As Decimal
                    End Class

                    Public Class Type15
                        ' VoltageNode 1
                        Public Shared ADC1 As Integer
                        Public Shared Voltage1 As Decimal
                    End Class

                    ''' <summary>
                    ''' Percentage is an Integer while the two voltages are Decimal.
                    ''' </summary>
                    Public Class Type16
                        ' Pressure Sensor
                        Public Shared ADC1 As Integer
                        Public Shared ADC2 As Integer
                        Public Shared Voltage1 As Decimal
                        Public Shared Voltage2 As Decimal
                        Public Shared Percentage As Integer
                    End Class

                    Public Class Type17
                        ' Current Smart

                        Public Shared Volts As Decimal
                    End Class

                    Public Class Type18
                        ' PWM Frequency & Duty Cycle Reading

                        Public Shared Frequency As Decimal
                        Public Shared DutyCycle As Decimal
                    End Class

                    Public Class Type19
                        ' Current Loop Dual
                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal

                        Public Shared Amps2 As Decimal
                        Public Shared Milliamps2 As Decimal
                    End Class

                    ''' <summary>
                    ''' Type20, Type21 and Type26 have the same three fields.
                    ''' </summary>
                    Public Class Type20
                        ' Pressure & Temperature Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Pressure As Decimal
                    End Class

                    Public Class Type21
                        ' Pressure & Temperature Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Pressure As Decimal
                    End Class

                    Public Class Type22
                        ' Digital Switch

                        Public Shared Input As Byte
                    End Class

                    Public Class Type23
                        ' SHT31 Humidity & Temp Sensor

                        Public Shared Celsius1 As String
                        Public Shared Fahrenheit1 As String
                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String
                    End Class

                    ''' <summary>
                    ''' Type24 and Type25 have identical fields.
                    ''' </summary>
                    Public Class Type24
                        ' Accelerometer & Temp Sensor

                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type25
                        ' Accelerometer & Temp Sensor

                        Public Shared Acceleration_Xg As Decimal
                        Public Shared Acceleration_Yg As Decimal
                        Public Shared Acceleration_Zg As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type26
                        ' Pressure & Temperature Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Pressure As Decimal
                    End Class

                    ''' <summary>
                    ''' GasReady starts False and is the only field in these TypeData classes with
                    ''' an initializer.
                    ''' </summary>
                    Public Class Type27
                        ' Gas, PressURe, Temp & Humidity
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String

                        Public Shared Gas As Decimal
                        Public Shared Pressure As Decimal

                        Public Shared IAQ As Decimal
                        Public Shared GasReady As Boolean = False
                    End Class

                    Public Class Type28
                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal

                        Public Shared Amps2 As Decimal
                        Public Shared Milliamps2 As Decimal

                        Public Shared Amps3 As Decimal
                        Public Shared Milliamps3 As Decimal
                    End Class

                    ''' <summary>
                    ''' One ADC reading with a Decimal percent and four separate length values;
                    ''' Type30 keeps only the ADC and the percent.
                    ''' </summary>
                    Public Class Type29
                        Public Shared ADC As Integer
                        Public Shared Percent As Decimal
                        Public Shared E50_Length As Decimal
                        Public Shared E100_Length As Decimal
                        Public Shared E150_Length As Decimal
                        Public Shared E250_Length As Decimal
                    End Class

                    Public Class Type30
                        Public Shared ADC As Integer
                        Public Shared Percent As Decimal
                    End Class

                    Public Class Type31
                        ' CO2, Temp & Humidity
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                        Public Shared eCO2 As Integer
                        Public Shared TVOC As Integer

                        Public Shared H2 As Integer
                        Public Shared Ethanol As Integer
                    End Class

                    ''' <summary>
                    ''' Type53 repeats these particle fields and the three temperature and humidity
                    ''' Strings, and adds CO2.
                    ''' </summary>
                    Public Class Type32
                        Public Shared MassConcentration_PM1_0 As Decimal
                        Public Shared MassConcentration_PM2_5 As Decimal
                        Public Shared MassConcentration_PM4_0 As Decimal
                        Public Shared MassConcentration_PM10_0 As Decimal

                        Public Shared NumberConcentration_PM0_5 As Decimal
                        Public Shared NumberConcentration_PM1_0 As Decimal
                        Public Shared NumberConcentration_PM2_5 As Decimal
                        Public Shared NumberConcentration_PM4_0 As Decimal
                        Public Shared NumberConcentration_PM10_0 As Decimal

                        Public Shared TypicalParticleSize As Decimal
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                    End Class

                    Public Class Type33
                        ' Digital Switch

                        Public Shared Input1 As Byte
                    End Class

                    ''' <summary>
                    ''' Both distance values are Strings, not numbers.
                    ''' </summary>
                    Public Class Type34
                        Public Shared mm As String
                        Public Shared Inches As String
                    End Class

                    ''' <summary>
                    ''' Counter is a Long here, while Type36 keeps two Integer counters.
                    ''' </summary>
                    Public Class Type35
                        Public Shared Counter As Long
                    End Class

                    Public Class Type36
                        Public Shared Counter1 As Integer
                        Public Shared Counter2 As Integer
                    End Class

                    Public Class Type37
                        ' Digital Switch

                        Public Shared AllInputs As Byte
                        Public Shared IN1 As Byte
                        Public Shared IN2 As Byte
                        Public Shared IN3 As Byte
                        Public Shared IN4 As Byte
                        Public Shared IN5 As Byte
                        Public Shared IN6 As Byte
                        Public Shared IN7 As Byte

                        Public Shared ADC1 As Integer
                        Public Shared ADC2 As Integer
                        Public Shared Voltage1 As Decimal
                        Public Shared Voltage2 As Decimal
                    End Class

                    Public Class Type39
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type40
                        Public Shared RMSX As Decimal
                        Public Shared RMSY As Decimal
                        Public Shared RMSZ As Decimal

                        Public Shared MAXX As Decimal
                        Public Shared MAXY As Decimal
                        Public Shared MAXZ As Decimal

                        Public Shared MINX As Decimal
                        Public Shared MINY As Decimal
                        Public Shared MINZ As Decimal

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                    End Class

                    Public Class Type41
                        Public Shared Base As Integer
                        Public Shared RPM As Integer
                    End Class

                    Public Class Type42
                        ' Voltage

                        Public Shared ADC1 As Integer
                        Public Shared Voltage1 As Decimal
                    End Class

                    ''' <summary>
                    ''' Current is a String here, unlike the Decimal current fields in the other
                    ''' classes.
                    ''' </summary>
                    Public Class Type43
                        ' SHT31 Humidity & Temp Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String

                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String
                        Public Shared Humidity2 As String

                        Public Shared Current As String
                    End Class

                    Public Class Type44
                        ' CarbonDioxide & Temp & Humidity Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                        Public Shared CO2 As Decimal
                    End Class

                    Public Class Type45
                        ' Current Loop 1
                        Public Shared ADC1 As Integer
                        Public Shared Current1 As Decimal
                    End Class

                    Public Class Type46
                        ' Digital Switch

                        Public Shared Input1 As Byte
                    End Class

                    ''' <summary>
                    ''' Roll and Pitch are the only fields and are stored as Decimals.
                    ''' </summary>
                    Public Class Type47
                        ' Angle

                        Public Shared Roll As Decimal
                        Public Shared Pitch As Decimal
                    End Class

                    Public Class Type48
                        Public Shared ADC1 As Integer
                        Public Shared Current1 As Decimal
                    End Class
                    Public Class Type50
                        ' Vibration & Temperature

                        Public Shared RMSX As Decimal
                        Public Shared RMSY As Decimal
                        Public Shared RMSZ As Decimal

                        Public Shared MAXX As Decimal
                        Public Shared MAXY As Decimal
                        Public Shared MAXZ As Decimal

                        Public Shared MINX As Decimal
                        Public Shared MINY As Decimal
                        Public Shared MINZ As Decimal

                        Public Shared Vibration_Celsius As String
                        Public Shared Vibration_Fahrenheit As String
                        Public Shared Thermocouple_Celsius As String
                        Public Shared Thermocouple_Fahrenheit As String

                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal
                    End Class

                    Public Class Type51
                        Public Shared Amps As Decimal
                        Public Shared Milliamps As Decimal

                        Public Shared Amps2 As Decimal
                        Public Shared Milliamps2 As Decimal

                        Public Shared Amps3 As Decimal
                        Public Shared Milliamps3 As Decimal

                        Public Shared Amps4 As Decimal
                        Public Shared Milliamps4 As Decimal

                        Public Shared Amps5 As Decimal
                        Public Shared Milliamps5 As Decimal

                        Public Shared Amps6 As Decimal
                        Public Shared Milliamps6 As Decimal
                    End Class

                    Public Class Type52
                        Public Shared ADC1 As Integer
                        Public Shared Current1 As Decimal

                        Public Shared ADC2 As Integer
                        Public Shared Current2 As Decimal
                    End Class

                    Public Class Type53
                        ' CO2, Temp & Humidity & Particulates Sensor

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared Humidity As String
                        Public Shared CO2 As Decimal

                        Public Shared MassConcentration_PM1_0 As Decimal
                        Public Shared MassConcentration_PM2_5 As Decimal
                        Public Shared MassConcentration_PM4_0 As Decimal
                        Public Shared MassConcentration_PM10_0 As Decimal

                        Public Shared NumberConcentration_PM0_5 As Decimal
                        Public Shared NumberConcentration_PM1_0 As Decimal
                        Public Shared NumberConcentration_PM2_5 As Decimal
                        Public Shared NumberConcentration_PM4_0 As Decimal
                        Public Shared NumberConcentration_PM10_0 As Decimal

                        Public Shared TypicalParticleSize As Decimal
                    End Class

                    Public Class Type55
                        ' NTC Temp

                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String

                        Public Shared Celsius2 As String
                        Public Shared Fahrenheit2 As String

                        Public Shared Celsius3 As String
                        Public Shared Fahrenheit3 As String
                    End Class

                    ''' <summary>
                    ''' Type61 and Type62 each pair one temperature with a single Decimal reading.
                    ''' </summary>
                    Public Class Type61
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared pH As Decimal
                    End Class

                    Public Class Type62
                        Public Shared Celsius As String
                        Public Shared Fahrenheit As String
                        Public Shared ORP As Decimal
                    End Class

#End Region
                End Class
#End Region

            End Class
        End Class

    End Class

End Class
