' Lists the wireless sensors heard through the modem controller in a grid with one row per sensor
' address, and opens per-sensor view and setup dialogs. A timer takes one captured frame per tick,
' formats its address and payloads as hex, then updates the matching row or appends a new one and
' fills the detail text boxes. Clicking a View or Setup cell pauses the timer, opens a modal form
' that shares the same controller, and restarts the timer when it closes. Load reads the modem
' settings through NCDComponent1, so the caller must assign it before the form is shown. Changing
' the PAN ID clears the grid.
Imports NCDLib
Imports NCDLib.Wireless
Public Class frmSensorViewer
    ''' <summary>
    ''' Controller handed in by the caller and passed on unchanged to every dialog opened from the
    ''' grid, so they all talk to the same modem.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Shared, so every instance of this form reads and overwrites the same last captured frame.
    ''' </summary>
    Public Shared DataFrame As New S3B_API.SensorData
    ''' <summary>
    ''' Grid row whose payload and readings are copied to the detail text boxes when a frame for it
    ''' arrives. Any cell click sets it.
    ''' </summary>
    Public SelectedRow As Integer = 0
    ''' <summary>
    ''' True from construction until Load finishes, so PAN ID changes made during setup do not clear
    ''' the grid.
    ''' </summary>
    Public Formloading As Boolean = True
    Private Sub frmSensorViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Timer1 processes the incoming data
        'modify for your porgrams timing requirements
        '3 second default
        Timer1.Interval = 3000
        ' Polling starts before the first modem read. Formloading is cleared first, so the PAN ID
        ' that ReadModemData writes can trigger ClearUI, which does nothing harmful on an empty
        ' grid.
        Timer1.Enabled = True
        Formloading = False
        ReadModemData()
    End Sub
    Private Sub frmfrmSensorViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Closed
        'Disables the timer so it doesn't attempt to do anythign when the window is closed
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Column x, row Y, the order DataGridView.Item expects. Every grid write in this form goes
    ''' through here.
    ''' </summary>
    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        'simple function to set data to a cell
        DataTable.Item(x, Y).Value = Dat
    End Sub
    ''' <summary>
    ''' Returns the cell as a string. The address match and the View/Setup checks compare against
    ''' this value.
    ''' </summary>
    Public Function GetCellData(x As Integer, Y As Integer) As String
        'simple function to get cell data
        Return CStr(DataTable.Item(x, Y).Value)
    End Function
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'Data capture must be used in a timer.
        'calling data capture, it will capture one at a time in the que
        Debug.Print("Timer Start ------------ ")
        ' Each call replaces the shared DataFrame. When nothing usable was captured, Valid is
        ' False and the tick only prints the markers.
        DataFrame = S3B_API.SensorDataCapture(NCDComponent1, "None")

        If DataFrame.Valid = True Then
            Debug.Print("Address:")
            Dim SelectedAddress As String
            'Display the address in hex
            SelectedAddress = Math.DecToHexString(DataFrame.Addr(0)) & Math.DecToHexString(DataFrame.Addr(1)) & Math.DecToHexString(DataFrame.Addr(2)) & Math.DecToHexString(DataFrame.Addr(3)) & "-" & Math.DecToHexString(DataFrame.Addr(4)) & Math.DecToHexString(DataFrame.Addr(5)) & Math.DecToHexString(DataFrame.Addr(6)) & Math.DecToHexString(DataFrame.Addr(7))
            Debug.Print(SelectedAddress)
            Dim CompletePayload As String = ""
            Debug.Print("Payload:")
            Dim I As Integer
            'display the data in hex delimited by spaces
            For I = 0 To DataFrame.Data.Length - 1
                ' The whole frame's bytes, each in hex followed by a space.
                CompletePayload = CompletePayload & Math.DecToHexString(DataFrame.Data(I)) & " "
            Next I
            ' Only the sensor part of the frame, built the same way, for the sensor payload text
            ' box.
            Dim SensorPayload As String = ""
            Debug.Print("Sensor Payload:")
            For I = 0 To DataFrame.SensorPayload.Length - 1
                SensorPayload = SensorPayload & Math.DecToHexString(DataFrame.SensorPayload(I)) & " "
            Next I

            Debug.Print(CompletePayload)
            ' Three cases follow: the table has rows and one matches the address (update it), the
            ' table has rows and none matches (append), or the table is empty (write row 0).
            If DataTable.RowCount > 0 Then
                ' Set to True when a row already holds this address, so the append branch below
                ' runs only when no row matched.
                Dim IsNewAddress As Boolean = False
                'cycle through records and see if address is the same, update that record if that is the case
                Dim J As Integer
                ' Every row is checked, so if more than one row held the same address, all of them
                ' would be rewritten.
                For J = 0 To DataTable.RowCount - 1 Step 1
                    ' Exact string match on the hex address built above, so the same sensor always
                    ' maps to the same row.
                    If GetCellData(0, J) = SelectedAddress Then
                        'record for this address exists, update it
                        IsNewAddress = True
                        'message is  Addr, Description, Bat, Counter, sensortype, readings, view, setup
                        'Data Details Tab
                        CellData(1, J, DataFrame.Description)
                        CellData(2, J, DataFrame.NodeID.ToString)
                        CellData(3, J, DataFrame.Firmware.ToString)
                        CellData(4, J, DataFrame.Battery.ToString)
                        CellData(5, J, DataFrame.Counter.ToString)
                        CellData(6, J, DataFrame.SensorType.ToString)
                        CellData(7, J, DataFrame.SensorReadings)
                        ' Fixed link texts. The click handler only acts when a cell in column 8 or
                        ' 9 still reads exactly "View" or "Setup".
                        CellData(8, J, "View")
                        CellData(9, J, "Setup")
                        ' Detail boxes follow only the selected row, so frames from other sensors
                        ' refresh the grid but not the boxes.
                        If SelectedRow = J Then
                            CompletePayloadText.Text = CompletePayload
                            SensorPayloadText.Text = SensorPayload
                            SensorReadingsText.Text = DataFrame.SensorReadings
                        End If

                    End If
                Next J
                If IsNewAddress = False Then
                    ' The row is appended at the end, so RowCount - 1 below points at it.
                    DataTable.Rows.Add()
                    'message is  Addr, Description, Bat, Counter, sensortype, readings,Array of data
                    'Data Details Tab
                    CellData(0, DataTable.RowCount - 1, SelectedAddress)
                    CellData(1, DataTable.RowCount - 1, DataFrame.Description)
                    CellData(2, DataTable.RowCount - 1, DataFrame.NodeID.ToString)
                    CellData(3, DataTable.RowCount - 1, DataFrame.Firmware.ToString)
                    CellData(4, DataTable.RowCount - 1, DataFrame.Battery.ToString)
                    CellData(5, DataTable.RowCount - 1, DataFrame.Counter.ToString)
                    CellData(6, DataTable.RowCount - 1, DataFrame.SensorType.ToString)
                    CellData(7, DataTable.RowCount - 1, DataFrame.SensorReadings)
                    CellData(8, DataTable.RowCount - 1, "View")
                    CellData(9, DataTable.RowCount - 1, "Setup")

                    ' A new sensor always takes over the detail boxes, even when SelectedRow
                    ' points at another row.
                    CompletePayloadText.Text = CompletePayload
                    SensorPayloadText.Text = SensorPayload
                    SensorReadingsText.Text = DataFrame.SensorReadings
                End If
            Else
                ' First sensor seen since the table was empty or cleared, so its index is 0.
                DataTable.Rows.Add()
                'message is  Addr, Description, Bat, Counter, sensortype, readings,Array of data
                'Data Details Tab
                CellData(0, 0, SelectedAddress)
                CellData(1, 0, DataFrame.Description)
                CellData(2, 0, DataFrame.NodeID.ToString)
                CellData(3, 0, DataFrame.Firmware.ToString)
                CellData(4, 0, DataFrame.Battery.ToString)
                CellData(5, 0, DataFrame.Counter.ToString)
                CellData(6, 0, DataFrame.SensorType.ToString)
                CellData(7, 0, DataFrame.SensorReadings)
                CellData(8, 0, "View")
                CellData(9, 0, "Setup")

                CompletePayloadText.Text = CompletePayload
                SensorPayloadText.Text = SensorPayload
                SensorReadingsText.Text = DataFrame.SensorReadings
            End If

        End If
        Debug.Print(" ------------ Timer Stop")
    End Sub
    Public Sub FillRow()

    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        ' Header clicks have row index -1 and must not read cells.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim Address As String
        Dim NodeID As Integer
        Dim SensorType As Integer
        Address = GetCellData(0, e.RowIndex)
        ' Node ID and sensor type come back from the grid text in columns 2 and 6. Int drops any
        ' fraction before CInt.
        NodeID = CInt(Int(GetCellData(2, e.RowIndex)))
        SensorType = CInt(Int(GetCellData(6, e.RowIndex)))
        ' Set for a click in any column, so the next frame for this row refreshes the detail
        ' boxes.
        SelectedRow = e.RowIndex

        ' Column 9 is the Setup link written by the timer.
        If e.ColumnIndex = 9 Then
            If GetCellData(9, e.RowIndex) = "Setup" Then
                'Setup selected

                Timer1.Stop()
                'set modem parameters to factory default
                S3B_API.ModemConfiguration.SetPanID(NCDComponent1, 31693)
                ' SetPanID only stages the value. QueCommand sends it to the modem, so both calls
                ' are needed for the change to take effect.
                S3B_API.ModemConfiguration.QueCommand(NCDComponent1)
                ' The configuration form gets the address, type and node ID read from this row.
                ' The node ID is narrowed to a byte, so it must fit in 0 to 255.
                Dim MyForm As New frmSensorConfiguration
                MyForm.SensorAddress = Address
                MyForm.SensorType = SensorType
                MyForm.SensorNodeID = CByte(NodeID)
                MyForm.NCDComponent1 = Me.NCDComponent1
                MyForm.ShowDialog()
                ' ShowDialog blocks here, so the restore steps below run only after the
                ' configuration form has closed.
                MyForm.Dispose()
                'restore modem parameters
                S3B_API.ModemConfiguration.SetPanID(NCDComponent1, CInt(SetPanID.Value))
                S3B_API.ModemConfiguration.QueCommand(NCDComponent1)
                ' Polling resumes only after the modem is back on the viewer's PAN ID.
                Timer1.Start()
            End If
        End If
        ' Column 8 is the View link. The sensor type chooses which viewer opens.
        If e.ColumnIndex = 8 Then
            'View selected
            If GetCellData(8, e.RowIndex) = "View" Then
                'View selected
                Timer1.Stop()
                ' Each If is checked separately, but only one can match a given type. Types 1 to
                ' 10, 13, 24, 25, 35, 36, 37 and 40 each have a viewer. Any other type opens
                ' nothing, though the timer is still stopped and restarted.
                If SensorType = 1 Then '1
                    Dim MyForm As New frmType1_TemperatureHumidity
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()

                End If
                If SensorType = 2 Then  '2
                    Dim MyForm As New frmType2_2ChannelPushNotification
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()

                End If
                If SensorType = 3 Then '3
                    Dim MyForm As New frmType3_2ChannelADC
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 4 Then '4
                    Dim MyForm As New frmType4_Thermocouple
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 5 Then '5
                    Dim MyForm As New frmType5_GyroMagnetoAcellero
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 6 Then '6
                    Dim MyForm As New frmType6_TemperaturePressure
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 7 Then '7
                    Dim MyForm As New frmType7_ImpactDetection
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If

                If SensorType = 8 Then '8
                    Dim MyForm As New frmType8_Vibration
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 9 Then '9
                    Dim MyForm As New frmType9_Proximity
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If

                If SensorType = 10 Then '10
                    Dim MyForm As New frmType10_LightSensing
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If

                If SensorType = 13 Then '13
                    Dim MyForm As New frmType13_CurrentMonitoring
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 24 Then '24
                    Dim MyForm As New frmType24_ActivityDetection
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 25 Then '25
                    Dim MyForm As New frmType25_AssetMonitoring
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 35 Then '35
                    Dim MyForm As New frmType35_32BitCounter
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 36 Then '36
                    Dim MyForm As New frmType36_Dual16BitCounter
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                If SensorType = 37 Then '37
                    Dim MyForm As New frmType37_7ChPushNotificationADC
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If


                If SensorType = 40 Then '40
                    Dim MyForm As New frmType40_VibrationV2
                    MyForm.SensorAddress = Address
                    MyForm.NCDComponent1 = Me.NCDComponent1
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                End If
                ' Runs after any viewer closes, or at once when no viewer matched.
                Timer1.Start()
            End If
        End If
    End Sub

    Public Sub RaiseForm(ControlPanel As Form)
    End Sub
    Private Sub SetPanID_ValueChanged(sender As Object, e As EventArgs) Handles SetPanID.ValueChanged
        ' Skips clearing while the form is still being built, when the grid holds no sensors yet.
        If Formloading Then
            Exit Sub
        End If
        'Clear the list, new panid so old sensors no longer valid
        ClearUI()
    End Sub

    Private Sub ClearList_Click(sender As Object, e As EventArgs) Handles ClearList.Click
        ClearUI()
    End Sub

    ''' <summary>
    ''' Reading the modem rewrites the PAN ID control, so if the modem's value differs, ValueChanged
    ''' clears the grid.
    ''' </summary>
    Private Sub ReadModem_Click(sender As Object, e As EventArgs) Handles ReadModem.Click
        ReadModemData()

    End Sub

    ''' <summary>
    ''' Only the PAN ID is written. Preamble, encryption and destination shown on the form are never
    ''' sent from here.
    ''' </summary>
    Private Sub WriteModem_Click(sender As Object, e As EventArgs) Handles WriteModem.Click
        ' Same two-step stage-and-queue sequence used in the Setup branch.
        S3B_API.ModemConfiguration.SetPanID(NCDComponent1, CInt(SetPanID.Value))
        S3B_API.ModemConfiguration.QueCommand(NCDComponent1)

    End Sub
    Public Sub ReadModemData()
        ' Writing the control fires SetPanID_ValueChanged when the value differs, which clears the
        ' grid once Formloading is False.
        SetPanID.Value = S3B_API.ModemConfiguration.GetPanID(NCDComponent1)

        SetPreamble.Value = S3B_API.ModemConfiguration.GetPreamble(NCDComponent1)
        Dim EncrypEnabled As Boolean = S3B_API.ModemConfiguration.GetEncryptionEnabled(NCDComponent1)
        If EncrypEnabled Then
            EncryptionEnabled.Checked = True
        Else
            EncryptionEnabled.Checked = False
        End If
        Dim DH As Byte()
        ReDim DH(3)
        ' The arrays set by ReDim are replaced by the returned ones. Each returned array must have
        ' at least four elements, or the indexing below fails.
        DH = S3B_API.ModemConfiguration.GetDestinationHigh(NCDComponent1)
        Dim DL As Byte()
        ReDim DL(3)
        DL = S3B_API.ModemConfiguration.GetDestinationLow(NCDComponent1)
        ' The high four bytes fill AD1 to AD4 and the low four bytes fill AD5 to AD8, most
        ' significant first, matching the order in the address string built in Timer1_Tick.
        AD1.Value = DH(0)
        AD2.Value = DH(1)
        AD3.Value = DH(2)
        AD4.Value = DH(3)
        AD5.Value = DL(0)
        AD6.Value = DL(1)
        AD7.Value = DL(2)
        AD8.Value = DL(3)


    End Sub

    Public Sub ClearUI()
        ' Setting RowCount to 0 removes every row, so the next frame for any sensor takes the
        ' empty-table path and becomes row 0.
        DataTable.RowCount = 0
        SensorReadingsText.Text = ""
        SensorPayloadText.Text = ""
        CompletePayloadText.Text = ""
    End Sub

    Private Sub DefaultPanID_Click(sender As Object, e As EventArgs) Handles DefaultPanID.Click
        ' Changes only the control. The modem keeps its PAN ID until WriteModem is clicked, but
        ' the grid is cleared through ValueChanged if the value changed.
        SetPanID.Value = CDec(32767)
    End Sub
End Class
