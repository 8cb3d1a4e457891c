''' <summary>
''' Shows the status of up to 128 relay banks in a 32-row grid and exchanges command bytes with a
''' controller through NCDLib, each command starting with 254. The grid is split into four column
''' groups of three (bank number, decimal status, binary status): banks 1-32 use columns 0-2, 33-64
''' use 3-5, 65-96 use 6-8 and 97-128 use 9-11. DisplayBankNumbers fills the number columns, and
''' DisplayBox and ClearBox fill or clear the status pairs. Read commands go one bank at a time
''' (slow) or in 32-byte blocks (fast), for current or power-up status. Each exchange is logged in
''' the TX label through TXNew, TXByte and RXByte.
''' </summary>
Public Class frmProXRRelayStatusMapStandard
    Dim AttachedBanks As Int32
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Copied from frmMain once, when the form is created, so later changes to frmMain.UsingAPI do
    ''' not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI
    Public Sub frmProXRRelayStatusMap2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If UsingAPI Then
            Me.Text = Me.Text + " (API Mode)"
        End If

        ' Adds the 32 rows that DisplayBankNumbers, DisplayBox and ClearBox index as rows 0-31;
        ' any grid write before this would be out of range.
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

        ' DisplayBankNumbers loops up to this count, so 32 fills only the first column group.
        AttachedBanks = 32

        ' DisplayBankNumbers parses Dat2.Text as its numbering offset, so it must hold a number
        ' before the call below.
        Dat2.Text = "0"
        StartBank.Minimum = 0
        StartBank.Maximum = 32
        Debug.Print(AttachedBanks)
        Call DisplayBankNumbers()
        Call CheckMode()
    End Sub

    ''' <summary>
    ''' Sends 254, 33 and reads one reply byte; a reply of -1 is treated as no answer and shows the
    ''' message box.
    ''' </summary>
    Sub CheckMode()
        'Checking to see if card is in bank mode
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        Dim test As Int32 = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If test = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If test = 85 Then
            End If
            If test = 86 Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the scroll value into Dat2 first, because DisplayBankNumbers reads the offset from
    ''' the text box, not from the scroll bar.
    ''' </summary>
    Private Sub StartBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        DisplayBankNumbers()
    End Sub

    ''' <summary>
    ''' Labels each bank row with offset plus bank index and blanks that row's status pair. The If
    ''' chain runs from widest to narrowest, so the last true test picks the group: I = 40 gives Col
    ''' 3. Row wraps from 31 back to 0 so each group restarts at the top. With StartBank at 5, bank
    ''' 1 is labelled 6.
    ''' </summary>
    Sub DisplayBankNumbers()
        Dim Col As Int32

        Dim Row As Int32 = 0
        For I As Int32 = 1 To AttachedBanks
            If I < 129 Then Col = 9
            If I < 97 Then Col = 6
            If I < 65 Then Col = 3
            If I < 33 Then Col = 0

            DataTable.Item(Col, Row).Value = Int(Dat2.Text) + I

            DataTable.Item(Col + 1, Row).Value = vbNullString
            DataTable.Item(Col + 2, Row).Value = vbNullString

            Row = Row + 1
            If Row = 32 Then
                Row = 0
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sends 254, 175, Addr and returns the reply byte, with a failed read (-1) turned into 0.
    ''' </summary>
    Function GetSCAN(Addr As Integer)
        Dim BoardStat

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 175, Addr)
        BoardStat = Confirm()
        If BoardStat = -1 Then BoardStat = 0
        GetSCAN = BoardStat

    End Function


    ''' <summary>
    ''' Builds an 8-character binary string, most significant bit first, from the low 8 bits only: 5
    ''' gives "00000101" and 260 gives "00000100".
    ''' </summary>
    Function BIN(I As Integer)
        Dim X As String
        X = ""
        If (I And 128) = 128 Then X = X & "1" Else X = X & "0"
        If (I And 64) = 64 Then X = X & "1" Else X = X & "0"
        If (I And 32) = 32 Then X = X & "1" Else X = X & "0"
        If (I And 16) = 16 Then X = X & "1" Else X = X & "0"
        If (I And 8) = 8 Then X = X & "1" Else X = X & "0"
        If (I And 4) = 4 Then X = X & "1" Else X = X & "0"
        If (I And 2) = 2 Then X = X & "1" Else X = X & "0"
        If (I And 1) = 1 Then X = X & "1" Else X = X & "0"
        BIN = X
    End Function

    Private Sub DataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' Reads value 10 through GetEE; because GetEE turns a failed read into 0, a failure and a true
    ''' 0 both show the message and return 0.
    ''' </summary>
    Function GetAttachedBanks()
        Dim Value As Integer
        Value = GetEE(10)
        If Value > 0 Then
            GetAttachedBanks = Value
            Debug.Print(Value.ToString)
        Else
            MsgBox("Unable to Communicate with Controller.")
            GetAttachedBanks = 0
        End If

    End Function

    ''' <summary>
    ''' Returns the raw reply byte, -1 included; DoEvents lets the form handle pending messages
    ''' between exchanges.
    ''' </summary>
    Function Confirm()
        Dim Flag

        Flag = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        System.Windows.Forms.Application.DoEvents()
        Confirm = Flag

    End Function

    ''' <summary>
    ''' Reads banks 1-32 with one request each, so 32 round trips. DataTable.Update repaints after
    ''' each bank so results appear while the loop runs. The button stays disabled until the loop
    ''' ends.
    ''' </summary>
    Private Sub btnReadSlow_Click(sender As Object, e As EventArgs) Handles btnReadSlow.Click
        Dim Stat As Int32

        ClearBox()
        btnReadSlow.Enabled = False
        Dim J As Int32 = 0

        For I As Int32 = 1 To 32
            Stat = GetOneStat(I)
            DisplayBox(I, Stat)
            DataTable.Update()
        Next
        btnReadSlow.Enabled = True

    End Sub

    Public Sub RefreshTable()
        DataTable.Refresh()

    End Sub

    Function GetOneStat(I As Integer)
        Dim Stat
        TXNew("Read Status of One Bank: ")
        TXByte(254)
        TXByte(124)
        TXByte(I)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, I)
        Stat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        RXByte(Stat)
        TX.Refresh()
        GetOneStat = Stat

    End Function

    ''' <summary>
    ''' Starts a new log line, dropping whatever the previous exchange wrote.
    ''' </summary>
    Sub TXNew(Label As String)
        TX.Text = Label & "  " & "TX: "

    End Sub

    Sub TXLabel(Label As String)
        TX.Text = TX.Text & "  " & Label

    End Sub

    ''' <summary>
    ''' Appends a sent byte in decimal when frmMain.HelpDecimal is set, otherwise as two-digit hex:
    ''' 254 gives "0xFE " and 5 gives "0x05 ".
    ''' </summary>
    Sub TXByte(Label As Integer)
        If frmMain.HelpDecimal Then
            TX.Text = TX.Text & Label.ToString & " "
            Exit Sub
        End If
        If Int(Label) > 15 Then
            TX.Text = TX.Text & "0x" & Hex(Int(Label.ToString)).ToString & " "
        Else
            TX.Text = TX.Text & "0x0" & Hex(Int(Label.ToString)).ToString & " "
        End If

    End Sub

    ''' <summary>
    ''' Formats a received byte the same way as TXByte, after an "RX:" marker.
    ''' </summary>
    Sub RXByte(Label As Integer)
        If frmMain.HelpDecimal Then
            TX.Text = TX.Text & "  " & "RX: " & Label.ToString
            Exit Sub
        End If
        If Int(Label) > 15 Then
            TX.Text = TX.Text & "  " & "RX: " & "0x" & Hex(Int(Label.ToString)).ToString & " "
        Else
            TX.Text = TX.Text & "  " & "RX: " & "0x0" & Hex(Int(Label.ToString)).ToString & " "
        End If

    End Sub

    ''' <summary>
    ''' Requests four 32-byte blocks: 254, 124, 0, then 254, 124, 0, n for n = 1 to 3. BankCount
    ''' runs across all blocks and jumps to Done once it passes the local AttachedBanks, which hides
    ''' the field. With 32, the second block is sent and read, its first byte makes BankCount 33,
    ''' and blocks three and four are never requested.
    ''' </summary>
    Private Sub btnReadFast_Click(sender As Object, e As EventArgs) Handles btnReadFast.Click
        Dim Stat As Int32
        ClearBox()
        Dim BankCount As Int32 = 0
        Dim AttachedBanks As Int32 = 32
        Debug.Print(AttachedBanks.ToString)
        btnReadFast.Enabled = False
        TXNew("Read Status of First 32 Banks: ")
        TXByte(254)
        TXByte(124)
        TXByte(0)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, 0)

        ' A Nothing result skips the loop without counting banks, and the next block is still
        ' requested.
        Dim RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i, Stat)
            Next
        End If

        TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        TXNew("Read Status of Banks 33-64: ")
        TXByte(254)
        TXByte(124)
        TXByte(0)
        TXByte(1)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, 0, 1)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 32, Stat)
            Next
        End If

        TXLabel(" <32 Bytes Received>")
        TX.Refresh()


        TXNew("Read Status of Banks 65-96: ")
        TXByte(254)
        TXByte(124)
        TXByte(0)
        TXByte(2)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, 0, 2)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 64, Stat)
            Next
        End If
        TXLabel(" <32 Bytes Received>")
        TX.Refresh()


        TXNew("Read Status of Banks 97-128: ")
        TXByte(254)
        TXByte(124)
        TXByte(0)
        TXByte(3)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, 0, 3)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 96, Stat)
            Next
        End If
        TXLabel(" <Last 4 Bytes Received>")
        TX.Refresh()

