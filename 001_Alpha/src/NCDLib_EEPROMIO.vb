' Holds a 256-byte image of a controller's EEPROM, saves and loads it as a checksummed file, and
' moves 16-byte blocks between the controller and either the image or caller buffers. Every block
' transfer follows one pattern: write a prefix of 0, a command byte and the block number, send or
' receive 16 data bytes, and check a one-byte checksum equal to the low byte of the data sum. A
' reply of 85 marks a successful write. Instance methods work on the EEPROM field, where block n
' sits at bytes n*16 to n*16+15, while the Shared methods take or return a separate 16-byte
' buffer. Methods named Fast drop the pauses between bytes, and the retrying methods loop back
' with GoTo until the check passes or the retry limit is reached.
Imports System.Diagnostics
Imports System.IO
Imports NCDEnterprise

Partial Public Class NCDLib
    Public Class EEPROMIO

        Const Filter As String = "NCD EEPROM FILES(*.ncd)|*.ncd|All Files(*.*)|*.*"
        Const DefaultFilename As String = "EEPROM.ncd"

        ''' <summary>
        ''' The constructor sizes this to 256 bytes, which is 16 blocks of 16. The block methods
        ''' index up to byte 255 and need that length, although LoadFile can replace it with an
        ''' array of any length.
        ''' </summary>
        Public EEPROM() As Byte

        Public Sub New()
            ReDim EEPROM(0 To 255)
        End Sub

        Public Function SaveDialog() As Boolean
            Dim Result As Boolean = False

            ' Returns True only when the user confirms. SaveFile then writes the current EEPROM
            ' field, and its exceptions propagate to the caller.
            Dim sd As New SaveFileDialog
            sd.InitialDirectory = Me.GetDefaultNCDFileFolder
            sd.Filter = Filter
            sd.FileName = "EEPROM.NCD"
            If sd.ShowDialog() = DialogResult.OK Then
                Me.SaveFile(sd.FileName, EEPROM)
                Result = True
            Else
                Result = False
            End If

            Return Result
        End Function


        ''' <summary>
        ''' Writes the EEPROM field to EEPROM.ncd in the executing assembly's folder without asking
        ''' the user.
        ''' </summary>
        Public Sub SaveFileQuite()
            Dim filename As String = GetDefaultNCDFilePath()
            SaveFile(filename, EEPROM)
        End Sub

        Public Sub SaveFile(ByVal filename As String, ByVal data() As Byte)
            Try
                Using fstr As BinaryWriter = New BinaryWriter(File.Open(filename, FileMode.Create))

                'NCD FILE FORMAT:
                'MAGIC NUMBER: Int32 =1
                'LENGTH:   Int32
                'DATA (number of bytes = LENGTH)
                'CHECKSUM:   Int32 (simple sum of all bytes in the data block)

                Dim MagicNumber As Int32 = 1
                Dim Length As Integer = data.Length
                Dim CheckSum As Integer = 0

                ' FileMode.Create overwrites any existing file. Example: 256 bytes of 255 give a
                ' length of 256 and a checksum of 65280, because this file checksum is not masked
                ' to a byte.
                fstr.Write(MagicNumber)
                fstr.Write(Length)
                fstr.Write(data, 0, Length)
                CheckSum = GetCheckSum(data)
                fstr.Write(CheckSum)
                fstr.Flush()
                fstr.Close()
                End Using

                ' Dumps the EEPROM field rather than the data argument, so saving any other array
                ' still prints the image.
                DumpEEPROM()
            Catch ex As Exception
                ' Any failure, such as an unwritable path, surfaces only as this generic
                ' exception, and the original exception is not attached.
                Throw New Exception("Write ncd file failure")
            End Try

        End Sub


        Public Sub LoadFileQuite()
            Dim filename As String = GetDefaultNCDFilePath()
            ' Replaces the whole EEPROM array with the file contents, whose length comes from the
            ' file rather than being fixed at 256.
            EEPROM = LoadFile(filename)
        End Sub

        Public Function LoadFile(ByVal filename As String) As Byte()
            Dim result() As Byte = Nothing
            Try

                'NCD FILE FORMAT:
                'MAGIC NUMBER: Int32 =1
                'LENGTH:   Int32
                'DATA (number of bytes = LENGTH)
                'CHECKSUM:   Int32 (simple sum of all bytes in the data block)

                Using fstr As BinaryReader = New BinaryReader(File.Open(filename, FileMode.Open))
                Dim MagicNumber As Int32 = fstr.ReadInt32
                Dim Length As Integer = fstr.ReadInt32
                ' ReadBytes returns fewer bytes if the file is short. In that case the checksum
                ' read that follows fails or mismatches, and the load is reported as corrupt.
                result = fstr.ReadBytes(Length)
                Dim CheckSumPC As Integer = fstr.ReadInt32
                If CheckSumPC <> GetCheckSum(result) Then
                    Throw New Exception("Corrupt NCD File")
                End If
                fstr.Close()
                End Using

            Catch ex As Exception
                ' Every failure, whether a missing file or a checksum mismatch, is rethrown as
                ' Corrupt NCD File. Callers assign EEPROM only after a successful return, so the
                ' image is left unchanged.
                Throw New Exception("Corrupt NCD File")
            End Try
            Return result

        End Function


        Public Function LoadDialog() As Boolean
            Dim Result As Boolean = False


            Dim sd As New OpenFileDialog
            sd.InitialDirectory = Me.GetDefaultNCDFileFolder
            sd.FileName = DefaultFilename
            sd.Filter = Filter
            If sd.ShowDialog() = DialogResult.OK Then
                ' A load exception propagates from here before the assignment, leaving EEPROM as
                ' it was.
                EEPROM = LoadFile(sd.FileName)
                Result = True
            Else
                Result = False
            End If
            Return Result
        End Function

        Public Sub DumpEEPROM()
            Debug.Print("begin dump")
            ' Each byte is printed as hex through Alpha.NCDLib.Math.DecToHexString, followed by a
            ' space.
            For j As Integer = 0 To EEPROM.Length - 1
                Debug.Write(Alpha.NCDLib.Math.DecToHexString(EEPROM(j)) & " ")
                ' Breaks follow bytes 15, 31, 47 and so on, so each line holds one 16-byte block.
                If j Mod 16 = 15 Then
                    Debug.WriteLine("")
                End If
            Next
            Debug.Print("end dump")
        End Sub

        Private Function GetDefaultNCDFileFolder() As String
            Dim currentAssem As Reflection.Assembly
            currentAssem = Reflection.Assembly.GetExecutingAssembly()
            ' Returns the folder holding the running assembly's manifest module. It is the default
            ' location for the dialogs and for the quiet load and save.
            Dim currentDir As String = Path.GetDirectoryName(currentAssem.ManifestModule.FullyQualifiedName)
            Return currentDir
        End Function

        Private Function GetDefaultNCDFilePath()
            Return GetDefaultNCDFileFolder() & "\" & DefaultFilename
        End Function

        Private Function GetCheckSum(ByVal a() As Byte) As Integer
            Dim result As Integer = 0
            Dim x As Integer = 0
            ' The sum stays a full Integer: 256 bytes add up to at most 65280, well inside its
            ' range.
            For i As Integer = 0 To a.Length - 1
                x += a(i)
            Next
            Return x
        End Function

        ''' <summary>
        ''' Sends block _block of the EEPROM field, pausing 10 ms after the prefix and after each
        ''' data byte. Up to four attempts are made, and True means the controller answered 85.
        ''' </summary>
        Public Function To_Chip(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return False
            End If
            'Block 15 cannot be saved with this function.
            'Emulate this omission
            If _block = 15 Then
                ' True is returned without any traffic; block 15 is written only by
                ' To_Chip_PROTECTED or To_Chip_ProtectedFast.
                Debug.Print("Block 15 Cannot be Stored by this Function...Quietyly Emulating Storage of this block...")
                Result = True
                Return Result
            End If

            _ncd.Purge()

            NCDLib.WriteBytes(_ncd, 2, {&H0, &H2, _block})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()

            DELA()
            Dim CheckCalculated As Integer = 0
            Dim _byte As Integer
            For i As Integer = 0 To 15
                ' Block n occupies bytes n*16 to n*16+15; for block 3 that is bytes 48 to 63.
                _ncd.WriteByte(EEPROM(i + _block * 16))
                DELA()
                CheckCalculated += EEPROM(i + _block * 16)
            Next

            '1 byte checksum
            CheckCalculated = CheckCalculated And &HFF
            ' Only the low byte of the sum is sent. Example: data summing to 300 sends 300 And 255
            ' = 44.
            _ncd.WriteByte(CheckCalculated)
            _byte = _ncd.ReadByte

            If _byte = 85 Then
                Result = True
            Else
                RetryCounter += 1
                Debug.Print("retry " & RetryCounter.ToString)
                ' RetryCounter reaches 4 on the fourth failure, so the block is sent at most four
                ' times before False is returned.
                If RetryCounter < 4 Then GoTo TOCHIP2
            End If

            Return Result

        End Function

        ''' <summary>
        ''' Performs the same exchange as To_Chip, but the prefix goes through _ncd.WriteBytes and
        ''' there are no pauses. All 20 bytes (3 prefix, 16 data, 1 checksum) are written back to
        ''' back.
        ''' </summary>
        Public Function To_ChipFast(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return False
            End If
            'Block 15 cannot be saved with this function.
            'Emulate this omission
            If _block = 15 Then
                Debug.Print("Block 15 Cannot be Stored by this Function...Quietyly Emulating Storage of this block...")
                Result = True
                Return Result
            End If
            _ncd.Purge()


            _ncd.WriteBytes({&H0, &H2, _block})
            _ncd.Flush()
            Dim CheckCalculated As Integer = 0
            Dim _byte As Integer
            For i As Integer = 0 To 15
                _ncd.WriteByte(EEPROM(i + _block * 16))
                CheckCalculated += EEPROM(i + _block * 16)
            Next

            '1 byte checksum
            CheckCalculated = CheckCalculated And &HFF
            _ncd.WriteByte(CheckCalculated)
            _byte = _ncd.ReadByte

            If _byte = 85 Then
                Result = True
            Else
                RetryCounter += 1
                Debug.Print("retry " & RetryCounter.ToString)
                If RetryCounter < 4 Then GoTo TOCHIP2
            End If

            Return Result

        End Function


        ''' <summary>
        ''' Writes a caller-supplied block with command 4. Its block number is split into two bytes
        ''' by NCDLib.Math.GetLSB and GetMSB, so numbers above 255 can be addressed. blockData needs
        ''' at least 16 elements, and retries are silent, up to four attempts.
        ''' </summary>
        Public Shared Function To_EEPROM_Chip(ByRef _ncd As NCDController, ByVal _blockId As Integer, ByVal blockData() As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOEEPROMCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return result
            End If

            NCDLib.WriteBytes(_ncd, 2, {&H0, &H4, NCDLib.Math.GetLSB(_blockId), NCDLib.Math.GetMSB(_blockId)})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()

            DELA()
            Dim CheckCalculated As Integer = 0
            Dim _byte As Integer
            For i As Integer = 0 To 15
                _ncd.WriteByte(blockData(i))
                DELA()
                CheckCalculated += blockData(i)
            Next
            '1 byte checksum
            CheckCalculated = CheckCalculated And &HFF
            _ncd.WriteByte(CheckCalculated)
            _byte = _ncd.ReadByte
            If _byte = 85 Then
                Result = True
            Else
                RetryCounter += 1
                If RetryCounter < 4 Then GoTo TOEEPROMCHIP2
            End If

            Return Result
        End Function

        ''' <summary>
        ''' Packs the prefix, 16 data bytes and checksum into one 21-byte array and sends it in a
        ''' single WriteBytesAPI call. The reply is read through ReadByteAPI, and the retry limit
        ''' matches To_EEPROM_Chip.
        ''' </summary>
        Public Shared Function To_EEPROM_ChipFast(ByRef _ncd As NCDController, ByVal _blockId As Integer, ByVal blockData() As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOEEPROMCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return result
            End If
            Dim tempList As New ArrayList
            tempList.Add(0)
            tempList.Add(4)
            tempList.Add(NCDLib.Math.GetLSB(_blockId))
            tempList.Add(NCDLib.Math.GetMSB(_blockId))
            Dim CheckCalculated As Integer = 0
            For i As Integer = 0 To 15
                tempList.Add(blockData(i))
                CheckCalculated += blockData(i)
            Next
            CheckCalculated = CheckCalculated And &HFF
            tempList.Add(CheckCalculated)

            ' Each ArrayList item is an Object that is converted to Byte here. The checksum fits
            ' because it was masked to 0 through 255 before being added.
            Dim tempBytes(0 To tempList.Count - 1) As Byte
            For i As Integer = 0 To tempList.Count - 1
                tempBytes(i) = tempList(i)
            Next
            NCDLib.WriteBytesAPI(_ncd, True, tempBytes)
            _ncd.SetTcpWritePace(0)
            _ncd.Flush()

            Dim _byte As Integer = NCDLib.ReadByteAPI(_ncd, True)

            If _byte = 85 Then
                Result = True
            Else
                Debug.Print(_byte.ToString)
                RetryCounter += 1
                Debug.Print("retry save to eeprom " & RetryCounter)
                If RetryCounter < 4 Then GoTo TOEEPROMCHIP2
            End If

            Return Result
        End Function

        ''' <summary>
        ''' Works like To_Chip but only for block 15; any other block returns False without traffic.
        ''' The prefix is fixed to block &amp;HF, and unlike To_Chip the port is not purged first.
        ''' </summary>
        Public Function To_Chip_PROTECTED(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return False
            End If
            If _block <> 15 Then
                Debug.Print("This Function Only Works for Block 15")
                Result = False
                Return Result
            End If

            NCDLib.WriteBytes(_ncd, 2, {&H0, &H2, &HF})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()

            Dim CheckCalculated As Integer = 0
            Dim _byte As Integer
            For i As Integer = 0 To 15
                ' With _block fixed at 15, these are EEPROM bytes 240 to 255.
                _ncd.WriteByte(EEPROM(i + _block * 16))
                DELA()
                CheckCalculated += EEPROM(i + _block * 16)
            Next

            '1 byte checksum
            CheckCalculated = CheckCalculated And &HFF
            _ncd.WriteByte(CheckCalculated)
            _byte = _ncd.ReadByte

            If _byte = 85 Then
                Result = True
            Else
                RetryCounter += 1
                If RetryCounter < 4 Then GoTo TOCHIP2
            End If

            Return Result

        End Function


        ''' <summary>
        ''' Works like To_Chip_PROTECTED, but flushes after every byte instead of pausing with DELA.
        ''' </summary>
        Public Function To_Chip_ProtectedFast(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False

            Dim RetryCounter As Integer = 0
TOCHIP2:
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return False
            End If
            If _block <> 15 Then
                Debug.Print("This Function Only Works for Block 15")
                Result = False
                Return Result
            End If
            _ncd.WriteBytes({&H0, &H2, &HF})
            _ncd.SetTcpWritePace(0)
            _ncd.Flush()

            Dim CheckCalculated As Integer = 0
            Dim _byte As Integer
            For i As Integer = 0 To 15
                _ncd.WriteByte(EEPROM(i + _block * 16))
                _ncd.Flush()
                CheckCalculated += EEPROM(i + _block * 16)
            Next

            '1 byte checksum
            CheckCalculated = CheckCalculated And &HFF
            _ncd.WriteByte(CheckCalculated)
            _ncd.Flush()
            _byte = _ncd.ReadByte

            If _byte = 85 Then
                Result = True
            Else
                RetryCounter += 1
                If RetryCounter < 4 Then GoTo TOCHIP2
            End If

            Return Result
        End Function
        ''' <summary>
        ''' Reads block _block straight into the EEPROM field, waiting 50 ms after the request and
        ''' 30 ms per byte. It retries on a checksum mismatch or exception, up to ten requests in
        ''' all, and returns True only after a matching checksum.
        ''' </summary>
        Public Function From_Chip(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False
            Dim RetryCounter As Integer = 0
TOCHIP2:
            Dim ErrorId As Integer = 0
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return result
            End If
            Try
                _ncd.SetTcpWritePace(2)
                NCDLib.WriteBytes(_ncd, 2, {&H0, &H1, _block})
                _ncd.Flush()

                System.Threading.Thread.Sleep(50)

                Dim CHECK_INPUTSUM As Integer = 0
                Dim _byte As Byte

                For IDX As Integer = 0 To 15
                    ' Bytes land in EEPROM as they arrive. A failed attempt therefore leaves
                    ' partial or mismatched data there until a later attempt overwrites it.
                    EEPROM(IDX + _block * 16) = _ncd.ReadByte()
                    CHECK_INPUTSUM += EEPROM(IDX + _block * 16)
                    Threading.Thread.Sleep(30)
                Next
                CHECK_INPUTSUM = CHECK_INPUTSUM And &HFF

                _byte = _ncd.ReadByte()

                ' The received byte must equal the low byte of the data sum. Example: data summing
                ' to 520 must be followed by 8.
                If _byte = CHECK_INPUTSUM Then
                    Debug.Print("CORRECT" & _block.ToString)
                    result = True
                    ErrorId = 0

                Else
                    Debug.Print("ERROR: CHECKSUM")
                    ErrorId = 1

                End If
            Catch
                Debug.Print("Communication Error.")
                ErrorId = 2
            End Try

            ' A nonzero ErrorId (1 for checksum, 2 for exception) converts to True. ErrorId is
            ' reset at the label on each pass, and the tenth failure ends the loop with result
            ' still False.
            If ErrorId Then
                Debug.Print("RETRY ERROR")
                RetryCounter += 1
                If RetryCounter < 10 Then
                    GoTo TOCHIP2
                End If
            End If

            Return result

        End Function
        ''' <summary>
        ''' Works like From_Chip without the delays, and sends the prefix through _ncd.WriteBytes
        ''' instead of NCDLib.WriteBytes.
        ''' </summary>
        Public Function From_ChipFast(ByRef _ncd As NCDController, ByRef _block As Byte) As Boolean
            Dim result As Boolean = False
            Dim RetryCounter As Integer = 0
TOCHIP2:
            Dim ErrorId As Integer = 0
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return result
            End If
            Try
                _ncd.SetTcpWritePace(2)
                _ncd.WriteBytes({&H0, &H1, _block})
                _ncd.Flush()


                Dim CHECK_INPUTSUM As Integer = 0
                Dim _byte As Byte

                For IDX As Integer = 0 To 15
                    EEPROM(IDX + _block * 16) = _ncd.ReadByte()
                    CHECK_INPUTSUM += EEPROM(IDX + _block * 16)
                Next
                CHECK_INPUTSUM = CHECK_INPUTSUM And &HFF

                _byte = _ncd.ReadByte()

                If _byte = CHECK_INPUTSUM Then
                    Debug.Print("CORRECT" & _block.ToString)
                    result = True
                    ErrorId = 0

                Else
                    Debug.Print("ERROR: CHECKSUM")
                    ErrorId = 1

                End If
            Catch
                Debug.Print("Communication Error.")
                ErrorId = 2
            End Try

            If ErrorId Then
                Debug.Print("RETRY ERROR")
                RetryCounter += 1
                If RetryCounter < 10 Then
                    GoTo TOCHIP2
                End If
            End If

            Return result

        End Function

        ''' <summary>
        ''' Reads one block into a fresh 16-byte buffer and leaves the EEPROM field untouched. It
        ''' makes a single attempt and returns Nothing if the port is closed, the checksum
        ''' mismatches or any exception occurs.
        ''' </summary>
        Public Shared Function ReadBlock(ByRef _ncd As NCDController, ByRef _block As Byte) As Byte()
            Dim blockData(0 To 15) As Byte 'virtual eeprom
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return Nothing
            End If
            Try
                NCDLib.WriteBytes(_ncd, 2, {&H0, &H1, _block})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()
                _ncd.SetTcpWritePace(0)
                DELA()
                Dim CHECK_INPUTSUM As Integer = 0
                Dim _byte As Byte

                For IDX As Integer = 0 To 15
                    blockData(IDX) = _ncd.ReadByte()
                    CHECK_INPUTSUM += blockData(IDX)
                Next
                CHECK_INPUTSUM = CHECK_INPUTSUM And &HFF

                _byte = _ncd.ReadByte()

                If _byte = CHECK_INPUTSUM Then
                    Debug.Print("CORRECT" & _block.ToString)
                Else
                    Debug.Print("ERROR: CHECKSUM")
                    blockData = Nothing

                End If
            Catch
                Debug.Print("Communication Error.")
                blockData = Nothing
            End Try

            Return blockData
        End Function

        ''' <summary>
        ''' Writes a caller buffer to block _blockId with command 2, in one attempt only. _blockId
        ''' is placed in a Byte array, so it must lie from 0 to 255 or the conversion throws before
        ''' anything is sent.
        ''' </summary>
        Public Shared Function WriteBlock(ByRef _ncd As NCDController, ByVal _blockId As Integer, ByVal blockData() As Byte) As Boolean
            Dim result As Boolean = False
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return result
            End If
            _ncd.Purge()
            NCDLib.WriteBytes(_ncd, 2, New Byte() {&H0, &H2, _blockId})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()
            ' Over a COM port each byte is paced by DELA; otherwise the whole buffer goes out in
            ' one write. That branch sends every element of blockData but sums only the first 16,
            ' so the buffer has to be exactly 16 bytes for the checksum to match.
            If _ncd.UsingComPort = True Then
                Dim CheckCalculated As Integer = 0
                For i As Integer = 0 To 15
                    _ncd.WriteByte(blockData(i))
                    DELA()
                    CheckCalculated += blockData(i)
                Next
                '1 byte checksum
                CheckCalculated = CheckCalculated And &HFF
                _ncd.WriteByte(CheckCalculated)
            Else
                Dim CheckCalculated As Integer = 0
                _ncd.WriteBytes(blockData)
                For i As Integer = 0 To 15
                    CheckCalculated += blockData(i)
                Next
                '1 byte checksum
                CheckCalculated = CheckCalculated And &HFF
                _ncd.WriteByte(CheckCalculated)

            End If

            ' True only for a reply of 85.
            Dim _byte As Integer = _ncd.ReadByte
            If _byte = 85 Then
                Result = True
            Else
                result = False
            End If

            Return result
        End Function

        ''' <summary>
        ''' Reads a numbered block and tries up to ten times. After a checksum failure DATA is set
        ''' to Nothing and reallocated on the next pass. If the retries run out, Nothing is returned
        ''' after a checksum failure or an exception.
        ''' </summary>
        Public Shared Function From_EEPROM_Chip(ByRef _ncd As NCDController, ByVal _blockNo As UInt16) As Byte()
            Dim result As Boolean = False
            Dim RetryCounter As Integer = 0
            Dim DATA(0 To 15) As Byte 'block size
TOEEPROMCHIP2:
            Dim ErrorId As Integer = 0
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return Nothing
            End If
            Try
                If DATA Is Nothing Then ReDim DATA(0 To 15)
                ' Command 3 carries a two-byte block number and is the read counterpart of command
                ' 4 in To_EEPROM_Chip.
                NCDLib.WriteBytes(_ncd, 2, {&H0, &H3, NCDLib.Math.GetLSB(_blockNo), NCDLib.Math.GetMSB(_blockNo)})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()

                Dim CHECK_INPUTSUM As Integer = 0
                Dim _byte As Byte

                For IDX As Integer = 0 To 15
                    DATA(IDX) = _ncd.ReadByte()
                    CHECK_INPUTSUM += DATA(IDX)
                Next
                CHECK_INPUTSUM = CHECK_INPUTSUM And &HFF

                _byte = _ncd.ReadByte()

                If _byte = CHECK_INPUTSUM Then
                    Debug.Print("CORRECT")
                    result = True
                    ErrorId = 0

                Else
                    Debug.Print("ERROR: CHECKSUM")
                    DATA = Nothing
                    ErrorId = 1

                End If
            Catch
                Debug.Print("Communication Error.")
                DATA = Nothing
                ErrorId = 2
            End Try

            If ErrorId Then
                Debug.Print("RETRY ERROR")
                RetryCounter += 1
                If RetryCounter < 10 Then
                    GoTo TOEEPROMCHIP2
                End If
            End If

            ' On success this is the filled 16-byte buffer.
            Return DATA

        End Function

        ''' <summary>
        ''' Works like From_EEPROM_Chip, but the prefix goes through _ncd.WriteBytes; the
        ''' ten-attempt retry and the Nothing-on-failure result are the same.
        ''' </summary>
        Public Shared Function From_EEPROM_ChipFast(ByRef _ncd As NCDController, ByVal _blockNo As UInt16) As Byte()
            Dim result As Boolean = False
            Dim RetryCounter As Integer = 0
            Dim DATA(0 To 15) As Byte 'block size
TOEEPROMCHIP2:
            Dim ErrorId As Integer = 0
            If _ncd.IsOpen = False Then
                Debug.Print("Port is not opened")
                Return Nothing
            End If
            Try
                If DATA Is Nothing Then ReDim DATA(0 To 15)
                _ncd.WriteBytes({&H0, &H3, NCDLib.Math.GetLSB(_blockNo), NCDLib.Math.GetMSB(_blockNo)})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()

                Dim CHECK_INPUTSUM As Integer = 0
                Dim _byte As Byte

                For IDX As Integer = 0 To 15
                    DATA(IDX) = _ncd.ReadByte()
                    CHECK_INPUTSUM += DATA(IDX)
                Next
                CHECK_INPUTSUM = CHECK_INPUTSUM And &HFF

                _byte = _ncd.ReadByte()

                If _byte = CHECK_INPUTSUM Then
                    Debug.Print("CORRECT")
                    result = True
                    ErrorId = 0

                Else
                    Debug.Print("ERROR: CHECKSUM")
                    DATA = Nothing
                    ErrorId = 1

                End If
            Catch
                Debug.Print("Communication Error.")
                DATA = Nothing
                ErrorId = 2
            End Try

            If ErrorId Then
                Debug.Print("RETRY ERROR")
                RetryCounter += 1
                If RetryCounter < 10 Then
                    GoTo TOEEPROMCHIP2
                End If
            End If

            Return DATA

        End Function

        ''' <summary>
        ''' A fixed 10 ms pause, used between paced bytes by To_Chip, To_EEPROM_Chip,
        ''' To_Chip_PROTECTED and WriteBlock, and before reading in ReadBlock.
        ''' </summary>
        Public Shared Sub DELA()
            System.Threading.Thread.Sleep(10)
        End Sub
    End Class
End Class
