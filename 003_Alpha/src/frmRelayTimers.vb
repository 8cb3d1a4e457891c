' Edits one 16-byte timer record held in controller EEPROM and sends run-time commands to the
' timers. FillTableA reads the record at StartAddress into the 16-row grid (address, hex, decimal,
' description) and into the timer controls. Each control change then goes through RefreshUI, which
' rebuilds the grid's hex and decimal columns from the controls. The save buttons read the decimal
' column back into 16 bytes and write them at the same address, so what gets written is whatever
' that column holds. FormLoading holds off some handlers until Load has added the rows and done
' the first read.
Imports NCDLib.Enterprise
Public Class frmRelayTimers
    ''' <summary>
    ''' Controller handed to every EEPROM read/write and timer call; this class never assigns it,
    ''' yet Load already reads through it, so it needs to be set before the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' True until Load has added the grid rows and made the first read; the StartAddress, Refresh
    ''' and CommandLength handlers do nothing while it is set.
    ''' </summary>
    Public FormLoading As Boolean = True

    Private Sub frmRelayTimers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Adds 16 empty rows, one per byte of the record, so FillTableA and FillRow can address
        ' rows 0 to 15; the loop runs for X = 1 through 16.
        Dim X As Integer = 1
        Do
            DataTable.Rows.Add()
            X = X + 1
        Loop Until X > 16
        Call FillTableA()
        FormLoading = False
    End Sub

    Private Sub StartAddress_ValueChanged(sender As Object, e As EventArgs) Handles StartAddress.ValueChanged
        ' Any change of address, including one made by SetTimer, rereads the record at the new
        ' address.
        If FormLoading = False Then
            Call FillTableA()
        End If
    End Sub
    ''' <summary>
    ''' Reads 16 bytes starting at StartAddress and shows them both in the grid and in the timer
    ''' controls. If the read returns Nothing, grid and controls keep their old contents. Assigning
    ''' a control a new value raises its change handler, which calls RefreshUI and rewrites the
    ''' grid's hex and decimal columns from the controls; rows 4 to 6 have no control and keep the
    ''' bytes read.
    ''' </summary>
    Public Sub FillTableA()
        Dim SixteenBytes(15) As Byte
        ' The array returned by the read replaces the one just declared; the loop below indexes 0
        ' to 15, so the result needs at least 16 bytes.
        SixteenBytes = Setup.EEPROM_Read(NCDComponent1, True, StartAddress.Value, 16)
        If SixteenBytes IsNot Nothing Then
            Dim Hx As String
            Dim D As Double
            Dim J As Integer = 0
            Do
                ' Column 0 shows the address as decimal and hex, e.g. StartAddress 1040 gives
                ' 1040-410 on row 0 and 1055-41F on row 15.
                D = StartAddress.Value + J
                Hx = Hex(D)
                Call CellData(0, J, D.ToString & "-" & Hx)
                ' Column 1 is the byte in hex and column 2 in decimal, e.g. 200 shows as C8 and
                ' 200; column 2 is the one the save buttons read back.
                Call CellData(1, J, Hex(SixteenBytes(J)).ToString)
                Call CellData(2, J, SixteenBytes(J).ToString)
                Call CellData(3, J, ProXR.Menu.GetDescription(D))
                J = J + 1
            Loop Until J > 15

            ' A stored byte above a control's Maximum (59 for minutes, 239 for quarter seconds, 8
            ' for length) is shown as that Maximum.
            SetHours.Value = SixteenBytes(1)
            SetMinutes.Value = System.Math.Min(CDec(SixteenBytes(2)), SetMinutes.Maximum)
            SetSeconds.Value = System.Math.Min(CDec(SixteenBytes(3)), SetSeconds.Maximum)

            CommandLength.Value = System.Math.Min(CDec(SixteenBytes(7)), CommandLength.Maximum)

            ' Bytes 8 to 15 fill all eight command controls whatever the length byte says;
            ' RefreshUI later zeroes the rows past the length.
            Command1.Value = SixteenBytes(8)
            Command2.Value = SixteenBytes(9)
            Command3.Value = SixteenBytes(10)
            Command4.Value = SixteenBytes(11)
            Command5.Value = SixteenBytes(12)
            Command6.Value = SixteenBytes(13)
            Command7.Value = SixteenBytes(14)
            Command8.Value = SixteenBytes(15)

            Dim Control As Byte
            ' Byte 0 packs the option flags: bit 0 pause, bit 7 auto start, bit 6 auto restart.
            ' Its other bits have no control and are dropped once RefreshUI rebuilds row 0.
            Control = SixteenBytes(0)

            'Timer options
            If (Control And &B1) = &B1 Then
                PauseTimer.Checked = True
            Else
                PauseTimer.Checked = False
            End If

            If (Control And &B10000000) = &B10000000 Then
                AutoStart.Checked = True
            Else
                AutoStart.Checked = False
            End If

            If (Control And &B1000000) = &B1000000 Then
                AutoRestart.Checked = True
            Else
                AutoRestart.Checked = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Writes only the hex and decimal columns of a row, leaving the address and description
    ''' columns alone, e.g. Dat 64 gives 40 and 64.
    ''' </summary>
    Public Sub FillRow(ByVal Row As Integer, ByVal Dat As Byte)
        Call CellData(1, Row, Hex(Dat).ToString)
        Call CellData(2, Row, Dat.ToString)
    End Sub

    ''' <summary>
    ''' x is the column (0 address, 1 hex, 2 decimal, 3 description) and Y the row, which is the
    ''' byte's offset within the record.
    ''' </summary>
    Public Sub CellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        DataTable.Item(x, Y).Value = Dat
    End Sub
    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        ' The cell value is returned as a String through implicit conversion; the save buttons
        ' parse it as a byte.
        Return DataTable.Item(x, Y).Value
    End Function

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        ' Rereads the record at the current address, replacing any unsaved edits in the controls
        ' and grid.
        If FormLoading = False Then
            Call FillTableA()
        End If
    End Sub

    Private Sub SetTimer_ValueChanged(sender As Object, e As EventArgs) Handles SetTimer.ValueChanged
        ' Maps timer n to its record at &H400 + n * &H10, e.g. timer 1 to &H410 and timer 32 to
        ' &H600; values outside 1 to 32 leave the address as it is. The new address raises
        ' StartAddress_ValueChanged, which reads that record.
        Select Case SetTimer.Value
            Case 1
                StartAddress.Value = &H410
            Case 2
                StartAddress.Value = &H420
            Case 3
                StartAddress.Value = &H430
            Case 4
                StartAddress.Value = &H440
            Case 5
                StartAddress.Value = &H450
            Case 6
                StartAddress.Value = &H460
            Case 7
                StartAddress.Value = &H470
            Case 8
                StartAddress.Value = &H480
            Case 9
                StartAddress.Value = &H490
            Case 10
                StartAddress.Value = &H4A0
            Case 11
                StartAddress.Value = &H4B0
            Case 12
                StartAddress.Value = &H4C0
            Case 13
                StartAddress.Value = &H4D0
            Case 14
                StartAddress.Value = &H4E0
            Case 15
                StartAddress.Value = &H4F0
            Case 16
                StartAddress.Value = &H500
            Case 17
                StartAddress.Value = &H510
            Case 18
                StartAddress.Value = &H520
            Case 19
                StartAddress.Value = &H530
            Case 20
                StartAddress.Value = &H540
            Case 21
                StartAddress.Value = &H550
            Case 22
                StartAddress.Value = &H560
            Case 23
                StartAddress.Value = &H570
            Case 24
                StartAddress.Value = &H580
            Case 25
                StartAddress.Value = &H590
            Case 26
                StartAddress.Value = &H5A0
            Case 27
                StartAddress.Value = &H5B0
            Case 28
                StartAddress.Value = &H5C0
            Case 29
                StartAddress.Value = &H5D0
            Case 30
                StartAddress.Value = &H5E0
            Case 31
                StartAddress.Value = &H5F0
            Case 32
                StartAddress.Value = &H600
        End Select
    End Sub
    Private Sub CommandLength_ValueChanged(sender As Object, e As EventArgs) Handles CommandLength.ValueChanged
        ' While loading, the length assigned by FillTableA does not rebuild the grid or the
        ' command field visibility.
        If FormLoading = True Then Exit Sub
        Call RefreshUI()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the controls and shows only as many command fields as the length
    ''' says. The control handlers below all funnel here, so after each edit the hex and decimal
    ''' columns match the controls.
    ''' </summary>
    Public Sub RefreshUI()
        ' All eight command/byte pairs are hidden first so that the checks below only need to
        ' reveal the first CommandLength pairs.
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

        Dim ControlData As Byte = 0
        ' Flags are rebuilt from the check boxes alone, e.g. AutoStart and PauseTimer checked
        ' gives &H80 + 1 = 129, hex 81.
        If AutoStart.Checked = True Then ControlData = ControlData + &H80
        If AutoRestart.Checked = True Then ControlData = ControlData + &H40
        If PauseTimer.Checked = True Then ControlData = ControlData + 1

        Call FillRow(0, ControlData)
        ' Rows 4 to 6 are not written here; they keep whatever FillTableA read.
        Call FillRow(1, SetHours.Value)
        Call FillRow(2, SetMinutes.Value)
        Call FillRow(3, SetSeconds.Value)

        Call FillRow(7, CommandLength.Value)

        ' Rows past the length are written as 0, so a length of 3 puts commands 1 to 3 in rows 8
        ' to 10 and zeroes rows 11 to 15 even if their controls still hold values.
        If CommandLength.Value >= 1 Then
            Command1.Visible = True
            Byte1.Visible = True
            Call FillRow(8, Command1.Value)
        Else
            Call FillRow(8, 0)
        End If
        If CommandLength.Value >= 2 Then
            Command2.Visible = True
            Byte2.Visible = True
            Call FillRow(9, Command2.Value)
        Else
            Call FillRow(9, 0)
        End If
        If CommandLength.Value >= 3 Then
            Command3.Visible = True
            Byte3.Visible = True
            Call FillRow(10, Command3.Value)
        Else
            Call FillRow(10, 0)
        End If
        If CommandLength.Value >= 4 Then
            Command4.Visible = True
            Byte4.Visible = True
            Call FillRow(11, Command4.Value)
        Else
            Call FillRow(11, 0)
        End If
        If CommandLength.Value >= 5 Then
            Command5.Visible = True
            Byte5.Visible = True
            Call FillRow(12, Command5.Value)
        Else
            Call FillRow(12, 0)
        End If
        If CommandLength.Value >= 6 Then
            Command6.Visible = True
            Byte6.Visible = True
            Call FillRow(13, Command6.Value)
        Else
            Call FillRow(13, 0)
        End If
        If CommandLength.Value >= 7 Then
            Command7.Visible = True
            Byte7.Visible = True
            Call FillRow(14, Command7.Value)
        Else
            Call FillRow(14, 0)
        End If
        If CommandLength.Value >= 8 Then
            Command8.Visible = True
            Byte8.Visible = True
            Call FillRow(15, Command8.Value)
        Else
            Call FillRow(15, 0)
        End If

        ' SetSeconds counts quarter seconds, so 10 shows 2.5 Seconds and 239 shows 59.75 Seconds;
        ' hours and minutes are not part of this total.
        TotalSeconds.Text = (SetSeconds.Value * 0.25).ToString & " Seconds"

    End Sub

    Private Sub Command1_ValueChanged(sender As Object, e As EventArgs) Handles Command1.ValueChanged
        ' The command, time and option handlers have no loading guard, so they also run while
        ' FillTableA assigns the controls.
        Call RefreshUI()
    End Sub
    Private Sub Command2_ValueChanged(sender As Object, e As EventArgs) Handles Command2.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command3_ValueChanged(sender As Object, e As EventArgs) Handles Command3.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command4_ValueChanged(sender As Object, e As EventArgs) Handles Command4.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command5_ValueChanged(sender As Object, e As EventArgs) Handles Command5.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command6_ValueChanged(sender As Object, e As EventArgs) Handles Command6.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command7_ValueChanged(sender As Object, e As EventArgs) Handles Command7.ValueChanged
        Call RefreshUI()
    End Sub
    Private Sub Command8_ValueChanged(sender As Object, e As EventArgs) Handles Command8.ValueChanged
        Call RefreshUI()
    End Sub

    Private Sub SetHours_ValueChanged(sender As Object, e As EventArgs) Handles SetHours.ValueChanged
        Call RefreshUI()
    End Sub

    Private Sub SetMinutes_ValueChanged(sender As Object, e As EventArgs) Handles SetMinutes.ValueChanged
        Call RefreshUI()
    End Sub

    Private Sub SetSeconds_ValueChanged(sender As Object, e As EventArgs) Handles SetSeconds.ValueChanged
        Call RefreshUI()
    End Sub

    Private Sub AutoStart_CheckedChanged(sender As Object, e As EventArgs) Handles AutoStart.CheckedChanged
        Call RefreshUI()
    End Sub

    Private Sub AutoRestart_CheckedChanged(sender As Object, e As EventArgs) Handles AutoRestart.CheckedChanged
        Call RefreshUI()
    End Sub

    Private Sub PauseTimer_CheckedChanged(sender As Object, e As EventArgs) Handles PauseTimer.CheckedChanged
        Call RefreshUI()
    End Sub

    Private Sub CommandSet_SelectedIndexChanged(sender As Object, e As EventArgs)
        Call RefreshUI()
    End Sub

    Private Sub I2CPort_SelectedIndexChanged(sender As Object, e As EventArgs)
        Call RefreshUI()
    End Sub

    Private Sub SelectCommand_SelectedIndexChanged(sender As Object, e As EventArgs)
        Call RefreshUI()
    End Sub

    Private Sub SelectBank_SelectedIndexChanged(sender As Object, e As EventArgs)
        Call RefreshUI()
    End Sub

    Private Sub SelectRelay_SelectedIndexChanged(sender As Object, e As EventArgs)
        Call RefreshUI()
    End Sub

    Private Sub GenerateCommand_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaveTimer_Click(sender As Object, e As EventArgs) Handles SaveTimer.Click
        Dim SixteenBytes(15) As Byte
        Dim J As Integer = 0
        Do
            ' Column 2 holds decimal text; a cell that isn't a whole number from 0 to 255 makes
            ' the conversion throw before anything is written.
            SixteenBytes(J) = CType(GetCellData(2, J), Byte)
            J = J + 1
        Loop Until J > 15
        ' Writes all 16 bytes back at the same address; rows 4 to 6 go out as they appear in the
        ' grid.
        Call Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, SixteenBytes)
    End Sub
    Private Sub SaveExecute_Click(sender As Object, e As EventArgs) Handles SaveExecute.Click
        Dim SixteenBytes(15) As Byte
        Dim J As Integer = 0
        Do
            SixteenBytes(J) = CType(GetCellData(2, J), Byte)
            J = J + 1
        Loop Until J > 15

        'Write to execute timers and save timers
        SixteenBytes(4) = SixteenBytes(1)
        SixteenBytes(5) = SixteenBytes(2)
        SixteenBytes(6) = SixteenBytes(3)

        ' The record is reread afterwards so the grid shows the copied bytes in rows 4 to 6.
        Call Setup.EEPROM_Write(NCDComponent1, True, StartAddress.Value, SixteenBytes)
        Call FillTableA()

    End Sub

    Private Sub PauseSelectedTimer_Click(sender As Object, e As EventArgs) Handles PauseSelectedTimer.Click
        ' TimerNumber 0 stands for all timers, any other value for that one timer; the bytes each
        ' call returns are discarded, as in the three handlers below.
        If TimerNumber.Value = 0 Then
            Dim Ignore() As Byte = ProXR.Timers.PauseAllTimers(NCDComponent1)
        Else
            Dim Ignore() As Byte = ProXR.Timers.PauseSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub ResumeSelectedTimer_Click(sender As Object, e As EventArgs) Handles ResumeSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Ignore() As Byte = ProXR.Timers.ResumeAllTimers(NCDComponent1)
        Else
            Dim Ignore() As Byte = ProXR.Timers.ResumeSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub LoadRunSelectedTimer_Click(sender As Object, e As EventArgs) Handles LoadRunSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Ignore() As Byte = ProXR.Timers.LoadRunAllTimers(NCDComponent1)
        Else
            Dim Ignore() As Byte = ProXR.Timers.LoadRunSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub ClearSelectedTimer_Click(sender As Object, e As EventArgs) Handles ClearSelectedTimer.Click
        If TimerNumber.Value = 0 Then
            Dim Ignore() As Byte = ProXR.Timers.ClearAllTimers(NCDComponent1)
        Else
            Dim Ignore() As Byte = ProXR.Timers.ClearSelectedTimer(NCDComponent1, TimerNumber.Value)
        End If
    End Sub

    Private Sub DetailView_CheckedChanged(sender As Object, e As EventArgs) Handles DetailView.CheckedChanged
        If DetailView.Checked = False Then
            Me.Width = 645
        Else
            Me.Width = 1152
        End If
    End Sub

    Private Sub CommandBuilder_Click(sender As Object, e As EventArgs) Handles CommandBuilder.Click
        Debug.Print("Button clicked")
        ' Slot 0 of CommandArray carries the length and slots 1 to 8 the command bytes, in both
        ' directions.
        Dim CF As New frmCommandBuilder
        CF.CommandArray(0) = CommandLength.Value
        CF.CommandArray(1) = Command1.Value
        CF.CommandArray(2) = Command2.Value
        CF.CommandArray(3) = Command3.Value
        CF.CommandArray(4) = Command4.Value
        CF.CommandArray(5) = Command5.Value
        CF.CommandArray(6) = Command6.Value
        CF.CommandArray(7) = Command7.Value
        CF.CommandArray(8) = Command8.Value

        ' Only an OK result copies the values back; each assignment that changes a value fires its
        ' handler and so RefreshUI.
        If CF.ShowDialog = Windows.Forms.DialogResult.OK Then
            CommandLength.Value = CF.CommandArray(0)
            Command1.Value = CF.CommandArray(1)
            Command2.Value = CF.CommandArray(2)
            Command3.Value = CF.CommandArray(3)
            Command4.Value = CF.CommandArray(4)
            Command5.Value = CF.CommandArray(5)
            Command6.Value = CF.CommandArray(6)
            Command7.Value = CF.CommandArray(7)
            Command8.Value = CF.CommandArray(8)
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        CF.Dispose()

    End Sub

    Private Sub TimerNumber_ValueChanged(sender As Object, e As EventArgs) Handles TimerNumber.ValueChanged
        ' Captions follow the rule the four timer buttons use: 0 acts on all timers, any other
        ' value on the one selected.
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
