' Edits one 16-byte EEPROM block that holds a relay timer on the controller reached through
' NCDComponent1, and sends pause, resume, load-run and clear commands to timers. FillTableA reads
' the block into a four-column grid and into the option, time and command controls. Each later
' change to those controls runs RefreshUI, which rebuilds the grid's hex and decimal columns from
' the controls. The save buttons write the grid's decimal column back to the same address, so the
' grid is what gets stored. FormLoading holds back the address, refresh and length handlers until
' the first read at Load has finished.
Imports NCDEnterprise

Public Class frmRelayTimers
    ''' <summary>
    ''' Controller passed to every EEPROM and timer call in this form. Load reads through it at
    ''' once, so it has to be assigned before the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' Stays True until the first FillTableA in Load completes. While it is set, the StartAddress,
    ''' Refresh and CommandLength handlers return early, so setup does not start a second read or
    ''' rebuild.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub frmRelayTimers_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' One grid row per byte of the 16-byte block. Every later row index (0-15) assumes these
        ' rows exist, so this has to run before FillTableA.
        For n As Integer = 1 To 16
            DataTable.Rows.Add()
        Next

        FillTableA()
        FormLoading = False
    End Sub
    ''' <summary>
    ''' Changing the address, by hand or through SetTimer, reloads the grid from the new block.
    ''' </summary>
    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    ''' <summary>
    ''' Reads 16 bytes starting at StartAddress and shows them twice: as raw cells (address, hex,
    ''' decimal, description) and through the editing controls. Pushing values into the controls
    ''' then runs RefreshUI, so after this returns, columns 1 and 2 of rows 0-3, 7 and 8-15 come
    ''' from the controls, not straight from the read.
    ''' </summary>
    Public Sub FillTableA()
        Dim Data(15) As Byte
        Data = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        ' When the read yields Nothing, the grid and controls keep whatever they showed before.
        If IsNothing(Data) Then Exit Sub
        For n As Integer = 0 To 15
            ' Address of row n. With StartAddress 1040, row 2 gets 1042, and its first cell reads
            ' "1042-412" (decimal, then hex).
            Dim iStart As Double = StartAddress.Value + n
            Dim Hex As String = Conversion.Hex(iStart)
            CellData(0, n, iStart.ToString & "-" & Hex)
            ' Hex is not padded, so a byte of 10 shows as "A" and 0 shows as "0".
            CellData(1, n, Conversion.Hex(Data(n)).ToString)
            CellData(2, n, Data(n).ToString)
            ' Column 3 holds a library description keyed on the absolute address. RefreshUI never
            ' touches this column.
            CellData(3, n, NCDLib.Enterprise.ProXR.Menu.GetDescription(iStart))
        Next

        ' Each assignment below fires that control's change handler, and those handlers run
        ' RefreshUI even while FormLoading is True. The table is therefore rewritten from the
        ' controls, and command bytes past the stored length show as 0. A stored byte above its
        ' control's range (hours 0-255, minutes 0-59, quarter seconds 0-239, length 0-8) is shown
        ' as that control's maximum.
        SetHours.Value = CInt(Data(1))
        SetMinutes.Value = System.Math.Min(CInt(Data(2)), SetMinutes.Maximum)
        SetSeconds.Value = System.Math.Min(CInt(Data(3)), SetSeconds.Maximum)

        CommandLength.Value = System.Math.Min(CInt(Data(7)), CommandLength.Maximum)

        Command1.Value = System.Math.Min(CInt(Data(8)), Command1.Maximum)
        Command2.Value = System.Math.Min(CInt(Data(9)), Command2.Maximum)
        Command3.Value = System.Math.Min(CInt(Data(10)), Command3.Maximum)
        Command4.Value = System.Math.Min(CInt(Data(11)), Command4.Maximum)
        Command5.Value = System.Math.Min(CInt(Data(12)), Command5.Maximum)
        Command6.Value = System.Math.Min(CInt(Data(13)), Command6.Maximum)
        Command7.Value = System.Math.Min(CInt(Data(14)), Command7.Maximum)
        Command8.Value = System.Math.Min(CInt(Data(15)), Command8.Maximum)

        'Byte0-Timer Options
        Dim Byte0 As Byte = Data(0)
        ' Only bits 0, 6 and 7 of byte 0 are read. RefreshUI rebuilds byte 0 from just these three
        ' check boxes, so any other bit in the stored byte is dropped once RefreshUI runs. For
        ' example, a stored 195 (hex C3) ticks all three boxes, and row 0 then reads 193.
        Dim Pause As Boolean = (Byte0 And 1) = 1 'Bit0
        If Pause = True Then PauseTimer.Checked = True Else PauseTimer.Checked = False
        Dim AStart As Boolean = (Byte0 And 128) = 128 'Bit7
        If AStart = True Then AutoStart.Checked = True Else AutoStart.Checked = False
        Dim ARestart As Boolean = (Byte0 And 64) = 64 'Bit6
        If ARestart = True Then AutoRestart.Checked = True Else AutoRestart.Checked = False


    End Sub

    ''' <summary>
    ''' Rewrites only the hex and decimal cells of a row and leaves its address and description
    ''' alone. Callers pass control values, which are converted to Byte at the call.
    ''' </summary>
    Public Sub FillRow(Row As Integer, Dat As Byte)
        CellData(1, Row, Conversion.Hex(Dat).ToString)
        CellData(2, Row, Dat.ToString)
    End Sub

    Public Sub CellData(x As Integer, Y As Integer, Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    ''' <summary>
    ''' SaveTimer and SaveExecute use this to read column 2, then convert that decimal text to a
    ''' Byte.
    ''' </summary>
    Public Function GetCellData(x As Integer, Y As Integer) As String
        Return DataTable.Item(x, Y).Value
    End Function
    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        If FormLoading = True Then Exit Sub
        FillTableA()
    End Sub

    ''' <summary>
    ''' Maps timer number n (1-32) to the block at 1024 + 16 * n: timer 1 gives 1040 and timer 32
    ''' gives 1536. Any other value leaves StartAddress unchanged. The assignment raises
    ''' StartAddress.ValueChanged, which reloads the grid once loading is over.
    ''' </summary>
    Private Sub SetTimer_ValueChanged(sender As Object, e As EventArgs) Handles SetTimer.ValueChanged
        Dim TimerValue As Decimal = SetTimer.Value
        Select Case TimerValue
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
        If FormLoading = True Then Exit Sub
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Regenerates rows 0-3, 7 and 8-15 from the controls and shows only as many command inputs as
    ''' CommandLength allows. Rows 4-6 are never written here, so they keep the values from the last
    ''' FillTableA and are saved as read.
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

        Dim Bits As Byte = 0

        ' Packs the check boxes into byte 0 using the same bits FillTableA reads: AutoStart 128,
        ' AutoRestart 64, Pause 1. With all three checked, the byte is 193 (hex C1).
        If AutoStart.Checked = True Then Bits += 128
        If AutoRestart.Checked = True Then Bits += 64
        If PauseTimer.Checked = True Then Bits += 1
        FillRow(0, Bits) 'Timer Options

        FillRow(1, SetHours.Value)
        FillRow(2, SetMinutes.Value)
        FillRow(3, SetSeconds.Value)

        FillRow(7, CommandLength.Value)

        ' Command byte k sits in row 7 + k and is shown only when k is at most CommandLength. With
        ' a length of 3, rows 8-10 carry Command1-3 and rows 11-15 are forced to 0, whatever the
        ' hidden controls still hold.
        If CommandLength.Value >= 1 Then
            Command1.Visible = True
            Byte1.Visible = True
            FillRow(8, Command1.Value)
        Else
            FillRow(8, 0)
        End If

        If CommandLength.Value >= 2 Then
            Command2.Visible = True
            Byte2.Visible = True
            FillRow(9, Command2.Value)
        Else
            FillRow(9, 0)
        End If

        If CommandLength.Value >= 3 Then
            Command3.Visible = True
            Byte3.Visible = True
            FillRow(10, Command3.Value)
        Else
            FillRow(10, 0)
        End If

        If CommandLength.Value >= 4 Then
            Command4.Visible = True
            Byte4.Visible = True
            FillRow(11, Command4.Value)
        Else
            FillRow(11, 0)
        End If

        If CommandLength.Value >= 5 Then
            Command5.Visible = True
            Byte5.Visible = True
            FillRow(12, Command5.Value)
        Else
            FillRow(12, 0)
        End If

        If CommandLength.Value >= 6 Then
            Command6.Visible = True
            Byte6.Visible = True
            FillRow(13, Command6.Value)
        Else
            FillRow(13, 0)
        End If

        If CommandLength.Value >= 7 Then
            Command7.Visible = True
            Byte7.Visible = True
            FillRow(14, Command7.Value)
        Else
            FillRow(14, 0)
        End If

        If CommandLength.Value >= 8 Then
            Command8.Visible = True
            Byte8.Visible = True
            FillRow(15, Command8.Value)
        Else
            FillRow(15, 0)
        End If

        ' SetSeconds counts quarter seconds, so a value of 6 shows as "1.5 Seconds". Hours and
        ' minutes are not part of this text.
        TotalSeconds.Text = (SetSeconds.Value * 0.25).ToString & " Seconds"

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
    ''' Writes the decimal column of rows 0-15, exactly as shown, back to the 16 bytes starting at
    ''' StartAddress. The grid is not re-read afterwards.
    ''' </summary>
    Private Sub SaveTimer_Click(sender As Object, e As EventArgs) Handles SaveTimer.Click
        Dim Data(15) As Byte
        For n As Integer = 0 To 15
            Data(n) = GetCellData(2, n)
        Next
        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, Data)
    End Sub

    Private Sub SaveExecute_Click(sender As Object, e As EventArgs) Handles SaveExecute.Click
        'Load Timer
        Dim Data(15) As Byte
        For n As Integer = 0 To 15
            Data(n) = GetCellData(2, n)
        Next
        ' Before writing, bytes 1-3 (hours, minutes, quarter seconds) are copied into bytes 4-6.
        ' The block is then read back, so the grid and controls show what was stored.
        Data(4) = Data(1)
        Data(5) = Data(2)
        Data(6) = Data(3)

        NCDLib.Enterprise.Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, Data)
        FillTableA()
    End Sub

    Private Sub PauseSelectedTimer_Click(sender As Object, e As EventArgs) Handles PauseSelectedTimer.Click
        ' TimerNumber 0 acts on every timer; any other value is passed as the timer number. The
        ' returned bytes are not examined, here or in the three handlers below.
        If TimerNumber.Value = 0 Then
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.PauseAllTimers(NCDComponent1)
        Else
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.PauseSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub ResumeSelectedTimer_Click(sender As Object, e As EventArgs) Handles ResumeSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.ResumeAllTimers(NCDComponent1)
        Else
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.ResumeSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub LoadRunSelectedTimer_Click(sender As Object, e As EventArgs) Handles LoadRunSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.LoadRunAllTimers(NCDComponent1)
        Else
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.LoadRunSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub ClearSelectedTimer_Click(sender As Object, e As EventArgs) Handles ClearSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.ClearAllTimers(NCDComponent1)
        Else
            Dim Response As Byte() = NCDLib.Enterprise.ProXR.Timers.ClearSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    ''' <summary>
    ''' Checked widens the form to 1152 pixels and unchecked narrows it to 645, which changes how
    ''' much of the layout is visible.
    ''' </summary>
    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        If DetailView.Checked = False Then
            Me.Width = 645
        Else
            Me.Width = 1152
        End If
    End Sub

    ''' <summary>
    ''' Passes CommandLength and the eight command bytes to the builder in CommandArray slots 0-8,
    ''' and copies them back only when the dialog returns OK. Each assignment back fires a change
    ''' handler, so the grid is rebuilt as the values arrive. The length is set first, so later
    ''' RefreshUI passes already use the new length.
    ''' </summary>
    Private Sub CommandBuilder_Click(sender As Object, e As EventArgs) Handles CommandBuilder.Click
        Debug.Print("Button clicked")
        Dim Form As New frmCommandBuilder
        Form.CommandArray(0) = CommandLength.Value
        Form.CommandArray(1) = Command1.Value
        Form.CommandArray(2) = Command2.Value
        Form.CommandArray(3) = Command3.Value
        Form.CommandArray(4) = Command4.Value
        Form.CommandArray(5) = Command5.Value
        Form.CommandArray(6) = Command6.Value
        Form.CommandArray(7) = Command7.Value
        Form.CommandArray(8) = Command8.Value

        If Form.ShowDialog = DialogResult.OK Then
            CommandLength.Value = Form.CommandArray(0)
            Command1.Value = Form.CommandArray(1)
            Command2.Value = Form.CommandArray(2)
            Command3.Value = Form.CommandArray(3)
            Command4.Value = Form.CommandArray(4)
            Command5.Value = Form.CommandArray(5)
            Command6.Value = Form.CommandArray(6)
            Command7.Value = Form.CommandArray(7)
            Command8.Value = Form.CommandArray(8)
        End If
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Relabels the four command buttons to match the rule their handlers apply, where 0 means all
    ''' timers.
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
End Class
