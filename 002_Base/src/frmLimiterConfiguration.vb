' Edits one 16-byte limiter block in the controller's EEPROM. A limiter number picks the block
' address. The block is read into a byte grid and into the type, resolution, limit and event
' controls, and Save rebuilds the block from both and writes it back. MaxSensor comes from the
' chosen resolution and bounds the limit and level controls. A three-second timer rereads the
' block to track the live and last sensor levels, and the test-feed buttons patch only those level
' bytes. FormLoading keeps change handlers idle while Load is still filling the form.
Imports NCDEnterprise
Imports NCDLib.Safe
Imports NCDLib.Math
Imports NCDLib.Enterprise.Setup

Public Class frmLimiterConfiguration
    ''' <summary>
    ''' Load reads EEPROM through this controller, so the caller must assign it before the form is
    ''' shown.
    ''' </summary>
    Public NCDComponent1 As NCDController
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Resolution indexes 0 to 4 map to 255, 1023, 4095, 16383 and 65535. It starts at 65535 until
    ''' Load reads the stored resolution.
    ''' </summary>
    Public MaxSensor As Integer = 65535

    Private Sub frmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' There is one grid row per block byte. FillTableA writes rows 0 to 15 by index, so the
        ' rows must exist before it runs.
        For i = 1 To 16
            DataTable.Rows.Add()
        Next
        FillTableA()
        FormLoading = False
        Timer1.Interval = 3000
        Timer1.Start()
        ' The resolution handler returned early while FormLoading was True, so MaxSensor is
        ' derived here from the index that FillTableA just loaded.
        If LimiterResolution.SelectedIndex = 0 Then MaxSensor = 255
        If LimiterResolution.SelectedIndex = 1 Then MaxSensor = 1023
        If LimiterResolution.SelectedIndex = 2 Then MaxSensor = 4095
        If LimiterResolution.SelectedIndex = 3 Then MaxSensor = 16383
        If LimiterResolution.SelectedIndex = 4 Then MaxSensor = 65535
        SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"
        RefreshLimits()
    End Sub

    ''' <summary>
    ''' Stopping the timer on close ends the periodic EEPROM reads for this form.
    ''' </summary>
    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Closed
        Timer1.Stop()
    End Sub

    Public Sub FillTableA()
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        ' If the read fails, the grid and the controls keep their previous contents.
        If DataArray Is Nothing Then Exit Sub
        For x = 0 To 15
            Dim Position As Double = StartAddress.Value + x
            Dim Hex As String = Conversion.Hex(Position)
            ' Columns are address as decimal-hex, byte in hex, byte in decimal and a description.
            ' For example, address 3088 shows as "3088-C10".
            CellData(0, x, Position.ToString & "-" & Hex)
            CellData(1, x, Conversion.Hex(DataArray(x)).ToString)
            CellData(2, x, DataArray(x).ToString)
            Dim PictureName As String = NCDLib.Enterprise.ProXR.Menu.GetDescription(Position)
            CellData(3, x, PictureName)
        Next
        ' Byte 4 holds the type index and byte 5 the resolution index. Setting the type fires its
        ' handler, which updates which controls are visible.
        LimiterType.SelectedIndex = Limit_Value(DataArray(4), 0, 4)
        LimiterResolution.SelectedIndex = Limit_Value(DataArray(5), 0, 4)

        ' Two bytes form a value high byte first: bytes 3 and 232 give 3*256+232 = 1000.
        ' Limit_Value is then applied with bounds 0 and MaxSensor.
        LowerLimit.Value = Limit_Value(DataArray(9) * 256 + DataArray(10), 0, MaxSensor)
        UpperLimit.Value = Limit_Value(DataArray(11) * 256 + DataArray(12), 0, MaxSensor)
        ' Bytes 13 to 15 are macro event numbers bounded to 0 through 16.
        LowEvent.Value = Limit_Value(DataArray(13), 0, 16)
        MidEvent.Value = Limit_Value(DataArray(14), 0, 16)
        UpperEvent.Value = Limit_Value(DataArray(15), 0, 16)

        UpperLimit.Maximum = MaxSensor
        LowerLimit.Maximum = MaxSensor
    End Sub

    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable(x, Y).Value = Dat
    End Sub

    Public Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable(x, Y).Value
    End Function

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = False Then FillTableA()
    End Sub

    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Limiters sit 16 bytes apart from address 3088. Limiter 1 is at 3088 and limiter 3 at
        ' 3088+48-16 = 3120. The StartAddress change then reloads the block.
        StartAddress.Value = 3088 + ((SetLimiter.Value * 16) - 16)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If DataArray Is Nothing Then Exit Sub
        ' Bytes 0-1 hold the actual level and 2-3 the last level, decoded as in RefreshLimits.
        ' Only these readouts are refreshed on each tick.
        ActualLevel.Value = Limit_Value(DataArray(0) * 256 + DataArray(1), 0, MaxSensor)
        LastLevel.Value = Limit_Value(DataArray(2) * 256 + DataArray(3), 0, MaxSensor)
        Actual.Text = ActualLevel.Value.ToString
        Last.Text = LastLevel.Value.ToString
    End Sub

    Private Sub SaveLimiter_Click(sender As Object, e As EventArgs) Handles SaveLimiter.Click
        Dim DataArray(15) As Byte
        Dim Current() As Byte = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        For x = 0 To 15
            ' The whole block is rebuilt from the grid's Data column. Bytes 0-3 are taken from the
            ' device when it can be read, and bytes 6-8 are written back as they were last shown.
            Try
                ' The Data cell text is converted to a Byte. A non-numeric cell or a value above
                ' 255 raises, and the save is abandoned before anything is written.
                DataArray(x) = GetCellData(2, x)
            Catch ex As Exception
                Exit Sub
            End Try
            If x <= 3 And Current IsNot Nothing Then DataArray(x) = Current(x)
        Next
        ' Control values replace whatever the grid held for the type, resolution, limit and event
        ' bytes.
        DataArray(4) = LimiterType.SelectedIndex
        DataArray(5) = LimiterResolution.SelectedIndex

        ' Each limit is split into high and low bytes, the inverse of the *256 decode used when
        ' reading.
        DataArray(9) = GetMSB(LowerLimit.Value)
        DataArray(10) = GetLSB(LowerLimit.Value)
        DataArray(11) = GetMSB(UpperLimit.Value)
        DataArray(12) = GetLSB(UpperLimit.Value)
        DataArray(13) = LowEvent.Value
        DataArray(14) = MidEvent.Value
        DataArray(15) = UpperEvent.Value
        EEPROM_Write(NCDComponent1, True, StartAddress.Value, DataArray)
        ' The block is reread so the grid and controls show what the device now holds.
        FillTableA()
    End Sub

    Private Sub UpperLimit_ValueChanged(sender As Object, e As EventArgs) Handles UpperLimit.ValueChanged
        ' The upper limit must stay strictly above the lower one. For example, with lower at 100
        ' and upper set to 90, upper becomes 101. When lower equals MaxSensor, the bounded result
        ' equals the current value, so no further change event fires.
        If UpperLimit.Value > LowerLimit.Value Then Exit Sub
        ' Setting Value here re-enters this handler. The upper limit is moved to one above the
        ' lower limit.
        UpperLimit.Value = Limit_Value(LowerLimit.Value + 1, 0, MaxSensor)
    End Sub

    Private Sub LowerLimit_ValueChanged(sender As Object, e As EventArgs) Handles LowerLimit.ValueChanged
        ' This check runs only for the two-limit types 2 and 4. With lower raised to 200 and upper
        ' at 150, upper drops to 149. That fires the UpperLimit handler, which then sets upper to
        ' 201.
        If (LimiterType.SelectedIndex = 2 Or LimiterType.SelectedIndex = 4) Then
            If LowerLimit.Value < UpperLimit.Value Then Exit Sub
            UpperLimit.Value = Limit_Value(UpperLimit.Value - 1, 0, MaxSensor)
        End If
    End Sub

    Private Sub LimiterType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LimiterType.SelectedIndexChanged
        ' Index 0 hides all settings. Types 1 and 3 use a single limit and two events, while 2 and
        ' 4 use both limits and three events.
        If LimiterType.SelectedIndex = 0 Then LimiterSettings.Visible = False Else LimiterSettings.Visible = True
        If LimiterType.SelectedIndex = 1 Or LimiterType.SelectedIndex = 3 Then
            UpperLimit.Visible = False
            UpperLimitLabel.Visible = False
            LowerLimitLabel.Text = "Limit"
            UpperEvent.Visible = False
            UpperEventLabel.Visible = False
            MidEventLabel.Text = "Upper Limit Macro Event"
        End If
        If LimiterType.SelectedIndex = 2 Or LimiterType.SelectedIndex = 4 Then
            UpperLimit.Visible = True
            UpperLimitLabel.Visible = True
            LowerLimitLabel.Text = "Lower Limit"
            UpperEvent.Visible = True
            UpperEventLabel.Visible = True
            MidEventLabel.Text = "Mid Limit Macro Event"
        End If
    End Sub

    Private Sub LimiterResolution_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LimiterResolution.SelectedIndexChanged
        If FormLoading = True Then Exit Sub
        If LimiterResolution.SelectedIndex = 0 Then MaxSensor = 255
        If LimiterResolution.SelectedIndex = 1 Then MaxSensor = 1023
        If LimiterResolution.SelectedIndex = 2 Then MaxSensor = 4095
        If LimiterResolution.SelectedIndex = 3 Then MaxSensor = 16383
        If LimiterResolution.SelectedIndex = 4 Then MaxSensor = 65535
        SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"
        ' RefreshLimits rereads the device, so unsaved limit and event edits are replaced by
        ' stored values.
        RefreshLimits()
    End Sub

    Public Sub RefreshLimits()
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If DataArray Is Nothing Then Exit Sub
        LowerLimit.Maximum = MaxSensor
        UpperLimit.Maximum = MaxSensor
        ' The level readouts are widened to the full 16-bit range before their values are set,
        ' then narrowed to MaxSensor.
        ActualLevel.Maximum = 65535
        LastLevel.Maximum = 65535
        ActualLevel.Value = Limit_Value(DataArray(0) * 256 + DataArray(1), 0, MaxSensor)
        LastLevel.Value = Limit_Value(DataArray(2) * 256 + DataArray(3), 0, MaxSensor)
        ActualLevel.Maximum = MaxSensor
        LastLevel.Maximum = MaxSensor
        LowerLimit.Value = Limit_Value(DataArray(9) * 256 + DataArray(10), 0, MaxSensor)
        UpperLimit.Value = Limit_Value(DataArray(11) * 256 + DataArray(12), 0, MaxSensor)
        LowEvent.Value = Limit_Value(DataArray(13), 0, 16)
        MidEvent.Value = Limit_Value(DataArray(14), 0, 16)
        UpperEvent.Value = Limit_Value(DataArray(15), 0, 16)
        SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"
    End Sub

    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        ' The wide layout shows the byte grid beside the settings.
        If DetailView.Checked = False Then Width = 540 Else Width = 1045
    End Sub

    Private Sub EditMacros_Click(sender As Object, e As EventArgs) Handles EditMacros.Click
        Dim MyForm As New frmMacros
        ' The macro editor shares this form's controller connection.
        MyForm.NCDComponent1 = NCDComponent1
        MyForm.ShowDialog()
    End Sub

    Private Sub FeedActual_Click(sender As Object, e As EventArgs) Handles FeedActual.Click
        If FormLoading = True Then Exit Sub
        ' The grid is rewritten only when it is visible. The controls are left untouched.
        ActualFeedTest()
        If DetailView.Checked = True Then
            FillTableOnly()
        End If
    End Sub

    Private Sub FeedLast_Click(sender As Object, e As EventArgs) Handles FeedLast.Click
        If FormLoading = True Then Exit Sub
        LastFeedTest()
        If DetailView.Checked = True Then FillTableOnly()
    End Sub

    ''' <summary>
    ''' This is a read-modify-write: only bytes 0 and 1 change, and the other 14 bytes are written
    ''' back as read.
    ''' </summary>
    Public Sub ActualFeedTest()
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If DataArray Is Nothing Then Exit Sub
        DataArray(0) = GetMSB(TestFeedActual.Value)
        DataArray(1) = GetLSB(TestFeedActual.Value)
        EEPROM_Write(NCDComponent1, True, StartAddress.Value, DataArray)
    End Sub

    Public Sub LastFeedTest()
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If DataArray Is Nothing Then Exit Sub
        DataArray(2) = GetMSB(TestFeedLast.Value)
        DataArray(3) = GetLSB(TestFeedLast.Value)
        EEPROM_Write(NCDComponent1, True, StartAddress.Value, DataArray)
    End Sub

    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedActual.ValueChanged
        ' With the real-time box checked, every change of the test value writes to EEPROM at once.
        If RTActualFeed.Checked = False Then Exit Sub
        ActualFeedTest()
        If DetailView.Checked = True Then FillTableOnly()
    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedLast.ValueChanged
        If RTLastFeed.Checked = False Then Exit Sub
        LastFeedTest()
        If DetailView.Checked = True Then FillTableOnly()
    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = False Then FillTableOnly()
    End Sub

    ''' <summary>
    ''' This repeats the grid fill of FillTableA but leaves the settings controls alone, so unsaved
    ''' edits in them are kept.
    ''' </summary>
    Public Sub FillTableOnly()
        Dim DataArray(15) As Byte
        DataArray = EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If DataArray Is Nothing Then Exit Sub
        For x = 0 To 15
            Dim Position As Double = StartAddress.Value + x
            Dim Hex As String = Conversion.Hex(Position)
            CellData(0, x, Position.ToString & "-" & Hex)
            CellData(1, x, Conversion.Hex(DataArray(x)).ToString)
            CellData(2, x, DataArray(x).ToString)
            Dim PictureName As String = NCDLib.Enterprise.ProXR.Menu.GetDescription(Position)
            CellData(3, x, PictureName)
        Next
    End Sub
End Class
