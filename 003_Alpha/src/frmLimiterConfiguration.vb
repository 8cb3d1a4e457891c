Imports NCDEnterprise 'Import the Main NCD Library

Public Class frmLimiterConfiguration
    Inherits Form

    'Local Variables
    Public NCDComponent1 As NCDController 'This sets the serial port that was specified in the main form.
    ''' <summary>
    ''' Handlers that touch the controller exit while this is True. It is cleared after the first
    ''' table fill in Load.
    ''' </summary>
    Public FormLoading As Boolean = true 'This prevents events from happening too early or too many times
    Public MaxSensor As Integer = 65535

    Private Sub frmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Most of this function reads the memory of the controller and places it in the data table for the user to see.
        For x As Integer = 1 To 16
            ' There is one row per byte of the 16-byte block. CellData addresses rows 0-15, so the
            ' rows must exist before the first fill.
            DataTable.Rows.Add()
        Next

        'Fill out the table
        FillTableA()

        ' FillTableA runs while FormLoading is still True, so setting LimiterResolution does not
        ' run its handler. MaxSensor is still 65535 while the limits are loaded, and RefreshLimits
        ' below reloads them with the real range.
        FormLoading = False

        ' This overrides the designer's 5000 ms, so the sensor bytes are polled every 3 seconds.
        Timer1.Interval = 3000
        Timer1.Start()

        ' The maximum is 2^bits - 1 for the selected resolution, e.g. index 2 is 12 bits, giving
        ' 4095.
        If LimiterResolution.SelectedIndex = 0 Then
            MaxSensor = 255
        End If

        If LimiterResolution.SelectedIndex = 1 Then
            MaxSensor = 1023
        End If

        If LimiterResolution.SelectedIndex = 2 Then
            MaxSensor = 4095
        End If

        If LimiterResolution.SelectedIndex = 3 Then
            MaxSensor = 16383
        End If

        If LimiterResolution.SelectedIndex = 4 Then
            MaxSensor = 65535
        End If

        SensorMaxLabel.Text = "Sensor Data (Maximum = " + CStr(MaxSensor) + ")"
        RefreshLimits()
    End Sub

    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Closed
        ' The timer is stopped so no tick reads the controller after the form closes.
        Timer1.Stop()
    End Sub
    Public Sub FillTableA()

        'Read the correct registers
        Dim ArrayOfData(15) As Byte
        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If Not ArrayOfData Is Nothing Then
            Dim hexText As String
            For x As Integer = 0 To 15
                ' The address is shown in decimal and hex, e.g. 3088 gives "3088-C10".
                Dim y As Double = CDbl(StartAddress.Value + x)
                hexText = Hex(y)
                CellData(0, x, y.ToString() + "-" + hexText)
                CellData(1, x, Hex(ArrayOfData(x)).ToString())
                CellData(2, x, ArrayOfData(x).ToString())
                CellData(3, x, NCDLib.Enterprise.ProXR.Menu.GetDescription(y)) 'Pull the description from the functions.
            Next
            ' The range 0-4 matches the five entries of the LimiterType list.
            LimiterType.SelectedIndex = NCDLib.Safe.Limit_Value(ArrayOfData(4), 0, 4)
            LimiterResolution.SelectedIndex = NCDLib.Safe.Limit_Value(ArrayOfData(5), 0, 4)
            ' Limits are stored high byte first, e.g. bytes 3 and 232 give 3 * 256 + 232 = 1000.
            LowerLimit.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(9) * 256 + ArrayOfData(10))), 0, MaxSensor)
            UpperLimit.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(11) * 256 + ArrayOfData(12))), 0, MaxSensor)
            LowEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(13)), 0, 32)
            MidEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(14)), 0, 32)
            UpperEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(15)), 0, 32)
            UpperLimit.Maximum = MaxSensor
            LowerLimit.Maximum = MaxSensor
        End If
    End Sub
    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable.Item(x, Y).Value = Dat 'Set the Value of the Cell
    End Sub
    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        Return CStr(DataTable.Item(x, Y).Value) 'Get the Value of the Cell
    End Function
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Each limiter owns a 16-byte block starting at 3088, so limiter 1 maps to 3088 and
        ' limiter 32 to 3088 + 512 - 16 = 3584. This steps in 16s to match StartAddress.Increment.
        StartAddress.Value = 3088 + ((SetLimiter.Value * 16) - 16)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'Read the correct registers
        Dim ArrayOfData(15) As Byte
        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not ArrayOfData Is Nothing Then
            'read the actual data and put it in the progress bar to see!
            ActualLevel.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(0) * 256 + ArrayOfData(1))), 0, MaxSensor)
            LastLevel.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(2) * 256 + ArrayOfData(3))), 0, MaxSensor)
            Actual.Text = ActualLevel.Value.ToString
            Last.Text = LastLevel.Value.ToString
        End If
    End Sub

    Private Sub SaveLimiter_Click(sender As Object, e As EventArgs) Handles SaveLimiter.Click
        'Save the limiter values to the EEPROM
        Dim ArrayOfData(15) As Byte
        Dim Current() As Byte = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        'Load up the data array for sending
        For y As Integer = 0 To 15
            ' Bytes 0-3 are taken from the controller when it can be read, and bytes 6-8 go back
            ' as last shown in the Data column. Nothing is written if a cell is empty or holds a
            ' value outside 0-255.
            Try
                ArrayOfData(y) = GetCellData(2, y)
            Catch ex As Exception
                Exit Sub
            End Try
            If y <= 3 And Current IsNot Nothing Then ArrayOfData(y) = Current(y)
        Next

        'Set the byte values for the limits
        ArrayOfData(4) = LimiterType.SelectedIndex
        ArrayOfData(5) = LimiterResolution.SelectedIndex
        ArrayOfData(9) = NCDLib.Math.GetMSB(LowerLimit.Value)
        ArrayOfData(10) = NCDLib.Math.GetLSB(LowerLimit.Value)
        ArrayOfData(11) = NCDLib.Math.GetMSB(UpperLimit.Value)
        ArrayOfData(12) = NCDLib.Math.GetLSB(UpperLimit.Value)
        ArrayOfData(13) = LowEvent.Value
        ArrayOfData(14) = MidEvent.Value
        ArrayOfData(15) = UpperEvent.Value

        'Send the data to the EEPROM module
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, ArrayOfData)

        'Refresh the table
        FillTableA()
    End Sub

    Private Sub UpperLimit_ValueChanged(sender As Object, e As EventArgs) Handles UpperLimit.ValueChanged
        'Do not allow you to put a lower limit higher than the upper limit
        If UpperLimit.Value <= LowerLimit.Value Then
            UpperLimit.Value = NCDLib.Safe.Limit_Value(CInt(LowerLimit.Value + 1), 0, MaxSensor)
        End If
    End Sub

    Private Sub LowerLimit_ValueChanged(sender As Object, e As EventArgs) Handles LowerLimit.ValueChanged
        'If this is a High low limiter, then do not allow you to put an upper limit less then low limit
        If LimiterType.SelectedIndex = 2 Or LimiterType.SelectedIndex = 4 Then
            If Not (LowerLimit.Value < UpperLimit.Value) Then
                UpperLimit.Value = NCDLib.Safe.Limit_Value(CInt(LowerLimit.Value + 1), 0, MaxSensor)
            End If
        End If
    End Sub

    Private Sub LimiterType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LimiterType.SelectedIndexChanged
        If LimiterType.SelectedIndex = 0 Then
            LimiterSettings.Visible = False
        Else
            LimiterSettings.Visible = True
        End If

        ' Single-limit types hide the upper limit and its event. The mid event is relabelled to
        ' act as the upper-limit event.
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

        If LimiterResolution.SelectedIndex = 0 Then
            MaxSensor = 255
        End If

        If LimiterResolution.SelectedIndex = 1 Then
            MaxSensor = 1023
        End If

        If LimiterResolution.SelectedIndex = 2 Then
            MaxSensor = 4095
        End If

        If LimiterResolution.SelectedIndex = 3 Then
            MaxSensor = 16383
        End If

        If LimiterResolution.SelectedIndex = 4 Then
            MaxSensor = 65535
        End If

        SensorMaxLabel.Text = "Sensor Data (Maximum = " + CStr(MaxSensor) + ")"
        RefreshLimits()

    End Sub

    Public Sub RefreshLimits()
        'Set the limiter controls to find the current values
        Dim ArrayOfData(15) As Byte
        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not ArrayOfData Is Nothing Then

            LowerLimit.Maximum = MaxSensor
            UpperLimit.Maximum = MaxSensor

            ' The bars are widened to 65535 before their values are set. A larger MaxSensor than
            ' the previous Maximum would otherwise put the value out of range. The bars are
            ' narrowed to MaxSensor afterwards.
            ActualLevel.Maximum = 65535
            LastLevel.Maximum = 65535
            ActualLevel.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(0) * 256 + ArrayOfData(1))), 0, MaxSensor)
            LastLevel.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(2) * 256 + ArrayOfData(3))), 0, MaxSensor)

            ActualLevel.Maximum = MaxSensor
            LastLevel.Maximum = MaxSensor


            LowerLimit.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(9) * 256 + ArrayOfData(10))), 0, MaxSensor)
            UpperLimit.Value = NCDLib.Safe.Limit_Value(CInt((ArrayOfData(11) * 256 + ArrayOfData(12))), 0, MaxSensor)
            LowEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(13)), 0, 32)
            MidEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(14)), 0, 32)
            UpperEvent.Value = NCDLib.Safe.Limit_Value(CInt(ArrayOfData(15)), 0, 32)
            SensorMaxLabel.Text = "Sensor Data (Maximum = " + CStr(MaxSensor) + ")"
        End If
    End Sub

    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        'This changes the size of the window when it is opened and closed.
        If DetailView.Checked = False Then
            ' At 540 the window ends before the table, which starts at x = 529, so the table is
            ' hidden. At 1045 it is shown.
            Me.Width = 540
        Else
            Me.Width = 1045

        End If
    End Sub

    Private Sub EditMacros_Click(sender As Object, e As EventArgs) Handles EditMacros.Click
        'Edit the macro definitions
        Dim frmMacros As New frmMacros
        frmMacros.NCDComponent1 = NCDComponent1
        ' The dialog is modal and uses the same controller connection as this form.
        frmMacros.ShowDialog()

    End Sub

    Private Sub FeedActual_Click(sender As Object, e As EventArgs) Handles FeedActual.Click
        If FormLoading = True Then Exit Sub
        ActualFeedTest()

        'Refresh the table if detail view is checked
        If DetailView.Checked = True Then
            ' Only the table is refreshed, so unsaved edits in the limiter controls are kept.
            FillTableOnly()
        End If
    End Sub

    Private Sub FeedLast_Click(sender As Object, e As EventArgs) Handles FeedLast.Click
        If FormLoading = True Then Exit Sub
        LastFeedTest()

        'Refresh the table if detail view is checked
        If DetailView.Checked = True Then
            FillTableOnly()
        End If
    End Sub

    Public Sub ActualFeedTest()
        'Save the limiter values to the EEPROM
        Dim ArrayOfData(15) As Byte

        ' The whole block is read and written back with only bytes 0-1 replaced, so the other
        ' bytes keep the controller's current contents. Nothing is written if the read returns
        ' Nothing.
        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not ArrayOfData Is Nothing Then
            'Load up the data array for sending
            ArrayOfData(0) = NCDLib.Math.GetMSB(TestFeedActual.Value)
            ArrayOfData(1) = NCDLib.Math.GetLSB(TestFeedActual.Value)

            'Send the data to the EEPROM module
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, ArrayOfData)

        End If
    End Sub

    Public Sub LastFeedTest()
        'Save the limiter values to the EEPROM
        Dim ArrayOfData(15) As Byte

        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If Not ArrayOfData Is Nothing Then
            'Load up the data array for sending
            ArrayOfData(2) = NCDLib.Math.GetMSB(TestFeedLast.Value)
            ArrayOfData(3) = NCDLib.Math.GetLSB(TestFeedLast.Value)

            'Send the data to the EEPROM module
            NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, ArrayOfData)
        End If

    End Sub

    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedActual.ValueChanged
        If RTActualFeed.Checked = True Then
            ActualFeedTest()

            'Refresh the table if detail view is checked
            If DetailView.Checked = True Then
                FillTableOnly()
            End If
        End If
    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedLast.ValueChanged
        If RTLastFeed.Checked = True Then
            LastFeedTest()

            'Refresh the table if detail view is checked
            If DetailView.Checked = True Then
                FillTableOnly()
            End If
        End If
    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = True Then Exit Sub
        FillTableOnly()

    End Sub

    Public Sub FillTableOnly()
        'Read the correct registers
        Dim ArrayOfData(15) As Byte
        ArrayOfData = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If Not ArrayOfData Is Nothing Then
            Dim hexText As String
            For x As Integer = 0 To 15
                Dim y As Double = CDbl(StartAddress.Value + x)
                hexText = Hex(y)
                CellData(0, x, y.ToString() + "-" + hexText)
                CellData(1, x, Hex(ArrayOfData(x)).ToString())
                CellData(2, x, ArrayOfData(x).ToString())
                CellData(3, x, NCDLib.Enterprise.ProXR.Menu.GetDescription(y)) 'Pull the description from the functions.
            Next
        End If
    End Sub

End Class
