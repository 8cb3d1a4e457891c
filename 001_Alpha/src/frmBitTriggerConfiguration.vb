' Shows and edits a 48-byte EEPROM region of an NCD controller in a grid. The region is read as
' three 16-byte blocks that fill rows 0-15, 16-31 and 32-47. FillTableA reads each block from
' StartAddress and records in BlockRead whether the read returned data. SaveBitTrigger_Click
' writes column 2 back only for blocks that were read, then reloads. Clicking an "Edit" cell opens
' Panel1, and Ok copies the chosen value into column 2 of EditLine. FormLoading stops reloads and
' cell rewrites until the first fill in Load has finished.
Imports NCDLib.Enterprise
Imports NCDLib
Imports NCDEnterprise

Public Class frmBitTriggerConfiguration


    Public NCDComponent1 As NCDEnterprise.NCDController
    Public FormLoading As Boolean = True
    Public EditLine As Integer = 0
    ''' <summary>
    ''' One flag per 16-byte block, set by FillTableA and checked on save so that a block whose read
    ''' returned nothing is not written back to the device.
    ''' </summary>
    Private BlockRead(2) As Boolean
    Private Sub frmBitTriggerConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Adds all 48 rows before any cell is filled, because CellData indexes rows directly and
        ' needs every row to exist.
        Dim x As Integer = 1
        Do Until x > 48
            DataTable.Rows.Add()
            x += 1
        Loop


        FillTableA()
        ' Cleared only after the first fill, so value-changed handlers raised while controls are
        ' being set up neither reload nor rewrite cells.
        FormLoading = False
    End Sub

    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Runs on Closed, not Load, and stops the timer when the form goes away.
        Timer1.Stop()
    End Sub

    Public Sub FillTableA()

        Dim TMP As Byte()
        ReDim TMP(15)

        'BitTriggers:
        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        ' A failed read leaves this block's rows unchanged and blocks its write on save.
        BlockRead(0) = TMP IsNot Nothing

        Dim HexAddress As String
        Dim Y As Integer


        If Not TMP Is Nothing Then
            For Y = 0 To 15
                ' Regi is the absolute EEPROM address, and column 0 shows it in decimal and hex;
                ' for example, 4624 gives "4624-1210".
                Dim Regi As Double = StartAddress.Value + Y
                HexAddress = Hex(Regi)
                Call CellData(0, Y, Regi.ToString + "-" + HexAddress)
                Call CellData(1, Y, Hex(TMP(Y)).ToString)
                Call CellData(2, Y, TMP(Y).ToString)
                ' Only rows 4 to 8 of the first block get the "Edit" marker, so only they open the
                ' edit panel.
                If Y > 3 And Y < 9 Then Call CellData(3, Y, "Edit")
                Call CellData(4, Y, NCDLib.Enterprise.ProXR.Menu.GetDescription(Regi))

            Next
            'Reference Settings
            InputI2CPort.Value = Safe.Limit_Value(TMP(10), 1, 16)
            InputReference.SelectedIndex = Safe.Limit_Value(TMP(11), 0, 8)
        End If

        'Trigger Logic Evaluation
        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 16, 16)
        ' The second block starts 16 bytes later and fills rows 16-31, and every row in it is
        ' editable.
        BlockRead(1) = TMP IsNot Nothing

        If Not TMP Is Nothing Then
            For Y = 0 To 15
                Dim Regi As Double = StartAddress.Value + Y + 16
                HexAddress = Hex(Regi)
                Call CellData(0, Y + 16, Regi.ToString + "-" + HexAddress)
                Call CellData(1, Y + 16, Hex(TMP(Y)).ToString)
                Call CellData(2, Y + 16, TMP(Y).ToString)
                Call CellData(3, Y + 16, "Edit")
                Call CellData(4, Y + 16, NCDLib.Enterprise.ProXR.Menu.GetDescription(Regi))

            Next
        End If


        'Macro Addresses
        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 32, 16)
        ' The third block starts 32 bytes in and fills rows 32-47.
        BlockRead(2) = TMP IsNot Nothing

        If Not TMP Is Nothing Then
            For Y = 0 To 15
                Dim Regi As Double = StartAddress.Value + Y + 32
                HexAddress = Hex(Regi)
                Call CellData(0, Y + 32, Regi.ToString + "-" + HexAddress)
                Call CellData(1, Y + 32, Hex(TMP(Y)).ToString)
                Call CellData(2, Y + 32, TMP(Y).ToString)
                Call CellData(3, Y + 32, "Edit")
                Call CellData(4, Y + 32, NCDLib.Enterprise.ProXR.Menu.GetDescription(Regi))

            Next
        End If

    End Sub

    ''' <summary>
    ''' x is the column and Y is the row.
    ''' </summary>
    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub

    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        GetCellData = DataTable.Item(x, Y).Value
    End Function
    ''' <summary>
    ''' A new start address reloads all three blocks, except while the form is loading.
    ''' </summary>
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged

        If Not FormLoading Then
            FillTableA()
        End If

    End Sub

    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Each SetLimiter step moves the window by 48 bytes, so 1 gives 4624 and 2 gives 4672. The
        ' change to StartAddress then triggers a reload.
        StartAddress.Value = 4624 + ((SetLimiter.Value * 48) - 48)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Public Sub RefreshLimits()
        Dim TMP As Byte()
        ReDim TMP(15)

        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not TMP Is Nothing Then
        End If

    End Sub

    Private Sub EditMacros_Click(sender As Object, e As EventArgs)

        ' Opens the macro editor modally on the same controller.
        Dim FormM As New frmMacros

        FormM.NCDComponent1 = NCDComponent1

        FormM.ShowDialog()

    End Sub

    Private Sub FeedActual_Click(sender As Object, e As EventArgs)

        If FormLoading Then Exit Sub

        ActualFeedTest()
    End Sub

    Private Sub FeedLast_Click(sender As Object, e As EventArgs)

        If FormLoading Then Exit Sub

        LastFeedTest()

    End Sub


    Public Sub ActualFeedTest()
        Dim TMP As Byte()
        ReDim TMP(15)

        ' Reads 16 bytes at StartAddress and writes the same bytes back unchanged.
        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not TMP Is Nothing Then
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, TMP)
        End If
    End Sub
    Public Sub LastFeedTest()
        Dim TMP As Byte()
        ReDim TMP(15)

        ' Reads 16 bytes at StartAddress and writes them back as they are.
        TMP = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not TMP Is Nothing Then
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, TMP)
        End If
    End Sub

    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If Not FormLoading Then
            FillTableA()
        End If

    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick


        ' Reacts only to column 3 of data rows, because header clicks report RowIndex -1.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            If GetCellData(3, e.RowIndex) = "Edit" Then
                ' The grid is disabled while the panel is open, so EditLine cannot change before
                ' Ok or Cancel.
                DataTable.Enabled = False
                ' The decimal value is bounded to 0-16 before it is shown; a cell holding 20 shows
                ' 16.
                MacroSelection.Value = Safe.Limit_Value(CInt(GetCellData(2, e.RowIndex)), 0, 16)
                Panel1.Visible = True
                EditLine = e.RowIndex
            End If

        End If

    End Sub


    Private Sub Ok_Click(sender As Object, e As EventArgs) Handles Ok.Click
        ' Updates only the grid; the device changes only when SaveBitTrigger_Click runs.
        CellData(2, EditLine, MacroSelection.Value.ToString)
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Panel1.Visible = False
        DataTable.Enabled = True
    End Sub

    Private Sub SaveBitTrigger_Click(sender As Object, e As EventArgs) Handles SaveBitTrigger.Click
        Dim x As Integer
        Dim TMP(15) As Byte

        'BitTriggers:
        For x = 0 To 15
            ' Column 2 holds decimal text, which is converted implicitly to Byte here.
            TMP(x) = GetCellData(2, x)
        Next
        ' Each block is written only if its last read succeeded, keeping grid rows and device
        ' addresses aligned.
        If BlockRead(0) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, TMP)


        For x = 0 To 15
            TMP(x) = GetCellData(2, x + 16)
        Next
        If BlockRead(1) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 16, TMP)


        For x = 0 To 15
            TMP(x) = GetCellData(2, x + 32)
        Next
        If BlockRead(2) Then NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value + 32, TMP)

        ' Reloads so that the grid shows what the device now holds.
        FillTableA()


    End Sub


    ''' <summary>
    ''' Both control handlers rewrite rows 10 and 11 together, keeping their hex and decimal columns
    ''' in step with the controls until the save.
    ''' </summary>
    Private Sub InputI2CPort_ValueChanged(sender As Object, e As EventArgs) Handles InputI2CPort.ValueChanged
        Dim X As Integer


        If FormLoading Then Exit Sub
        X = 10
        Call CellData(1, X, Hex(InputI2CPort.Value).ToString)
        Call CellData(2, X, InputI2CPort.Value.ToString)


        X = 11
        Call CellData(1, X, Hex(InputReference.SelectedIndex).ToString)
        Call CellData(2, X, InputReference.SelectedIndex.ToString)


    End Sub

    Private Sub InputReference_SelectedIndexChanged(sender As Object, e As EventArgs) Handles InputReference.SelectedIndexChanged
        Dim X As Integer


        If FormLoading Then Exit Sub

        X = 10
        Call CellData(1, X, Hex(InputI2CPort.Value).ToString)
        Call CellData(2, X, InputI2CPort.Value.ToString)


        X = 11
        Call CellData(1, X, Hex(InputReference.SelectedIndex).ToString)
        Call CellData(2, X, InputReference.SelectedIndex.ToString)
    End Sub

    Private Sub TestMacro_Click(sender As Object, e As EventArgs) Handles TestMacro.Click
        ' Runs the macro number shown in MacroSelection on the controller.
        NCDLib.Enterprise.ProXR.Macros.Trigger_Macro(NCDComponent1, MacroSelection.Value)

    End Sub

    Private Sub MacroSelection_ValueChanged(sender As Object, e As EventArgs) Handles MacroSelection.ValueChanged

        ' Testing is allowed only for a macro number above 0.
        If MacroSelection.Value > 0 Then
            TestMacro.Enabled = True
        Else
            TestMacro.Enabled = False
        End If

    End Sub

    Private Sub CancelMacros_Click(sender As Object, e As EventArgs) Handles CancelMacros.Click

        ' Tells the controller to cancel all macros.
        NCDLib.Enterprise.ProXR.Macros.Cancel_All_Macros(NCDComponent1)

    End Sub
End Class
