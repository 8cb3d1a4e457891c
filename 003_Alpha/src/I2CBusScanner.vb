' Scans a controller's I2C ports for devices, lists each found device in the DataTable grid, and
' writes a per-port relay map back to the controller. ScanBus rebuilds the grid from scratch and
' matches each found address against the address and driver records read from the controller.
' DeepScan appends raw scan results for ports 1 to 16. Clicking a row's Edit cell opens a settings
' dialog whose choice is written back into that row, and RebuildSummary then folds all rows into
' 16-byte records per port and writes them out. The grid columns are the shared state: 0 row
' number, 1 port, 2 address text, 3 Edit, 4 driver name, 5 driver number, 6 relay count, 7 and 8
' status bytes, 9 bank, 10 GPIO.
Imports NCDLib
Imports NCDLib.Enterprise.Hardware ' Use this to access TCA devices
Imports NCDLib.Enterprise.ProXR ' Use this to access ProXR devices
Imports NCDEnterprise

Public Class I2CBusScanner
    ''' <summary>
    ''' Controller handle used by every scan, read and write in this class and handed on to the FRAM
    ''' editor; nothing here assigns it, so it must be set before any button that talks to the
    ''' controller is used.
    ''' </summary>
    Public NCDComponent1 As NCDController
    Private Sub I2CBusScanner_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With Me.DataTable.Rows
        End With

    End Sub

    ''' <summary>
    ''' Writes a string into the cell at column x, row Y; the row must already exist, which is why
    ''' the scan handlers add all rows before filling them.
    ''' </summary>
    Public Sub CellData(x As Integer, Y As Integer, Dat As String)

        DataTable.Item(x, Y).Value = Dat

    End Sub
    ''' <summary>
    ''' Returns the cell value as a string; callers rely on the fixed column layout, so moving a
    ''' column means changing every index used in this class.
    ''' </summary>
    Public Function GetCellData(x As Integer, Y As Integer) As String

        Return DataTable.Item(x, Y).Value

    End Function
    ''' <summary>
    ''' Puts the numbers 1 to 32 into column 0 of rows 0 to 31 and blanks the two cells to the
    ''' right, so the grid needs at least 32 rows.
    ''' </summary>
    Public Sub DisplayBankNumbers()
        Dim column As Integer
        Dim temp2 As Integer
        Dim counter As Integer = 0

        For temp2 = 1 To 32 Step 1
            ' The thresholds choose a column group by value, but with a loop bound of 32 every
            ' value is below 33 and lands in column 0.
            If temp2 < 129 Then column = 9
            If temp2 < 97 Then column = 6
            If temp2 < 65 Then column = 3
            If temp2 < 33 Then column = 0

            DataTable.Item(column, counter).Value = temp2
            DataTable.Item(column + 1, counter).Value = Nothing
            DataTable.Item(column + 2, counter).Value = Nothing
            counter = counter + 1
            ' Wraps back to the top row after 32 rows; with exactly 32 values this only happens
            ' after the last write.
            If counter = 32 Then counter = 0

        Next

    End Sub

    ''' <summary>
    ''' Folds the grid into two 16 by 16 tables, one row per port, where each bank owns a pair of
    ''' slots: bank*2-2 and bank*2-1. BankAddresses holds the I2C address then the GPIO value;
    ''' BankRelays holds the driver number then the relay count. ScanBus reads this same pairing
    ''' back through GetRelayAddress and GetRelayRecord, so the two handlers must change together.
    ''' </summary>
    Private Sub RebuildSummary_Click(sender As Object, e As EventArgs) Handles RebuildSummary.Click
        Dim count As Integer = 0
        Dim DeviceSelection As Byte
        Dim status11 As Byte
        Dim Port11 As Integer
        Dim GPIO As Byte
        Dim Relays As Byte
        Dim Bank11 As Byte
        Dim BankRelays(15, 15) As Byte
        Dim BankAddresses(15, 15) As Byte

        'Disable Form....
        Me.Enabled = False

        ' Starts from zeros so any port or bank without a qualifying row is written as an all-zero
        ' record.
        Debug.Print("Clearing All Records")
        For Port11 = 0 To 15
            BankRelays(Port11, 0) = 0
            BankRelays(Port11, 1) = 0
            BankRelays(Port11, 2) = 0
            BankRelays(Port11, 3) = 0
            BankRelays(Port11, 4) = 0
            BankRelays(Port11, 5) = 0
            BankRelays(Port11, 6) = 0
            BankRelays(Port11, 7) = 0
            BankRelays(Port11, 8) = 0
            BankRelays(Port11, 9) = 0
            BankRelays(Port11, 10) = 0
            BankRelays(Port11, 11) = 0
            BankRelays(Port11, 12) = 0
            BankRelays(Port11, 13) = 0
            BankRelays(Port11, 14) = 0
            BankRelays(Port11, 15) = 0

            BankAddresses(Port11, 0) = 0
            BankAddresses(Port11, 1) = 0
            BankAddresses(Port11, 2) = 0
            BankAddresses(Port11, 3) = 0
            BankAddresses(Port11, 4) = 0
            BankAddresses(Port11, 5) = 0
            BankAddresses(Port11, 6) = 0
            BankAddresses(Port11, 7) = 0
            BankAddresses(Port11, 8) = 0
            BankAddresses(Port11, 9) = 0
            BankAddresses(Port11, 10) = 0
            BankAddresses(Port11, 11) = 0
            BankAddresses(Port11, 12) = 0
            BankAddresses(Port11, 13) = 0
            BankAddresses(Port11, 14) = 0
            BankAddresses(Port11, 15) = 0

        Next

        ' A row counts only if its address text is one of the nine values StringHexToDecimal
        ' recognises and its relay count in column 6 is above zero.
        Debug.Print("Merging Data.....")
        ' Cycle through table to collect and assemble information
        For i = 0 To DataTable.RowCount - 1 Step 1

            ' Show Status on table....
            Status.Text = GetCellData(1, i)
            ' Repaints on each row so the status text updates while this loop holds the UI thread.
            Me.Refresh()


            ' If data is present
            If (StringHexToDecimal(GetCellData(2, i)) <> 0) Then ' Data 
                ' Only save if the device is a ProXR
                Relays = GetCellData(6, i)

                ' A relay count of zero means no driver has been chosen for the row, so it adds
                ' nothing to the tables.
                If (Relays > 0) Then
                    Debug.Print("Valid Driver Detected")

                    '' I2C Port Name
                    Port11 = GetCellData(1, i)
                    '' I2C Address
                    status11 = StringHexToDecimal(GetCellData(2, i))
                    '' Hardware Driver Selection
                    DeviceSelection = GetCellData(5, i)
                    '' Bank
                    Bank11 = GetCellData(9, i)
                    '' GPIO
                    GPIO = GetCellData(10, i)

                    Debug.Print("        I2C Port: " & Port11.ToString)
                    Debug.Print("  Address Device: " & status11.ToString)
                    Debug.Print("Driver Selection: " & DeviceSelection.ToString)
                    Debug.Print("Number of Relays: " & Relays.ToString)
                    Debug.Print("      Relay Bank: " & Bank11.ToString)
                    Debug.Print("            GPIO: " & GPIO.ToString)

                    ' Only banks up to 8 fit the 16 slots. For example, bank 3 on port 2 fills
                    ' slots 4 and 5 of table row 1. The port must be 1 to 16 for Port11 - 1 to be
                    ' a valid row.
                    If Bank11 <= 8 Then
                    '' Save information for GPIO device
                    BankAddresses(Port11 - 1, (Bank11 * 2) - 2) = status11
                    BankAddresses(Port11 - 1, (Bank11 * 2) - 1) = GPIO

                    'Store Settings in the temp array....
                    BankRelays(Port11 - 1, (Bank11 * 2) - 2) = DeviceSelection
                    BankRelays(Port11 - 1, (Bank11 * 2) - 1) = Relays
                    End If

                End If


            End If

        Next


        ' Write to memory....
        Dim Dat(15) As Byte
        Dim Add(15) As Byte
        Dim x2 As Byte

        ' Every port from 1 to 16 is written, including ports with no devices, so their records on
        ' the controller become zeros.
        For Port11 = 1 To 16

            Debug.Print("-------------------------------------------------")
            Debug.Print("Writing Data for I2C Port: " & Port11.ToString)
            Status.Text = "Storing: " & Port11.ToString
            Me.Refresh()

            For x2 = 0 To 15

                ' Copies one port's row into flat 16-byte buffers, the shape the write calls take.
                Add(x2) = BankAddresses(Port11 - 1, x2)
                Dat(x2) = BankRelays(Port11 - 1, x2)

            Next


            ' Driver and relay pairs and address and GPIO pairs go out as two separate 16-byte
            ' records for the same port.
            Enterprise.ProXR.PutRelayRecord(NCDComponent1, Port11, Dat)
            Enterprise.ProXR.PutRelayAddress(NCDComponent1, Port11, Add)

        Next

        ' Re-enables the form, which was disabled so the grid cannot change while it is being read
        ' and written.
        Me.Enabled = True
        Status.Text = ""

    End Sub

    ''' <summary>
    ''' Turns the address text from column 2 back into a byte for 0x20 to 0x27 and 0x41 only. Any
    ''' other text, including other scanned addresses or an empty cell, gives 0, which
    ''' RebuildSummary treats as no device.
    ''' </summary>
    Public Function StringHexToDecimal(Input As String) As Byte
        If Input = "0x20" Then

            Return 32

        ElseIf Input = "0x21" Then

            Return 33

        ElseIf Input = "0x22" Then

            Return 34

        ElseIf Input = "0x23" Then

            Return 35

        ElseIf Input = "0x24" Then

            Return 36

        ElseIf Input = "0x25" Then

            Return 37

        ElseIf Input = "0x26" Then

            Return 38

        ElseIf Input = "0x27" Then

            Return 39

        ElseIf Input = "0x41" Then

            Return 65

        Else

            Return 0

        End If


    End Function
    ''' <summary>
    ''' Reverse of StringHexToDecimal for the same nine values.
    ''' </summary>
    Public Function ByteToStringHex(Input As Byte) As String
        If Input = 32 Then

            Return "0x20"

        ElseIf Input = 33 Then

            Return "0x21"

        ElseIf Input = 34 Then

            Return "0x22"

        ElseIf Input = 35 Then

            Return "0x23"

        ElseIf Input = 36 Then

            Return "0x24"

        ElseIf Input = 37 Then

            Return "0x25"

        ElseIf Input = 38 Then

            Return "0x26"

        ElseIf Input = 39 Then

            Return "0x27"

        ElseIf Input = 65 Then

            Return "0x41"

        Else

            ' The Integer 0 is converted to the string "0" on return, so an unmatched byte gives
            ' "0" rather than a hex form.
            Return 0

        End If

    End Function
    ''' <summary>
    ''' Adds scan results below the existing rows instead of clearing the grid, and always covers
    ''' ports 1 to 16 whatever port count ScanBus uses. Only columns 0 to 4 are filled. No bank,
    ''' driver number, relay count, status or GPIO is read from the controller, so these rows carry
    ''' no relay count for RebuildSummary.
    ''' </summary>
    Private Sub DeepScan_Click(sender As Object, e As EventArgs) Handles DeepScan.Click
        Dim counter1 = 1
        ' The next free row index; row numbers in column 0 continue on from the rows already
        ' shown.
        Dim counter12 = DataTable.RowCount


        Dim ScanResult1 As Array
        Dim Value As Object

        ' pseudo code:
        '1.) Scan for all I2C ports (1-8)
        '2.) Cycle through each port and scan for address devices....
        '3.) List Address found on port
        '4.) Display Hardware Device in table
        '5.) Save Hardware Device in array for future reading....

        Me.Enabled = False

        For counter1 = 1 To 16 Step 1

            Status.Text = "Scanning Port " & counter1.ToString
            ' Returns the addresses that answered on this port; an empty result adds no rows.
            ScanResult1 = NCDLib.Enterprise.Hardware.I2C.Scan(Me.NCDComponent1, counter1)

            ' Add new rows
            For Each Value In ScanResult1

                ' add a new row to the control
                Me.DataTable.Rows.Add()

            Next
            ' The second pass fills the rows just added, in the order the scan returned the
            ' addresses.
            For Each Value In ScanResult1

                CellData(0, counter12, (counter12 + 1).ToString)
                CellData(1, counter12, counter1.ToString)
                CellData(2, counter12, CStr("0x" & Hex(Value).ToString))

                If Hex(Value).ToString = "20" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "21" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "22" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "23" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "24" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "25" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "26" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "27" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "MCP230xx - Driver Undefined")

                End If
                If Hex(Value).ToString = "41" Then
                    CellData(3, counter12, "Edit")
                    CellData(4, counter12, "PCA9536 - Driver Undefined")

                End If
                ' 0x77 gets a row here but no Edit label, so clicking that row never opens the
                ' settings dialog.
                If Hex(Value).ToString = "77" Then
                    CellData(4, counter12, "I2C Multiplexer Detected")

                End If
                counter12 = counter12 + 1

                ' Display on screen
                Me.Refresh()

            Next

            ' ReadPortRecord only prints the port number to the debug output.
            ReadPortRecord(counter1)


        Next

        Me.Enabled = True
        Status.Text = ""
    End Sub
    ''' <summary>
    ''' Clears the grid and rebuilds it for ports 1 to frmMain.TotalI2CPorts. For each port it first
    ''' reads the stored driver, status and address records, then scans the bus, then shows each
    ''' device with its saved settings where an address match is found.
    ''' </summary>
    Private Sub ScanBus_Click(sender As Object, e As EventArgs) Handles ScanBus.Click

        ' Set Datatable to Zero....
        DataTable.RowCount = 0


        Dim counter1 = 1
        Dim counter12 = 0


        Dim ScanResult1 As Array
        Dim Value As Object

        ' pseudo code:
        '1.) Scan for all I2C ports (1-8)
        '2.) Cycle through each port and scan for address devices....
        '3.) List Address found on port
        '4.) Display Hardware Device in table
        '5.) Save Hardware Device in array for future reading....

        Me.Enabled = False

        ' The port count comes from the main form, unlike DeepScan, which always scans 16 ports.
        Dim TotalPorts1 As Integer = frmMain.TotalI2CPorts

        For counter1 = 1 To TotalPorts1 Step 1

            ' The statement reads the bank relay data for the I2C port and displays it in the grid, so that
            ' data for the device doesn't look all messed up.
            ReadPortRecord(counter1)


            ' Clear out memory for the arrays
            Dim x1 As Integer = 0
            ' All three arrays use the bank slot pairs that RebuildSummary writes. GS holds the
            ' address at even slots and the GPIO value at odd slots. Devices holds the driver
            ' number at even slots and the relay count at odd slots. Status holds the byte shown
            ' in column 7 at even slots and the byte for column 8 at odd slots.
            Dim Devices As Array = NCDLib.Enterprise.ProXR.GetRelayRecord(Me.NCDComponent1, counter1)
            Dim Status As Array = NCDLib.Enterprise.ProXR.GetRelayStatus(Me.NCDComponent1, counter1)
            Dim GS As Array = NCDLib.Enterprise.ProXR.GetRelayAddress(Me.NCDComponent1, counter1)

            ' Construct display message to let user know what's being scanned on the bus.
            Me.Status.Text = "Scanning Port " & counter1.ToString

            ' *** Do an I2C scan ***
            ScanResult1 = NCDLib.Enterprise.Hardware.I2C.Scan(Me.NCDComponent1, counter1)

            ' A row is added for every address except 0x77, the same filter the fill loop uses, so
            ' counter12 only points at rows that exist.
            For Each Value In ScanResult1

                ' add a new row to the control
                If Value <> &H77 Then

                    Me.DataTable.Rows.Add()

                End If

            Next

            ' *** Output data to the display ***
            For Each Value In ScanResult1

                ' Each scanned element goes to the debug output, including 0x77, which is not
                ' shown in the grid.
                Debug.Print("Element: " & Value.ToString)

                ' Display non-multiplexer devices
                If Value <> &H77 Then

                    ' Plot Data on data grid.....

                    ' Store data to the port and update the display
                    CellData(0, counter12, (counter12 + 1).ToString)

                    ' Port name - TCA Port
                    CellData(1, counter12, counter1.ToString)

                    ' Device Address
                    CellData(2, counter12, CStr("0x" & Hex(Value).ToString))

                    ' Driver
                    x1 = x1 + 1

                    ' Bank
                    CellData(9, counter12, CStr(x1.ToString))

                    ' Driver Name

                    If Hex(Value).ToString = "20" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "21" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "22" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "23" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "24" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "25" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "26" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "27" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "MCP230xx - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "41" Then
                        CellData(3, counter12, "Edit")
                        CellData(4, counter12, "PCA9536 - Driver Undefined")

                    End If
                    If Hex(Value).ToString = "77" Then
                        CellData(4, counter12, "I2C Multiplexer Detected")

                    End If

                    ' Loop through data and look for data to display....
                    Debug.Print("Looking for Matching Data in Array....")
                    ' Checks the eight stored banks. When a bank's saved address equals this
                    ' device's address, it replaces the default driver name and fills columns 5 to
                    ' 8 and 10. If two banks hold the same address, the later bank wins.
                    For counter1a = 0 To 15 Step 2

                        ' Check for differences
                        Debug.Print(GS(counter1a).ToString & " - " & Value.ToString)
                        If GS(counter1a) = Value Then

                            ' The library turns the stored driver number into the display name
                            ' that the dialog and EnumerateDriverTypeString use.
                            CellData(4, counter12, NCDLib.Enterprise.ProXR.Menu.DriverSelection(Devices(counter1a)))


                            ' Data Bank
                            CellData(5, counter12, Devices(counter1a).ToString)

                            ' Relays
                            CellData(6, counter12, Devices(counter1a + 1).ToString)

                            ' Relay Status MSB
                            CellData(7, counter12, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(Status(counter1a))) & " Dec: " & CStr(Status(counter1a).ToString))

                            ' Relay Status LSB
                            CellData(8, counter12, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(Status(counter1a + 1))) & " Dec: " & CStr(Status(counter1a + 1).ToString))

                            ' Store GPIO
                            CellData(10, counter12, GS(counter1a + 1).ToString)

                        End If

                    Next

                    ' Moves to the next row only for devices that got a row, so a skipped 0x77
                    ' does not leave a gap.
                    counter12 = counter12 + 1

                End If


                ' Display on screen
                Me.Refresh()

            Next

        Next

        ' Finished, so clear message display....
        Me.Status.Text = ""
        Me.Enabled = True

    End Sub
    ''' <summary>
    ''' Only writes the port number to the debug output; the grid and controller are not touched.
    ''' </summary>
    Public Sub ReadPortRecord(Port As Integer)

        Debug.Print("Read Port Record: " & Port.ToString)

    End Sub

    ''' <summary>
    ''' Opens the relay map dialog when a data row's column 3 holds Edit. Header clicks have
    ''' RowIndex -1 and are ignored.
    ''' </summary>
    Private Sub DataTable_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellClick
        ' Display control when edit button is clicked....


        ' Check edit button
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then

            ' Check Type
            If (GetCellData(3, e.RowIndex) = "Edit") Then

                ' Edit button clicked
                Debug.Print("Button clicked")

                ' A new dialog on each click, filled from the row's driver name, address text and
                ' GPIO value.
                Dim RelayMapSetting1 As frmRelayMapSetting
                RelayMapSetting1 = New frmRelayMapSetting

                ' Save information into control before it's displayed...

                ' Identify the controller device
                RelayMapSetting1.typeSelected = GetCellData(4, e.RowIndex)

                ' Identify Device I2C Address
                RelayMapSetting1.StartAddress = GetCellData(2, e.RowIndex)

                ' GPIO
                RelayMapSetting1.GPIO = CInt(GetCellData(10, e.RowIndex))

                ' On OK the chosen driver name is stored, and the driver number and relay count
                ' are looked up from that name, so columns 5 and 6 always follow column 4.
                If RelayMapSetting1.ShowDialog() = DialogResult.OK Then

                    'Update changes....
                    CellData(4, e.RowIndex, RelayMapSetting1.BankDriver.Text)
                    CellData(5, e.RowIndex, (NCDLib.Enterprise.ProXR.Menu.EnumerateDriverTypeString(GetCellData(4, e.RowIndex))).ToString)

                    CellData(6, e.RowIndex, (NCDLib.Enterprise.ProXR.Menu.EnumerateNumberOfRelaysString(GetCellData(4, e.RowIndex))).ToString)
                    CellData(10, e.RowIndex, CStr(RelayMapSetting1.GPIO))

                    ' Display the relay status
                    Dim Port As Integer = GetCellData(1, e.RowIndex)
                    Dim Bank As Integer = GetCellData(9, e.RowIndex)
                    Dim Status As Array = NCDLib.Enterprise.ProXR.GetRelayStatus(Me.NCDComponent1, Port)

                    ' Status bytes come in pairs per bank. For bank 2, slot 2 is shown as the high
                    ' byte in column 7 and slot 3 as the low byte in column 8, the same order
                    ' ScanBus uses.
                    Dim Low1 As Integer = Status((Bank * 2) - 1)
                    Dim high1 As Integer = Status((Bank * 2) - 2)

                    CellData(7, e.RowIndex, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(high1)) & " Dec: " & high1.ToString)
                    CellData(8, e.RowIndex, "Bin: " & NCDLib.Math.DecToBinaryStringStandard(CByte(Low1)) & " Dec: " & Low1.ToString)

                End If

            End If


        End If

    End Sub

    Private Sub Test_Click(sender As Object, e As EventArgs) Handles Test.Click


    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the FRAM editor as a modal dialog that uses this form's controller.
    ''' </summary>
    Private Sub FRAMEditor_Click(sender As Object, e As EventArgs) Handles FRAMEditor.Click

        Dim FRAMEditor1 As frmFRAM_Editor = New frmFRAM_Editor

        FRAMEditor1.NCDComponent1 = Me.NCDComponent1

        FRAMEditor1.ShowDialog()

    End Sub

    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click

    End Sub
End Class
