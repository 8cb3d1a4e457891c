' Scans the controller's I2C ports, lists each detected device in the DataTable grid, and writes
' edited relay-bank driver settings back to the controller. ScanBus_Click reads each port's stored
' relay record, relay status and address arrays, runs an I2C scan, adds one row per device and
' fills grid columns 0 to 10: row number, port, hex address, Edit marker, driver name, driver
' type, relay count, two status bytes, bank and GPIO. DataTable_CellClick lets the user change one
' row's driver through frmRelayMapSetting. WriteDriver_Click then folds the grid back into
' per-port 16-byte arrays and stores them while the controller is in configuration mode. CheckMode
' runs after each mode change so that btnChangeMode shows the controller's current mode.
Imports System.Drawing.Drawing2D

Public Class I2CBusScanner
    ''' <summary>
    ''' Untyped port count that ScanBus_Click converts with CInt. It must hold a numeric value
    ''' before a scan starts.
    ''' </summary>
    Public I2CPorts
    ''' <summary>
    ''' Controller handle passed to every NCDLib call and handed on to the FRAM editor and
    ''' device-mode dialogs. It must be assigned before the form loads, because Load already calls
    ''' CheckMode.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    Private Sub I2CBusScanner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim RC As DataGridViewRowCollection = DataTable.Rows
        RC = Nothing
        Call CheckMode()
    End Sub
    ''' <summary>
    ''' Grid cells are addressed as (column, row), matching the DataGridView indexer, so x is the
    ''' column.
    ''' </summary>
    Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable(x, Y).Value = Dat
    End Sub
    Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable(x, Y).Value
    End Function
    ''' <summary>
    ''' Every bank in 1 to 32 passes the Bank &lt; 33 test, so all of them land in column 0. Bank n
    ''' goes to row n-1, with columns 1 and 2 of that row cleared. The grid therefore needs at least
    ''' 32 rows, or the indexer throws.
    ''' </summary>
    Sub DisplayBankNumbers()
        Dim X As Integer
        Dim Row As Integer = 0
        For Bank As Integer = 1 To 32
            If Bank < 129 Then
                X = 9
            End If
            If Bank < 97 Then
                X = 6
            End If
            If Bank < 65 Then
                X = 3
            End If
            If Bank < 33 Then
                X = 0
            End If
            DataTable(X, Row).Value = Bank
            DataTable(X + 1, Row).Value = Nothing
            DataTable(X + 2, Row).Value = Nothing
            Row = Row + 1
            If Row = 32 Then Row = 0
        Next
    End Sub
    Private Sub WriteDriver_Click(sender As Object, e As EventArgs) Handles WriteDriver.Click
        ' The form stays disabled while the controller is in configuration mode, so grid edits and
        ' other clicks cannot interleave with the write.
        Enabled = False
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 120)
        Call CheckMode()
        Dim PortNumber As Integer = 0
        Dim AddressByte As Byte
        Dim DriverByte As Byte
        Dim NumberRelays As Byte
        Dim RelayBank As Byte
        Dim GPIO As Byte
        Dim Port As Integer
        Dim RelayIndent As Integer
        ' Both maps hold one row per port (index = port - 1) and 16 slots per port, two per bank.
        ' MapArrayA keeps driver type and relay count, and MapArrayB keeps address and GPIO. Ports
        ' with no rows in the grid are written as all zeros.
        Dim MapArrayA(15, 15) As Byte
        Dim MapArrayB(15, 15) As Byte
        Debug.Print("Clearing All Records")
        For Port = 0 To 15
            MapArrayA(Port, 0) = 0
            MapArrayA(Port, 1) = 0
            MapArrayA(Port, 2) = 0
            MapArrayA(Port, 3) = 0
            MapArrayA(Port, 4) = 0
            MapArrayA(Port, 5) = 0
            MapArrayA(Port, 6) = 0
            MapArrayA(Port, 7) = 0
            MapArrayA(Port, 8) = 0
            MapArrayA(Port, 9) = 0
            MapArrayA(Port, 10) = 0
            MapArrayA(Port, 11) = 0
            MapArrayA(Port, 12) = 0
            MapArrayA(Port, 13) = 0
            MapArrayA(Port, 14) = 0
            MapArrayA(Port, 15) = 0
            MapArrayB(Port, 0) = 0
            MapArrayB(Port, 1) = 0
            MapArrayB(Port, 2) = 0
            MapArrayB(Port, 3) = 0
            MapArrayB(Port, 4) = 0
            MapArrayB(Port, 5) = 0
            MapArrayB(Port, 6) = 0
            MapArrayB(Port, 7) = 0
            MapArrayB(Port, 8) = 0
            MapArrayB(Port, 9) = 0
            MapArrayB(Port, 10) = 0
            MapArrayB(Port, 11) = 0
            MapArrayB(Port, 12) = 0
            MapArrayB(Port, 13) = 0
            MapArrayB(Port, 14) = 0
            MapArrayB(Port, 15) = 0
        Next
        Debug.Print("Merging Data.....")
        ' Refresh repaints the status label, because the whole write runs on the UI thread.
        For Row = 0 To DataTable.RowCount - 1
            Status.Text = GetCellData(1, Row)
            Refresh()
            ' StringHexToDecimal returns nonzero only for the expander addresses it knows, so rows
            ' for other devices, such as "None" rows, are skipped entirely.
            If StringHexToDecimal(GetCellData(2, Row)) <> 0 Then
                Debug.Print("Valid Driver Detected")
                PortNumber = CInt(GetCellData(1, Row))
                AddressByte = StringHexToDecimal(GetCellData(2, Row))
                ' Rows with a recognised address must hold numeric text in the Driver Type, Relays,
                ' Bank and GPIO columns here, or the CByte conversions throw.
                DriverByte = CByte(GetCellData(5, Row))
                NumberRelays = CByte(GetCellData(6, Row))
                RelayBank = CByte(GetCellData(9, Row))
                GPIO = CByte(GetCellData(10, Row))
                Debug.Print("        I2C Port: " & PortNumber.ToString)
                Debug.Print("  Address Device: " & AddressByte.ToString)
                Debug.Print("Driver Selection: " & DriverByte.ToString)
                Debug.Print("Number of Relays: " & NumberRelays.ToString)
                Debug.Print("      Relay Bank: " & RelayBank.ToString)
                Debug.Print("            GPIO: " & GPIO.ToString)
                ' Bank b fills slot pair 2b-2 and 2b-1. For example, bank 3 on port 2 puts the
                ' driver type in MapArrayA(1,4) and the relay count in MapArrayA(1,5), and the
                ' address in MapArrayB(1,4) and the GPIO in MapArrayB(1,5). Banks above 8 have no
                ' slot and are dropped.
                If RelayBank <= 8 Then
                    MapArrayB(PortNumber - 1, ((RelayBank * 2) - 2)) = AddressByte
                    MapArrayB(PortNumber - 1, ((RelayBank * 2) - 1)) = GPIO
                    MapArrayA(PortNumber - 1, ((RelayBank * 2) - 2)) = DriverByte
                    MapArrayA(PortNumber - 1, ((RelayBank * 2) - 1)) = NumberRelays
                End If
            End If
        Next
        Dim BankByte(15) As Byte
        Dim GPIOByte(15) As Byte
        ' Each port is written whether or not it had devices. PutRelayRecord takes the
        ' driver/relay-count pairs, and PutRelayAddress takes the address/GPIO pairs, in the same
        ' slot order that ScanBus_Click later reads back.
        For PortNumber = 1 To 16
            Debug.Print("-------------------------------------------------")
            Debug.Print("Writing Data for I2C Port: " & PortNumber.ToString)
            Status.Text = "Storing: " & PortNumber.ToString
            Refresh()
            For RelayIndent = 0 To 15
                GPIOByte(RelayIndent) = MapArrayB(PortNumber - 1, RelayIndent)
                BankByte(RelayIndent) = MapArrayA(PortNumber - 1, RelayIndent)
            Next
            NCDLib.Enterprise.ProXR.PutRelayRecord(NCDComponent1, PortNumber, BankByte)
            NCDLib.Enterprise.ProXR.PutRelayAddress(NCDComponent1, PortNumber, GPIOByte)
        Next
        ' Passing 0 leaves configuration mode. CheckMode then updates the mode button before the
        ' form is re-enabled.
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
        Call CheckMode()
        Enabled = True
        Status.Text = ""
    End Sub
    ''' <summary>
    ''' The match is exact and case-sensitive. "0x20" gives 32, while "0X20" or "0x28" gives 0.
    ''' ScanBus_Click writes "0x" plus the uppercase Hex text, so the addresses it recognises always
    ''' match here.
    ''' </summary>
    Function StringHexToDecimal(Input As String) As Byte
        If Input = "0x20" Then Return 32
        If Input = "0x21" Then Return 33
        If Input = "0x22" Then Return 34
        If Input = "0x23" Then Return 35
        If Input = "0x24" Then Return 36
        If Input = "0x25" Then Return 37
        If Input = "0x26" Then Return 38
        If Input = "0x27" Then Return 39
        If Input = "0x41" Then Return 65
        Return 0
    End Function

    ''' <summary>
    ''' Unlisted values fall through to Return 0, which converts to the string "0".
    ''' </summary>
    Function ByteToStringHex(Input As Byte) As String
        If Input = 32 Then Return "0x20"
        If Input = 33 Then Return "0x21"
        If Input = 34 Then Return "0x22"
        If Input = 35 Then Return "0x23"
        If Input = 36 Then Return "0x24"
        If Input = 37 Then Return "0x25"
        If Input = 38 Then Return "0x26"
        If Input = 39 Then Return "0x27"
        If Input = 65 Then Return "0x41"
        Return 0
    End Function

    Private Sub ScanBus_Click(sender As Object, e As EventArgs) Handles ScanBus.Click
        ' Clearing the grid first lets Row start at 0 and run continuously across all ports, so
        ' each port's rows follow the previous port's rows.
        DataTable.RowCount = 0
        Dim BankNumber As Integer = 1
        Dim Row As Integer = 0
        Enabled = False
        Dim ErrorChecking = 0
        ' Progress.Value takes the port number directly, so the progress bar's range must cover 1
        ' to PortDepth.
        Dim PortDepth As Integer = CInt(I2CPorts)
        For Port As Integer = 1 To PortDepth
89:         Progress.Visible = True
            Progress.Value = Port
            ReadPortRecord(Port)
            Dim BankCount As Integer = 0
            Dim DeviceID = NCDLib.Enterprise.ProXR.GetRelayRecord(NCDComponent1, Port)
            Dim Status1 = NCDLib.Enterprise.ProXR.GetRelayStatus(NCDComponent1, Port)
            Dim DeviceAddress = NCDLib.Enterprise.ProXR.GetRelayAddress(NCDComponent1, Port)
            Status.Text = "Scanning Port " & Port.ToString
            ' A Nothing result counts as a communication failure, and the jump to label 89 retries
            ' the same port. ErrorChecking is shared by all ports and never reset, so the third
            ' failure of the whole scan closes the form and ends the program.
            Dim R1 = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, Port)
            If R1 Is Nothing Then
                ErrorChecking = ErrorChecking + 1
                If ErrorChecking >= 3 Then
                    MsgBox("Unable to Communicate with the Currently Displayed I2C Port.  This Program Needs to Close.")
                    Close()
                    End
                End If
                GoTo 89
            Else
                ' A grid row is added for every reported ID except 0 and 119 (0x77) before any cells
                ' are filled, so CellData can index rows directly.
                For Each ID As Object In R1
                    If ID <> 119 And ID <> 0 Then
                        DataTable.Rows.Add()
                    End If
                Next
            End If
            For Each ID As Object In R1
                Debug.Print("Element: " & ID.ToString)

                If ID <> 119 And ID <> 0 Then
                    Debug.Print(Row.ToString)

                    CellData(0, Row, (Row + 1).ToString)
                    CellData(1, Row, Port.ToString)
                    CellData(2, Row, "0x" & Hex(ID).ToString)

                    ' Addresses 32 to 40 and 65 are numbered as banks in the order the scan
                    ' reports them on this port. For example, a port reporting 0x20, 0x22 and 0x41
                    ' gives banks 1, 2 and 3. Every other device gets "None".
                    If ID >= 32 And ID <= 40 Or ID = 65 Then
                        BankCount = BankCount + 1
                        CellData(9, Row, BankCount.ToString)
                    Else
                        CellData(9, Row, "None")
                    End If

                    ' Only rows marked "Edit" here can open the driver dialog. Every address
                    ' marked this way is also inside the bank range, so those rows always carry a
                    ' numeric bank.
                    If Hex(ID).ToString = "20" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "21" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "22" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "23" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "24" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "25" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "26" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If
                    If Hex(ID).ToString = "27" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "MCP230xx - Driver Undefined")
                    End If


                    If Hex(ID).ToString = "41" Then
                        CellData(3, Row, "Edit")
                        CellData(4, Row, "PCA9536 - Driver Undefined")
                    End If

                    If Hex(ID).ToString = "77" Then
                        CellData(4, Row, "I2C Multiplexer Detected")
                    End If

                    Debug.Print("Looking for Matching Data in Array....")
                    ' Stored records are searched by address, not by bank number. Each even slot X
                    ' holds an address, X+1 holds its GPIO, DeviceID(X) holds the driver, and
                    ' Status1(X) and Status1(X+1) hold the two status bytes. The loop does not
                    ' stop at a match, so a later matching slot overwrites an earlier one. An
                    ' expander with no stored match keeps its "Driver Undefined" label and leaves
                    ' columns 5 to 8 and 10 empty.
                    For X = 0 To 15 Step 2
                        Debug.Print(DeviceAddress(X).ToString & " - " & ID.ToString)
                        If DeviceAddress(X) = ID Then
                            If (ID >= 32 And ID <= 40) Or ID = 65 Then
                                CellData(4, Row, NCDLib.Enterprise.ProXR.Menu.DriverSelection(DeviceID(X)))
                                CellData(5, Row, DeviceID(X).ToString)
                                ' The relay count is derived from the driver name just written to
                                ' column 4, not read from the stored record.
                                CellData(6, Row, NCDLib.Enterprise.ProXR.Menu.EnumerateNumberOfRelaysString(GetCellData(4, Row)).ToString)
                                CellData(7, Row, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(Status1(X))) & " Dec: " & Status1(X).ToString)
                                CellData(8, Row, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(Status1(X + 1))) & " Dec: " & Status1(X + 1).ToString)
                                CellData(10, Row, DeviceAddress(X + 1).ToString)
                            Else
                                CellData(4, Row, "None")
                                CellData(5, Row, "None")
                                CellData(6, Row, "None")
                                CellData(7, Row, "None")
                                CellData(8, Row, "None")
                                CellData(10, Row, "None")
                            End If
                        Else
                            ' Expander rows are left untouched when a slot does not match, so a
                            ' match found in another slot is not overwritten with "None".
                            If (ID >= 32 And ID <= 40) Or ID = 65 Then
                            Else
                                CellData(4, Row, "None")
                                CellData(5, Row, "None")
                                CellData(6, Row, "None")
                                CellData(7, Row, "None")
                                CellData(8, Row, "None")
                                CellData(10, Row, "None")
                            End If
                        End If
                    Next
                    Row = Row + 1
                End If
                Refresh()
            Next
        Next
        Progress.Visible = False
        Status.Text = ""
        Enabled = True
        WriteDriver.Enabled = True
    End Sub

    ''' <summary>
    ''' Only logs the port number. ScanBus_Click reads the port's records itself.
    ''' </summary>
    Sub ReadPortRecord(Port As Integer)
        Debug.Print("Read Port Record: " & Port.ToString)
    End Sub

    Private Sub DataTable_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellClick
        ' RowIndex is -1 for header clicks, which the check excludes.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            If GetCellData(3, e.RowIndex) = "Edit" Then
                Debug.Print("Button clicked")
                Dim RelayMapSetting As New frmRelayMapSetting
                RelayMapSetting.typeSelected = GetCellData(4, e.RowIndex)
                RelayMapSetting.StartAddress = GetCellData(2, e.RowIndex)
                RelayMapSetting.GPIO = GetCellData(10, e.RowIndex)
                Dim Result As DialogResult = RelayMapSetting.ShowDialog
                If Result = DialogResult.OK Then
                    ' Driver type and relay count are both re-derived from the driver name
                    ' returned by the dialog, so all three columns stay consistent for
                    ' WriteDriver_Click.
                    CellData(4, e.RowIndex, RelayMapSetting.BankDriver.Text)
                    CellData(5, e.RowIndex, NCDLib.Enterprise.ProXR.Menu.EnumerateDriverTypeString(GetCellData(4, e.RowIndex)).ToString)
                    CellData(6, e.RowIndex, NCDLib.Enterprise.ProXR.Menu.EnumerateNumberOfRelaysString(GetCellData(4, e.RowIndex)).ToString)
                    CellData(10, e.RowIndex, RelayMapSetting.GPIO)
                    Dim PortNumber = CInt(GetCellData(1, e.RowIndex))
                    Dim RelayBank = CInt(GetCellData(9, e.RowIndex))
                    Dim RelayStatus = NCDLib.Enterprise.ProXR.GetRelayStatus(NCDComponent1, PortNumber)
                    ' Live status is re-read for the row's bank using the same slot pairing as
                    ' WriteDriver_Click. Bank 2 reads RelayStatus(2) as byte A and RelayStatus(3)
                    ' as byte B.
                    Dim RelayByteB = CInt(RelayStatus((RelayBank * 2) - 1))
                    Dim RelayByteA = CInt(RelayStatus((RelayBank * 2) - 2))
                    CellData(7, e.RowIndex, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(RelayByteA) & " Dec: " & RelayByteA.ToString)
                    CellData(8, e.RowIndex, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(RelayByteB) & " Dec: " & RelayByteB.ToString)
                End If
            End If
        End If

    End Sub

    Private Sub Test_Click(sender As Object, e As EventArgs) Handles Test.Click
    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    Private Sub FRAMEditor_Click(sender As Object, e As EventArgs) Handles FRAMEditor.Click
        ' The editor receives the same controller handle and runs modally, so this form waits
        ' until it closes.
        Dim Editor As New frmFRAM_Editor
        Editor.NCDComponent1 = NCDComponent1
        Editor.ShowDialog()
    End Sub

    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click

    End Sub

    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs) Handles btnChangeMode.Click
        Dim DeviceMode As New frmDeviceMode
        DeviceMode.NCDComponent1 = NCDComponent1
        DeviceMode.ShowDialog()
        ' The mode dialog may have switched the controller, so the button is refreshed once it
        ' closes.
        Call CheckMode()
    End Sub
    Sub CheckMode()
        ' Test2Way returns -1 when the controller does not answer. 85 is shown as run mode and 86
        ' as configuration mode. Any other value leaves the button unchanged.
        Dim Result As Integer = NCDLib.Enterprise.Setup.Test2Way(NCDComponent1)
        If Result = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If Result = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If Result = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If

    End Sub
End Class
