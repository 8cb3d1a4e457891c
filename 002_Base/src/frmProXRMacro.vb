''' <summary>
''' Shows a 32-row grid of relay bank status for a controller and reports each command's sent and
''' received bytes in the description, transmit, receive and method labels. On load it reads the
''' attached bank count from the controller's setting 10, sets the start-bank scroller, writes bank
''' numbers into the grid and checks the controller's mode. The read button queries status in blocks
''' of 32 and hands each byte to DisplayBox. DisplayBox and DisplayBankNumbers both offset by
''' FirstBank, so the scroller decides which banks fill the grid. Every exchange goes through
''' WriteBytesAPI and ReadByteAPI or ReadBytesAPI with the shared controller object and the UsingAPI
''' flag.
''' </summary>
Public Class frmProXRMacro
    Delegate Sub MyDelegate()
    ''' <summary>
    ''' Passed to every write and read in this form, starting with the calls made from Load.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Set once in Load and used by DisplayBankNumbers; btnReadFast_Click reads its own local count
    ''' instead.
    ''' </summary>
    Dim AttachedBanks As Integer
    ''' <summary>
    ''' Copied from frmMain when the form is built, so a later change on frmMain does not reach this
    ''' form.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI

    Public Sub frmProXRRelayStatusMap2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        ' Adds 32 blank rows, one for each grid row that DisplayBankNumbers, DisplayBox and
        ' ClearBox write to, so row indexes 0 to 31 exist before any cell is set.
        With DataTable.Rows
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
            Call .Add("")
        End With
        AttachedBanks = GetAttachedBanks()
        ' The scroller only matters above 127 banks. With 200 banks its maximum is 72, and
        ' FirstBank then returns 73, so the grid holds banks 73 to 200. At 127 or fewer the
        ' scroller is disabled and FirstBank always returns 1.
        If AttachedBanks > 127 Then
            StartBank.Maximum = AttachedBanks - 128
        Else
            Dat2.Text = "1"
            StartBank.Minimum = 1
            StartBank.Maximum = 1
            StartBank.Enabled = False
        End If
        Debug.Print(AttachedBanks)
        Call DisplayBankNumbers()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Sends FE 21 and reads one byte. Per the code, 55 hex marks Run Mode (lime) and 56 hex marks
    ''' Configuration Mode (pink). Any other byte leaves the button unchanged, and -1 only shows a
    ''' message.
    ''' </summary>
    Sub CheckMode()
        'Check if controller is in Run or Configuration Mode
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)
        Dim Val As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        If Val = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        If Val = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If Val = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub
    Private Sub StartBank_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        Call DisplayBankNumbers()
    End Sub
    ''' <summary>
    ''' Fills the number column of each group of three columns (0, 3, 6 and 9) and clears the two
    ''' status columns beside it. The later If tests overwrite earlier ones, so the smallest
    ''' matching threshold sets Col: i = 40 lands in column 3 at row 7, because Row wraps to 0 after
    ''' 32.
    ''' </summary>
    Public Sub DisplayBankNumbers()
        Dim Col As Integer
        Dim Row As Integer = 0
        Dim First As Integer = FirstBank()
        For i = 1 To System.Math.Min(AttachedBanks - First + 1, 128)
            If i < 129 Then
                Col = 9
            End If
            If i < 97 Then
                Col = 6
            End If
            If i < 65 Then
                Col = 3
            End If
            If i < 33 Then
                Col = 0
            End If
            DataTable.Item(Col, Row).Value = i + First - 1
            DataTable.Item(Col + 1, Row).Value = Nothing
            DataTable.Item(Col + 2, Row).Value = Nothing
            Row += 1
            If Row = 32 Then
                Row = 0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Makes the scroller value one-based, so value 0 gives bank 1.
    ''' </summary>
    Private Function FirstBank() As Integer
        If StartBank.Enabled Then Return StartBank.Value + 1
        Return 1
    End Function
    ''' <summary>
    ''' A failed read (-1) becomes 0, so the caller cannot tell it apart from a real zero.
    ''' </summary>
    Public Function GetSCAN(ByVal Addr As Integer)
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAF, Addr)
        Dim Val As Object = Confirm()
        If Val = -1 Then Val = 0
        Return Val
    End Function
    ''' <summary>
    ''' Builds the low eight bits from most to least significant and ignores higher bits: 5 gives
    ''' "00000101".
    ''' </summary>
    Public Function BIN(ByVal I As Integer)
        Dim Val As String = ""
        If (I And 128) = 128 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 64) = 64 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 32) = 32 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 16) = 16 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 8) = 8 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 4) = 4 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 2) = 2 Then Val = Val & "1" Else Val = Val & "0"
        If (I And 1) = 1 Then Val = Val & "1" Else Val = Val & "0"
        Return Val
    End Function
    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' GetEE turns a failed read into 0, so both a failure and a stored zero show the message and
    ''' return 0.
    ''' </summary>
    Function GetAttachedBanks()
        Dim EE As Integer = GetEE(10)
        If EE > 0 Then
            Debug.Print(EE.ToString)
            Return EE
        Else
            MsgBox("Unable to Communicate with Controller.")
            Return 0
        End If
    End Function

    ''' <summary>
    ''' DoEvents lets the form repaint and handle input between controller exchanges.
    ''' </summary>
    Public Function Confirm()
        Dim Val As Object = ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
        Return Val
    End Function

    Public Sub RefreshTable()
        DataTable.Refresh()
    End Sub

    ''' <summary>
    ''' Sends FE 7C with the bank number and returns the one byte read back, then updates the
    ''' command labels.
    ''' </summary>
    Public Function GetOneStat(ByVal I As Integer)
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, I)
        Dim ReturnValue As Object = ReadByteAPI(NCDComponent1, UsingAPI)
        Call CMD_Data("Read Status of One Bank: ", "", False)
        Return ReturnValue
    End Function
    Private Sub btnReadFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFast.Click

        Call ClearBox()
        Dim Val() As Byte
        Dim Count As Integer = 0
        Dim Stat As Integer
        Dim I As Integer
        Dim AttachedBanks As Integer = GetAttachedBanks()
        Debug.Print(AttachedBanks.ToString)
        ' Disabled for the whole read so a second click cannot start an overlapping exchange.
        btnReadFast.Enabled = False

        ' A block of 32 is requested when any of its banks is attached, so with 40
        ' banks banks 1 to 40 are shown. Count runs across all blocks and stops the display
        ' once it passes AttachedBanks.
        If AttachedBanks > 0 Then
            Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, &H0)
            Val = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            Call CMD_Data("Read Status of First 32 Banks: ", "", False)
            If Val IsNot Nothing Then
                For I = 1 To 32
                    Count += 1
                    If Count > AttachedBanks Then Exit For
                    Stat = Val(I - 1)
                    Call DisplayBox(I, Stat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 32 Then
            ' The extra trailing byte (1, 2, 3) selects the next block of 32 for the same 7C
            ' command, and DisplayBox gets offsets of 32, 64 and 96 to match.
            Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, &H0, &H1)
            Val = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            Call CMD_Data("Read Status of Banks 33-64: ", "", False)
            If Val IsNot Nothing Then
                For I = 1 To 32
                    Count += 1
                    If Count > AttachedBanks Then Exit For
                    Stat = Val(I - 1)
                    Call DisplayBox(I + 32, Stat)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 64 Then
            Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, &H0, &H2)
            Val = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            Call CMD_Data("Read Status of Banks 65-96: ", "", False)
            If Val IsNot Nothing Then
                For I = 1 To 32
                    Count += 1
                    If Count > AttachedBanks Then Exit For
                    Stat = Val(I - 1)
                    Call DisplayBox(I + 64, Stat)
                Next
            End If
            Me.Refresh()
        End If
        If AttachedBanks > 96 Then
            Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, &H0, &H3)
            Val = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            Call CMD_Data("Read Status of Banks 97-128: ", "", False)
            If Val IsNot Nothing Then
                For I = 1 To 32
                    Count += 1
                    If Count > AttachedBanks Then Exit For
                    Stat = Val(I - 1)
                    Call DisplayBox(I + 96, Stat)
                Next
            End If
            Me.Refresh()
        End If
        btnReadFast.Enabled = True
    End Sub

    ''' <summary>
    ''' CheckMode must run first because the lime BackColor it sets is the only Run Mode test here.
    ''' In Run Mode, bit 0 of setting 0 blocks the store.
    ''' </summary>
    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click
        CheckMode()
        If btnChangeMode.BackColor = Color.Lime Then
            If (GetEE(0) And 1) = 1 Then
                MsgBox("Memory Storage is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If
        ' The byte read back is kept in Conf but never checked; only the command labels show it.
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H8E, &H0)
        Dim Conf As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        Call CMD_Data("Store Powerup Status of All Relay Banks: ", "", False)
        Me.Refresh()
    End Sub

    Public Function GetPowerupOneStat(ByVal I As Integer)
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H8F, I)
        Dim ReturnValue As Object = ReadByteAPI(NCDComponent1, UsingAPI)
        Call CMD_Data("Read Powerup Status of One Bank: ", "", False)
        Me.Refresh()
        Return ReturnValue
    End Function

    ''' <summary>
    ''' Turns an absolute bank number into a grid slot relative to FirstBank and skips anything
    ''' outside 1 to 128. With first bank 1, bank 40 goes to column 4, row 7. The decimal value goes
    ''' in column 4 and its binary text in column 5.
    ''' </summary>
    Public Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)
        Dim Row As Integer
        Dim Col As Integer
        I = I - FirstBank() + 1
        If I < 1 Or I > 128 Then Exit Sub
        If I < 129 Then
            Col = 10
            Row = I - 97
        End If
        If I < 97 Then
            Col = 7
            Row = I - 65
        End If
        If I < 65 Then
            Col = 4
            Row = I - 33
        End If
        If I < 33 Then
            Col = 1
            Row = I - 1
        End If
        DataTable.Item(Col, Row).Value = Stat
        DataTable.Item(Col + 1, Row).Value = BIN(Stat)
    End Sub

    ''' <summary>
    ''' Walks the same 128 slots as DisplayBox and clears both status columns. The bank numbers in
    ''' columns 0, 3, 6 and 9 are kept.
    ''' </summary>
    Public Sub ClearBox()
        Dim Row As Integer
        Dim Col As Integer
        For I = 1 To 128
            If I < 129 Then
                Col = 10
                Row = I - 97
            End If
            If I < 97 Then
                Col = 7
                Row = I - 65
            End If
            If I < 65 Then
                Col = 4
                Row = I - 33
            End If
            If I < 33 Then
                Col = 1
                Row = I - 1
            End If
            DataTable.Item(Col, Row).Value = Nothing
            DataTable.Item(Col + 1, Row).Value = Nothing
        Next
    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click

    End Sub
    ''' <summary>
    ''' Sends FE 35 with the setting address. As in GetSCAN, -1 becomes 0.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Call WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H35, Addr)
        Dim Val As Object = Confirm()
        If Val = -1 Then Val = 0
        Return Val
    End Function

    ''' <summary>
    ''' When OneWay is true, the transmit label shows a fixed note instead of the last sent string.
    ''' The receive label is always refreshed from the last received string.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & " Data Shown in API Format"
        End If
        If OneWay = False Then
            CMD_Transmit.Text = GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from starting the process is caught and dropped, so a failed launch shows
    ''' nothing.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("https://vendor.example/proxr-quick-start-guide/")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click

    End Sub
End Class
