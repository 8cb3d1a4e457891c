''' <summary>
''' Reads a 16-byte block of a controller's EEPROM, starting at the StartAddress value, and shows it
''' in a 16-row grid and in the timer controls. Each grid row gives the address in decimal and hex,
''' the byte in hex and decimal, and a description. Byte 0 holds mode flags, bytes 1 to 3 hold
''' hours, minutes and quarter seconds, byte 7 holds a command length, and bytes 8 to 15 hold
''' command bytes. Editing a control calls RefreshUI, which rewrites the grid's hex and decimal
''' columns, and the save buttons write the grid's decimal column back to EEPROM. The timer buttons
''' send pause, resume, load-run or clear requests for one timer or for all, then show the last
''' exchanged strings.
''' </summary>
Public Class frmRelayTimers
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Starts True so the StartAddress, CommandLength and Refresh handlers do nothing until Load
    ''' has filled the grid. The other control handlers ignore this flag and call RefreshUI even
    ''' during loading.
    ''' </summary>
    Public FormLoading As Boolean = True

    Private Sub frmRelayTimers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim RowCount As Integer
        ' The grid gets exactly 16 rows, one per EEPROM byte. FillTableA, FillRow and both save
        ' loops index rows 0 to 15 and would fail on a grid with fewer rows.
        For RowCount = 1 To 16
            DataTable.Rows.Add()
        Next
        ' This runs before FormLoading is cleared, so the CommandLength handler is skipped during
        ' this first fill. Handlers for the other controls still call RefreshUI.
        FillTableA()
        FormLoading = False
    End Sub

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading Then Exit Sub
        FillTableA()
    End Sub



    Public Sub FillTableA()
        ' The empty array is replaced by whatever EEPROM_Read returns. A Nothing result leaves the
        ' grid and controls unchanged.
        Dim templist() As Byte = New Byte(15) {}
        templist = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, CInt(StartAddress.Value), 16)
        If templist Is Nothing Then Exit Sub

        Dim counter As Integer
        For counter = 0 To 15
            ' For example, StartAddress 1040 and counter 3 give 1043, which Hex turns into "413",
            ' so column 0 shows "1043-413".
            Dim RowValue As Double = StartAddress.Value + counter
            Dim HexString As String = Hex(RowValue)
            CellData(0, counter, RowValue.ToString & "-" & HexString)
            CellData(1, counter, Hex(templist(counter)).ToString)
            CellData(2, counter, templist(counter).ToString)
            CellData(3, counter, NCDLib.Enterprise.ProXR.Menu.GetDescription(RowValue))
        Next

        ' Each stored byte is capped to its control's maximum (minutes 0 to 59, quarter seconds 0 to
        ' 239, length 0 to 8), because NumericUpDown rejects a Value outside Minimum..Maximum.
        ' Each assignment also fires RefreshUI, which rewrites the grid from the controls.
        SetHours.Value = System.Math.Min(CDec(templist(1)), SetHours.Maximum)
        SetMinutes.Value = System.Math.Min(CDec(templist(2)), SetMinutes.Maximum)
        SetSeconds.Value = System.Math.Min(CDec(templist(3)), SetSeconds.Maximum)
        ' The length is assigned before the command bytes. After loading, its handler reveals
        ' Command1 up to CommandN for that length.
        CommandLength.Value = System.Math.Min(CDec(templist(7)), CommandLength.Maximum)
        Command1.Value = System.Math.Min(CDec(templist(8)), Command1.Maximum)
        Command2.Value = System.Math.Min(CDec(templist(9)), Command2.Maximum)
        Command3.Value = System.Math.Min(CDec(templist(10)), Command3.Maximum)
        Command4.Value = System.Math.Min(CDec(templist(11)), Command4.Maximum)
        Command5.Value = System.Math.Min(CDec(templist(12)), Command5.Maximum)
        Command6.Value = System.Math.Min(CDec(templist(13)), Command6.Maximum)
        Command7.Value = System.Math.Min(CDec(templist(14)), Command7.Maximum)
        Command8.Value = System.Math.Min(CDec(templist(15)), Command8.Maximum)

        ' Only bit 0 (1, pause), bit 7 (128, auto start) and bit 6 (64, auto restart) are read.
        ' For example, 193 = 128 + 64 + 1 checks all three boxes. Any other bits are dropped when
        ' RefreshUI rebuilds byte 0.
        Dim ByteValue As Byte = templist(0)
        If (ByteValue And 1) = 1 Then PauseTimer.Checked = True Else PauseTimer.Checked = False
        If (ByteValue And 128) = 128 Then AutoStart.Checked = True Else AutoStart.Checked = False
        If (ByteValue And 64) = 64 Then AutoRestart.Checked = True Else AutoRestart.Checked = False
    End Sub

    ''' <summary>
    ''' Only the hex and decimal columns change, so column 0 (address) and column 3 (description)
    ''' keep what FillTableA wrote.
    ''' </summary>
    Public Sub FillRow(ByVal Row As Integer, ByVal Dat As Byte)
        CellData(1, Row, Hex(Dat).ToString)
        CellData(2, Row, Dat.ToString)
    End Sub

    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub

    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading Then Exit Sub
        FillTableA()
    End Sub

    ''' <summary>
    ''' Each timer owns a 16-byte block at 1024 + 16 × SetTimer, so timer 1 maps to 1040 and timer
    ''' 32 to 1536. A value outside 1 to 32 leaves StartAddress unchanged. A real change fires
    ''' StartAddress_ValueChanged, which reloads the block once loading is over.
    ''' </summary>
    Private Sub SetTimer_ValueChanged(sender As Object, e As EventArgs) Handles SetTimer.ValueChanged
        Select Case SetTimer.Value
            Case 1
                StartAddress.Value = 1040
            Case 2
                StartAddress.Value = 1056
            Case 3
                StartAddress.Value = 1072
            Case 4
                StartAddress.Value = 1088
            Case 5
                StartAddress.Value = 1104
            Case 6
                StartAddress.Value = 1120
            Case 7
                StartAddress.Value = 1136
            Case 8
                StartAddress.Value = 1152
            Case 9
                StartAddress.Value = 1168
            Case 10
                StartAddress.Value = 1184
            Case 11
                StartAddress.Value = 1200
            Case 12
                StartAddress.Value = 1216
            Case 13
                StartAddress.Value = 1232
            Case 14
                StartAddress.Value = 1248
            Case 15
                StartAddress.Value = 1264
            Case 16
                StartAddress.Value = 1280
            Case 17
                StartAddress.Value = 1296
            Case 18
                StartAddress.Value = 1312
            Case 19
                StartAddress.Value = 1328
            Case 20
                StartAddress.Value = 1344
            Case 21
                StartAddress.Value = 1360
            Case 22
                StartAddress.Value = 1376
            Case 23
                StartAddress.Value = 1392
            Case 24
                StartAddress.Value = 1408
            Case 25
                StartAddress.Value = 1424
            Case 26
                StartAddress.Value = 1440
            Case 27
                StartAddress.Value = 1456
            Case 28
                StartAddress.Value = 1472
            Case 29
                StartAddress.Value = 1488
            Case 30
                StartAddress.Value = 1504
            Case 31
                StartAddress.Value = 1520
            Case 32
                StartAddress.Value = 1536
        End Select
    End Sub

    Private Sub CommandLength_ValueChanged(sender As Object, e As EventArgs) Handles CommandLength.ValueChanged
        If FormLoading Then Exit Sub
        RefreshUI()
    End Sub

    ''' <summary>
    ''' All eight command rows are hidden first, and then only the first CommandLength of them are
    ''' shown. With a length of 3, rows 8 to 10 take Command1 to Command3 and rows 11 to 15 are
    ''' written as 0.
    ''' </summary>
    Public Sub RefreshUI()
        Command1.Visible = False
        Byte1.Visible = False
        Command2.Visible = False
        Byte2.Visible = False
        Command3.Visible = False
        Byte3.Visible = False
        Command4.Visible = False
        Byte4.Visible = False
        Command5.Visible = False
        Byte5.Visible = False
        Command6.Visible = False
        Byte6.Visible = False
        Command7.Visible = False
        Byte7.Visible = False
        Command8.Visible = False
        Byte8.Visible = False

        ' Rebuilds the mode byte from the three check boxes, using the same bit weights that
        ' FillTableA reads.
        Dim TimerMode As Byte = 0
        If AutoStart.Checked Then TimerMode = TimerMode + 128
        If AutoRestart.Checked Then TimerMode = TimerMode + 64
        If PauseTimer.Checked Then TimerMode = TimerMode + 1
        FillRow(0, TimerMode)

        FillRow(1, CByte(SetHours.Value))
        FillRow(2, CByte(SetMinutes.Value))
        FillRow(3, CByte(SetSeconds.Value))

        ' Rows 4 to 6 are never written here, so they keep their last loaded or saved values.
        FillRow(7, CByte(CommandLength.Value))

        If CommandLength.Value >= 1 Then
            Command1.Visible = True
            Byte1.Visible = True
            FillRow(8, CByte(Command1.Value))
        Else
            FillRow(8, &H0)
        End If

        If CommandLength.Value >= 2 Then
            Command2.Visible = True
            Byte2.Visible = True
            FillRow(9, CByte(Command2.Value))
        Else
            FillRow(9, &H0)
        End If

        If CommandLength.Value >= 3 Then
            Command3.Visible = True
            Byte3.Visible = True
            FillRow(10, CByte(Command3.Value))
        Else
            FillRow(10, &H0)
        End If

        If CommandLength.Value >= 4 Then
            Command4.Visible = True
            Byte4.Visible = True
            FillRow(11, CByte(Command4.Value))
        Else
            FillRow(11, &H0)
        End If

        If CommandLength.Value >= 5 Then
            Command5.Visible = True
            Byte5.Visible = True
            FillRow(12, CByte(Command5.Value))
        Else
            FillRow(12, &H0)
        End If

        If CommandLength.Value >= 6 Then
            Command6.Visible = True
            Byte6.Visible = True
            FillRow(13, CByte(Command6.Value))
        Else
            FillRow(13, &H0)
        End If

        If CommandLength.Value >= 7 Then
            Command7.Visible = True
            Byte7.Visible = True
            FillRow(14, CByte(Command7.Value))
        Else
            FillRow(14, &H0)
        End If

        If CommandLength.Value >= 8 Then
            Command8.Visible = True
            Byte8.Visible = True
            FillRow(15, CByte(Command8.Value))
        Else
            FillRow(15, &H0)
        End If

        ' SetSeconds counts quarter seconds, so 10 is shown as "2.5 Seconds". Hours and minutes
        ' are not included in this total.
        TotalSeconds.Text = (CDbl(SetSeconds.Value) * 0.25).ToString & " Seconds"
    End Sub

    Private Sub Command1_ValueChanged(sender As Object, e As EventArgs) Handles Command1.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command2_ValueChanged(sender As Object, e As EventArgs) Handles Command2.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command3_ValueChanged(sender As Object, e As EventArgs) Handles Command3.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command4_ValueChanged(sender As Object, e As EventArgs) Handles Command4.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command5_ValueChanged(sender As Object, e As EventArgs) Handles Command5.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command6_ValueChanged(sender As Object, e As EventArgs) Handles Command6.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command7_ValueChanged(sender As Object, e As EventArgs) Handles Command7.ValueChanged
        RefreshUI()
    End Sub

    Private Sub Command8_ValueChanged(sender As Object, e As EventArgs) Handles Command8.ValueChanged
        RefreshUI()
    End Sub

    Private Sub SetHours_ValueChanged(sender As Object, e As EventArgs) Handles SetHours.ValueChanged
        RefreshUI()
    End Sub

    Private Sub SetMinutes_ValueChanged(sender As Object, e As EventArgs) Handles SetMinutes.ValueChanged
        RefreshUI()
    End Sub

    Private Sub SetSeconds_ValueChanged(sender As Object, e As EventArgs) Handles SetSeconds.ValueChanged
        RefreshUI()
    End Sub

    Private Sub AutoStart_CheckedChanged(sender As Object, e As EventArgs) Handles AutoStart.CheckedChanged
        RefreshUI()
    End Sub

    Private Sub AutoRestart_CheckedChanged(sender As Object, e As EventArgs) Handles AutoRestart.CheckedChanged
        RefreshUI()
    End Sub

    Private Sub PauseTimer_CheckedChanged(sender As Object, e As EventArgs) Handles PauseTimer.CheckedChanged
        RefreshUI()
    End Sub

    Private Sub CommandSet_SelectedIndexChanged(sender As Object, e As EventArgs)
        RefreshUI()
    End Sub

    Private Sub I2CPort_SelectedIndexChanged(sender As Object, e As EventArgs)
        RefreshUI()
    End Sub

    Private Sub SelectCommand_SelectedIndexChanged(sender As Object, e As EventArgs)
        RefreshUI()
    End Sub

    Private Sub SelectBank_SelectedIndexChanged(sender As Object, e As EventArgs)
        RefreshUI()
    End Sub

    Private Sub SelectRelay_SelectedIndexChanged(sender As Object, e As EventArgs)
        RefreshUI()
    End Sub

    Private Sub GenerateCommand_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Column 2 holds decimal strings, and each one is converted to a Byte on assignment. The grid
    ''' is not reloaded after writing, so it shows what was sent rather than a fresh read.
    ''' </summary>
    Private Sub SaveTimer_Click(sender As Object, e As EventArgs) Handles SaveTimer.Click
        Dim TempArray() As Byte = New Byte(15) {} ' 16 Bytes
        Dim counter As Integer
        For counter = 0 To 15
            TempArray(counter) = GetCellData(2, counter) ' (X=2 is Data Column, Y=counter) 
        Next
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, CInt(StartAddress.Value), TempArray)
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Rows 1 to 3 (hours, minutes, quarter seconds) are copied into bytes 4 to 6 before the write.
    ''' For example, 0, 5 and 8 in rows 1 to 3 make bytes 4 to 6 equal 0, 5 and 8.
    ''' </summary>
    Private Sub SaveExecute_Click(sender As Object, e As EventArgs) Handles SaveExecute.Click
        Dim TempArray() As Byte = New Byte(15) {} ' 16 Bytes
        Dim counter As Integer
        For counter = 0 To 15
            TempArray(counter) = GetCellData(2, counter) ' (X=2 is Data Column, Y=counter) 
        Next
        TempArray(4) = TempArray(1)
        TempArray(5) = TempArray(2)
        TempArray(6) = TempArray(3)
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, CInt(StartAddress.Value), TempArray)

        GetTXRXData()
        ' Re-reading after the write refreshes the grid and controls with the bytes the controller
        ' now returns.
        FillTableA()
    End Sub

    ''' <summary>
    ''' A TimerNumber of 0 selects the all-timers request, and any other value is passed as the
    ''' timer's number. The resume, load-run and clear buttons follow the same rule.
    ''' </summary>
    Private Sub PauseSelectedTimer_Click(sender As Object, e As EventArgs) Handles PauseSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            NCDLib.Enterprise.ProXR.Timers.PauseAllTimers(NCDComponent1)
        Else
            NCDLib.Enterprise.ProXR.Timers.PauseSelectedTimer(NCDComponent1, CByte(TimerNumber.Value))
        End If
        GetTXRXData()
    End Sub

    Private Sub ResumeSelectedTimer_Click(sender As Object, e As EventArgs) Handles ResumeSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            NCDLib.Enterprise.ProXR.Timers.ResumeAllTimers(NCDComponent1)
        Else
            NCDLib.Enterprise.ProXR.Timers.ResumeSelectedTimer(NCDComponent1, CByte(TimerNumber.Value))
        End If
        GetTXRXData()
    End Sub

    Private Sub LoadRunSelectedTimer_Click(sender As Object, e As EventArgs) Handles LoadRunSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            NCDLib.Enterprise.ProXR.Timers.LoadRunAllTimers(NCDComponent1)
        Else
            NCDLib.Enterprise.ProXR.Timers.LoadRunSelectedTimer(NCDComponent1, CByte(TimerNumber.Value))
        End If
        GetTXRXData()
    End Sub

    Private Sub ClearSelectedTimer_Click(sender As Object, e As EventArgs) Handles ClearSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            NCDLib.Enterprise.ProXR.Timers.ClearAllTimers(NCDComponent1)
        Else
            NCDLib.Enterprise.ProXR.Timers.ClearSelectedTimer(NCDComponent1, CByte(TimerNumber.Value))
        End If
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Unchecking narrows the form to 645 pixels and checking widens it to 1152. Nothing else in
    ''' the layout is changed here.
    ''' </summary>
    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        If DetailView.Checked = False Then
            Me.Width = 645
        Else
            Me.Width = 1152
        End If
    End Sub

    ''' <summary>
    ''' CommandArray index 0 carries the length and indexes 1 to 8 carry the command bytes. Values
    ''' are copied back only when the dialog returns OK, and each assignment that changes a value
    ''' fires its handler, which calls RefreshUI. The dialog is disposed explicitly because a form
    ''' shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub CommandBuilder_Click(sender As Object, e As EventArgs) Handles CommandBuilder.Click
        Debug.Print("Button clicked")
        Dim temp As New frmCommandBuilder
        temp.CommandArray(0) = CommandLength.Value
        temp.CommandArray(1) = Command1.Value
        temp.CommandArray(2) = Command2.Value
        temp.CommandArray(3) = Command3.Value
        temp.CommandArray(4) = Command4.Value
        temp.CommandArray(5) = Command5.Value
        temp.CommandArray(6) = Command6.Value
        temp.CommandArray(7) = Command7.Value
        temp.CommandArray(8) = Command8.Value

        If temp.ShowDialog = Windows.Forms.DialogResult.OK Then
            CommandLength.Value = CInt(temp.CommandArray(0))
            Command1.Value = CInt(temp.CommandArray(1))
            Command2.Value = CInt(temp.CommandArray(2))
            Command3.Value = CInt(temp.CommandArray(3))
            Command4.Value = CInt(temp.CommandArray(4))
            Command5.Value = CInt(temp.CommandArray(5))
            Command6.Value = CInt(temp.CommandArray(6))
            Command7.Value = CInt(temp.CommandArray(7))
            Command8.Value = CInt(temp.CommandArray(8))
        End If
        temp.Dispose()
    End Sub

    ''' <summary>
    ''' The labels follow the rule used by the four timer buttons, where 0 means every timer.
    ''' </summary>
    Private Sub TimerNumber_ValueChanged(sender As Object, e As EventArgs) Handles TimerNumber.ValueChanged
        If TimerNumber.Value = 0 Then
            Label7.Text = "All Timers"
            PauseSelectedTimer.Text = "Pause All Timers"
            ResumeSelectedTimer.Text = "Resume All Timers"
            ClearSelectedTimer.Text = "Clear All Timers"
            LoadRunSelectedTimer.Text = "Load Run All Timers"
        Else
            Label7.Text = "Timer"
            PauseSelectedTimer.Text = "Pause Selected Timer"
            ResumeSelectedTimer.Text = "Resume Selected Timer"
            ClearSelectedTimer.Text = "Clear Selected Timer"
            LoadRunSelectedTimer.Text = "Load Run Selected Timer"
        End If
    End Sub


    ''' <summary>
    ''' Called after each device operation so the text boxes show the last strings the library sent
    ''' and received.
    ''' </summary>
    Public Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()

    End Sub

End Class
