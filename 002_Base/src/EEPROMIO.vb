' Keeps a 256-byte image of the controller's EEPROM in memory, saves it to and loads it from a
' small binary file, and writes it to the chip in 16-byte blocks. File access goes through
' SaveFile and LoadFile, which the dialog and "Quite" methods wrap, and all of them default to the
' folder of the running assembly. Each chip write sends a short command header, sixteen data bytes
' and a one-byte checksum (their sum And 255), then reads one reply byte; 85 means success, and a
' failed write is retried for up to four attempts in all. The instance writers take their data
' from EEPROM by block number, where block n occupies indexes n*16 to n*16+15, while the shared
' writers take a block id and a data array directly.
Imports System.IO
Imports System.Reflection


Partial Public Class NCDLib
    Partial Public Class EEPROMIO

        Private Const Filter As String = "NCD EEPROM FILES(*.ncd)|*.ncd|All Files(*.*)|*.*"
        Private Const DefaultFilename As String = "EEPROM.ncd"

        ''' <summary>
        ''' Indexes 0 to 255, which is sixteen 16-byte blocks. A load replaces the whole array, so
        ''' afterwards its length is whatever count the file declared.
        ''' </summary>
        Public EEPROM(255) As Byte

        Public Function SaveDialog() As Boolean
            Dim Result As Boolean = False

            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.InitialDirectory = GetDefaultNCDFileFolder()
            SaveFileDialog.Filter = Filter
            SaveFileDialog.FileName = "EEPROM.NCD"

            If SaveFileDialog.ShowDialog() = DialogResult.OK Then
                SaveFile(SaveFileDialog.FileName, Me.EEPROM)
                Result = True
            Else
                Result = False
            End If

            Return Result

        End Function

        '- This is useful for applications where the user cannot correct the directory.
        Public Sub SaveFileQuite()

            Dim filename As String = GetDefaultNCDFilePath()

            SaveFile(filename, Me.EEPROM)

        End Sub

        ''' <summary>
        ''' File layout is an Int32 version (always 1), an Int32 byte count, the bytes themselves,
        ''' and an Int32 checksum from GetCheckSum; BinaryWriter writes the integers little-endian.
        ''' Any failure is replaced by one generic exception, so the caller does not see the
        ''' original cause.
        ''' </summary>
        Public Sub SaveFile(ByVal filename As String, ByVal data As Byte())
            Try
                '- open our file for writing...
                Using writer As New BinaryWriter(File.Open(filename, FileMode.Create))

                Const version As Integer = 1
                Dim numOfBytes As Integer = data.Length
                Dim checksum As Integer = 0

                '- write the version
                writer.Write(version)

                '- write the number of bytes
                writer.Write(numOfBytes)

                '- write our data bytes
                writer.Write(data, 0, numOfBytes)

                '- write our checksume
                Dim checkSum1 As Integer = GetCheckSum(data)
                writer.Write(checkSum1)

                writer.Flush()
                writer.Close()
                End Using
                ' Prints the instance's EEPROM array, which is not the data just written if the
                ' caller passed a different array.
                DumpEEPROM()

            Catch e As Exception
                Throw New Exception("Write ncd file failure")
            End Try

        End Sub

        Public Sub LoadFileQuite()
            Dim filename As String = GetDefaultNCDFilePath()

            EEPROM = LoadFile(filename)

        End Sub

        ''' <summary>
        ''' Reads back the layout that SaveFile writes; the version field is read but never
        ''' compared. A checksum mismatch, a missing file, or a file too short for its declared byte
        ''' count all end up as the same "Corrupt NCD File" exception, because the inner throw is
        ''' caught and replaced.
        ''' </summary>
        Public Function LoadFile(ByVal filename As String) As Byte()

            Dim myData As Byte() = Nothing

            Try
                '- open our file for reading...
                Using reader As New BinaryReader(File.Open(filename, FileMode.Open))

                Dim version As Integer = reader.ReadInt32()
                Dim numOfBytes As Integer = reader.ReadInt32()
                myData = reader.ReadBytes(numOfBytes)

                Dim checksum As Integer = reader.ReadInt32()
                If checksum <> GetCheckSum(myData) Then
                    Throw New Exception("Corrupt NCD File")
                End If

                reader.Close()
                End Using

            Catch e As Exception
                Throw New Exception("Corrupt NCD File")
            End Try

            Return myData

        End Function


        Public Function LoadDialog() As Boolean
            Dim Result As Boolean = False

            Dim myDialog As New OpenFileDialog
            myDialog.InitialDirectory = GetDefaultNCDFileFolder()
            myDialog.FileName = DefaultFilename
            myDialog.Filter = Filter

            If myDialog.ShowDialog() = DialogResult.OK Then
                EEPROM = LoadFile(myDialog.FileName)
                Result = True
            Else
                Result = False
            End If

            Return Result

        End Function

        Public Sub DumpEEPROM()
            Debug.Print("begin dump")
            Dim x As Integer = 0
            ' Prints sixteen hex values per line; the (x + 1) test starts a new line after indexes
            ' 15, 31 and so on.
            For x = 0 To Me.EEPROM.Length - 1
                Debug.Write(Math.DecToHexString(Me.EEPROM(x)) & " ")
                If (x + 1) Mod 16 = 0 Then Debug.WriteLine("")
            Next
            Debug.Print("end dump")
        End Sub


        Private Function GetDefaultNCDFileFolder() As String
            Dim myAssembly As Assembly = Assembly.GetExecutingAssembly
            Dim exeDir As String = Path.GetDirectoryName(myAssembly.ManifestModule.FullyQualifiedName)

            Return exeDir
        End Function


        Private Function GetDefaultNCDFilePath()

            Return GetDefaultNCDFileFolder() & "\" & DefaultFilename

        End Function

        ''' <summary>
        ''' A plain sum of all bytes with no masking, unlike the chip checksums. For 256 bytes of
        ''' 255 it is 65280, and an empty array gives 0.
        ''' </summary>
        Private Function GetCheckSum(ByVal data As Byte()) As Integer

            Dim t As Integer = 0
            Dim Result As Integer = 0

            For t = 0 To data.Length - 1
                Result += data(t)
            Next

            Return Result

        End Function

        ''' <summary>
        ''' Writes one 16-byte block of EEPROM to the chip behind the header 0, 2, block. _block
        ''' must be 0 to 15 or the index runs past the array. Block 15 is never sent here but is
        ''' reported as stored; only the PROTECTED methods write it. Result is declared again inside
        ''' the loop, so every attempt starts from False.
        ''' </summary>
        Public Function To_Chip(ByRef _ncd As NCDEnterprise.NCDController, ByRef _block As Byte) As Boolean
            Dim attempNum As Integer = 0

            While True

                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                If _block = 15 Then
                    Debug.Print("Block 15 Cannot be Stored by this Function...Quietyly Emulating Storage of this block...")
                    Result = True
                    Return Result
                End If

                _ncd.Purge()

                WriteBytes(_ncd, 2, New Byte() {0, 2, _block})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()
                DELA()
                Dim CkSum As Integer = 0
                For t As Integer = 0 To 15
                    _ncd.WriteByte(Me.EEPROM(t + (_block * 16)))

                    DELA()

                    CkSum += EEPROM(t + (_block * 16))
                Next

                ' Keeps the low eight bits of the sum; for example, sixteen bytes of 200 add up to
                ' 3200, which becomes 128.
                CkSum = CkSum And 255

                _ncd.WriteByte(CType(CkSum, Byte))

                Dim a As Integer = _ncd.ReadByte
                If a = 85 Then
                    Result = True
                Else
                    ' attempNum and AttempNum are the same variable because VB names are not
                    ' case-sensitive. Failures 1 to 3 resend the whole block, and the fourth
                    ' failure returns False.
                    AttempNum += 1
                    Debug.Print("retry " & AttempNum.ToString)
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While

        End Function

        ''' <summary>
        ''' Uses the same packet and retry rule as To_Chip, but sends the header through the
        ''' controller's own WriteBytes, with no pacing call and no DELA between data bytes.
        ''' </summary>
        Public Function To_ChipFast(ByRef _ncd As NCDEnterprise.NCDController, ByRef _block As Byte) As Boolean
            Dim attempNum As Integer = 0

            While True

                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                If _block = 15 Then
                    Debug.Print("Block 15 Cannot be Stored by this Function...Quietyly Emulating Storage of this block...")
                    Result = True
                    Return Result
                End If

                _ncd.Purge()

                _ncd.WriteBytes(New Byte() {0, 2, _block})

                _ncd.Flush()

                Dim CkSum As Integer = 0
                For t As Integer = 0 To 15
                    _ncd.WriteByte(Me.EEPROM(t + (_block * 16)))

                    CkSum += EEPROM(t + (_block * 16))
                Next

                CkSum = CkSum And 255

                _ncd.WriteByte(CType(CkSum, Byte))

                Dim a As Integer = _ncd.ReadByte
                If a = 85 Then
                    Result = True
                Else
                    AttempNum += 1
                    Debug.Print("retry " & AttempNum.ToString)
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While

        End Function

        ''' <summary>
        ''' Writes 16 bytes from blockData, which must have at least 16 elements, to a block named
        ''' by a 16-bit id sent low byte first after 0, 4. For block 300 the header is 0, 4, 44, 1.
        ''' _blockId is converted to UShort for GetLSB and GetMSB, so it must be in 0 to 65535.
        ''' </summary>
        Public Shared Function To_EEPROM_Chip(ByRef _ncd As NCDEnterprise.NCDController, _blockId As Integer, blockData() As Byte) As Boolean

            Dim AttempNum As Integer = 0

            While True

                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                WriteBytes(_ncd, 2, New Byte() {0, 4, Math.GetLSB(_blockId), Math.GetMSB(_blockId)})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()
                DELA()
                Dim CkSum As Integer = 0
                For t As Integer = 0 To 15
                    _ncd.WriteByte(blockData(t))

                    DELA()

                    CkSum += blockData(t)
                Next

                CkSum = CkSum And 255

                _ncd.WriteByte(CType(CkSum, Byte))

                Dim a As Integer = _ncd.ReadByte
                If a = 85 Then
                    Result = True
                Else

                    AttempNum += 1
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While

        End Function

        Public Shared Function To_EEPROM_ChipFast(ByRef _ncd As NCDEnterprise.NCDController, _blockId As Integer, blockData() As Byte) As Boolean
            Dim AttempNum As Integer = 0

            While True
                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                ' Builds the whole 21-byte packet (four header bytes, sixteen data bytes, one
                ' checksum) so that it goes out in a single WriteBytesAPI call. The CType to Byte
                ' below stays in range because the checksum is masked to 255 before it is added.
                Dim myArray As New ArrayList
                With myArray
                    .Add(0)
                    .Add(4)
                    .Add(Math.GetLSB(_blockId))
                    .Add(Math.GetMSB(_blockId))
                End With

                Dim CkSum As Integer = 0

                For t As Integer = 0 To 15
                    myArray.Add(blockData(t))

                    CkSum += blockData(t)

                Next

                CkSum = CkSum And 255
                myArray.Add(CkSum)

                Dim myArrayBytes = New Byte(myArray.Count - 1) {}
                For i As Integer = 0 To myArray.Count - 1
                    myArrayBytes(i) = CType(myArray.Item(i), Byte)
                Next

                WriteBytesAPI(_ncd, True, myArrayBytes)

                _ncd.SetTcpWritePace(0)
                _ncd.Flush()
                ' Reads the reply through ReadByteAPI, which pairs with the WriteBytesAPI send
                ' above.
                Dim a As Integer = ReadByteAPI(_ncd, True)
                If a = 85 Then
                    Result = True
                Else
                    Debug.Print(a.ToString)
                    AttempNum += 1
                    Debug.Print("retry save to eeprom " & AttempNum)
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While

        End Function

        ''' <summary>
        ''' The counterpart of To_Chip for block 15 only, which is EEPROM indexes 240 to 255; any
        ''' other block returns False at once. The header always carries a literal 15.
        ''' </summary>
        Public Function To_Chip_PROTECTED(ByRef _ncd As NCDEnterprise.NCDController, ByRef _block As Byte) As Boolean
            Dim AttempNum As Integer = 0

            While True

                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                If Not _block = 15 Then
                    Debug.Print("This Function Only Works for Block 15")
                    Result = False
                    Return Result
                End If

                WriteBytes(_ncd, 2, New Byte() {0, 2, 15})
                _ncd.SetTcpWritePace(2)
                _ncd.Flush()
                Dim CkSum As Integer = 0
                For t As Integer = 0 To 15
                    _ncd.WriteByte(Me.EEPROM(t + (_block * 16)))

                    DELA()

                    CkSum += EEPROM(t + (_block * 16))
                Next

                CkSum = CkSum And 255

                _ncd.WriteByte(CType(CkSum, Byte))

                Dim a As Integer = _ncd.ReadByte
                If a = 85 Then
                    Result = True
                Else
                    AttempNum += 1
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While


        End Function

        ''' <summary>
        ''' Uses the same block-15-only rule as To_Chip_PROTECTED, but it sets pace 0 and calls
        ''' Flush after every data byte instead of calling DELA.
        ''' </summary>
        Public Function To_Chip_ProtectedFast(ByRef _ncd As NCDEnterprise.NCDController, ByRef _block As Byte) As Boolean
            Dim AttempNum As Integer = 0

            While True

                Dim Result As Boolean = False

                If _ncd.IsOpen = False Then
                    Debug.Print("Port is not opened")
                    Return Result
                End If

                If Not _block = 15 Then
                    Debug.Print("This Function Only Works for Block 15")
                    Result = False
                    Return Result
                End If

                _ncd.WriteBytes(New Byte() {0, 2, 15})
                _ncd.SetTcpWritePace(0)
                _ncd.Flush()
                Dim CkSum As Integer = 0
                For t As Integer = 0 To 15
                    _ncd.WriteByte(Me.EEPROM(t + (_block * 16)))
                    _ncd.Flush()
                    CkSum += EEPROM(t + (_block * 16))
                Next

                CkSum = CkSum And 255
                _ncd.WriteByte(CType(CkSum, Byte))
                _ncd.Flush()
                Dim a As Integer = _ncd.ReadByte
                If a = 85 Then
                    Result = True
                Else
                    AttempNum += 1
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Return Result

            End While

        End Function

    End Class
End Class
