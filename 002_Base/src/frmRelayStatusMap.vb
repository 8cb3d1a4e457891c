''' <summary>
''' Shows 16 consecutive controller EEPROM bytes in a grid. Each row gives the address in decimal
''' and hex, the byte in hex, decimal and binary, and a description from the ProXR menu. FillTableA
''' reads the block starting at StartAddress and writes it into the grid. StartAddress changes,
''' Refresh and ClearErrors trigger a refill once loading has finished. ChangePort and ErrorFlags
''' only move StartAddress and rely on its ValueChanged handler to refill.
''' </summary>
Public Class frmRelayStatusMap
    Public NCDComponent1 As NCDEnterprise.NCDController

    ''' <summary>
    ''' Stays True until Load has added the rows and filled once, so handlers that fire earlier
    ''' neither read the device nor address rows that do not exist yet.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = False Then
            FillTableA()
        End If
    End Sub
    Sub FillTableA()
        Dim Data As Byte()
        ReDim Data(15)
        Data = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        ' A failed read leaves the grid showing its previous contents.
        If Data Is Nothing Then Exit Sub
        For A As Integer = 0 To 15
            ' This local hides the control, so the control is reached through Me. For example, a
            ' start of 1024 with A = 3 gives 1027, shown as "1027-403".
            Dim StartAddress As Double = (CDec(Me.StartAddress.Value) + A)
            Dim HexA As String = Hex(StartAddress)
            CellData(0, A, StartAddress.ToString & "-" & HexA)
            CellData(1, A, Hex(Data(A)).ToString)
            CellData(2, A, Data(A).ToString)
            CellData(3, A, NCDLib.Math.DecToBinaryStringStandard(Data(A)))
            CellData(4, A, NCDLib.Enterprise.ProXR.Menu.GetDescription(StartAddress))

        Next
    End Sub

    Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function
    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = False Then
            FillTableA()
        End If
    End Sub

    Private Sub ErrorFlags_Click(sender As Object, e As EventArgs) Handles ErrorFlags.Click
        ' Moves the view to the block that ClearErrors zeroes. The refill comes from
        ' StartAddress_ValueChanged.
        StartAddress.Value = 1024
    End Sub

    Private Sub frmRelayStatusMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For A As Integer = 1 To 16
            DataTable.Rows.Add()
        Next
        FillTableA()
        FormLoading = False
    End Sub

    Private Sub ChangePort_ValueChanged(sender As Object, e As EventArgs) Handles ChangePort.ValueChanged
        ' Port n selects address (n - 1) * 16, so port 3 gives 32. Any other value leaves the
        ' address unchanged.
        Select Case ChangePort.Value
            Case 1
                StartAddress.Value = 0
            Case 2
                StartAddress.Value = 16
            Case 3
                StartAddress.Value = 32
            Case 4
                StartAddress.Value = 48
            Case 5
                StartAddress.Value = 64
            Case 6
                StartAddress.Value = 80
            Case 7
                StartAddress.Value = 96
            Case 8
                StartAddress.Value = 112
            Case 9
                StartAddress.Value = 128
            Case 10
                StartAddress.Value = 144
            Case 11
                StartAddress.Value = 160
            Case 12
                StartAddress.Value = 176
            Case 13
                StartAddress.Value = 192
            Case 14
                StartAddress.Value = 208
            Case 15
                StartAddress.Value = 224
            Case 16
                StartAddress.Value = 240

        End Select
    End Sub

    Private Sub ClearErrors_Click(sender As Object, e As EventArgs) Handles ClearErrors.Click
        Dim Data As Byte()
        ReDim Data(15)
        For A As Integer = 0 To 15
            Data(A) = 0
        Next
        ' Zeroes the 16 bytes at 1024, which is the block ErrorFlags displays.
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, 1024, Data)
        If FormLoading = False Then
            FillTableA()
        End If
    End Sub
End Class
