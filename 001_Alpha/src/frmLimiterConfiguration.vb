' Edits one limiter's settings held in the controller's EEPROM through NCDComponent1, using
' Setup.EEPROM_Read and Setup.EEPROM_Write on 16-byte blocks. StartAddress, set directly or from
' SetLimiter, picks a 32-byte window: FillTableA shows both 16-byte halves in the grid and loads
' the setting controls from the first half, and SaveLimiter writes that first half back, built
' from the grid's Data column and the controls. Timer1 polls the first block every three seconds
' to show the live readings in bytes 0-3, and the feed buttons write test readings into those same
' bytes. MaxSensor, set from LimiterResolution, bounds the limits and readings shown, and
' FormLoading holds back several change handlers until Load has filled the form.
Imports NCDLib
Imports NCDLib.Enterprise
Imports NCDEnterprise

Public Class frmLimiterConfiguration
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' Stays True while Load runs FillTableA, so the StartAddress and LimiterResolution handlers
    ''' and the Feed and Refresh buttons do nothing until the form is filled.
    ''' </summary>
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Highest sensor value for the chosen resolution: LimiterResolution index 0 to 4 gives 255,
    ''' 1023, 4095, 16383 or 65535, that is 2^n-1 for n of 8, 10, 12, 14 and 16.
    ''' </summary>
    Public MaxSensor As Int32 = 65535

    Private Sub frmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Adds 32 rows, one per byte of the two 16-byte blocks that FillTableA writes into rows
        ' 0-15 and 16-31.
        Dim X As Integer = 1
        Do
            DataTable.Rows.Add()
            X += 1
        Loop Until X > 32

        ' FillTableA runs with FormLoading still True, so the resolution handler is skipped and
        ' MaxSensor is still 65535 here; the lines below then set MaxSensor from the loaded
        ' resolution and RefreshLimits re-reads the limits with it.
        FillTableA()
        FormLoading = False

        ' Every 3000 ms the tick handler reads the first block again to update the actual and last
        ' readings.
        Timer1.Interval = 3000
        Timer1.Start()

        If LimiterResolution.SelectedIndex = 0 Then MaxSensor = 255
        If LimiterResolution.SelectedIndex = 1 Then MaxSensor = 1023
        If LimiterResolution.SelectedIndex = 2 Then MaxSensor = 4095
        If LimiterResolution.SelectedIndex = 3 Then MaxSensor = 16383
        If LimiterResolution.SelectedIndex = 4 Then MaxSensor = 65535

        SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"

        RefreshLimits()
    End Sub

    ''' <summary>
    ''' Stopping the timer on Closed ends the periodic EEPROM reads once the form is gone.
    ''' </summary>
    Private Sub frmfrmLimiterConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Closed
        Timer1.Stop()
    End Sub

    Sub FillTableA()

        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        ' The returned array takes the place of the one made by ReDim; a Nothing result leaves the
        ' grid and controls as they were.
        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        Dim MediumMemory As Byte()
        ReDim MediumMemory(15)

        MediumMemory = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value + 16, 16)
        If MemoryLocation IsNot Nothing And MediumMemory IsNot Nothing Then
            Dim X As Integer = 0
            Dim List As Double
            Dim BuildHex As String
            Do
                ' Each row's address is StartAddress plus the row, shown as decimal and hex, so
                ' 5792 shows as "5792-16A0".
                List = StartAddress.Value + X
                BuildHex = Hex(List)
                CellData(0, X, List.ToString + "-" + BuildHex)
                ' Hex gives no leading zero, so a byte of 10 shows as "A" in column 1 and "10" in
                ' column 2.
                CellData(1, X, Hex(MemoryLocation(X)).ToString)
                CellData(2, X, MemoryLocation(X).ToString)
                CellData(3, X, ProXR.Menu.GetDescription(CInt(List)))

                X += 1
            Loop Until X >= 16
            Dim Y As Integer = 0
            Do
                List = StartAddress.Value + Y + 16
                BuildHex = Hex(List)
                CellData(0, Y + 16, List.ToString + "-" + BuildHex)
                CellData(1, Y + 16, Hex(MediumMemory(Y)).ToString)
                CellData(2, Y + 16, MediumMemory(Y).ToString)
                CellData(3, Y + 16, ProXR.Menu.GetDescription(CInt(List)))

                Y += 1
            Loop Until Y >= 16
            ' Type and resolution come from bytes 4 and 5 of the block at StartAddress.
            LimiterType.SelectedIndex = Safe.Limit_Value(MemoryLocation(4), 0, 4)
            LimiterResolution.SelectedIndex = Safe.Limit_Value(MemoryLocation(5), 0, 4)

            ' A limit is two bytes, high byte first. For example, bytes 3 and 232 give 3*256+232 =
            ' 1000. In this method both limits come from the block at StartAddress.
            LowerLimit.Value = Safe.Limit_Value((MemoryLocation(9) * 256) + MemoryLocation(10), 0, MaxSensor)
            UpperLimit.Value = Safe.Limit_Value((MemoryLocation(11) * 256) + MemoryLocation(12), 0, MaxSensor)
            ' The three macro event numbers are read from bytes 13-15 with bounds 0 and 16.
            LowEvent.Value = Safe.Limit_Value(MemoryLocation(13), 0, 16)
            MidEvent.Value = Safe.Limit_Value(MemoryLocation(14), 0, 16)
            UpperEvent.Value = Safe.Limit_Value(MemoryLocation(15), 0, 16)

            ' The limit maximums are set after the values, so the values above were assigned
            ' against whatever maximum the controls held before.
            UpperLimit.Maximum = MaxSensor
            LowerLimit.Maximum = MaxSensor

        End If

    End Sub

    ''' <summary>
    ''' The first index is the grid column (0 address, 1 hex, 2 decimal, 3 description) and the
    ''' second is the row.
    ''' </summary>
    Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable(x, Y).Value = Dat
    End Sub

    Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable(x, Y).Value
    End Function

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        ' Changing the address reloads both blocks and the setting controls, except while Load is
        ' still running.
        If Not FormLoading Then FillTableA()
    End Sub

    Private Sub SetLimiter_ValueChanged(sender As Object, e As EventArgs) Handles SetLimiter.ValueChanged
        ' Each limiter takes 32 bytes from 5792, so limiter 1 starts at 5792 and limiter 3 at
        ' 5792+64=5856; setting StartAddress fires its handler, which reloads the form.
        StartAddress.Value = 5792 + ((SetLimiter.Value * 32) - 32)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        ' Only bytes 0-3 are used here; a failed read keeps the last shown values.
        If MemoryLocation IsNot Nothing Then
            ' Bytes 0-3 of the block at StartAddress are read as the actual and last
            ' readings, high byte first.
            ActualLevel.Value = Safe.Limit_Value((MemoryLocation(0) * 256) + MemoryLocation(1), 0, MaxSensor)
            LastLevel.Value = Safe.Limit_Value((MemoryLocation(2) * 256) + MemoryLocation(3), 0, MaxSensor)
            Actual.Text = ActualLevel.Value.ToString
            Last.Text = LastLevel.Value.ToString
        End If
    End Sub

    Private Sub SaveLimiter_Click(sender As Object, e As EventArgs) Handles SaveLimiter.Click
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)
        ' Read before the loop so the device's current live readings can replace bytes 0-3 of the
        ' grid values.
        Dim Current As Byte() = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        Dim Y As Integer = 0
        Do
            ' The block is built from the Data column, so bytes the form has no control for are
            ' written back as shown, including values typed into the grid, except bytes 0-3, which
            ' are taken from the device when it can be read. Nothing is written if a cell is empty
            ' or holds a value outside 0-255.
            Try
                MemoryLocation(Y) = CByte(GetCellData(2, Y))
            Catch ex As Exception
                Exit Sub
            End Try
            If Y <= 3 And Current IsNot Nothing Then MemoryLocation(Y) = Current(Y)
            Y += 1
        Loop Until Y >= 16

        ' The controls override the grid for bytes 4, 5 and 9-15, so only bytes 6-8 come purely
        ' from the grid.
        MemoryLocation(4) = LimiterType.SelectedIndex
        MemoryLocation(5) = LimiterResolution.SelectedIndex

        ' Each limit is split over two bytes at the positions FillTableA reads as high then low:
        ' 9-10 for the lower limit and 11-12 for the upper.
        MemoryLocation(9) = NCDLib.Math.GetMSB(LowerLimit.Value)
        MemoryLocation(10) = NCDLib.Math.GetLSB(LowerLimit.Value)

        MemoryLocation(11) = NCDLib.Math.GetMSB(UpperLimit.Value)
        MemoryLocation(12) = NCDLib.Math.GetLSB(UpperLimit.Value)

        MemoryLocation(13) = LowEvent.Value
        MemoryLocation(14) = MidEvent.Value
        MemoryLocation(15) = UpperEvent.Value

        ' Only the first 16-byte block is written; bytes StartAddress+16 onward are left
        ' unchanged, and FillTableA then reloads the form from the device.
        Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, MemoryLocation)
        FillTableA()
    End Sub

    Private Sub UpperLimit_ValueChanged(sender As Object, e As EventArgs) Handles UpperLimit.ValueChanged
        ' This moves UpperLimit to one above LowerLimit when it does not exceed it. With lower 255
        ' and upper 250 it ends at 256.
        If Not UpperLimit.Value > LowerLimit.Value Then
            UpperLimit.Value = Safe.Limit_Value(CInt(LowerLimit.Value + 1), 0, MaxSensor)
        End If
    End Sub

    Private Sub LowerLimit_ValueChanged(sender As Object, e As EventArgs) Handles LowerLimit.ValueChanged
        ' Only the two-limit types (2 and 4, the ones that show UpperLimit) keep the lower limit
        ' below the upper.
        If LimiterType.SelectedIndex = 2 Or LimiterType.SelectedIndex = 4 Then
            If Not LowerLimit.Value < UpperLimit.Value Then
                ' Lowering UpperLimit fires UpperLimit_ValueChanged, which then lifts it to
                ' LowerLimit+1, so lower 500 and upper 500 end with upper at 501.
                UpperLimit.Value = Safe.Limit_Value(CInt(UpperLimit.Value - 1), 0, MaxSensor)
            End If
        End If
    End Sub

    Private Sub LimiterType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LimiterType.SelectedIndexChanged

        ' Index 0 hides the whole settings group and leaves the other controls as they were.
        If LimiterType.SelectedIndex = 0 Then
            LimiterSettings.Visible = False
        Else
            LimiterSettings.Visible = True
        End If

        ' Types 1 and 3 use one limit, so only LowerLimit and the low and mid events are shown,
        ' with relabelled captions.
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
        ' FillTableA sets SelectedIndex during Load; Load then computes MaxSensor and calls
        ' RefreshLimits itself.
        If FormLoading Then Exit Sub
        If LimiterResolution.SelectedIndex = 0 Then MaxSensor = 255
        If LimiterResolution.SelectedIndex = 1 Then MaxSensor = 1023
        If LimiterResolution.SelectedIndex = 2 Then MaxSensor = 4095
        If LimiterResolution.SelectedIndex = 3 Then MaxSensor = 16383
        If LimiterResolution.SelectedIndex = 4 Then MaxSensor = 65535

        SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"

        RefreshLimits()

    End Sub

    ''' <summary>
    ''' Reads the first block again and reapplies MaxSensor to the limit and reading controls, using
    ''' the same byte layout as FillTableA.
    ''' </summary>
    Sub RefreshLimits()
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If MemoryLocation IsNot Nothing Then
            LowerLimit.Maximum = MaxSensor
            UpperLimit.Maximum = MaxSensor
            ' The reading maximums are raised to 65535 before the values are set, so a value is
            ' not above a maximum left over from an earlier, smaller resolution, then narrowed to
            ' MaxSensor.
            ActualLevel.Maximum = 65535
            LastLevel.Maximum = 65535

            ActualLevel.Value = Safe.Limit_Value((MemoryLocation(0) * 256) + MemoryLocation(1), 0, MaxSensor)
            LastLevel.Value = Safe.Limit_Value((MemoryLocation(2) * 256) + MemoryLocation(3), 0, MaxSensor)

            ActualLevel.Maximum = MaxSensor
            LastLevel.Maximum = MaxSensor

            LowerLimit.Value = Safe.Limit_Value((MemoryLocation(9) * 256) + MemoryLocation(10), 0, MaxSensor)
            UpperLimit.Value = Safe.Limit_Value((MemoryLocation(11) * 256) + MemoryLocation(12), 0, MaxSensor)
            LowEvent.Value = Safe.Limit_Value(MemoryLocation(13), 0, 16)
            MidEvent.Value = Safe.Limit_Value(MemoryLocation(14), 0, 16)
            UpperEvent.Value = Safe.Limit_Value(MemoryLocation(15), 0, 16)

            SensorMaxLabel.Text = "Sensor Data (Maximum = " & MaxSensor.ToString & ")"

        End If
    End Sub

    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        If DetailView.Checked = False Then
            Me.Width = 788
        Else
            Me.Width = 1069
        End If

    End Sub

    Private Sub EditMacros_Click(sender As Object, e As EventArgs) Handles EditMacros.Click
        Dim Form As New frmMacros
        Form.NCDComponent1 = NCDComponent1
        Form.ShowDialog()

    End Sub

    Private Sub FeedActual_Click(sender As Object, e As EventArgs) Handles FeedActual.Click
        ' Writes TestFeedActual into bytes 0-1 so the device sees a test reading; the grid is
        ' refreshed only when its detail view is shown.
        If FormLoading Then Exit Sub
        ActualFeedTest()
        If DetailView.Checked Then FillTableOnly()
    End Sub

    Private Sub FeedLast_Click(sender As Object, e As EventArgs) Handles FeedLast.Click
        If FormLoading Then Exit Sub
        LastFeedTest()
        If DetailView.Checked Then FillTableOnly()
    End Sub

    ''' <summary>
    ''' Read, change two bytes, then write the whole block back, so the other 14 bytes are rewritten
    ''' as read; nothing is written if the read fails.
    ''' </summary>
    Sub ActualFeedTest()
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If MemoryLocation IsNot Nothing Then
            MemoryLocation(0) = NCDLib.Math.GetMSB(TestFeedActual.Value)
            MemoryLocation(1) = NCDLib.Math.GetLSB(TestFeedActual.Value)

            Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, MemoryLocation)

        End If
    End Sub
    Sub LastFeedTest()
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If MemoryLocation IsNot Nothing Then
            MemoryLocation(2) = NCDLib.Math.GetMSB(TestFeedLast.Value)
            MemoryLocation(3) = NCDLib.Math.GetLSB(TestFeedLast.Value)

            Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, MemoryLocation)

        End If
    End Sub


    Private Sub TestFeedActual_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedActual.ValueChanged
        ' With RTActualFeed checked, each change of the test value is written at once instead of
        ' waiting for the button.
        If RTActualFeed.Checked Then
            ActualFeedTest()
            If DetailView.Checked Then FillTableOnly()
        End If
    End Sub

    Private Sub TestFeedLast_ValueChanged(sender As Object, e As EventArgs) Handles TestFeedLast.ValueChanged
        If RTLastFeed.Checked Then
            LastFeedTest()
            If DetailView.Checked Then FillTableOnly()
        End If
    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading Then Exit Sub
        FillTableOnly()
    End Sub

    ''' <summary>
    ''' Refreshes only grid rows 0-15 from the first block; rows 16-31 and the setting controls keep
    ''' their values.
    ''' </summary>
    Sub FillTableOnly()
        Dim MemoryLocation As Byte()
        ReDim MemoryLocation(15)

        MemoryLocation = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)

        If MemoryLocation IsNot Nothing Then
            Dim Y As Integer = 0
            Dim List As Double
            Dim BuildHex As String

            Do
                List = StartAddress.Value + Y
                BuildHex = Hex(List)
                CellData(0, Y, List.ToString + "-" + BuildHex)
                CellData(1, Y, Hex(MemoryLocation(Y)).ToString)
                CellData(2, Y, MemoryLocation(Y).ToString)
                CellData(3, Y, ProXR.Menu.GetDescription(CInt(List)))
                Y += 1
            Loop Until Y >= 16
        End If
    End Sub

    ''' <summary>
    ''' Each source option shows its own panel and hides the other two.
    ''' </summary>
    Private Sub SourceA_CheckedChanged(sender As Object, e As EventArgs) Handles SourceA.CheckedChanged
        I2CSources.Visible = True
        WirelessSources.Visible = False
        AnalogSources.Visible = False
    End Sub

    Private Sub SourceB_CheckedChanged(sender As Object, e As EventArgs) Handles SourceB.CheckedChanged
        I2CSources.Visible = False
        WirelessSources.Visible = True
        AnalogSources.Visible = False
    End Sub

    Private Sub SourceC_CheckedChanged(sender As Object, e As EventArgs) Handles SourceC.CheckedChanged
        I2CSources.Visible = False
        WirelessSources.Visible = False
        AnalogSources.Visible = True
    End Sub


End Class
