''' <summary>
''' A form that shows two 16-byte windows of controller memory in two grids, read through
''' EEPROM_Read with NCDComponent1, so that field must be set before the form loads. Each row gives
''' the address in decimal and hex, the byte in hex, decimal and binary, and a description. Preset
''' buttons move a window's StartAddress to a region, and each ValueChanged rereads only that
''' window's grid. Save, random fill and sector clear write 16 bytes at the first window's
''' StartAddress, and clearing errors writes at 1024. After these writes, both grids are reread so
''' that overlapping windows stay current.
''' </summary>
Public Class frmFRAM_Editor
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Stays True until Load has added the rows and filled both grids, so ValueChanged and the
    ''' post-write refreshes skip reading into a grid whose rows do not exist yet.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub RelayRequest_Click(sender As Object, e As EventArgs) Handles RelayRequest.Click
        ' Values up to 240 advance by 16, so 240 becomes 256. Anything above 240 wraps to 0.
        If StartAddress.Value > 240 Then
            StartAddress.Value = 0
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub

    Private Sub RelayRecord_Click(sender As Object, e As EventArgs) Handles RelayRecord.Click
        ' Values outside 256..496 snap to 256 and values inside step by 16, so 496 becomes 512 and
        ' the next click returns to 256.
        If StartAddress.Value < 256 Or StartAddress.Value > 496 Then
            StartAddress.Value = 256
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub

    Private Sub RelayAddress_Click(sender As Object, e As EventArgs) Handles RelayAddress.Click
        ' Values outside 512..753 snap to 512 and values inside step by 16, so 752 becomes 768 and
        ' the next click returns to 512.
        If StartAddress.Value < 512 Or StartAddress.Value > 753 Then
            StartAddress.Value = 512
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub

    Private Sub RelayActual_Click(sender As Object, e As EventArgs) Handles RelayActual.Click
        ' Values outside 768..1008 snap to 768 and values inside step by 16, so 1008 becomes 1024
        ' and the next click returns to 768.
        If StartAddress.Value < 768 Or StartAddress.Value > 1008 Then
            StartAddress.Value = 768
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub

    Private Sub frmFRAM_Editor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Adds one row per byte of the 16-byte window, which CellData needs before it can write
        ' rows 0 to 15.
        For I = 1 To 16
            DataTable.Rows.Add()
            DataTable2.Rows.Add()
        Next
        FillTableA()
        FillTableB()
        FormLoading = False
    End Sub
    ''' <summary>
    ''' Button handlers only set Value, and the grid reload happens here as a result.
    ''' </summary>
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = False Then
            FillTableA()
        End If
    End Sub
    Public Sub FillTableA()
        Dim ReadBytes(15) As Byte
        ' If the read returns Nothing, the grid is left holding its previous contents.
        ReadBytes = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not ReadBytes Is Nothing Then
            For I = 0 To 15
                Dim NewAddress As Double = StartAddress.Value + I
                Dim NewAddressHex As String = (Hex(NewAddress))
                ' Column 0 shows the address as decimal, a dash and hex, so 768 gives "768-300".
                CellData(0, I, NewAddress.ToString + "-" + NewAddressHex)
                CellData(1, I, Hex(ReadBytes(I)).ToString)
                CellData(2, I, ReadBytes(I).ToString)
                CellData(3, I, NCDLib.Math.DecToBinaryStringStandard(ReadBytes(I)))
                ' Grid A puts the description in column 5 because column 4 holds the Edit button
                ' and column 6 the Random button. Grid B has no buttons and uses column 4.
                CellData(5, I, NCDLib.Enterprise.ProXR.Menu.GetDescription(NewAddress))
            Next
        End If
    End Sub
    Public Sub FillTableB()
        Dim ReadBytes(15) As Byte
        ReadBytes = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress2.Value, 16)
        If Not ReadBytes Is Nothing Then
            For I = 0 To 15
                Dim NewAddress As Double = StartAddress2.Value + I
                Dim NewAddressHex As String = (Hex(NewAddress))
                CellData2(0, I, NewAddress.ToString + "-" + NewAddressHex)
                CellData2(1, I, Hex(ReadBytes(I)).ToString)
                CellData2(2, I, ReadBytes(I).ToString)
                CellData2(3, I, NCDLib.Math.DecToBinaryStringStandard(ReadBytes(I)))
                CellData2(4, I, NCDLib.Enterprise.ProXR.Menu.GetDescription(NewAddress))
            Next
        End If
    End Sub
    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable(x, Y).Value = Dat
    End Sub
    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        Return CStr(DataTable(x, Y).Value)
    End Function
    Public Sub CellData2(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable2(x, Y).Value = Dat
    End Sub
    Public Function GetCellData2(ByVal x As Integer, ByVal Y As Integer) As String
        Return CStr(DataTable2(x, Y).Value)
    End Function
    Private Sub RelayRequest2_Click(sender As Object, e As EventArgs) Handles RelayRequest2.Click
        If StartAddress2.Value > 240 Then
            StartAddress2.Value = 0
        Else
            StartAddress2.Value = StartAddress2.Value + 16
        End If
    End Sub
    Private Sub RelayActual2_Click(sender As Object, e As EventArgs) Handles RelayActual2.Click
        If StartAddress2.Value < 768 Or StartAddress2.Value > 1008 Then
            StartAddress2.Value = 768
        Else
            StartAddress2.Value = StartAddress2.Value + 16
        End If
    End Sub
    Private Sub RelayRecord2_Click(sender As Object, e As EventArgs) Handles RelayRecord2.Click
        If StartAddress2.Value < 256 Or StartAddress2.Value > 496 Then
            StartAddress2.Value = 256
        Else
            StartAddress2.Value = StartAddress2.Value + 16
        End If
    End Sub
    Private Sub RelayAddress2_Click(sender As Object, e As EventArgs) Handles RelayAddress2.Click
        If StartAddress2.Value < 512 Or StartAddress2.Value > 753 Then
            StartAddress2.Value = 512
        Else
            StartAddress2.Value = StartAddress2.Value + 16
        End If
    End Sub
    Private Sub StartAddress2_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress2.ValueChanged
        If FormLoading = False Then
            FillTableB()
        End If
    End Sub
    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 4 Then
            If GetCellData(4, e.RowIndex) = "Edit" Then
                Debug.Print("Button clicked")
                Dim MDLG As New frmBinaryEditor
                ' The binary editor starts from the decimal text in column 2. On OK only the grid
                ' cells change, and nothing reaches memory until Save.
                MDLG.GPIO = GetCellData(2, e.RowIndex)
                If MDLG.ShowDialog = DialogResult.OK Then
                    CellData(1, e.RowIndex, Hex(MDLG.GPIO).ToString)
                    CellData(2, e.RowIndex, MDLG.GPIO)
                    CellData(3, e.RowIndex, NCDLib.Math.DecToBinaryStringStandard(MDLG.GPIO))
                End If
            End If
        End If
        If e.ColumnIndex = 6 Then
            If GetCellData(6, e.RowIndex) = "Random" Then
                ' Rnd gives a value in [0,1), so the ceiling of Rnd times 255 lies in 0..255.
                ' SaveRefresh then writes all 16 rows, which also fixes the stale hex cell on
                ' reread.
                Dim RndNum As Integer = CInt(Math.Ceiling(Rnd() * 255))
                CellData(2, e.RowIndex, RndNum.ToString)
                CellData(3, e.RowIndex, NCDLib.Math.DecToBinaryStringStandard(RndNum))
                SaveRefresh()
            End If
        End If
    End Sub
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        SaveRefresh()
    End Sub
    ''' <summary>
    ''' Collects the 16 decimal strings in column 2 of grid A, writes them starting at StartAddress,
    ''' and rereads both grids. Text that does not convert to a Byte, such as "300", throws during
    ''' the implicit conversion.
    ''' </summary>
    Public Sub SaveRefresh()
        Dim WriteBytes(15) As Byte
        For I = 0 To 15
            WriteBytes(I) = GetCellData(2, I)
        Next
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, WriteBytes)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    Private Sub FillRandom_Click(sender As Object, e As EventArgs) Handles FillRandom.Click
        Dim WriteBytes(15) As Byte
        For I = 0 To 15
            ' Each byte is drawn the same way as the single-row Random button, giving values from
            ' 0 to 255.
            WriteBytes(I) = CInt(Math.Ceiling(Rnd() * 255))
        Next
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, WriteBytes)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    Private Sub ErrorFlags_Click(sender As Object, e As EventArgs) Handles ErrorFlags.Click
        ' Setting the value raises ValueChanged, which reloads grid A at 1024.
        StartAddress.Value = 1024
    End Sub
    Private Sub ErrorFlags2_Click(sender As Object, e As EventArgs) Handles ErrorFlags2.Click
        StartAddress2.Value = 1024
    End Sub
    Private Sub ClearErrors_Click(sender As Object, e As EventArgs) Handles ClearErrors.Click
        Dim WriteBytes(15) As Byte
        For I = 0 To 15
            WriteBytes(I) = 0
        Next
        ' Zeroes 16 bytes at the fixed address 1024, whatever window is shown.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, 1024, WriteBytes)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    Private Sub Refill_CheckedChanged(sender As Object, e As EventArgs) Handles Refill.CheckedChanged
        ' The loop runs inside the CheckedChanged handler and keeps writing random blocks.
        ' DoEvents lets the user's uncheck be processed so the loop can end, and the grids are not
        ' reread while it runs.
        Do Until Refill.Checked = False
            Dim WriteBytes(15) As Byte
            For I = 0 To 15
                WriteBytes(I) = CInt(Math.Ceiling(Rnd() * 255))
            Next
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, WriteBytes)
            Application.DoEvents()
        Loop
    End Sub
    Private Sub ClearSector_Click(sender As Object, e As EventArgs) Handles ClearSector.Click
        Dim WriteBytes(15) As Byte
        For I = 0 To 15
            WriteBytes(I) = 0
        Next
        ' Zeroes the 16 bytes at the first window's StartAddress only. The second window changes
        ' on reread only if it overlaps.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, WriteBytes)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub

    Private Sub RelayPowerUpStatus_Click(sender As Object, e As EventArgs) Handles RelayPowerUpStatus.Click
        ' Moves only the second window, and its ValueChanged reloads grid B.
        StartAddress2.Value = 2576
    End Sub
End Class
