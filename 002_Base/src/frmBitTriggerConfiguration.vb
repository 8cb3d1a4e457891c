''' <summary>
''' Shows 48 consecutive EEPROM bytes from the device in NCDComponent1 as grid rows, read as three
''' 16-byte blocks starting at StartAddress, with columns for address, hex value, decimal value, an
''' Edit marker and a menu description. FillTableA fills the grid and records in BlockRead which
''' blocks were read. It runs at load, on a StartAddress change and on Refresh. Clicking an Edit
''' cell opens Panel1 so MacroSelection can set that row's decimal value, and Ok puts the value into
''' the grid only. Save Bit Trigger writes the decimal column back to each block that was read, then
''' reloads.
''' </summary>
Public Class frmBitTriggerConfiguration


    Public NCDComponent1 As NCDEnterprise.NCDController

    ''' <summary>
    ''' Stays True until Load has added the 48 rows, so StartAddress changes and Refresh clicks
    ''' during Load do not fill rows that do not exist yet.
    ''' </summary>
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Grid row open in Panel1. DataTable_CellContentClick sets it and Ok_Click writes to it.
    ''' </summary>
    Public EditLine As Integer = 0
    ''' <summary>
    ''' One flag per 16-byte block, indices 0 to 2. FillTableA sets them and SaveBitTrigger_Click
    ''' reads them.
    ''' </summary>
    Private BlockRead(2) As Boolean
    Private Sub frmBitTriggerConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'each trigger will take up a number of bits in dpend upon the ir type.
        'digital single bits take 1 byte - 8 bits (0-7)
        'analog single word - 2 bytes - 16 bits (0-15)
        'analog double word - 4 bytes - 32 bits (0-31)

        For lp = 1 To 48
            ' 48 rows match FillTableA's row indices 0 to 47, three blocks of 16. CellData on a
            ' row that does not exist would throw.
            DataTable.Rows.Add()
        Next
        FillTableA()
        FormLoading = False
    End Sub
    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Closed
        Timer1.Stop()
    End Sub
    Public Sub FillTableA()
        '16 available from 1 memory locations
        Dim eepromdata(15) As Byte

        ' The returned array replaces the one allocated above. The read starts at
        ' StartAddress.Value and is 16 bytes long.
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        BlockRead(0) = eepromdata IsNot Nothing
        ' When a read returns Nothing, this block's 16 rows keep whatever they showed before, and
        ' Save Bit Trigger does not write that block.
        If eepromdata IsNot Nothing Then
            For i = 0 To 15
                ' For example, StartAddress 4624 and i = 5 give address 4629, shown as
                ' "4629-1215".
                Dim Address As Double = StartAddress.Value + i
                Dim AddressH As String = Hex(Address)
                CellData(0, i, Address.ToString + "-" + AddressH)
                CellData(1, i, Hex(eepromdata(i)).ToString)
                CellData(2, i, eepromdata(i).ToString)
                ' In the first block only rows 4 through 8 are marked Edit. Its other rows keep
                ' whatever column 3 held before, empty at first, so clicking them opens nothing.
                If i > 3 And i < 9 Then CellData(3, i, "Edit")
                CellData(4, i, NCDLib.Enterprise.ProXR.Menu.GetDescription(CInt(Address)))

            Next

        End If

        ' Second block: rows 16 to 31, starting 16 bytes past StartAddress.
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 16, 16)
        BlockRead(1) = eepromdata IsNot Nothing
        If eepromdata IsNot Nothing Then
            For i = 0 To 15
                Dim Address As Double = StartAddress.Value + i + 16
                Dim AddressH As String = Hex(Address)
                CellData(0, i + 16, Address.ToString + "-" + AddressH)
                CellData(1, i + 16, Hex(eepromdata(i)).ToString)
                CellData(2, i + 16, (eepromdata(i).ToString))
                CellData(3, i + 16, "Edit")
                CellData(4, i + 16, NCDLib.Enterprise.ProXR.Menu.GetDescription(CInt(Address)))
            Next

        End If
        ' Third block: rows 32 to 47, starting 32 bytes past StartAddress.
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 32, 16)
        BlockRead(2) = eepromdata IsNot Nothing
        If eepromdata IsNot Nothing Then
            For i = 0 To 15
                Dim Address As Double = StartAddress.Value + i + 32
                Dim AddressH As String = Hex(Address)
                CellData(0, i + 32, Address.ToString + "-" + AddressH)
                CellData(1, i + 32, Hex(eepromdata(i)).ToString)
                CellData(2, i + 32, (eepromdata(i).ToString))
                CellData(3, i + 32, "Edit")
                CellData(4, i + 32, NCDLib.Enterprise.ProXR.Menu.GetDescription(CInt(Address)))
            Next

        End If

    End Sub
    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    Public Function GetCellData(x As Integer, Y As Integer) As String
        GetCellData = DataTable.Item(x, Y).Value
    End Function
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = False Then FillTableA()
    End Sub
    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Each SetLimiter step moves 48 bytes, one full grid. Value 1 gives 4624 and value 2 gives
        ' 4672. The StartAddress change then refills the grid through its ValueChanged handler.
        StartAddress.Value = 4624 + ((SetLimiter.Value * 48) - 48)
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub
    Public Sub RefreshLimits()
        '16 available from 1 memory locations
        Dim eepromdata(15) As Byte
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If eepromdata IsNot Nothing Then

        End If
    End Sub
    Private Sub EditMacros_Click(sender As Object, e As EventArgs)
        ' Opens the macro form modally on the same controller.
        Dim frm As New frmMacros
        frm.NCDComponent1 = NCDComponent1
        frm.ShowDialog()

    End Sub

    Private Sub FeedActual_Click(sender As Object, e As EventArgs)
        If FormLoading = True Then Exit Sub
        ActualFeedTest()
    End Sub

    Private Sub FeedLast_Click(sender As Object, e As EventArgs)
        If FormLoading = True Then Exit Sub
        LastFeedTest()
    End Sub
    Public Sub ActualFeedTest()
        Dim eepromdata(15) As Byte
        'reading 16 bit locations
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If eepromdata IsNot Nothing Then
            ' Writes the 16 bytes just read back to the same address, unchanged.
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, eepromdata)
        End If
    End Sub
    Public Sub LastFeedTest()
        Dim eepromdata(15) As Byte
        'reading 16 bit locations
        eepromdata = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If eepromdata IsNot Nothing Then
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, eepromdata)
        End If
    End Sub
    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = False Then FillTableA()
    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        ' A RowIndex of -1 is the header row, so it is excluded.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            If GetCellData(3, e.RowIndex) = "Edit" Then
                ' Disabling the grid keeps EditLine fixed while Panel1 is open.
                DataTable.Enabled = False
                ' A stored byte above MacroSelection's maximum, such as an erased 255, is shown as
                ' that maximum.
                MacroSelection.Value = System.Math.Min(CDec(GetCellData(2, e.RowIndex)), MacroSelection.Maximum)
                Panel1.Visible = True
                EditLine = e.RowIndex
            End If
        End If
    End Sub

    Private Sub Ok_Click(sender As Object, e As EventArgs) Handles Ok.Click
        ' Only the decimal column changes here. The hex column stays as read, and nothing reaches
        ' the device until Save Bit Trigger.
        CellData(2, EditLine, MacroSelection.Value.ToString)
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub SaveBitTrigger_Click(sender As Object, e As EventArgs) Handles SaveBitTrigger.Click
        Dim eepromdata(15) As Byte
        For lp = 0 To 15
            ' The decimal text is converted implicitly to Byte, so "200" becomes 200. Text outside
            ' 0 to 255 would throw.
            eepromdata(lp) = GetCellData(2, lp)
        Next
        If BlockRead(0) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, eepromdata)
        For lp = 0 To 15
            eepromdata(lp) = GetCellData(2, lp + 16)
        Next
        If BlockRead(1) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 16, eepromdata)
        For lp = 0 To 15
            eepromdata(lp) = GetCellData(2, lp + 32)
        Next
        If BlockRead(2) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 32, eepromdata)
        ' The reload shows what the device now holds and brings the hex column in line with the
        ' saved values.
        FillTableA()
    End Sub
End Class
