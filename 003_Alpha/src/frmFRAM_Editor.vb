' Provides a two-pane byte viewer and editor for a controller's memory, reached through
' Enterprise.Setup.EEPROM_Read and EEPROM_Write on NCDComponent1 in 16-byte blocks. Each grid
' shows the block starting at its own address control: StartAddress drives DataTable and
' StartAddress2 drives DataTable2. Changing an address refills its grid, but only after load has
' finished. Edits, saves, random fills and clears all write the block at StartAddress and then
' re-read both grids, so the second pane shows any overlap.
Imports NCDEnterprise
Imports NCDLib
Public Class frmFRAM_Editor
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' Stays True until both grids have been built and filled once, so that value changes during
    ''' setup do not start extra reads.
    ''' </summary>
    Public FormLoading As Boolean = True

#Region "Form Standards"

    ''' <summary>
    ''' Pages table A through the block that starts at 0, 16 bytes per click, for example from 0 to
    ''' 16. Once the address is above 240 it wraps back to 0.
    ''' </summary>
    Private Sub RelayRequest_Click(sender As Object, e As EventArgs) Handles RelayRequest.Click
        If StartAddress.Value > 240 Then
            StartAddress.Value = 0
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub
    Private Sub RelayRecord_Click(sender As Object, e As EventArgs) Handles RelayRecord.Click
        ' Any address outside 256–496 jumps to 256. Inside that range it steps by 16, so 496 moves
        ' on to 512.
        If StartAddress.Value < 256 Or StartAddress.Value > 496 Then
            StartAddress.Value = 256
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If

    End Sub
    Private Sub RelayAddress_Click(sender As Object, e As EventArgs) Handles RelayAddress.Click
        ' Jumps to 512 unless the address is already in the 512–753 range, in which case it steps
        ' by 16.
        If StartAddress.Value < 512 Or StartAddress.Value > 753 Then
            StartAddress.Value = 512
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub
    Private Sub RelayActual_Click(sender As Object, e As EventArgs) Handles RelayActual.Click
        ' Same paging pattern for the 768–1008 range.
        If StartAddress.Value < 768 Or StartAddress.Value > 1008 Then
            StartAddress.Value = 768
        Else
            StartAddress.Value = StartAddress.Value + 16
        End If
    End Sub