Done:
        btnReadFast.Enabled = True
    End Sub

    ''' <summary>
    ''' Same block scheme as btnReadFast_Click but with command 143, so it reads power-up status.
    ''' The local AttachedBanks of 32 again stops it during the second block.
    ''' </summary>
    Private Sub btnReadPowerupStatusFast_Click(sender As Object, e As EventArgs) Handles btnReadPowerupStatusFast.Click
        Dim Stat As Int32
        ClearBox()
        Dim BankCount As Int32 = 0
        Dim AttachedBanks As Int32 = 32

        btnReadPowerupStatusFast.Enabled = False
        TXNew("Read Powerup Status of First 32 Banks: ")
        TXByte(254)
        TXByte(143)
        TXByte(0)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 143, 0)

        Dim RXBUFF As Byte()
        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i, Stat)
            Next
        End If

        TXLabel(" <32 Bytes Received>")
        TX.Refresh()
        TXNew("Read Powerup Status of Banks 33-64: ")
        TXByte(254)
        TXByte(143)
        TXByte(0)
        TXByte(1)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 143, 0, 1)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 32, Stat)
            Next
        End If

        TXLabel(" <32 Bytes Received>")
        TX.Refresh()
        TXNew("Read Powerup Status of Banks 65-96: ")
        TXByte(254)
        TXByte(143)
        TXByte(0)
        TXByte(2)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 143, 0, 2)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 64, Stat)
            Next
        End If

        TXLabel(" <32 Bytes Received>")
        TX.Refresh()
        TXNew("Read Powerup Status of Banks 97-100: ")
        TXByte(254)
        TXByte(143)
        TXByte(0)
        TXByte(3)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 143, 0, 3)

        RXBUFF = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        If RXBUFF IsNot Nothing Then
            For i As Int32 = 1 To 32
                BankCount = BankCount + 1
                If (BankCount) > AttachedBanks Then GoTo Done
                Stat = RXBUFF(i - 1)
                DisplayBox(i + 96, Stat)
            Next
        End If

        TXLabel(" <Last 4 Bytes Received>")
        TX.Refresh()

