''' <summary>
''' Lists wireless sensors heard through the shared controller in a grid, with one row per sensor
''' address, and opens per-type view or setup dialogs from that grid. Loading reads the modem's PAN
''' ID, preamble, encryption flag and destination address into the form's controls. A 3-second timer
''' then polls for one sensor frame per tick and either refreshes the row whose address matches or
''' appends a new one. Clicking a cell records its row as SelectedRow, and the timer mirrors that
''' row's raw and decoded payloads into the text boxes. The timer is stopped while any dialog
''' borrows NCDComponent1, and changing the PAN ID after load clears the grid.
''' </summary>
Public Class frmSensorViewer

    ''' <summary>
    ''' Must be assigned by the opener before the form loads, because Load reads the modem through
    ''' it at once; it is also handed to every dialog this form opens.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Row whose payload text boxes the timer keeps refreshing; it starts at 0, so the first row is
    ''' tracked until a cell is clicked, and ClearUI does not reset it.
    ''' </summary>
    Public SelectedRow As Integer = 0
    ''' <summary>
    ''' Shared, so all instances of the form see the last frame captured. Decoded by Base's library,
    ''' as in 002's copy of this form and in the sensor views (001's decoder has no type 13).
    ''' </summary>
    Public Shared DataFrame As New Global.Base.NCDLib.Wireless.S3B_API.SensorData
    ''' <summary>
    ''' Set False in Load before ReadModemData runs, so the PAN ID values that call writes already
    ''' pass the guard in SetPanID_ValueChanged.
    ''' </summary>
    Public Formloading As Boolean = True  'Stops Temporary pan change errors

    Private Sub frmSensorViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Polling starts before the modem is read, but the first tick comes 3000 ms later on the
        ' UI thread, after ReadModemData has returned.
        Timer1.Interval = 3000
        Timer1.Enabled = True
        Formloading = False
        ReadModemData()
    End Sub
    Private Sub frmfrmSensorViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Stops polling once the form has closed, so no capture runs against the controller
        ' afterwards.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes a grid cell addressed column first, then row, as the DataGridView indexer expects;
    ''' every grid write in this form goes through here.
    ''' </summary>
    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable(x, Y).Value = Dat
    End Sub

    ''' <summary>
    ''' Reads a cell back as text in the same column-then-row order; the timer uses column 0 as the
    ''' sensor key, and the click handler parses columns 2 and 6 as numbers.
    ''' </summary>
    Public Function GetCellData(x As Integer, Y As Integer) As String
        Return CStr(DataTable(x, Y).Value)
    End Function

    ''' <summary>
    ''' Each tick pulls at most one frame, and an invalid frame leaves the grid untouched. Found and
    ''' the payload strings are rebuilt from scratch on every tick, so nothing carries over between
    ''' frames.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim Found As Boolean = False
        Dim AddressCmp As String
        Dim AddressSave As String = ""
        Dim PayloadSave As String = ""
        Dim SensorPayloadSave As String = ""

        Debug.Print("Timer Start ------------ ")
        DataFrame = Global.Base.NCDLib.Wireless.S3B_API.SensorDataCapture(NCDComponent1, "None")
        If DataFrame.Valid Then
            Debug.Print("Address:")
            ' The eight address bytes become two groups of four converted bytes joined by a dash;
            ' this exact string is the row key that is compared against column 0.
            AddressSave = NCDLib.Math.DecToHexString(DataFrame.Addr(0)) & NCDLib.Math.DecToHexString(DataFrame.Addr(1)) & NCDLib.Math.DecToHexString(DataFrame.Addr(2)) & NCDLib.Math.DecToHexString(DataFrame.Addr(3)) & "-" & NCDLib.Math.DecToHexString(DataFrame.Addr(4)) & NCDLib.Math.DecToHexString(DataFrame.Addr(5)) & NCDLib.Math.DecToHexString(DataFrame.Addr(6)) & NCDLib.Math.DecToHexString(DataFrame.Addr(7))

            Debug.Print(AddressSave)

            Debug.Print("Payload:")
            'Convert Payload to String
            For i = 0 To (DataFrame.Data.Length - 1)
                ' Each byte is converted and followed by a space, so a three-byte payload yields
                ' three tokens with a trailing space.
                PayloadSave &= NCDLib.Math.DecToHexString(DataFrame.Data(i)) & " "
            Next i

            Debug.Print("Sensor Payload:")
            'Convert Payload to String
            For i = 0 To (DataFrame.SensorPayload.Length - 1)
                ' Same conversion for the sensor-specific part of the frame, which is shown
                ' separately in SensorPayloadText.
                SensorPayloadSave &= NCDLib.Math.DecToHexString(DataFrame.SensorPayload(i)) & " "
            Next i

            Debug.Print(PayloadSave)

            ' An empty grid skips the search and goes straight to writing row 0.
            If DataTable.RowCount > 0 Then
                For i As Integer = 0 To DataTable.RowCount - 1 Step 1
                    ' The loop does not stop at a match; because rows are only added when no match
                    ' exists, each address normally occupies one row.
                    AddressCmp = GetCellData(0, i)  'Get Sensor Address from existing table

                    If AddressCmp = AddressSave Then
                        'Sensor Already found in Table
                        Found = True
                        CellData(1, i, DataFrame.Description)
                        CellData(2, i, DataFrame.NodeID.ToString)
                        CellData(3, i, DataFrame.Firmware.ToString)
                        CellData(4, i, DataFrame.Battery.ToString)
                        CellData(5, i, DataFrame.Counter.ToString)
                        CellData(6, i, DataFrame.SensorType.ToString)
                        CellData(7, i, DataFrame.SensorReadings)
                        CellData(8, i, "View")
                        CellData(9, i, "Setup")
                        ' Only the selected row feeds the detail boxes, so frames from other
                        ' sensors update their own rows without replacing what the user is
                        ' inspecting.
                        If SelectedRow = i Then
                            CompletePayloadText.Text = PayloadSave
                            SensorPayloadText.Text = SensorPayloadSave
                            SensorReadingsText.Text = DataFrame.SensorReadings
                        End If
                    End If
                Next i
                If Found = False Then
                    ' Rows.Add appends at the end, so RowCount - 1 is the new row's index. A newly
                    ' heard sensor always takes over the detail boxes, even while SelectedRow
                    ' still points at another row.
                    DataTable.Rows.Add()
                    CellData(0, DataTable.RowCount - 1, AddressSave)
                    CellData(1, DataTable.RowCount - 1, DataFrame.Description)
                    CellData(2, DataTable.RowCount - 1, DataFrame.NodeID.ToString)
                    CellData(3, DataTable.RowCount - 1, DataFrame.Firmware.ToString)
                    CellData(4, DataTable.RowCount - 1, DataFrame.Battery.ToString)
                    CellData(5, DataTable.RowCount - 1, DataFrame.Counter.ToString)
                    CellData(6, DataTable.RowCount - 1, DataFrame.SensorType.ToString)
                    CellData(7, DataTable.RowCount - 1, DataFrame.SensorReadings)
                    CellData(8, DataTable.RowCount - 1, "View")
                    CellData(9, DataTable.RowCount - 1, "Setup")
                    CompletePayloadText.Text = PayloadSave
                    SensorPayloadText.Text = SensorPayloadSave
                    SensorReadingsText.Text = DataFrame.SensorReadings
                End If
            Else
                'New Entry
                DataTable.Rows.Add()
                ' Columns follow the same order as above: address key, description, node ID,
                ' firmware, battery, counter, sensor type and readings, then the View and Setup
                ' texts that the click handler checks for.
                CellData(0, 0, AddressSave)
                CellData(1, 0, DataFrame.Description)
                CellData(2, 0, DataFrame.NodeID.ToString)
                CellData(3, 0, DataFrame.Firmware.ToString)
                CellData(4, 0, DataFrame.Battery.ToString)
                CellData(5, 0, DataFrame.Counter.ToString)
                CellData(6, 0, DataFrame.SensorType.ToString)
                CellData(7, 0, DataFrame.SensorReadings)
                CellData(8, 0, "View")
                CellData(9, 0, "Setup")
                CompletePayloadText.Text = PayloadSave
                SensorPayloadText.Text = SensorPayloadSave
                SensorReadingsText.Text = DataFrame.SensorReadings
            End If
        End If
        Debug.Print(" ------------ Timer Stop")
    End Sub

    Public Sub FillRow()
    End Sub

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick
        ' Header clicks report row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim Address As String = GetCellData(0, e.RowIndex)
        ' Int turns the stored node ID and sensor type text back into numbers for the dialogs and
        ' for the type dispatch below.
        Dim NodeID As Integer = Int(GetCellData(2, e.RowIndex))
        Dim SensorType As Integer = Int(GetCellData(6, e.RowIndex))

        ' Any cell click, not only the button columns, moves the detail boxes to this row from its
        ' next frame on.
        SelectedRow = e.RowIndex
        If e.ColumnIndex = 9 Then
            If (GetCellData(9, e.RowIndex) = "Setup") Then
                'Launch Setup Window
                Timer1.Stop()

                'Set Pan ID
                NCDLib.Wireless.S3B_API.ModemConfiguration.SetPanID(NCDComponent1, 31693)
                ' With the timer already stopped, the modem is switched to a fixed PAN ID and the
                ' command is queued before the configuration dialog opens, so no capture runs on
                ' the controller in between.
                NCDLib.Wireless.S3B_API.ModemConfiguration.QueCommand(NCDComponent1)

                Dim frm As New frmSensorConfiguration()

                frm.SensorAddress = Address
                frm.SensorType = SensorType
                frm.SensorNodeID = NodeID
                frm.NCDComponent1 = Me.NCDComponent1
                ' ShowDialog blocks until the dialog closes, so the PAN ID restore below runs only
                ' after configuration is finished.
                frm.ShowDialog()
                frm.Dispose()

                ' Puts the modem back on the PAN ID currently shown in SetPanID before polling
                ' resumes.
                NCDLib.Wireless.S3B_API.ModemConfiguration.SetPanID(NCDComponent1, SetPanID.Value)
                NCDLib.Wireless.S3B_API.ModemConfiguration.QueCommand(NCDComponent1)

                Timer1.Start()
            End If
        End If
        If e.ColumnIndex = 8 Then
            If (GetCellData(8, e.RowIndex)) = "View" Then
                ' Polling stays off for the whole modal view, so only the view form reads from
                ' NCDComponent1.
                Timer1.Stop() 'Turn Off Timer while module in use
                'Launch View module
                If SensorType = 1 Then
                    ' Each listed sensor type maps to its own view form; every branch passes the
                    ' address and controller, shows the form modally and disposes it afterwards.
                    Dim frm As New frmType1_TemperatureHumidity

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 2 Then
                    Dim frm As New frmType2_2ChannelPushNotification

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 3 Then
                    Dim frm As New frmType3_2ChannelADC

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 4 Then
                    Dim frm As New frmType4_Thermocouple

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 5 Then
                    Dim frm As New frmType5_GyroMagnetoAcellero

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 6 Then
                    Dim frm As New frmType6_TemperaturePressure

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 7 Then
                    Dim frm As New frmType7_ImpactDetection

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 8 Then
                    Dim frm As New frmType8_Vibration

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 9 Then
                    Dim frm As New frmType9_Proximity

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 10 Then
                    Dim frm As New frmType10_LightSensing
                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 13 Then
                    Dim frm As New frmType13_CurrentMonitoring

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 24 Then
                    Dim frm As New frmType24_ActivityDetection

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 25 Then
                    Dim frm As New frmType25_AssetMonitoring

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 35 Then
                    Dim frm As New frmType35_32BitCounter

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 36 Then
                    Dim frm As New frmType36_Dual16BitCounter

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 37 Then
                    Dim frm As New frmType37_7ChPushNotificationADC
                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                If SensorType = 40 Then
                    Dim frm As New frmType40_VibrationV2

                    frm.SensorAddress = Address
                    frm.NCDComponent1 = Me.NCDComponent1
                    frm.ShowDialog()
                    frm.Dispose()
                End If
                ' Reached for every type, so a type with no matching branch just restarts polling
                ' without showing anything.
                Timer1.Start()
            End If
        End If
    End Sub

    Public Sub RaiseForm(ControlPanel As Form)
    End Sub

    Private Sub SetPanID_ValueChanged(sender As Object, e As EventArgs) Handles SetPanID.ValueChanged
        ' The guard is true only until Load sets it False; after that, every PAN ID change,
        ' including those from ReadModemData and DefaultPanID_Click, empties the grid and the
        ' detail boxes.
        If Formloading = True Then Exit Sub
        ClearUI()
    End Sub

    Private Sub ClearList_Click(sender As Object, e As EventArgs) Handles ClearList.Click
        ClearUI()
    End Sub

    Private Sub ReadModem_Click(sender As Object, e As EventArgs) Handles ReadModem.Click
        ' The button is disabled during the synchronous read, so it cannot be clicked again while
        ' the retry loop runs.
        ReadModem.Enabled = False
        ReadModemData()
        ReadModem.Enabled = True
    End Sub

    Private Sub WriteModem_Click(sender As Object, e As EventArgs) Handles WriteModem.Click
        WriteModem.Enabled = False
        ' Sends the PAN ID from the control and finishes with ApplyCommand, unlike the Setup path,
        ' which uses QueCommand.
        NCDLib.Wireless.S3B_API.ModemConfiguration.SetPanID(NCDComponent1, SetPanID.Value)
        NCDLib.Wireless.S3B_API.ModemConfiguration.ApplyCommand(NCDComponent1)
        WriteModem.Enabled = True
    End Sub

    Sub ReadModemData()
        ' A reply of 0 counts as no answer. If the modem never answers, RetryCnt climbs 1, 2 … 11
        ' and the loop exits when it passes 10, so there are at most 11 reads.
        Dim RetryCnt As Integer = 0
        Dim Encrypt As Boolean

        Do
            SetPanID.Value = NCDLib.Wireless.S3B_API.ModemConfiguration.GetPanID(NCDComponent1)
            RetryCnt += 1
            Debug.Print("STALL: " & RetryCnt.ToString)

            ' Repaints between attempts, so the form stays drawn while the loop blocks the UI
            ' thread.
            Me.Refresh()
        Loop Until (SetPanID.Value <> 0) Or (RetryCnt > 10)

        ' A zero PAN ID after every attempt means no reply: the user is told, and the form closes
        ' without reading the other settings.
        If SetPanID.Value = 0 Then
            MsgBox("Unable to Communicate with Modem.")
            Me.Close()
            Exit Sub
        End If
        SetPreamble.Value = NCDLib.Wireless.S3B_API.ModemConfiguration.GetPreamble(NCDComponent1)

        Encrypt = NCDLib.Wireless.S3B_API.ModemConfiguration.GetEncryptionEnabled(NCDComponent1)
        If Encrypt = True Then
            EncryptionEnabled.Checked = True
        Else
            EncryptionEnabled.Checked = False
        End If

        ' GetDestinationHigh and GetDestinationLow each supply four bytes that replace these
        ' arrays; AD1 to AD4 take the high part and AD5 to AD8 the low part.
        Dim Address(3) As Byte
        Dim Address2(3) As Byte
        Address = NCDLib.Wireless.S3B_API.ModemConfiguration.GetDestinationHigh(NCDComponent1)
        Address2 = NCDLib.Wireless.S3B_API.ModemConfiguration.GetDestinationLow(NCDComponent1)

        AD1.Value = CInt(Address(0))
        AD2.Value = CInt(Address(1))
        AD3.Value = CInt(Address(2))
        AD4.Value = CInt(Address(3))
        AD5.Value = CInt(Address2(0))
        AD6.Value = CInt(Address2(1))
        AD7.Value = CInt(Address2(2))
        AD8.Value = CInt(Address2(3))

    End Sub
    Public Sub ClearUI()
        ' Setting RowCount to 0 removes all rows, so the next valid frame starts a fresh table at
        ' row 0.
        DataTable.RowCount = 0
        SensorReadingsText.Text = ""
        SensorPayloadText.Text = ""
        CompletePayloadText.Text = ""
    End Sub

    Private Sub DefaultPanID_Click(sender As Object, e As EventArgs) Handles DefaultPanID.Click
        ' Only sets the control, which clears the grid through ValueChanged; nothing reaches the
        ' modem until WriteModem is clicked.
        SetPanID.Value = 32767
    End Sub

    Private Sub Big_CheckedChanged(sender As Object, e As EventArgs) Handles Big.CheckedChanged
        ' Switches the grid between two fixed heights.
        If Big.Checked = False Then
            DataTable.Height = 354
        Else
            DataTable.Height = 598
        End If
    End Sub
End Class