#End Region

    Private Sub frmFRAM_Editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sixteen rows are created once, one per byte of a block; the fill methods only write to
        ' these rows and never add any.
        For x = 1 To 16
            DataTable.Rows.Add()
            DataTable2.Rows.Add()
        Next
        FillTableA()
        FillTableB()
        FormLoading = False
    End Sub

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = False Then
            FillTableA()
        End If
    End Sub
    ''' <summary>
    ''' Reads 16 bytes at StartAddress into table A. If the read returns Nothing, the grid keeps its
    ''' old contents.
    ''' </summary>
    Sub FillTableA()
        Dim tempArray(15) As Byte
        tempArray = Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If tempArray IsNot Nothing Then
            For c = 0 To 15
                Dim sTemp As Double = StartAddress.Value + c
                Dim Temp As String = Hex(sTemp)
                ' Column 0 shows the address in decimal and hex; for example, address 256 + 3
                ' gives "259-103".
                CellData(0, c, sTemp.ToString & "-" & Temp)
                CellData(1, c, Hex(tempArray(c)).ToString)
                CellData(2, c, tempArray(c).ToString)
                CellData(3, c, NCDLib.Math.DecToBinaryStringStandard(tempArray(c)))
                ' Table A uses column 5 for the description, because columns 4 and 6 hold the Edit
                ' and Random cells read by DataTable_CellContentClick.
                CellData(5, c, Enterprise.ProXR.Menu.GetDescription(sTemp))
            Next
        End If
    End Sub
    Sub FillTableB()
        Dim tempArray(15) As Byte
        tempArray = Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress2.Value, 16)
        If tempArray IsNot Nothing Then
            For c = 0 To 15
                Dim sTemp As Double = StartAddress2.Value + c
                Dim Temp As String = Hex(sTemp)
                CellData2(0, c, sTemp.ToString & "-" & Temp)
                CellData2(1, c, Hex(tempArray(c)).ToString)
                CellData2(2, c, tempArray(c).ToString)
                CellData2(3, c, NCDLib.Math.DecToBinaryStringStandard(tempArray(c)))
                ' Table B has no button columns, so its description goes in column 4.
                CellData2(4, c, Enterprise.ProXR.Menu.GetDescription(sTemp))
            Next
        End If
    End Sub
    Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function

    Sub CellData2(x As Integer, Y As Integer, Dat As String)
        DataTable2.Item(x, Y).Value = Dat
    End Sub
    Function GetCellData2(x As Integer, Y As Integer) As String
        Return DataTable2.Item(x, Y).Value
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
        ' A header click gives a row index of -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        'Buttons
        If e.ColumnIndex = 4 Then
            If GetCellData(4, e.RowIndex) = "Edit" Then
                Debug.Print("Button clicked")
                Dim BinaryEditor As New frmBinaryEditor
                ' The editor starts from the decimal value in column 2. On OK only the grid cells
                ' change, and nothing is written until Save.
                BinaryEditor.GPIO = GetCellData(2, e.RowIndex)
                If BinaryEditor.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CellData(1, e.RowIndex, Hex(BinaryEditor.GPIO).ToString)
                    CellData(2, e.RowIndex, BinaryEditor.GPIO)
                    CellData(3, e.RowIndex, NCDLib.Math.DecToBinaryStringStandard(BinaryEditor.GPIO))

                End If
            End If
        End If

        If e.ColumnIndex = 6 Then
            If GetCellData(6, e.RowIndex) = "Random" Then
                ' Rnd returns a value in [0, 1), so scaling by 255 and rounding up gives 0–255.
                ' For example, 0.5 × 255 = 127.5 becomes 128.
                Dim temp As Integer = System.Math.Ceiling(Rnd() * 255)
                CellData(2, e.RowIndex, temp.ToString)
                CellData(3, e.RowIndex, NCDLib.Math.DecToBinaryStringStandard(temp))
                ' Unlike an Edit, a Random value is written at once. SaveRefresh then re-reads the
                ' block, which also brings the hex column up to date.
                SaveRefresh()
            End If

        End If
    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        SaveRefresh()
    End Sub
    ''' <summary>
    ''' Writes the whole block from table A's column 2 back to StartAddress, then refreshes both
    ''' grids. Each column-2 string is converted to Byte when it is assigned, so the values must be
    ''' whole numbers from 0 to 255.
    ''' </summary>
    Sub SaveRefresh()
        Dim tempArray(15) As Byte
        For c = 0 To 15
            tempArray(c) = GetCellData(2, c)
        Next
        Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, tempArray)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    Private Sub FillRandom_Click(sender As Object, e As EventArgs) Handles FillRandom.Click
        Dim tempArray(15) As Byte
        For c = 0 To 15
            tempArray(c) = System.Math.Ceiling(Rnd() * 255)
        Next
        Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, tempArray)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub

    Private Sub ErrorFlags_Click(sender As Object, e As EventArgs) Handles ErrorFlags.Click
        ' Points table A at the block at 1024, which ClearErrors zeroes.
        StartAddress.Value = 1024
    End Sub
    Private Sub ErrorFlags2_Click(sender As Object, e As EventArgs) Handles ErrorFlags2.Click
        StartAddress2.Value = 1024

    End Sub

    Private Sub ClearErrors_Click(sender As Object, e As EventArgs) Handles ClearErrors.Click
        Dim tempArray(15) As Byte
        For c = 0 To 15
            tempArray(c) = 0
        Next
        ' Always zeroes the 16 bytes at 1024, whatever address either grid is showing.
        Enterprise.Setup.EEPROM_Write(NCDComponent1, True, 1024, tempArray)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If

    End Sub

    Private Sub Refill_CheckedChanged(sender As Object, e As EventArgs) Handles Refill.CheckedChanged
        ' Keeps writing fresh random blocks at StartAddress for as long as the box stays checked.
        ' The grids are not refreshed inside this loop.
        Do While Refill.Checked = True
            Dim tempArray(15) As Byte
            For c = 0 To 15
                tempArray(c) = System.Math.Ceiling(Rnd() * 255)
            Next
            Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, tempArray)
            ' Lets the form process input between writes. Without this, the click that unchecks
            ' the box could never run, and the loop would never end.
            Application.DoEvents()
        Loop
    End Sub
    Private Sub ClearSector_Click(sender As Object, e As EventArgs) Handles ClearSector.Click
        Dim tempArray(15) As Byte
        For c = 0 To 15
            tempArray(c) = 0
        Next
        Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, tempArray)
        If FormLoading = False Then
            FillTableA()
            FillTableB()
        End If
    End Sub
    ''' <summary>
    ''' Moves table B to 2576, and its ValueChanged handler then reloads that grid.
    ''' </summary>
    Private Sub RelayPowerUpStatus_Click(sender As Object, e As EventArgs) Handles RelayPowerUpStatus.Click
        'Changes the Address Marker on Screen Too
        StartAddress2.Value = 2576
    End Sub

End Class
