' Shows a 48-byte window of controller EEPROM in a grid as three 16-byte blocks, lets the user
' change a row's stored value through a panel, and writes the blocks back. FillTableA reads each
' block and records in BlockRead whether that read succeeded. The save handler writes back only
' the blocks that were read, then re-reads so the grid matches the device. StartAddress picks the
' window and SetLimiter moves it in 48-byte steps. FormLoading keeps the address handler and
' Refresh from reading before the grid rows exist.
Imports NCDEnterprise
Imports NCDLib.Enterprise

Public Class frmBitTriggerConfiguration
    Public NCDComponent1 As NCDController
    Public FormLoading As Boolean = True
    Public EditLine As Integer = 0
    ''' <summary>
    ''' One flag per 16-byte block (indexes 0 to 2), set by FillTableA and checked by
    ''' SaveBitTrigger_Click before each write.
    ''' </summary>
    Private BlockRead(2) As Boolean
    Private Sub frmBitTriggerConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim x As Integer = 1
        ' The loop runs for x = 1 to 48, adding 48 empty rows so CellData can address rows 0 to
        ' 47. It must finish before FillTableA, which is why FormLoading is cleared only after the
        ' first fill.
        Do
            Me.DataTable.Rows.Add()           'allocate space for 48 rows
            x = x + 1
        Loop Until x > 48
        FillTableA()
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Runs when the form has closed, whatever its name says, and stops Timer1.
    ''' </summary>
    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Closed
        Timer1.Stop()
    End Sub

    Public Sub FillTableA()
        Dim CountSettingsBuffer As Byte() = New Byte(15) {}
        ' The return value replaces the array allocated on the line above.
        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        BlockRead(0) = CountSettingsBuffer IsNot Nothing
        ' When a read returns Nothing, that block's rows keep their previous contents, and a later
        ' save does not write that block.
        If CountSettingsBuffer IsNot Nothing Then
            For i As Integer = 0 To 15
                Dim Addr As Double = StartAddress.Value + i
                Dim InHex As String = Hex(Addr)
                ' Column 0 shows the address in decimal and hex, so address 4624 shows as
                ' "4624-1210".
                CellData(0, i, Addr.ToString + "-" + InHex)
                CellData(1, i, Hex(CountSettingsBuffer(i)).ToString())
                CellData(2, i, CountSettingsBuffer(i).ToString())
                ' In the first block only offsets 4 through 8 get the Edit marker, so only those
                ' rows open the edit panel. Column 3 of the other rows in this block is not
                ' written here.
                If i > 3 And i < 9 Then CellData(3, i, "Edit")
                CellData(4, i, ProXR.Menu.GetDescription(Addr))
            Next
        End If
        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 16, 16)
        BlockRead(1) = CountSettingsBuffer IsNot Nothing
        If CountSettingsBuffer IsNot Nothing Then
            For i As Integer = 0 To 15
                Dim Addr As Double = StartAddress.Value + i + 16
                Dim InHex As String = Hex(Addr)
                CellData(0, i + 16, Addr.ToString + "-" + InHex)
                CellData(1, i + 16, Hex(CountSettingsBuffer(i)).ToString())
                CellData(2, i + 16, CountSettingsBuffer(i).ToString())
                ' Every row of the second and third blocks gets the marker and can be edited.
                CellData(3, i + 16, "Edit")
                CellData(4, i + 16, ProXR.Menu.GetDescription(Addr))
            Next
        End If

        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 32, 16)
        BlockRead(2) = CountSettingsBuffer IsNot Nothing
        If CountSettingsBuffer IsNot Nothing Then
            For i As Integer = 0 To 15
                Dim Addr As Double = StartAddress.Value + i + 32
                Dim InHex As String = Hex(Addr)
                CellData(0, i + 32, Addr.ToString + "-" + InHex)
                CellData(1, i + 32, Hex(CountSettingsBuffer(i)).ToString())
                CellData(2, i + 32, CountSettingsBuffer(i).ToString())
                CellData(3, i + 32, "Edit")
                CellData(4, i + 32, ProXR.Menu.GetDescription(Addr))
            Next
        End If

    End Sub

    Public Sub CellData(x As Integer, Y As Integer, Dat As String)   'enter data into cell
        DataTable.Item(x, Y).Value = Dat
    End Sub

    Public Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Setting n maps to 4624 + 48 × (n − 1): n = 1 gives 4624 and n = 2 gives 4672. Assigning
        ' StartAddress raises its ValueChanged, which refills the table once loading has finished.
        StartAddress.Value = 4624 + ((SetLimiter.Value * 48) - 48)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub

    Public Sub RefreshLimits()
        Dim CountSettingsBuffer As Byte() = New Byte(15) {}
        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If CountSettingsBuffer IsNot Nothing Then
        End If
    End Sub

    Private Sub EditMacros_Click(sender As Object, e As EventArgs)
        Dim frm As New frmMacros()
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
        Dim CountSettingsBuffer As Byte() = New Byte(15) {}
        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If CountSettingsBuffer IsNot Nothing Then
            Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, CountSettingsBuffer)
        End If
    End Sub

    Public Sub LastFeedTest()
        Dim CountSettingsBuffer As Byte() = New Byte(15) {}
        CountSettingsBuffer = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If CountSettingsBuffer IsNot Nothing Then
            Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, CountSettingsBuffer)
        End If
    End Sub

    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            ' Clicks on column 3 of rows without the marker do nothing.
            If GetCellData(3, e.RowIndex) = "Edit" Then
                ' Disabling the grid keeps EditLine from being changed while the panel is open. Ok
                ' and Cancel both re-enable it.
                DataTable.Enabled = False
                ' MacroSelection accepts only 0 to 32, so a stored value above 32 is shown as 32.
                MacroSelection.Value = System.Math.Min(CDec(GetCellData(2, e.RowIndex)), MacroSelection.Maximum)
                Panel1.Visible = True
                EditLine = e.RowIndex
            End If
        End If
    End Sub
    Private Sub Ok_Click(sender As Object, e As EventArgs) Handles Ok.Click
        ' Only the grid cell changes here. Nothing reaches the device until SaveBitTrigger_Click.
        CellData(2, EditLine, MacroSelection.Value.ToString())
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub SaveBitTrigger_Click(sender As Object, e As EventArgs) Handles SaveBitTrigger.Click
        Dim Buffer As Byte() = New Byte(15) {}
        For i As Integer = 0 To 15
            ' The column 2 text is converted implicitly to Byte, so each cell must hold a whole
            ' number from 0 to 255.
            Buffer(i) = GetCellData(2, i)
        Next
        ' One buffer is reused for all three blocks. Each block refills all 16 entries before its
        ' write, so no bytes carry over between blocks.
        If BlockRead(0) Then Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, Buffer)
        For i As Integer = 0 To 15
            Buffer(i) = GetCellData(2, i + 16)
        Next
        If BlockRead(1) Then Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 16, Buffer)
        For i As Integer = 0 To 15
            Buffer(i) = GetCellData(2, i + 32)
        Next
        If BlockRead(2) Then Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 32, Buffer)
        ' The re-read refreshes the grid and the BlockRead flags from what the device now holds.
        FillTableA()
    End Sub
End Class
