' Reads and writes 16-byte EEPROM blocks on an NCD controller over an open port. Each read sends a
' command that starts with 0, then takes 16 data bytes and one checksum byte. A block is accepted
' only when the low 8 bits of the data sum equal that checksum byte. From_Chip and From_ChipFast
' store into the EEPROM buffer at offset block*16, while the shared readers return a new array.
' The retrying readers stop after 10 failed attempts, and WriteBlock sends data plus checksum and
' expects a 0x55 reply.
Imports NCDEnterprise

Partial Public Class NCDLib

    Partial Public Class EEPROMIO

        ''' <summary>
        ''' Fills EEPROM(block*16) through EEPROM(block*16+15) and returns True only after a
        ''' matching checksum; for example, block 3 fills indices 48 to 63. A closed port leaves
        ''' retry at 0, so the loop exits at once and returns False.
        ''' </summary>
        Public Function From_Chip(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean

            From_Chip = False
            Dim retries As Integer = 0
            Do
                Dim retry As Integer = 0

                If _ncd.IsOpen() = False Then
                    System.Diagnostics.Debug.Print("Port is not opened")
                Else
                    Try
                        _ncd.SetTcpWritePace(2)
                        WriteBytes(_ncd, 2, {0, 1, _block})
                        _ncd.Flush()
                        ' The 50 ms wait after the flush and the 30 ms wait after each byte mean a
                        ' good read takes at least 50 + 16*30 = 530 ms.
                        System.Threading.Thread.Sleep(50)
                        Dim chksum As Integer = 0
                        Dim chk_read As Byte
                        For i As Integer = 0 To 15 Step 1
                            EEPROM(i + _block * 16) = _ncd.ReadByte()
                            chksum += EEPROM(i + _block * 16)
                            System.Threading.Thread.Sleep(30)
                        Next
                        ' Masking keeps only the low 8 bits so the sum can be compared with one
                        ' byte; for example, 16 bytes of 0x20 sum to 512, which masks to 0.
                        chksum = chksum And 255
                        chk_read = _ncd.ReadByte

                        If (chk_read = chksum) Then
                            System.Diagnostics.Debug.Print("CORRECT" & _block.ToString())
                            From_Chip = True
                            retry = 0
                        Else
                            System.Diagnostics.Debug.Print("ERROR: CHECKSUM")
                            ' Checksum failure is code 1 and an exception is code 2, but the loop
                            ' below treats any nonzero code the same way.
                            retry = 1
                        End If

                    Catch
                        System.Diagnostics.Debug.Print("Communication Error.")
                        retry = 2
                    End Try
                End If

                ' Any nonzero retry value converts to True here. After the tenth failed attempt
                ' the function exits with False, and bytes from the last failed read remain in
                ' EEPROM.
                If (retry) Then
                    System.Diagnostics.Debug.Print("RETRY ERROR")
                    retries += 1
                    If (retries >= 10) Then
                        Exit Function
                    End If

                Else
                    Exit Function
                End If
            Loop

        End Function

        ''' <summary>
        ''' Uses the same command and checksum as From_Chip, but writes through _ncd.WriteBytes
        ''' directly and reads with no pauses, so each ReadByte must find the reply already
        ''' arriving.
        ''' </summary>
        Public Function From_ChipFast(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean

            From_ChipFast = False
            Dim retries As Integer = 0
            Do
                Dim retry As Integer = 0

                If _ncd.IsOpen() = False Then
                    System.Diagnostics.Debug.Print("Port is not opened")
                Else
                    Try
                        _ncd.SetTcpWritePace(2)
                        _ncd.WriteBytes({0, 1, _block})
                        _ncd.Flush()
                        Dim chksum As Integer = 0
                        Dim chk_read As Byte
                        For i As Integer = 0 To 15 Step 1
                            EEPROM(i + _block * 16) = _ncd.ReadByte()
                            chksum += EEPROM(i + _block * 16)
                        Next
                        chksum = chksum And 255
                        chk_read = _ncd.ReadByte

                        If (chk_read = chksum) Then
                            System.Diagnostics.Debug.Print("CORRECT" & _block.ToString())
                            From_ChipFast = True
                            retry = 0
                        Else
                            System.Diagnostics.Debug.Print("ERROR: CHECKSUM")
                            retry = 1
                        End If

                    Catch
                        System.Diagnostics.Debug.Print("Communication Error.")
                        retry = 2
                    End Try
                End If

                If (retry) Then
                    System.Diagnostics.Debug.Print("RETRY ERROR")
                    retries += 1
                    If (retries >= 10) Then
                        Exit Function
                    End If

                Else
                    Exit Function
                End If
            Loop

        End Function

        ''' <summary>
        ''' Makes a single attempt with no retry and does not touch the EEPROM buffer. Returns a new
        ''' 16-byte array on a good checksum, or Nothing when the port is closed, the checksum fails
        ''' or any exception occurs.
        ''' </summary>
        Public Shared Function ReadBlock(ByRef _ncd As NCDController, ByRef _block As Byte) As Byte()

            Dim _EEPROM(15) As Byte

            If _ncd.IsOpen() = False Then
                System.Diagnostics.Debug.Print("Port is not opened")
                Return Nothing
            End If

            Try
                WriteBytes(_ncd, 2, {0, 1, _block})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()
                ' Pace is 2 only while flushing and is reset to 0 before reading, and DELA adds a
                ' 10 ms wait before the first byte is read.
                _ncd.SetTcpWritePace(0)
                DELA()
                Dim chksum As Integer = 0
                Dim chk_read As Byte
                For i As Integer = 0 To 15 Step 1
                    _EEPROM(i) = _ncd.ReadByte()
                    chksum += _EEPROM(i)
                Next
                chksum = chksum And 255
                chk_read = _ncd.ReadByte
                If (chk_read = chksum) Then
                    System.Diagnostics.Debug.Print("CORRECT" & _block.ToString())
                Else
                    System.Diagnostics.Debug.Print("ERROR: CHECKSUM")
                    _EEPROM = Nothing
                End If

            Catch
                System.Diagnostics.Debug.Print("Communication Error.")
                _EEPROM = Nothing
            End Try

            Return _EEPROM
        End Function

        ''' <summary>
        ''' Writes the first 16 bytes of blockData to block _blockId using command {0, 2, id}, so
        ''' blockData needs at least 16 entries and the id must fit in a byte. There is no Try here,
        ''' so any exception from a write or read reaches the caller.
        ''' </summary>
        Public Shared Function WriteBlock(ByRef _ncd As NCDController, ByVal _blockId As Integer, ByVal blockData As Byte()) As Boolean

            WriteBlock = False

            If _ncd.IsOpen() = False Then
                System.Diagnostics.Debug.Print("Port is not opened")
                Return WriteBlock
            End If

            _ncd.Purge()
            WriteBytes(_ncd, 2, New Byte() {0, 2, _blockId})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()
            Dim recv As Integer
            ' On a COM port each byte is followed by a 10 ms DELA pause. Otherwise the whole array
            ' goes out in one write, and any bytes past the sixteenth are sent but left out of the
            ' checksum.
            If _ncd.UsingComPort = True Then
                Dim chksum As Integer = 0
                For i As Integer = 0 To 15 Step 1
                    _ncd.WriteByte(blockData(i))
                    DELA()
                    chksum += blockData(i)
                Next
                chksum = chksum And 255
                _ncd.WriteByte(chksum)
            Else
                Dim chksum As Integer = 0
                _ncd.WriteBytes(blockData)
                For i As Integer = 0 To 15 Step 1
                    chksum += blockData(i)
                Next
                chksum = chksum And 255
                _ncd.WriteByte(chksum)
            End If
            ' A single reply byte decides the result, and any value other than 0x55 gives False.
            recv = _ncd.ReadByte()
            If (recv = &H55) Then
                WriteBlock = True
            Else
                WriteBlock = False
            End If
            Return WriteBlock
        End Function

        ''' <summary>
        ''' Reads one 16-byte block addressed by a 16-bit number, sent as {0, 3, GetLSB, GetMSB},
        ''' into a new array. Returns Nothing if the port is closed at the start of any attempt.
        ''' Also returns Nothing after 10 failed attempts, because every failure clears the array.
        ''' </summary>
        Public Shared Function From_EEPROM_Chip(ByRef _ncd As NCDController, ByVal _blockNo As UInt16) As Byte()
            Dim ok As Boolean = False
            Dim retries As Integer = 0
            Dim _EEPROM(15) As Byte
            Do
                Dim retry As Integer = 0

                If _ncd.IsOpen() = False Then
                    System.Diagnostics.Debug.Print("Port is not opened")
                    Return Nothing
                End If

                Try
                    ' A failed attempt sets _EEPROM to Nothing, so it is reallocated here before
                    ' the next read.
                    If _EEPROM Is Nothing Then ReDim _EEPROM(15)
                    WriteBytes(_ncd, 2, {0, 3, Math.GetLSB(_blockNo), Math.GetMSB(_blockNo)})
                    _ncd.SetTcpWritePace(2)
                    _ncd.Flush()
                    Dim chksum As Integer = 0
                    Dim chk_read As Byte
                    For i As Integer = 0 To 15 Step 1
                        _EEPROM(i) = _ncd.ReadByte()
                        chksum += _EEPROM(i)
                    Next
                    chksum = chksum And 255
                    chk_read = _ncd.ReadByte

                    If (chk_read = chksum) Then
                        System.Diagnostics.Debug.Print("CORRECT")
                        ok = True
                        retry = 0
                    Else
                        System.Diagnostics.Debug.Print("ERROR: CHECKSUM")
                        _EEPROM = Nothing
                        retry = 1
                    End If

                Catch
                    System.Diagnostics.Debug.Print("Communication Error.")
                    _EEPROM = Nothing
                    retry = 2
                End Try

                ' A nonzero retry value marks a failed attempt, and on the tenth one the value
                ' returned is Nothing.
                If (retry) Then
                    System.Diagnostics.Debug.Print("RETRY ERROR")
                    retries += 1
                    If (retries >= 10) Then
                        Return _EEPROM
                    End If

                Else
                    Return _EEPROM
                End If
            Loop

        End Function

        ''' <summary>
        ''' Behaves like From_EEPROM_Chip, but sends the command straight through _ncd.WriteBytes
        ''' instead of the shared WriteBytes helper with its 2 argument.
        ''' </summary>
        Public Shared Function From_EEPROM_ChipFast(ByRef _ncd As NCDController, ByVal _blockNo As UInt16) As Byte()
            Dim ok As Boolean = False
            Dim retries As Integer = 0
            Dim _EEPROM(15) As Byte
            Do
                Dim retry As Integer = 0

                If _ncd.IsOpen() = False Then
                    System.Diagnostics.Debug.Print("Port is not opened")
                    Return Nothing
                End If

                Try
                    If _EEPROM Is Nothing Then ReDim _EEPROM(15)
                    _ncd.WriteBytes({0, 3, Math.GetLSB(_blockNo), Math.GetMSB(_blockNo)})
                    _ncd.SetTcpWritePace(2)
                    _ncd.Flush()
                    Dim chksum As Integer = 0
                    Dim chk_read As Byte
                    For i As Integer = 0 To 15 Step 1
                        _EEPROM(i) = _ncd.ReadByte()
                        chksum += _EEPROM(i)
                    Next
                    chksum = chksum And 255
                    chk_read = _ncd.ReadByte

                    If (chk_read = chksum) Then
                        System.Diagnostics.Debug.Print("CORRECT")
                        ok = True
                        retry = 0
                    Else
                        System.Diagnostics.Debug.Print("ERROR: CHECKSUM")
                        _EEPROM = Nothing
                        retry = 1
                    End If

                Catch
                    System.Diagnostics.Debug.Print("Communication Error.")
                    _EEPROM = Nothing
                    retry = 2
                End Try

                If (retry) Then
                    System.Diagnostics.Debug.Print("RETRY ERROR")
                    retries += 1
                    If (retries >= 10) Then
                        Return _EEPROM
                    End If

                Else
                    Return _EEPROM
                End If
            Loop
        End Function

        ''' <summary>
        ''' A fixed 10 ms pause, used before block reads in ReadBlock and between byte-by-byte COM
        ''' writes in WriteBlock.
        ''' </summary>
        Public Shared Sub DELA()
            System.Threading.Thread.Sleep(10)
        End Sub

    End Class

End Class
