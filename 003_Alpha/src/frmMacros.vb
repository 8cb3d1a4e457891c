' Edits and runs the stored macros of the controller behind NCDComponent1, one 64-byte macro at a
' time. Choosing a macro number sets StartAddress, FillTable reads that range as four 16-byte
' blocks into an eight-row grid of hex bytes, and SaveMacro writes the eight rows back as four
' blocks at the same offsets. An Edit Command cell sends one row's eight bytes through
' frmCommandBuilder and puts the result back into the grid. The grid is the only copy of the
' edited bytes, so nothing reaches the controller until SaveMacro runs. The other buttons send
' trigger or cancel requests and do not touch the grid.
Imports System.Windows.Forms

Public Class frmMacros
    ''' <summary>
    ''' Must be assigned before the form loads, because Load calls FillTable, which reads through
    ''' this controller.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Stays True until Load has finished its first FillTable, so Macro_ValueChanged ignores value
    ''' changes raised while the form is being built.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub frmMacros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CellData indexes rows 0 to 7 directly, so these eight empty rows must exist before the
        ' first FillTable or the grid lookups fail.
        For I = 1 To 8 Step +1
            DataTable.Rows.Add()
        Next

        ' Runs while FormLoading is still True, so the first read uses the designer's StartAddress
        ' and no ValueChanged handler starts a second read.
        FillTable()
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Block k (0 to 3) is read from StartAddress + 16k and fills rows 2k and 2k+1. Its bytes 0-7
    ''' go to columns 1-8 of the first row and bytes 8-15 to the second. Column 0 holds the row
    ''' number 1 to 8 and column 9 holds the Edit Command text that the click handler looks for.
    ''' </summary>
    Public Sub FillTable()
        ' The grid is hidden and the form disabled while the reads run, so the user cannot edit or
        ' save a half-refreshed macro.
        DataTable.Visible = False
        Me.Enabled = False
        Reading.Visible = True
        Dim ByteResults(16) As Byte
        ' Turned on before the reads. Any block that comes back as Nothing turns it off, so saving
        ' stays available only when all four blocks were read.
        SaveMacro.Enabled = True

        Debug.Print("Recall: " & StartAddress.Value.ToString)
        Reading.Text = "Reading 1/4"
        ' Repaints so the status label shows before the read call holds the UI thread.
        Refresh()
        ByteResults = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        ' When a read returns Nothing, these two rows keep whatever they showed before, and saving
        ' stays off until a later fill reads every block.
        If ByteResults IsNot Nothing Then
            CellData(0, 0, "1")
            CellData(1, 0, NCDLib.Math.DecToHexString(ByteResults(0)))
            CellData(2, 0, NCDLib.Math.DecToHexString(ByteResults(1)))
            CellData(3, 0, NCDLib.Math.DecToHexString(ByteResults(2)))
            CellData(4, 0, NCDLib.Math.DecToHexString(ByteResults(3)))
            CellData(5, 0, NCDLib.Math.DecToHexString(ByteResults(4)))
            CellData(6, 0, NCDLib.Math.DecToHexString(ByteResults(5)))
            CellData(7, 0, NCDLib.Math.DecToHexString(ByteResults(6)))
            CellData(8, 0, NCDLib.Math.DecToHexString(ByteResults(7)))
            CellData(9, 0, "Edit Command")

            CellData(0, 1, "2")
            CellData(1, 1, NCDLib.Math.DecToHexString(ByteResults(8)))
            CellData(2, 1, NCDLib.Math.DecToHexString(ByteResults(9)))
            CellData(3, 1, NCDLib.Math.DecToHexString(ByteResults(10)))
            CellData(4, 1, NCDLib.Math.DecToHexString(ByteResults(11)))
            CellData(5, 1, NCDLib.Math.DecToHexString(ByteResults(12)))
            CellData(6, 1, NCDLib.Math.DecToHexString(ByteResults(13)))
            CellData(7, 1, NCDLib.Math.DecToHexString(ByteResults(14)))
            CellData(8, 1, NCDLib.Math.DecToHexString(ByteResults(15)))
            CellData(9, 1, "Edit Command")
        Else
            SaveMacro.Enabled = False
        End If

        ''Second buffered read
        Debug.Print("Recall: " & (StartAddress.Value + 16).ToString)
        Reading.Text = "Reading 2/4"
        Refresh()
        ' Offsets grow by 16 per block. With StartAddress 1552, the blocks start at 1552, 1568,
        ' 1584 and 1600, which covers bytes 1552 to 1615.
        ByteResults = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 16, 16)

        If ByteResults IsNot Nothing Then
            CellData(0, 2, "3")
            CellData(1, 2, NCDLib.Math.DecToHexString(ByteResults(0)))
            CellData(2, 2, NCDLib.Math.DecToHexString(ByteResults(1)))
            CellData(3, 2, NCDLib.Math.DecToHexString(ByteResults(2)))
            CellData(4, 2, NCDLib.Math.DecToHexString(ByteResults(3)))
            CellData(5, 2, NCDLib.Math.DecToHexString(ByteResults(4)))
            CellData(6, 2, NCDLib.Math.DecToHexString(ByteResults(5)))
            CellData(7, 2, NCDLib.Math.DecToHexString(ByteResults(6)))
            CellData(8, 2, NCDLib.Math.DecToHexString(ByteResults(7)))
            CellData(9, 2, "Edit Command")

            CellData(0, 3, "4")
            CellData(1, 3, NCDLib.Math.DecToHexString(ByteResults(8)))
            CellData(2, 3, NCDLib.Math.DecToHexString(ByteResults(9)))
            CellData(3, 3, NCDLib.Math.DecToHexString(ByteResults(10)))
            CellData(4, 3, NCDLib.Math.DecToHexString(ByteResults(11)))
            CellData(5, 3, NCDLib.Math.DecToHexString(ByteResults(12)))
            CellData(6, 3, NCDLib.Math.DecToHexString(ByteResults(13)))
            CellData(7, 3, NCDLib.Math.DecToHexString(ByteResults(14)))
            CellData(8, 3, NCDLib.Math.DecToHexString(ByteResults(15)))
            CellData(9, 3, "Edit Command")
        Else
            SaveMacro.Enabled = False
        End If


        ''Third buffered read
        Debug.Print("Recall: " & (StartAddress.Value + 32).ToString)
        Reading.Text = "Reading 3/4"
        Refresh()
        ByteResults = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 32, 16)

        If ByteResults IsNot Nothing Then
            CellData(0, 4, "5")
            CellData(1, 4, NCDLib.Math.DecToHexString(ByteResults(0)))
            CellData(2, 4, NCDLib.Math.DecToHexString(ByteResults(1)))
            CellData(3, 4, NCDLib.Math.DecToHexString(ByteResults(2)))
            CellData(4, 4, NCDLib.Math.DecToHexString(ByteResults(3)))
            CellData(5, 4, NCDLib.Math.DecToHexString(ByteResults(4)))
            CellData(6, 4, NCDLib.Math.DecToHexString(ByteResults(5)))
            CellData(7, 4, NCDLib.Math.DecToHexString(ByteResults(6)))
            CellData(8, 4, NCDLib.Math.DecToHexString(ByteResults(7)))
            CellData(9, 4, "Edit Command")

            CellData(0, 5, "6")
            CellData(1, 5, NCDLib.Math.DecToHexString(ByteResults(8)))
            CellData(2, 5, NCDLib.Math.DecToHexString(ByteResults(9)))
            CellData(3, 5, NCDLib.Math.DecToHexString(ByteResults(10)))
            CellData(4, 5, NCDLib.Math.DecToHexString(ByteResults(11)))
            CellData(5, 5, NCDLib.Math.DecToHexString(ByteResults(12)))
            CellData(6, 5, NCDLib.Math.DecToHexString(ByteResults(13)))
            CellData(7, 5, NCDLib.Math.DecToHexString(ByteResults(14)))
            CellData(8, 5, NCDLib.Math.DecToHexString(ByteResults(15)))
            CellData(9, 5, "Edit Command")
        Else
            SaveMacro.Enabled = False
        End If


        ''Fourth buffered read
        Debug.Print("Recall: " & (StartAddress.Value + 48).ToString)
        Reading.Text = "Reading 4/4"
        Refresh()
        ByteResults = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 48, 16)

        If ByteResults IsNot Nothing Then
            CellData(0, 6, "7")
            CellData(1, 6, NCDLib.Math.DecToHexString(ByteResults(0)))
            CellData(2, 6, NCDLib.Math.DecToHexString(ByteResults(1)))
            CellData(3, 6, NCDLib.Math.DecToHexString(ByteResults(2)))
            CellData(4, 6, NCDLib.Math.DecToHexString(ByteResults(3)))
            CellData(5, 6, NCDLib.Math.DecToHexString(ByteResults(4)))
            CellData(6, 6, NCDLib.Math.DecToHexString(ByteResults(5)))
            CellData(7, 6, NCDLib.Math.DecToHexString(ByteResults(6)))
            CellData(8, 6, NCDLib.Math.DecToHexString(ByteResults(7)))
            CellData(9, 6, "Edit Command")

            CellData(0, 7, "8")
            CellData(1, 7, NCDLib.Math.DecToHexString(ByteResults(8)))
            CellData(2, 7, NCDLib.Math.DecToHexString(ByteResults(9)))
            CellData(3, 7, NCDLib.Math.DecToHexString(ByteResults(10)))
            CellData(4, 7, NCDLib.Math.DecToHexString(ByteResults(11)))
            CellData(5, 7, NCDLib.Math.DecToHexString(ByteResults(12)))
            CellData(6, 7, NCDLib.Math.DecToHexString(ByteResults(13)))
            CellData(7, 7, NCDLib.Math.DecToHexString(ByteResults(14)))
            CellData(8, 7, NCDLib.Math.DecToHexString(ByteResults(15)))
            CellData(9, 7, "Edit Command")
        Else
            SaveMacro.Enabled = False
        End If


        ' Undoes the three changes made at the start of FillTable, in the reverse order.
        Reading.Visible = False
        Me.Enabled = True
        DataTable.Visible = True
    End Sub

    ''' <summary>
    ''' Arguments follow DataGridView.Item, column first and row second. CellData(9, 0, ...)
    ''' therefore sets the last column of the first row.
    ''' </summary>
    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat

    End Sub

    ''' <summary>
    ''' Value is returned through an implicit conversion to String. A cell that was never filled
    ''' gives Nothing rather than a hex string.
    ''' </summary>
    Public Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function

    Private Sub Macro_ValueChanged(sender As Object, e As EventArgs) Handles Macro.ValueChanged
        If FormLoading Then
            Exit Sub
        End If


        ' Macros 1 to 16 are packed 64 bytes apart from 1552, and later macros 64 bytes apart from
        ' 3600. Macro 1 gives 1552, Macro 16 gives 1552 + 1024 - 64 = 2512, and Macro 17 gives
        ' 3600 + 64 - 64 = 3600.
        If Macro.Value < 17 Then
            StartAddress.Value = 1552 + (Macro.Value * 64) - 64
        Else
            StartAddress.Value = 3600 + ((Macro.Value - 16) * 64) - 64
        End If

        Refresh()
        ' Rereads the whole range from the new address. Any grid edits not yet saved are replaced,
        ' which keeps the grid matched to StartAddress.
        FillTable()
    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        ' Only column 9 carries the Edit Command text. The row check excludes the header row,
        ' whose index is -1.
        If e.ColumnIndex = 9 AndAlso e.RowIndex >= 0 Then
            ' Rows that have not yet received data from a FillTable block lack this text, so
            ' clicking them opens nothing.
            If GetCellData(9, e.RowIndex) = "Edit Command" Then
                Debug.Print("Button clicked")
                ' A new builder is created on each click, and its CommandArray is loaded from the
                ' clicked row's columns 1 to 8 in order.
                Dim frm = New frmCommandBuilder
                ''Init Byte Array fo the frmCommand Builder.
                frm.CommandArray(0) = NCDLib.Math.HexStringToDec(GetCellData(1, e.RowIndex))
                frm.CommandArray(1) = NCDLib.Math.HexStringToDec(GetCellData(2, e.RowIndex))
                frm.CommandArray(2) = NCDLib.Math.HexStringToDec(GetCellData(3, e.RowIndex))
                frm.CommandArray(3) = NCDLib.Math.HexStringToDec(GetCellData(4, e.RowIndex))
                frm.CommandArray(4) = NCDLib.Math.HexStringToDec(GetCellData(5, e.RowIndex))
                frm.CommandArray(5) = NCDLib.Math.HexStringToDec(GetCellData(6, e.RowIndex))
                frm.CommandArray(6) = NCDLib.Math.HexStringToDec(GetCellData(7, e.RowIndex))
                frm.CommandArray(7) = NCDLib.Math.HexStringToDec(GetCellData(8, e.RowIndex))

                ' Only an OK result copies the eight edited bytes back, and only into the grid.
                ' Any other result leaves the row unchanged. The controller sees the change only
                ' after SaveMacro.
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    CellData(1, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(0)))
                    CellData(2, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(1)))
                    CellData(3, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(2)))
                    CellData(4, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(3)))
                    CellData(5, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(4)))
                    CellData(6, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(5)))
                    CellData(7, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(6)))
                    CellData(8, e.RowIndex, NCDLib.Math.DecToHexString(frm.CommandArray(7)))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the four 16-byte blocks from the grid in the same row pairing FillTable uses (rows
    ''' 0-1, 2-3, 4-5, 6-7) and writes each one at StartAddress + 0, 16, 32 and 48. The form is
    ''' disabled while the writes run.
    ''' </summary>
    Private Sub SaveMacro_Click(sender As Object, e As EventArgs) Handles SaveMacro.Click
        Me.Enabled = False
        Reading.Visible = True
        ' One buffer is reused for all four writes. All 16 entries are reassigned before each
        ' write, so no bytes from the previous block are carried over.
        Dim ByteArry(15) As Byte

        ''Immigrate our Cells into the byte array using arrays and not tables (easier to read,write)
        Reading.Text = "Writing 1/4"
        ' Repaints so the status label shows before the conversions and the write call run on the
        ' UI thread.
        Refresh()

        ByteArry(0) = NCDLib.Math.HexStringToDec(GetCellData(1, 0))
        ByteArry(1) = NCDLib.Math.HexStringToDec(GetCellData(2, 0))
        ByteArry(2) = NCDLib.Math.HexStringToDec(GetCellData(3, 0))
        ByteArry(3) = NCDLib.Math.HexStringToDec(GetCellData(4, 0))
        ByteArry(4) = NCDLib.Math.HexStringToDec(GetCellData(5, 0))
        ByteArry(5) = NCDLib.Math.HexStringToDec(GetCellData(6, 0))
        ByteArry(6) = NCDLib.Math.HexStringToDec(GetCellData(7, 0))
        ByteArry(7) = NCDLib.Math.HexStringToDec(GetCellData(8, 0))

        ByteArry(8) = NCDLib.Math.HexStringToDec(GetCellData(1, 1))
        ByteArry(9) = NCDLib.Math.HexStringToDec(GetCellData(2, 1))
        ByteArry(10) = NCDLib.Math.HexStringToDec(GetCellData(3, 1))
        ByteArry(11) = NCDLib.Math.HexStringToDec(GetCellData(4, 1))
        ByteArry(12) = NCDLib.Math.HexStringToDec(GetCellData(5, 1))
        ByteArry(13) = NCDLib.Math.HexStringToDec(GetCellData(6, 1))
        ByteArry(14) = NCDLib.Math.HexStringToDec(GetCellData(7, 1))
        ByteArry(15) = NCDLib.Math.HexStringToDec(GetCellData(8, 1))

        Debug.Print("Store: " & StartAddress.Value.ToString)
        ' StartAddress still matches the grid here, because every macro change rereads the grid
        ' from the new address. The return value of the write is not checked.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, ByteArry)

        ''Second Write
        Reading.Text = "Writing 2/4"
        Refresh()

        ByteArry(0) = NCDLib.Math.HexStringToDec(GetCellData(1, 2))
        ByteArry(1) = NCDLib.Math.HexStringToDec(GetCellData(2, 2))
        ByteArry(2) = NCDLib.Math.HexStringToDec(GetCellData(3, 2))
        ByteArry(3) = NCDLib.Math.HexStringToDec(GetCellData(4, 2))
        ByteArry(4) = NCDLib.Math.HexStringToDec(GetCellData(5, 2))
        ByteArry(5) = NCDLib.Math.HexStringToDec(GetCellData(6, 2))
        ByteArry(6) = NCDLib.Math.HexStringToDec(GetCellData(7, 2))
        ByteArry(7) = NCDLib.Math.HexStringToDec(GetCellData(8, 2))

        ByteArry(8) = NCDLib.Math.HexStringToDec(GetCellData(1, 3))
        ByteArry(9) = NCDLib.Math.HexStringToDec(GetCellData(2, 3))
        ByteArry(10) = NCDLib.Math.HexStringToDec(GetCellData(3, 3))
        ByteArry(11) = NCDLib.Math.HexStringToDec(GetCellData(4, 3))
        ByteArry(12) = NCDLib.Math.HexStringToDec(GetCellData(5, 3))
        ByteArry(13) = NCDLib.Math.HexStringToDec(GetCellData(6, 3))
        ByteArry(14) = NCDLib.Math.HexStringToDec(GetCellData(7, 3))
        ByteArry(15) = NCDLib.Math.HexStringToDec(GetCellData(8, 3))

        Debug.Print("Store: " & (StartAddress.Value + 16).ToString)
        ' Second block: rows 2 and 3 go to StartAddress + 16.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 16, ByteArry)

        ''Third Write
        Reading.Text = "Writing 3/4"
        Refresh()

        ByteArry(0) = NCDLib.Math.HexStringToDec(GetCellData(1, 4))
        ByteArry(1) = NCDLib.Math.HexStringToDec(GetCellData(2, 4))
        ByteArry(2) = NCDLib.Math.HexStringToDec(GetCellData(3, 4))
        ByteArry(3) = NCDLib.Math.HexStringToDec(GetCellData(4, 4))
        ByteArry(4) = NCDLib.Math.HexStringToDec(GetCellData(5, 4))
        ByteArry(5) = NCDLib.Math.HexStringToDec(GetCellData(6, 4))
        ByteArry(6) = NCDLib.Math.HexStringToDec(GetCellData(7, 4))
        ByteArry(7) = NCDLib.Math.HexStringToDec(GetCellData(8, 4))

        ByteArry(8) = NCDLib.Math.HexStringToDec(GetCellData(1, 5))
        ByteArry(9) = NCDLib.Math.HexStringToDec(GetCellData(2, 5))
        ByteArry(10) = NCDLib.Math.HexStringToDec(GetCellData(3, 5))
        ByteArry(11) = NCDLib.Math.HexStringToDec(GetCellData(4, 5))
        ByteArry(12) = NCDLib.Math.HexStringToDec(GetCellData(5, 5))
        ByteArry(13) = NCDLib.Math.HexStringToDec(GetCellData(6, 5))
        ByteArry(14) = NCDLib.Math.HexStringToDec(GetCellData(7, 5))
        ByteArry(15) = NCDLib.Math.HexStringToDec(GetCellData(8, 5))

        Debug.Print("Store: " & (StartAddress.Value + 32).ToString)
        ' Third block: rows 4 and 5 go to StartAddress + 32.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 32, ByteArry)

        ''Fourth Write
        Reading.Text = "Writing 4/4"
        Refresh()

        ByteArry(0) = NCDLib.Math.HexStringToDec(GetCellData(1, 6))
        ByteArry(1) = NCDLib.Math.HexStringToDec(GetCellData(2, 6))
        ByteArry(2) = NCDLib.Math.HexStringToDec(GetCellData(3, 6))
        ByteArry(3) = NCDLib.Math.HexStringToDec(GetCellData(4, 6))
        ByteArry(4) = NCDLib.Math.HexStringToDec(GetCellData(5, 6))
        ByteArry(5) = NCDLib.Math.HexStringToDec(GetCellData(6, 6))
        ByteArry(6) = NCDLib.Math.HexStringToDec(GetCellData(7, 6))
        ByteArry(7) = NCDLib.Math.HexStringToDec(GetCellData(8, 6))

        ByteArry(8) = NCDLib.Math.HexStringToDec(GetCellData(1, 7))
        ByteArry(9) = NCDLib.Math.HexStringToDec(GetCellData(2, 7))
        ByteArry(10) = NCDLib.Math.HexStringToDec(GetCellData(3, 7))
        ByteArry(11) = NCDLib.Math.HexStringToDec(GetCellData(4, 7))
        ByteArry(12) = NCDLib.Math.HexStringToDec(GetCellData(5, 7))
        ByteArry(13) = NCDLib.Math.HexStringToDec(GetCellData(6, 7))
        ByteArry(14) = NCDLib.Math.HexStringToDec(GetCellData(7, 7))
        ByteArry(15) = NCDLib.Math.HexStringToDec(GetCellData(8, 7))

        Debug.Print("Store: " & (StartAddress.Value + 48).ToString)
        ' Fourth block: rows 6 and 7 go to StartAddress + 48, which completes the 64-byte range
        ' FillTable read.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 48, ByteArry)

        ' The grid stays visible throughout, so only the status label and the disabled form are
        ' restored.
        Reading.Visible = False
        Me.Enabled = True

    End Sub

    Private Sub TriggerMacro_Click(sender As Object, e As EventArgs) Handles TriggerMacro.Click
        ' Passes the macro number itself, not the StartAddress derived from it.
        NCDLib.Enterprise.ProXR.Macros.Trigger_Macro(NCDComponent1, Macro.Value)
    End Sub

    Private Sub TriggerAllMacros_Click(sender As Object, e As EventArgs) Handles TriggerAllMacros.Click
        NCDLib.Enterprise.ProXR.Macros.Trigger_All_Macros(NCDComponent1)

    End Sub

    Private Sub CancelAllMacros_Click(sender As Object, e As EventArgs) Handles CancelAllMacros.Click
        NCDLib.Enterprise.ProXR.Macros.Cancel_All_Macros(NCDComponent1)

    End Sub

    ''' <summary>
    ''' Packs sixteen checkboxes into two bytes. Items 0-3 of MacroA give bits 0-3 of Trig_B and
    ''' items 0-3 of MacroB give bits 4-7. For example, MacroA item 0 plus MacroB item 3 gives 1 +
    ''' 128 = 129. Each bit is added at most once, so a byte never exceeds 255.
    ''' </summary>
    Private Sub TriggerMacroWord_Click(sender As Object, e As EventArgs) Handles TriggerMacroWord.Click
        Dim Trig_A As Byte = 0
        Dim Trig_B As Byte = 0
        ' Logs only the state of the first MacroA item, and has no effect on the result.
        Debug.Print(MacroA.GetItemCheckState(0).ToString)
        If MacroA.GetItemCheckState(0) = CheckState.Checked Then
            Trig_B += 1
        End If

        If MacroA.GetItemCheckState(1) = CheckState.Checked Then
            Trig_B += 2
        End If

        If MacroA.GetItemCheckState(2) = CheckState.Checked Then
            Trig_B += 4
        End If

        If MacroA.GetItemCheckState(3) = CheckState.Checked Then
            Trig_B += 8
        End If

        If MacroB.GetItemCheckState(0) = CheckState.Checked Then
            Trig_B += 16
        End If

        If MacroB.GetItemCheckState(1) = CheckState.Checked Then
            Trig_B += 32
        End If

        If MacroB.GetItemCheckState(2) = CheckState.Checked Then
            Trig_B += 64
        End If
        If MacroB.GetItemCheckState(3) = CheckState.Checked Then
            Trig_B += 128
        End If


        ' MacroC fills bits 0-3 of Trig_A and MacroD fills bits 4-7, in the same way as Trig_B
        ' above.
        If MacroC.GetItemCheckState(0) = CheckState.Checked Then
            Trig_A += 1
        End If

        If MacroC.GetItemCheckState(1) = CheckState.Checked Then
            Trig_A += 2
        End If

        If MacroC.GetItemCheckState(2) = CheckState.Checked Then
            Trig_A += 4
        End If

        If MacroC.GetItemCheckState(3) = CheckState.Checked Then
            Trig_A += 8
        End If

        If MacroD.GetItemCheckState(0) = CheckState.Checked Then
            Trig_A += 16
        End If

        If MacroD.GetItemCheckState(1) = CheckState.Checked Then
            Trig_A += 32
        End If

        If MacroD.GetItemCheckState(2) = CheckState.Checked Then
            Trig_A += 64
        End If
        If MacroD.GetItemCheckState(3) = CheckState.Checked Then
            Trig_A += 128
        End If

        ' Trig_A, built from MacroC and MacroD, is passed before Trig_B, built from MacroA and
        ' MacroB.
        NCDLib.Enterprise.ProXR.Macros.Trigger_Macro_Word(NCDComponent1, Trig_A, Trig_B)

    End Sub
End Class
