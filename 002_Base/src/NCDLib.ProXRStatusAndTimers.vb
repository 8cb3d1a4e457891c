' Sends fixed-format byte commands to a controller through WriteBytesAPI and then reads a reply of
' known length with ReadBytesAPI. The relay-bank methods send a five-byte frame that shifts one
' bank. The Get/Put pairs read or write one 16-byte block per I2C port in one of three 256-byte
' regions, which start at 0, 256 and 512. The Timers methods send three- or four-byte frames and
' read one reply byte. Every method checks its arguments first; a bad value shows a message box
' and ends the application rather than returning to the caller.
Imports System.Runtime.InteropServices

Partial Public Class NCDLib
    Partial Public Class Enterprise

        ''' <summary>
        ''' Includes all the functions unique to the Pro XR products. MUST be initialized
        ''' </summary>
        Partial Public Class ProXR

            ''' <summary>
            ''' Reverses the selected relay bank
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function Reverse_8(ByRef ncdObj As NCDEnterprise.NCDController,
                                             ByVal I2CPort As Byte,
                                             ByVal RelayBank As Byte)

                ' I2CPort must be 1 through 16. The Or operator evaluates both comparisons, which
                ' is harmless here. On failure EndApp terminates the process, so the caller never
                ' gets a value back.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    ' RelayBank is accepted from 0 through 8. Because it is a Byte it cannot be
                    ' negative, so only values above 8 are rejected.
                    If RelayBank > 8 Then
                        MsgBox("Relay Bank Value is Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                        ' The frame has five bytes: a fixed lead byte, the port, a fixed &HFD
                        ' byte, a sub-command byte and the bank. Reverse_8, RotateLeft_8 and
                        ' RotateRight_8 build this same frame and differ only in index 3.
                        Dim bufferTx(4) As Byte
                        bufferTx(0) = &HBD
                        bufferTx(1) = I2CPort
                        bufferTx(2) = &HFD
                        ' The sub-command for this method is &H8. RotateLeft_8 uses &H9 and
                        ' RotateRight_8 uses &HA. Changing this byte changes which operation the
                        ' controller performs.
                        bufferTx(3) = &H8
                        bufferTx(4) = RelayBank

                        ' The frame is written first and exactly 2 bytes are read afterwards.
                        ' Reading before writing, or asking for a different count, would leave the
                        ' reply misaligned with the next command on the same controller.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 2)
                        ' The function has no As clause, so it returns Object. That Object holds
                        ' the Byte array, and callers have to cast it to Byte() to index it.
                        Return datareturned
                    End If
                End If

            End Function

            ''' <summary>
            ''' Rotates the selected relay bank to the left
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function RotateLeft_8(ByRef ncdObj As NCDEnterprise.NCDController,
                                                ByVal I2CPort As Byte,
                                                ByVal RelayBank As Byte)

                ' This applies the same port (1–16) and bank (0–8) rules as Reverse_8, and it ends
                ' the application on failure.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    If RelayBank > 8 Then
                        MsgBox("Relay Bank Value is Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                        Dim bufferTx(4) As Byte
                        bufferTx(0) = &HBD
                        bufferTx(1) = I2CPort
                        bufferTx(2) = &HFD
                        ' &H9 is the only byte that differs from Reverse_8's frame.
                        bufferTx(3) = &H9
                        bufferTx(4) = RelayBank

                        ' As with the other bank commands, the 2-byte read must follow the write.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 2)
                        Return datareturned
                    End If
                End If

            End Function

            ''' <summary>
            ''' Rotates the selected relay bank to the right
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function RotateRight_8(ByRef ncdObj As NCDEnterprise.NCDController,
                                                 ByVal I2CPort As Byte,
                                                 ByVal RelayBank As Byte)

                ' This applies the same argument checks as the other two bank commands.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    If RelayBank > 8 Then
                        MsgBox("Relay Bank Value is Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                        Dim bufferTx(4) As Byte
                        bufferTx(0) = &HBD
                        bufferTx(1) = I2CPort
                        bufferTx(2) = &HFD
                        ' &HA is the only byte that differs from Reverse_8 and RotateLeft_8.
                        bufferTx(3) = &HA
                        bufferTx(4) = RelayBank

                        ' The 2-byte reply is read immediately after the write and returned as
                        ' Object.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 2)
                        Return datareturned
                    End If
                End If

            End Function

            ''' <summary>
            ''' Reads the stored relay status of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function GetRelayStatus(ByRef ncdObj As NCDEnterprise.NCDController,
                                                  ByVal I2CPort As Integer) As Byte()
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(5) As Byte

                ' Port range 1–16 keeps Location between 0 and 240, so the 16-byte block never
                ' runs into the record region that starts at 256.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    ' Each port owns a 16-byte block at (port − 1) × 16. For example, port 1 gives
                    ' 0, port 3 gives 32 and port 16 gives 240. The leading "0 +" is this region's
                    ' base, matching 256 and 512 in the record and address methods.
                    Dim Location As Integer = 0 + (I2CPort * 16 - 16)
                    ' Location is narrowed to UShort and split by the NCDLib.Math helpers. The MSB
                    ' byte is sent before the LSB byte in the frame. Two address bytes are needed
                    ' because the other regions go above 255; for example, port 16's address block
                    ' is at 752.
                    LSB = NCDLib.Math.GetLSB(CUShort(Location))
                    MSB = NCDLib.Math.GetMSB(CUShort(Location))
                    ' &HFE followed by &H34 starts a block read. The matching Put methods use &HFE
                    ' followed by &H35, with the same two address bytes after them.
                    bufferTx(0) = &HFE
                    bufferTx(1) = &H34
                    bufferTx(2) = MSB
                    bufferTx(3) = LSB
                    ' Debug.Print output appears only in builds with DEBUG defined, so this trace
                    ' has no effect in release builds.
                    Debug.Print("---------------------------------LOC: " & Location.ToString())
                    ' &H10 is 16, the same byte count requested from ReadBytesAPI below. If one is
                    ' changed, the other must be changed with it.
                    bufferTx(4) = &H10

                    WriteBytesAPI(ncdObj, True, bufferTx)
                    ' The returned array is the 16-byte block for this port, read straight back
                    ' without further processing.
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 16)
                    Return datareturned
                End If

            End Function

            ''' <summary>
            ''' Writes the relay status of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            Public Shared Function PutRelayStatus(ByRef ncdObj As NCDEnterprise.NCDController,
                                                  ByVal I2CPort As Integer,
                                                  ByVal RelayStatusData As System.Array)
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(20) As Byte

                ' The port range is checked before the data array, so a bad port is reported even
                ' if the array is also the wrong size.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    Dim Location As Integer
                    Dim datareturned() As Byte
                    ' The array must hold exactly 16 elements, one per byte of the port's block.
                    ' Shorter or longer arrays end the application instead of being padded or
                    ' truncated.
                    If Not RelayStatusData.Length = 16 Then
                        MsgBox("RelayStatus Data Array is Not 16 Bytes Long: " & RelayStatusData.Length.ToString())
                        CompilerServices.ProjectData.EndApp()
                    Else
                        ' This uses the same Location formula as GetRelayStatus, so a Put followed
                        ' by a Get on the same port addresses the same 16 bytes.
                        Location = 0 + (I2CPort * 16 - 16)
                        LSB = NCDLib.Math.GetLSB(CUShort(Location))
                        MSB = NCDLib.Math.GetMSB(CUShort(Location))
                        Debug.Print("---------------------------------LOC: " & Location.ToString())
                        bufferTx(0) = &HFE
                        bufferTx(1) = &H35
                        bufferTx(2) = MSB
                        bufferTx(3) = LSB
                        ' Each element is converted with CByte, so an element outside 0–255 raises
                        ' OverflowException. A value that cannot be converted raises
                        ' InvalidCastException, and nothing is written in either case because the
                        ' write happens after all conversions.
                        bufferTx(4) = CByte(RelayStatusData(0))
                        bufferTx(5) = CByte(RelayStatusData(1))
                        bufferTx(6) = CByte(RelayStatusData(2))
                        bufferTx(7) = CByte(RelayStatusData(3))
                        bufferTx(8) = CByte(RelayStatusData(4))
                        bufferTx(9) = CByte(RelayStatusData(5))
                        bufferTx(10) = CByte(RelayStatusData(6))
                        bufferTx(11) = CByte(RelayStatusData(7))
                        bufferTx(12) = CByte(RelayStatusData(8))
                        bufferTx(13) = CByte(RelayStatusData(9))
                        bufferTx(14) = CByte(RelayStatusData(10))
                        bufferTx(15) = CByte(RelayStatusData(11))
                        bufferTx(16) = CByte(RelayStatusData(12))
                        bufferTx(17) = CByte(RelayStatusData(13))
                        bufferTx(18) = CByte(RelayStatusData(14))
                        bufferTx(19) = CByte(RelayStatusData(15))

                        ' The 20 bytes after the header (header plus 16 data bytes) are written,
                        ' and then a 16-byte reply is read. This keeps the exchange in the same
                        ' write-then-read order as the Get methods.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        datareturned = ReadBytesAPI(ncdObj, True, 16)
                    End If
                End If

            End Function

            ''' <summary>
            ''' Reads the stored relay record of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function GetRelayRecord(ByRef ncdObj As NCDEnterprise.NCDController,
                                                  ByVal I2CPort As Integer) As Byte()
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(5) As Byte

                ' This is the same 1–16 port rule as the status methods; only the message text
                ' differs.
                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayRecord Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    ' The record region starts at 256. Port 1 maps to 256 and port 16 maps to 496,
                    ' so the sixteen blocks fill 256–511 exactly.
                    Dim Location As Integer = 256 + (I2CPort * 16 - 16)
                    LSB = NCDLib.Math.GetLSB(CUShort(Location))
                    MSB = NCDLib.Math.GetMSB(CUShort(Location))
                    ' The read header and length byte are identical to GetRelayStatus; only the
                    ' address differs.
                    bufferTx(0) = &HFE
                    bufferTx(1) = &H34
                    bufferTx(2) = MSB
                    bufferTx(3) = LSB
                    bufferTx(4) = &H10
                    Debug.Print("---------------------------------LOC: " & Location.ToString())

                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 16)
                    Debug.Print("-------------- Data Returned:")
                    ' Each returned byte is printed in decimal, one per line, between the start
                    ' and end markers. Like the other Debug.Print calls, this runs only in DEBUG
                    ' builds.
                    For Each B As Byte In datareturned
                        Debug.Print(CStr(B))
                    Next
                    Debug.Print("-------------- END Data Returned")
                    Return datareturned
                End If

            End Function

            ''' <summary>
            ''' Writes the relay record of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            Public Shared Function PutRelayRecord(ByRef ncdObj As NCDEnterprise.NCDController,
                                                  ByVal I2CPort As Integer,
                                                  ByVal RelayRecordData As System.Array)
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(20) As Byte

                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayRecord Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    Dim Location As Integer
                    Dim datareturned() As Byte
                    ' Record data must be exactly 16 elements, matching the 16-byte block at this
                    ' port's record address.
                    If Not RelayRecordData.Length = 16 Then
                        MsgBox("RelayRecord Data Array is Not 16 Bytes Long: " & RelayRecordData.Length.ToString())
                        CompilerServices.ProjectData.EndApp()
                    Else
                        ' This address must stay identical to GetRelayRecord's formula, or a Put
                        ' and a later Get would touch different blocks.
                        Location = 256 + (I2CPort * 16 - 16)
                        LSB = NCDLib.Math.GetLSB(CUShort(Location))
                        MSB = NCDLib.Math.GetMSB(CUShort(Location))
                        Debug.Print("---------------------------------LOC: " & Location.ToString())
                        bufferTx(0) = &HFE
                        bufferTx(1) = &H35
                        bufferTx(2) = MSB
                        bufferTx(3) = LSB
                        ' Element-by-element CByte conversion applies the same 0–255 limit and
                        ' exceptions as PutRelayStatus.
                        bufferTx(4) = CByte(RelayRecordData(0))
                        bufferTx(5) = CByte(RelayRecordData(1))
                        bufferTx(6) = CByte(RelayRecordData(2))
                        bufferTx(7) = CByte(RelayRecordData(3))
                        bufferTx(8) = CByte(RelayRecordData(4))
                        bufferTx(9) = CByte(RelayRecordData(5))
                        bufferTx(10) = CByte(RelayRecordData(6))
                        bufferTx(11) = CByte(RelayRecordData(7))
                        bufferTx(12) = CByte(RelayRecordData(8))
                        bufferTx(13) = CByte(RelayRecordData(9))
                        bufferTx(14) = CByte(RelayRecordData(10))
                        bufferTx(15) = CByte(RelayRecordData(11))
                        bufferTx(16) = CByte(RelayRecordData(12))
                        bufferTx(17) = CByte(RelayRecordData(13))
                        bufferTx(18) = CByte(RelayRecordData(14))
                        bufferTx(19) = CByte(RelayRecordData(15))

                        ' The write is followed by a 16-byte read, in the same order as the other
                        ' Put methods.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        datareturned = ReadBytesAPI(ncdObj, True, 16)
                    End If
                End If

            End Function

            ''' <summary>
            ''' Reads the stored relay address of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            ''' <returns>Byte array of data returned from the module.</returns>
            Public Shared Function GetRelayAddress(ByRef ncdObj As NCDEnterprise.NCDController,
                                                   ByVal I2CPort As Integer) As Byte()
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(5) As Byte

                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayRecord Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    ' The address region starts at 512. Ports 1–16 map to 512–752, so the three
                    ' regions together cover 0–767 in 16-byte steps.
                    Dim Location As Integer = 512 + (I2CPort * 16 - 16)
                    LSB = NCDLib.Math.GetLSB(CUShort(Location))
                    MSB = NCDLib.Math.GetMSB(CUShort(Location))
                    bufferTx(0) = &HFE
                    bufferTx(1) = &H34
                    bufferTx(2) = MSB
                    bufferTx(3) = LSB
                    bufferTx(4) = &H10
                    Debug.Print("---------------------------------LOC: " & Location.ToString())

                    ' The 16-byte read after the write mirrors GetRelayRecord, including the debug
                    ' dump below.
                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 16)
                    Debug.Print("-------------- Data Returned:")
                    For Each B As Byte In datareturned
                        Debug.Print(CStr(B))
                    Next
                    Debug.Print("-------------- END Data Returned")
                    Return datareturned
                End If

            End Function

            ''' <summary>
            ''' Writes the relay address of the selected port
            ''' </summary>
            ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
            Public Shared Function PutRelayAddress(ByRef ncdObj As NCDEnterprise.NCDController,
                                                   ByVal I2CPort As Integer,
                                                   ByVal RelayStatusData As System.Array)
                Dim MSB As Byte
                Dim LSB As Byte = 0
                Dim bufferTx(20) As Byte

                If I2CPort < 1 Or I2CPort > 16 Then
                    MsgBox("RelayStatus Value is Out of Range")
                    CompilerServices.ProjectData.EndApp()
                Else
                    Dim Location As Integer
                    Dim datareturned() As Byte
                    ' A 16-element array is required here, just as for status and record writes.
                    If Not RelayStatusData.Length = 16 Then
                        MsgBox("RelayStatus Data Array is Not 16 Bytes Long: " & RelayStatusData.Length.ToString())
                        CompilerServices.ProjectData.EndApp()
                    Else
                        ' The base of 512 matches GetRelayAddress, keeping Put and Get on the same
                        ' block.
                        Location = 512 + (I2CPort * 16 - 16)
                        LSB = NCDLib.Math.GetLSB(CUShort(Location))
                        MSB = NCDLib.Math.GetMSB(CUShort(Location))
                        Debug.Print("---------------------------------LOC: " & Location.ToString())
                        bufferTx(0) = &HFE
                        bufferTx(1) = &H35
                        bufferTx(2) = MSB
                        bufferTx(3) = LSB
                        bufferTx(4) = CByte(RelayStatusData(0))
                        bufferTx(5) = CByte(RelayStatusData(1))
                        bufferTx(6) = CByte(RelayStatusData(2))
                        bufferTx(7) = CByte(RelayStatusData(3))
                        bufferTx(8) = CByte(RelayStatusData(4))
                        bufferTx(9) = CByte(RelayStatusData(5))
                        bufferTx(10) = CByte(RelayStatusData(6))
                        bufferTx(11) = CByte(RelayStatusData(7))
                        bufferTx(12) = CByte(RelayStatusData(8))
                        bufferTx(13) = CByte(RelayStatusData(9))
                        bufferTx(14) = CByte(RelayStatusData(10))
                        bufferTx(15) = CByte(RelayStatusData(11))
                        bufferTx(16) = CByte(RelayStatusData(12))
                        bufferTx(17) = CByte(RelayStatusData(13))
                        bufferTx(18) = CByte(RelayStatusData(14))
                        bufferTx(19) = CByte(RelayStatusData(15))

                        ' The write is followed by the 16-byte read, as in the other two Put
                        ' methods.
                        WriteBytesAPI(ncdObj, True, bufferTx)
                        datareturned = ReadBytesAPI(ncdObj, True, 16)
                    End If
                End If

            End Function

            ''' <summary>
            ''' Includes all the timer functions of the Pro XR products
            ''' </summary>
            Public Class Timers

                ''' <summary>
                ''' Pauses All Timers
                ''' </summary>
                ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
                Public Shared Function PauseAllTimers(ByRef ncdObj As NCDEnterprise.NCDController)
                    ' Every timer command begins &HFD, &HD, followed by an action byte. This
                    ' method uses action 0; Resume, LoadRun and Clear use 1, 2 and 3.
                    Dim buffer(2) As Byte
                    buffer(0) = &HFD
                    buffer(1) = &HD
                    buffer(2) = &H0

                    ' Timer commands expect a 1-byte reply, read right after the write.
                    WriteBytesAPI(ncdObj, True, buffer)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned
                End Function

                ''' <summary>
                ''' Resumes All Timers
                ''' </summary>
                ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function ResumeAllTimers(ByRef ncdObj As NCDEnterprise.NCDController)
                    Dim buffer(2) As Byte
                    buffer(0) = &HFD
                    buffer(1) = &HD
                    ' Action 1 is the only byte that differs from PauseAllTimers.
                    buffer(2) = &H1

                    WriteBytesAPI(ncdObj, True, buffer)
                    ' NCDLib.ReadBytesAPI is the same shared method called unqualified elsewhere.
                    ' The qualification is only explicit naming from inside the nested class.
                    Dim datareturned() As Byte = NCDLib.ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned
                End Function

                ''' <summary>
                ''' Load and Runs al Timers
                ''' </summary>
                ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function LoadRunAllTimers(ByRef ncdObj As NCDEnterprise.NCDController)
                    Dim buffer(2) As Byte
                    buffer(0) = &HFD
                    buffer(1) = &HD
                    ' Action 2 is the only difference from the other all-timer commands.
                    buffer(2) = &H2

                    WriteBytesAPI(ncdObj, True, buffer)
                    Dim datareturned() As Byte = NCDLib.ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned
                End Function

                ''' <summary>
                ''' Clears all timers.
                ''' </summary>
                ''' <param name="ncdObj">NCDController object passed by REFERENCE</param>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function ClearAllTimers(ByRef ncdObj As NCDEnterprise.NCDController)
                    Dim buffer(2) As Byte
                    buffer(0) = &HFD
                    buffer(1) = &HD
                    ' Action 3 completes the all-timer set (0–3). Per-timer commands continue with
                    ' 4–7.
                    buffer(2) = &H3

                    WriteBytesAPI(ncdObj, True, buffer)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned
                End Function

                ''' <summary>
                ''' Pauses selected timer    
                ''' </summary>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function PauseSelectedTimer(ByRef ncdObj As NCDEnterprise.NCDController,
                                                         ByVal Timer As Byte)

                    ' Timer must be 1 through 32. A Byte of 0 or above 32 shows a message and ends
                    ' the application. The empty Else means valid values simply fall through to
                    ' building the frame.
                    If Timer < 1 Or Timer > 32 Then
                        MsgBox("Timer Value Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                    End If


                    ' The per-timer frame is four bytes: the same &HFD, &HD prefix, an action
                    ' byte, then the timer number.
                    Dim bufferTx(3) As Byte
                    bufferTx(0) = &HFD
                    bufferTx(1) = &HD
                    ' Action 4 pauses one timer, the per-timer counterpart of action 0.
                    bufferTx(2) = &H4
                    bufferTx(3) = Timer

                    ' The write is followed by a 1-byte reply, the same as the all-timer commands.
                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)
                    Return datareturned

                End Function

                ''' <summary>
                ''' Resumes selected timer
                ''' </summary>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function ResumeSelectedTimer(ByRef ncdObj As NCDEnterprise.NCDController,
                                                         ByVal Timer As Byte)

                    ' The timer range rule is the same as PauseSelectedTimer (1–32), with the same
                    ' behaviour when it fails.
                    If Timer < 1 Or Timer > 32 Then
                        MsgBox("Timer Value Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                    End If


                    Dim bufferTx(3) As Byte
                    bufferTx(0) = &HFD
                    bufferTx(1) = &HD
                    ' Action 5 is the only byte that differs from PauseSelectedTimer's frame.
                    bufferTx(2) = &H5
                    bufferTx(3) = Timer

                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned

                End Function


                ''' <summary>
                ''' Load and runs selected timer
                ''' </summary>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function LoadRunSelectedTimer(ByRef ncdObj As NCDEnterprise.NCDController,
                                                         ByVal Timer As Byte)

                    ' The same 1–32 timer check applies before the frame is built.
                    If Timer < 1 Or Timer > 32 Then
                        MsgBox("Timer Value Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                    End If


                    Dim bufferTx(3) As Byte
                    bufferTx(0) = &HFD
                    bufferTx(1) = &HD
                    ' Action 6 is the per-timer form of LoadRunAllTimers' action 2.
                    bufferTx(2) = &H6
                    bufferTx(3) = Timer

                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned


                End Function

                ''' <summary>
                ''' Clears selected timer
                ''' </summary>
                ''' <returns>Byte array of data returned from the module.</returns>
                Public Shared Function ClearSelectedTimer(ByRef ncdObj As NCDEnterprise.NCDController,
                                                         ByVal Timer As Byte)

                    ' The same 1–32 timer check applies, and the application ends on failure.
                    If Timer < 1 Or Timer > 32 Then
                        MsgBox("Timer Value Out of Range")
                        CompilerServices.ProjectData.EndApp()
                    Else
                    End If


                    Dim bufferTx(3) As Byte
                    bufferTx(0) = &HFD
                    bufferTx(1) = &HD
                    ' Action 7 is the per-timer form of ClearAllTimers' action 3, and the last of
                    ' actions 4–7.
                    bufferTx(2) = &H7
                    bufferTx(3) = Timer

                    ' The write is followed by a 1-byte read, which is returned as Object holding
                    ' a Byte array.
                    WriteBytesAPI(ncdObj, True, bufferTx)
                    Dim datareturned() As Byte = ReadBytesAPI(ncdObj, True, 1)

                    Return datareturned

                End Function


            End Class


            Partial Public Class Menu

            End Class

        End Class

    End Class
End Class
