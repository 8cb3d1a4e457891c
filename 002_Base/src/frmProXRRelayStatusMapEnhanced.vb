''' <summary>
''' Shows, for up to 128 relay banks at a time, each bank's current or power-up status on a serial
''' controller, as decimal and binary in a 32-row grid. On load the form reads the attached bank
''' count and the controller mode, then numbers the grid from the scroll bar's start bank. The read
''' buttons send byte commands through WriteBytesAPI and ReadByteAPI/ReadBytesAPI, using the shared
''' NCDComponent1 and UsingAPI fields. DisplayBox places each result by its offset from FirstBank.
''' CMD_Data then shows the last command's description and the bytes sent and received.
''' </summary>
Public Class frmProXRRelayStatusMapEnhanced
    ''' <summary>
    ''' Controller handle passed to every read and write helper in this form; the caller assigns it.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Bank count read at load; it bounds the scroll bar and DisplayBankNumbers. The read buttons
    ''' use their own local copies instead.
    ''' </summary>
    Dim AttachedBanks As Integer
    ''' <summary>
    ''' Copied from the main form when this form is constructed, so a later change on the main form
    ''' does not reach it.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI

    Delegate Sub MyDelegate()
    Private Sub frmProXRRelayStatusMap2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' The grid has 32 rows; four groups of columns each hold 32 banks, giving the 128-bank
        ' window that DisplayBox and ClearBox assume.
        With DataTable.Rows
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
        End With
        ' A value of 0 means the read failed or no banks were reported. GetAttachedBanks has
        ' already shown a message in that case.
        AttachedBanks = GetAttachedBanks()
        ' With 128 or more banks, the scroll bar picks the start of the window. For example, 200
        ' banks gives a maximum of 72, so FirstBank is 73 and the window covers banks 73 to 200.
        ' Otherwise the scroll bar is pinned to 1 and disabled, and FirstBank falls back to 1.
        If AttachedBanks > 127 Then
            StartBank.Maximum = AttachedBanks - 128
        Else
            Dat2.Text = "1"
            StartBank.Minimum = 1
            StartBank.Maximum = 1
            StartBank.Enabled = False
        End If
        Debug.Print(AttachedBanks)
        DisplayBankNumbers()
        CheckMode()
    End Sub
    ''' <summary>
    ''' Asks the controller for its mode and records the answer only in the button's colour and
    ''' text, which Store_Click later reads back. A reply of -1 means no answer. Replies other than
    ''' 85 or 86 leave the button as it was.
    ''' </summary>
    Sub CheckMode()
        Dim c As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        c = ReadByteAPI(NCDComponent1, UsingAPI)
        If c = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If c = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If c = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renumbering also blanks the status cells of the banks now shown, so old readings do not sit
    ''' beside new numbers.
    ''' </summary>
    Private Sub StartBank_Scroll(sender As Object, e As ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString()
        DisplayBankNumbers()
    End Sub

    Sub DisplayBankNumbers()
        Dim I As Integer, j As Integer, COL As Integer
        Dim x As Integer
        I = 0
        Dim First As Integer = FirstBank()
        For x = First To System.Math.Min(AttachedBanks, First + 127)
            j = x - First + 1
            ' The tests run from largest to smallest, so the last one that holds sets COL. For
            ' example, j = 50 passes the 129, 97 and 65 tests and ends at column 3.
            If j < 129 Then COL = 9
            If j < 97 Then COL = 6
            If j < 65 Then COL = 3
            If j < 33 Then COL = 0
            DataTable.Item(COL, I).Value = x
            DataTable.Item(COL + 1, I).Value = Nothing
            DataTable.Item(COL + 2, I).Value = Nothing
            I += 1
            If I = 32 Then I = 0
        Next x
    End Sub

    ''' <summary>
    ''' Turns the scroll value into a 1-based bank number. When the bar is disabled, the window
    ''' always starts at bank 1.
    ''' </summary>
    Private Function FirstBank() As Integer
        If StartBank.Enabled Then Return StartBank.Value + 1
        Return 1
    End Function

    ''' <summary>
    ''' Same pattern as GetEE but with a different command byte. A failed read gives 0, so failure
    ''' cannot be told apart from a real zero.
    ''' </summary>
    Function GetSCAN(ByVal Addr As Integer)
        Dim a
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, Addr})
        a = Confirm()
        If a = -1 Then
            a = 0
        End If
        Return a
    End Function


    ''' <summary>
    ''' Only the low eight bits are used. For example, 5 gives "00000101" and 261 also gives
    ''' "00000101".
    ''' </summary>
    Function BIN(ByVal I As Integer)
        'This Function turns the Value in I into a String of Binary Digits
        Dim Temp As String = ""
        If (I And &H80) = &H80 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H40) = &H40 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H20) = &H20 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H10) = &H10 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H8) = &H8 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H4) = &H4 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H2) = &H2 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        If (I And &H1) = &H1 Then
            Temp = Temp + "1"
        Else
            Temp = Temp + "0"
        End If
        Return Temp
    End Function

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' Address 10 of the controller's settings holds the bank count. Any value of 0 or less,
    ''' including a failed read mapped to 0 by GetEE, shows the error message and returns 0, so the
    ''' callers' loops do not run.
    ''' </summary>
    Function GetAttachedBanks()
        'Reads the Number of Attached Relay Banks from the Controller
        Dim temp As Integer
        Dim x As Integer
        x = GetEE(10)
        If x > 0 Then
            temp = x
            Debug.Print(x.ToString)
            Return temp
        Else
            MsgBox("Unable to Communicate with Controller.")
            temp = 0
            Return temp
        End If
    End Function
    ''' <summary>
    ''' Reads one reply byte, where -1 signals no reply. DoEvents lets the form repaint and handle
    ''' input between the many per-bank requests.
    ''' </summary>
    Function Confirm()
        Dim e As Integer
        e = ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
        Return e
    End Function


    ''' <summary>
    ''' Sends one request per bank, and the grid repaints after each one so results appear as they
    ''' arrive. Banks outside the current 128-bank window are read but not shown, because DisplayBox
    ''' drops them.
    ''' </summary>
    Private Sub btnReadSlow_Click(sender As Object, e As EventArgs) Handles btnReadSlow.Click
        Dim Value, I As Integer, j As Integer
        Dim AttachedBanks As Integer
        ClearBox()
        btnReadSlow.Enabled = False
        j = 0
        AttachedBanks = GetAttachedBanks()
        For I = 1 To AttachedBanks
            Value = GetOneStat(I)
            DisplayBox(I, Value)
            DataTable.Update()
        Next
        btnReadSlow.Enabled = True
    End Sub

    Sub RefreshTable()
        DataTable.Refresh()
    End Sub
    ''' <summary>
    ''' Sends the bank number as the third byte and returns the single reply byte unchanged,
    ''' including -1 on failure.
    ''' </summary>
    Function GetOneStat(ByVal I As Integer)
        Dim Temp
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, I})
        Temp = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Status of One Bank: ", "", False)
        Return Temp
    End Function
    ''' <summary>
    ''' Reads statuses in blocks of 32 banks with one reply of 32 bytes per block. A trailing fourth
    ''' byte of 1, 2 or 3 selects the later blocks.
    ''' </summary>
    Private Sub btnReadFast_Click(sender As Object, e As EventArgs) Handles btnReadFast.Click
        Dim Value, I As Integer
        Dim Counter As Integer
        Dim AttachedBanks As Integer
        ClearBox()
        ' Counter runs across all four blocks and stops each block at the bank count. With 40
        ' banks, block one shows 32 and block two stops after 8.
        Counter = 0
        AttachedBanks = GetAttachedBanks()
        Debug.Print(AttachedBanks.ToString)

        btnReadFast.Enabled = False
        If AttachedBanks > 0 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of First 32 Banks: ", "", False)
            ' A null reply skips that block's display, but Counter is not advanced, so later
            ' blocks still compare against a count that was not consumed.
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 32 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, &H1})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 33-64: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 32, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 64 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, &H2})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 65-96: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 64, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 96 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, &H3})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 97-128: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 96, Value)
                Next
            End If
            Me.Refresh()
        End If
        btnReadFast.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same block layout as btnReadFast_Click but sends the power-up status command.
    ''' </summary>
    Private Sub btnReadPowerupStatusFast_Click(sender As Object, e As EventArgs) Handles btnReadPowerupStatusFast.Click
        Dim Value, I As Integer
        Dim Counter As Integer
        Dim AttachedBanks As Integer
        ClearBox()
        Counter = 0
        AttachedBanks = GetAttachedBanks()
        btnReadPowerupStatusFast.Enabled = False
        If AttachedBanks > 0 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, &H0})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of First 32 Banks: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 32 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, &H0, &H1})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 33-64: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 32, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 64 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, &H0, &H2})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 65-96: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 64, Value)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 96 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, &H0, &H3})
            Dim B() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 97-100: ", "", False)
            If Not B Is Nothing Then
                For I = 1 To 32
                    Counter += 1
                    If Counter > AttachedBanks Then
                        Exit For
                    End If
                    Value = B(I - 1)
                    DisplayBox(I + 96, Value)
                Next
            End If
            Me.Refresh()
        End If
        btnReadPowerupStatusFast.Enabled = True
    End Sub

    ''' <summary>
    ''' Saving is refused only when the controller is in run mode and bit 0 of setting 0 is set. For
    ''' example, a setting value of 3 blocks saving, while 2 allows it. CheckMode must run first so
    ''' the button colour reflects the current mode.
    ''' </summary>
    Private Sub Store_Click(sender As Object, e As EventArgs) Handles Store.Click
        Dim Value As Integer
        CheckMode()
        If btnChangeMode.BackColor = Color.Lime Then
            If (GetEE(0) And 1) = 1 Then
                MsgBox("Memory Storage is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If

        ' The single reply byte is read so it does not stay in the input for the next command; its
        ' value is not checked.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8E, 0})
        Value = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Store Powerup Status of All Relay Banks: ", "", False)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Reads power-up statuses one bank at a time. It is slower than the block read, but each bank
    ''' is shown as soon as its reply arrives.
    ''' </summary>
    Private Sub btnReadPowerupStatus_Click(sender As Object, e As EventArgs) Handles btnReadPowerupStatus.Click
        Dim Value, I As Integer
        Dim AttachedBanks As Integer
        ClearBox()
        btnReadPowerupStatus.Enabled = False
        AttachedBanks = GetAttachedBanks()
        For I = 1 To AttachedBanks
            Value = GetPowerupOneStat(I)
            DisplayBox(I, Value)
        Next
        btnReadPowerupStatus.Enabled = True
    End Sub

    Function GetPowerupOneStat(ByVal I As Integer)
        Dim Temp
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, I})
        Temp = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Powerup Status of One Bank: ", "", False)
        Me.Refresh()
        Return Temp
    End Function

    Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)
        Dim COL, RW As Integer
        I = I - FirstBank() + 1
        If I < 1 Or I > 128 Then Exit Sub
        ' The column is the status column to the right of the matching bank-number column in
        ' DisplayBankNumbers: 1, 4, 7 or 10. Binary goes one column further right.
        If I < 129 Then
            COL = 10 : RW = I - 97
        End If
        If I < 97 Then
            COL = 7 : RW = I - 65
        End If
        If I < 65 Then
            COL = 4 : RW = I - 33
        End If
        If I < 33 Then
            COL = 1 : RW = I - 1
        End If
        ' A -1 from a failed read is stored as is, and BIN then shows it as "11111111".
        DataTable.Item(COL, RW).Value = Stat
        DataTable.Item(COL + 1, RW).Value = BIN(Stat)
    End Sub
    ''' <summary>
    ''' Blanks only the decimal and binary cells of all 128 positions, leaving the bank numbers in
    ''' place.
    ''' </summary>
    Sub ClearBox()
        Dim COL, RW As Integer
        For I = 1 To 128
            If I < 129 Then
                COL = 10 : RW = I - 97
            End If
            If I < 97 Then
                COL = 7 : RW = I - 65
            End If
            If I < 65 Then
                COL = 4 : RW = I - 33
            End If
            If I < 33 Then
                COL = 1 : RW = I - 1
            End If
            DataTable.Item(COL, RW).Value = Nothing
            DataTable.Item(COL + 1, RW).Value = Nothing
        Next
    End Sub



    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs) Handles btnChangeMode.Click

    End Sub

    ''' <summary>
    ''' Reads one byte from the controller setting at Addr. A failed read gives 0, so callers treat
    ''' failure and a stored zero the same way.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        Dim a
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
        a = Confirm()
        If a = -1 Then
            a = 0
        End If
        Return a
    End Function


    ''' <summary>
    ''' Shows the last exchange in the command panel. OneWay replaces the transmit text with a
    ''' notice. The transmit and receive strings come from GetLastTransmitString and
    ''' GetLastReceivingString, so this must run right after the command it describes.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & " Data Shown in API Format"
        End If
        If Not OneWay Then
            CMD_Transmit.Text = GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Opens the address with the shell. Any exception is swallowed, so a failed launch does
    ''' nothing visible.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

            ' Could not start the process - probably invalid executable name or bad permissions.

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmMain.FusionClassController Then
            LinkTo("https://vendor.example/fusion-proxr-advanced-quick-start-guide/")
        Else
            LinkTo("https://vendor.example/proxr-quick-start-guide/")
        End If
    End Sub

    ''' <summary>
    ''' The button's caption doubles as its state. Each click flips it and resizes the form to end
    ''' below either the larger group box or the smaller one, plus the main form's OS offset.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmMain.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox3.Top + GroupBox3.Height + frmMain.OSOffset
        End If
    End Sub


End Class
