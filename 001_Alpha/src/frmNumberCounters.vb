''' <summary>
''' Shows sixteen consecutive EEPROM bytes read from the controller in a grid, and lets the user
''' read, increase, decrease, set and reset four device counters. FillTableA does the grid work. It
''' runs once on load and again when the start address changes or Refresh is pressed. For each of
''' the 16 rows it writes the address, the byte in hex and decimal, and a menu description, then
''' reloads all four counter boxes. Each counter button passes its counter number (1 to 4) to the
''' matching NumberCounters routine, shows the value returned, and then copies the last transmitted
''' and received strings into the detail text boxes. Every device call goes through NCDComponent1,
''' which is not assigned in this class.
''' </summary>
Public Class frmNumberCounters

    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Stays True until Load has added the grid rows and done the first fill. The ValueChanged and
    ''' Refresh handlers exit while it is set, so they cannot write to rows that do not exist yet.
    ''' </summary>
    Public FormLoading As Boolean = True

    Private Sub frmNumberCounters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        i = 1
        ' Adds exactly 16 empty rows, one per byte read, so that row indexes 0 to 15 used by
        ' CellData are valid.
        Do While i <= 16
            DataTable.Rows.Add()
            i = i + 1
        Loop
        FillTableA()
        ' Cleared only after the first fill, so any StartAddress change raised during setup does
        ' not cause a second device read.
        FormLoading = False
    End Sub

    Private Sub StartAddress_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    Public Sub FillTableA()
        Dim ReadBytes(15) As Byte
        Dim i As Integer
        Dim Ac As String
        Dim CurrentAddress As Double
        ' Reads 16 bytes starting at StartAddress. The array declared above is replaced by
        ' whatever the call returns.
        ReadBytes = NCDLib.Enterprise.Setup.EEPROM_Read(Me.NCDComponent1, True, StartAddress.Value, 16)
        ' When the read returns Nothing, the grid keeps its previous contents, but the counters
        ' below are still read.
        If ReadBytes Is Nothing = False Then
            i = 0
            Do While i <= 15
                ' Example: with StartAddress at 250, row 5 is address 255, and column 0 shows
                ' "255-FF".
                CurrentAddress = StartAddress.Value + i
                Ac = Hex(CurrentAddress)
                CellData(0, i, CurrentAddress.ToString & "-" & Ac)
                ' Hex does not pad, so a byte of 10 shows as "A", not "0A".
                CellData(1, i, Hex(ReadBytes(i)).ToString)
                CellData(2, i, ReadBytes(i).ToString)
                ' The description is looked up by the absolute address, not by the row index.
                CellData(3, i, NCDLib.Enterprise.ProXR.Menu.GetDescription(CurrentAddress))
                i = i + 1
            Loop
        End If

        ' All four counters are reread on every fill, so the boxes match the device after a
        ' refresh or a change of address.
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 1)
        Count1.Value = Count.ToString

        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 2)
        Count2.Value = Count.ToString

        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 3)
        Count3.Value = Count.ToString

        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 4)
        Count4.Value = Count.ToString

    End Sub

    ''' <summary>
    ''' Rewrites only the hex and decimal columns of one row. The address and description columns
    ''' are left as they are.
    ''' </summary>
    Public Sub FillRow(ByVal Row As Integer, ByVal Dat As Byte)
        CellData(1, Row, Hex(Dat).ToString)
        CellData(2, Row, Dat.ToString)
    End Sub

    ''' <summary>
    ''' x is the column index and Y is the row index, matching the DataGridView Item(column, row)
    ''' order.
    ''' </summary>
    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        GetCellData = DataTable.Item(x, Y).Value
    End Function

    Private Sub Refresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Refresh.Click
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    ''' <summary>
    ''' Every counter button below follows this pattern: call the device, show the count it returns,
    ''' then show the raw exchange.
    ''' </summary>
    Private Sub IncreaseCount1_Click(sender As Object, e As EventArgs) Handles IncreaseCount1.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.IncreaseCounter(Me.NCDComponent1, 1)
        Count1.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub DecreaseCount1_Click(sender As Object, e As EventArgs) Handles DecreaseCount1.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.DecreaseCounter(Me.NCDComponent1, 1)
        Count1.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub SetCount1_Click(sender As Object, e As EventArgs) Handles SetCount1.Click
        Dim Count As UInt32
        ' The value currently typed in the box is sent. The box is then overwritten with the count
        ' the device returns, so it shows the controller's answer rather than the typed value.
        Count = NCDLib.Enterprise.System.NumberCounters.SetCounter(Me.NCDComponent1, 1, Count1.Value)
        Count1.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ResetCounter1_Click(sender As Object, e As EventArgs) Handles ResetCounter1.Click
        Dim Count As UInt32
        ' The box shows whatever count the device reports after the reset, rather than a fixed
        ' zero.
        Count = NCDLib.Enterprise.System.NumberCounters.ResetCounter(Me.NCDComponent1, 1)
        Count1.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ReadCounter1_Click(sender As Object, e As EventArgs) Handles ReadCounter1.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 1)
        Count1.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub IncreaseCount2_Click(sender As Object, e As EventArgs) Handles IncreaseCount2.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.IncreaseCounter(Me.NCDComponent1, 2)
        Count2.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub DecreaseCount2_Click(sender As Object, e As EventArgs) Handles DecreaseCount2.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.DecreaseCounter(Me.NCDComponent1, 2)
        Count2.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub SetCount2_Click(sender As Object, e As EventArgs) Handles SetCount2.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.SetCounter(Me.NCDComponent1, 2, Count2.Value)
        Count2.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ResetCounter2_Click(sender As Object, e As EventArgs) Handles ResetCounter2.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ResetCounter(Me.NCDComponent1, 2)
        Count2.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ReadCounter2_Click(sender As Object, e As EventArgs) Handles ReadCounter2.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 2)
        Count2.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub IncreaseCount3_Click(sender As Object, e As EventArgs) Handles IncreaseCount3.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.IncreaseCounter(Me.NCDComponent1, 3)
        Count3.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub DecreaseCount3_Click(sender As Object, e As EventArgs) Handles DecreaseCount3.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.DecreaseCounter(Me.NCDComponent1, 3)
        Count3.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub SetCount3_Click(sender As Object, e As EventArgs) Handles SetCount3.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.SetCounter(Me.NCDComponent1, 3, Count3.Value)
        Count3.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ResetCounter3_Click(sender As Object, e As EventArgs) Handles ResetCounter3.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ResetCounter(Me.NCDComponent1, 3)
        Count3.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ReadCounter3_Click(sender As Object, e As EventArgs) Handles ReadCounter3.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 3)
        Count3.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub IncreaseCount4_Click(sender As Object, e As EventArgs) Handles IncreaseCount4.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.IncreaseCounter(Me.NCDComponent1, 4)
        Count4.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub DecreaseCount4_Click(sender As Object, e As EventArgs) Handles DecreaseCount4.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.DecreaseCounter(Me.NCDComponent1, 4)
        Count4.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub SetCount4_Click(sender As Object, e As EventArgs) Handles SetCount4.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.SetCounter(Me.NCDComponent1, 4, Count4.Value)
        Count4.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ResetCounter4_Click(sender As Object, e As EventArgs) Handles ResetCounter4.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ResetCounter(Me.NCDComponent1, 4)
        Count4.Value = Count.ToString
        GetTXRXData()
    End Sub

    Private Sub ReadCounter4_Click(sender As Object, e As EventArgs) Handles ReadCounter4.Click
        Dim Count As UInt32
        Count = NCDLib.Enterprise.System.NumberCounters.ReadCounter(Me.NCDComponent1, 4)
        Count4.Value = Count.ToString
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Only the width changes between 390 and 900. The height is 519 in both branches.
    ''' </summary>
    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        If DetailView.Checked = False Then
            Me.Width = 390
            Me.Height = 519
        Else
            Me.Width = 900
            Me.Height = 519
        End If
    End Sub

    ''' <summary>
    ''' Shows the strings NCDLib reports as the last ones sent and received. It is called straight
    ''' after each counter operation so the text boxes show that operation's exchange. FillTableA
    ''' does not call it, so a refresh leaves these boxes as they were.
    ''' </summary>
    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub

End Class