Done:
        btnReadPowerupStatusFast.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs the mode check first, then sends 254, 142, Addr and logs the single reply byte.
    ''' </summary>
    Private Sub Store_Click(sender As Object, e As EventArgs) Handles Store.Click

        'Checking to see if card is in bank mode
        CheckMode()

        TXNew("Store Powerup Status of All Relay Banks: ")
        TXByte(254)
        TXByte(142)
        ' Declared without a value, so Addr is 0 when sent; the reply then overwrites it.
        Dim Addr As Integer
        TXByte(Addr)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 142, Addr)

        Addr = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Me.Refresh()
        RXByte(Addr)
        TX.Refresh()


    End Sub

    Private Sub btnReadPowerupStatus_Click(sender As Object, e As EventArgs) Handles btnReadPowerupStatus.Click
        Dim Stat As Int32
        ClearBox()
        btnReadPowerupStatus.Enabled = False

        For I As Int32 = 1 To 32
            Stat = GetPowerupOneStat(I)
            DisplayBox(I, Stat)
        Next
        btnReadPowerupStatus.Enabled = True
    End Sub

    Function GetPowerupOneStat(I As Integer)
        Dim Stat
        TXNew("Read Powerup Status of One Bank: ")
        TXByte(254)
        TXByte(143)
        TXByte(I)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 143, I)

        Stat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Me.Refresh()
        RXByte(Stat)
        TX.Refresh()
        GetPowerupOneStat = Stat

    End Function

    ''' <summary>
    ''' Maps bank I (1-128) to its status cell by the same widest-to-narrowest If chain: I = 70
    ''' gives Col 7 and Row 5. Writes the decimal value there and the BIN string in the next column.
    ''' </summary>
    Sub DisplayBox(I As Integer, Stat As Int32)
        Dim Col As Int32, Row As Int32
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
        Me.DataTable.Item(Col, Row).Value = Stat
        Me.DataTable.Item(Col + 1, Row).Value = BIN(Stat)

    End Sub


    ''' <summary>
    ''' Blanks the status and binary cells for all 128 banks with the same mapping as DisplayBox;
    ''' the bank-number columns stay unchanged.
    ''' </summary>
    Public Sub ClearBox()
        Dim Col As Integer, Row As Integer

        For I As Integer = 1 To 128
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
            Me.DataTable.Item(Col, Row).Value = vbNullString
            Me.DataTable.Item(Col + 1, Row).Value = vbNullString
        Next

    End Sub

    ''' <summary>
    ''' Sends 254, 53, Addr and returns the reply byte, with a failed read (-1) turned into 0.
    ''' </summary>
    Function GetEE(Addr As Integer)
        Dim BoardStat

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
        BoardStat = Confirm()

        If BoardStat = -1 Then BoardStat = 0
        GetEE = BoardStat

    End Function

    Public Delegate Sub MyDelegate()

End Class
