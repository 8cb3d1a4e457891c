Option Strict Off
Option Explicit On
Imports NCDEnterprise
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    '*******************************************************************************************************************
    Private Sub BIT12C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12C.Click
        Dim Test(64) As Integer
        Dim Value As Integer
        Dim I As Integer
        Dim Index As Byte

        ' Board selection and mode buttons stay disabled while polling, until EnableInterface at
        ' the end.
        DisableInterface()
        Setup12BitMeters()

        ' Each selected board is read at least once. The pass repeats while chkLoop stays checked.
        Do
            If MD0.Checked = True Then
                Index = 12
                Checksum = 0
                ' The command byte is &HC0 + 12 = &HCC for board 0. Boards 1 and 2 use &HCD and
                ' &HCE.
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
                ' The reply is 34 bytes: the &HFE header, 16 channels as byte pairs in Buf(1) to
                ' Buf(32), and the checksum in Buf(33).
                Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                If Buf IsNot Nothing Then
                    If Buf(0) = &HFE Then
                        Checksum = &HFE
                        Dim Index2 = 0
                        ' Index is reused as the buffer position once the command has been sent. A
                        ' Byte holds 1 to 32.
                        For Index = 1 To 32 Step 2
                            Test(Index2) = ConvertWord(Buf(Index), Buf(Index + 1))
                            Checksum += Buf(Index)
                            Checksum += Buf(Index + 1)
                            Index2 += 1
                        Next
                        ' The low 8 bits of the sum of the &HFE header and all 32 data bytes must
                        ' equal Buf(33). On a mismatch the packet is only logged, and SetLevel is
                        ' not called for this board on that pass.
                        If (Checksum And &HFF) = Buf(33) Then
                            Debug.Print("Checksum is Valid")
                            For I = 0 To 15
                                ' Full scale 4095 matches 12-bit readings. Board 0 fills meters 0
                                ' to 15.
                                SetLevel(I, Test(I), 4095)
                            Next
                        Else
                            Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                            Debug.Print("CkSum From Device: " & Buf(33).ToString)
                        End If
                    End If
                End If
            End If

            If MD1.Checked = True Then
                Index = 13
                Checksum = 0
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
                Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                If Buf IsNot Nothing Then
                    If Buf(0) = &HFE Then
                        Checksum = &HFE
                        Dim Index2 = 0
                        For Index = 1 To 32 Step 2
                            Test(Index2) = ConvertWord(Buf(Index), Buf(Index + 1))
                            Checksum += Buf(Index)
                            Checksum += Buf(Index + 1)
                            Index2 += 1
                        Next
                        If (Checksum And &HFF) = Buf(33) Then
                            Debug.Print("Checksum is Valid")
                            For I = 0 To 15
                                ' Board 1 fills meters 16 to 31.
                                SetLevel(I + 16, Test(I), 4095)
                            Next
                        Else
                            Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                            Debug.Print("CkSum From Device: " & Buf(33).ToString)
                        End If
                    End If
                End If
            End If

            If MD2.Checked = True Then
                Index = 14
                Checksum = 0
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
                Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                If Buf IsNot Nothing Then
                    If Buf(0) = &HFE Then
                        Checksum = &HFE
                        Dim Index2 = 0
                        For Index = 1 To 32 Step 2
                            Test(Index2) = ConvertWord(Buf(Index), Buf(Index + 1))
                            Checksum += Buf(Index)
                            Checksum += Buf(Index + 1)
                            Index2 += 1
                        Next
                        If (Checksum And &HFF) = Buf(33) Then
                            Debug.Print("Checksum is Valid")
                            For I = 0 To 15
                                ' Board 2 fills meters 32 to 47.
                                SetLevel(I + 32, Test(I), 4095)
                            Next
                        Else
                            Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                            Debug.Print("CkSum From Device: " & Buf(33).ToString)
                        End If
                    End If
                End If
            End If

            ' The loop does not return to the message loop, so the form is repainted and pending
            ' input is processed here after each pass.
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False

        EnableInterface()

    End Sub

    '****************************************************************************************************************
    Public Sub DisableInterface()

        MD0.Enabled = False
        MD1.Enabled = False
        MD2.Enabled = False
        BIT8A.Enabled = False
        BIT8B.Enabled = False
        BIT8C.Enabled = False
        BIT12A.Enabled = False
        BIT12B.Enabled = False
        BIT12C.Enabled = False

    End Sub

    '****************************************************************************************************************
    Public Sub EnableInterface()

        MD0.Enabled = True
        MD1.Enabled = True
        MD2.Enabled = True
        BIT8A.Enabled = True
        BIT8B.Enabled = True
        BIT8C.Enabled = True
        BIT12A.Enabled = True
        BIT12B.Enabled = True
        BIT12C.Enabled = True

    End Sub

    '*****************************************************************************************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim PasswordValue As Integer
        Dim Test(64) As Integer
        Dim I As Integer
        Dim Index As Byte

        If PF0.Text <> "PASS" Then
            ' Replies 85 and 86 must both be seen. Each is latched in its own flag, so they may
            ' arrive on different ticks. Once PF0 shows PASS the query is no longer sent.
            Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
            PasswordValue = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If PasswordValue = 85 Then Test85 = True
            If PasswordValue = 86 Then Test86 = True
            If Test85 = True And Test86 = True Then
                PF0.Text = "PASS"
                Call System.Console.Beep()
                PF0.ForeColor = Color.Green
            End If
        End If
        If MD0.Checked = True Then
            DOWN0.Visible = True
            UP0.Visible = True
            ' SetActive runs once per board, when its pull-down and pull-up labels both show PASS
            ' and its Active flag is still False.
            If Active0 = False Then
                If DOWN0.Text = "PASS" And UP0.Text = "PASS" Then
                    Call SetActive(0)
                End If
            End If
        Else
        End If

        If MD1.Checked = True Then
            DOWN1.Visible = True
            UP1.Visible = True
            If Active1 = False Then
                If DOWN1.Text = "PASS" And UP1.Text = "PASS" Then
                    Call SetActive(1)
                End If
            End If
        Else
        End If

        If MD2.Checked = True Then
            DOWN2.Visible = True
            UP2.Visible = True
            If Active2 = False Then
                If DOWN2.Text = "PASS" And UP2.Text = "PASS" Then
                    Call SetActive(2)
                End If
            End If
        Else
        End If

        Me.Refresh()
        ' Ticks are held off while the boards are polled and the jumpers checked. The timer is
        ' re-enabled at the end of this handler.
        Timer1.Enabled = False

        If MD0.Checked = True Then
            Index = 8
            Checksum = 0
            ' 8-bit command: &HC0 + 8 = &HC8 for board 0, then &HC9 and &HCA for boards 1 and 2.
            Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
            ' The reply is 18 bytes: the &HFE header, one byte per channel in Buf(1) to Buf(16),
            ' and in Buf(17) the low 8 bits of the sum of the header and the 16 data bytes.
            Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If Buf IsNot Nothing Then
                If Buf(0) = &HFE Then
                    Checksum += &HFE
                    For Index = 0 To 15
                        Test(Index) = Buf(Index + 1)
                        Checksum += Test(Index)
                    Next
                    If (Checksum And &HFF) = Buf(17) Then
                        Debug.Print("Checksum is Valid")
                        For I = 0 To 15
                            ' Full scale 255 for 8-bit readings. The thresholds 10 and 245 in the
                            ' jumper tests are on this scale.
                            SetLevel(I, Test(I), 255)
                        Next
                    Else
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If

        If MD1.Checked = True Then
            Index = 9
            Checksum = 0
            Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
            Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If Buf IsNot Nothing Then
                If Buf(0) = &HFE Then
                    Checksum += &HFE
                    For Index = 0 To 15
                        Test(Index) = Buf(Index + 1)
                        Checksum += Test(Index)
                    Next
                    If (Checksum And &HFF) = Buf(17) Then
                        Debug.Print("Checksum is Valid")
                        For I = 0 To 15
                            SetLevel(I + 16, Test(I), 255)
                        Next
                    Else
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If

        If MD2.Checked = True Then
            Index = 10
            Checksum = 0
            Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Index})
            Dim Buf() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)
            If Buf IsNot Nothing Then
                If Buf(0) = &HFE Then
                    Checksum += &HFE
                    For Index = 0 To 15
                        Test(Index) = Buf(Index + 1)
                        Checksum += Test(Index)
                    Next
                    If (Checksum And &HFF) = Buf(17) Then
                        Debug.Print("Checksum is Valid")
                        For I = 0 To 15
                            SetLevel(I + 32, Test(I), 255)
                        Next
                    Else
                        Debug.Print("Packet Receive Error, This Packet Should Be Discarded")
                    End If
                End If
            End If
        End If

        ' Now Check All The Buttons
        TestPullDownJumperDevice0()
        TestPullDownJumperDevice1()
        TestPullDownJumperDevice2()

        TestPullUpJumperDevice0()
        TestPullUpJumperDevice1()
        TestPullUpJumperDevice2()

        TestSingleChannelDevice0()
        TestSingleChannelDevice1()
        TestSingleChannelDevice2()

        ' TestPass runs after the jumper tests. It unchecks a board once all 16 of its result
        ' labels show PASS, which drops that board from polling and testing on later ticks.
        TestPass0()
        TestPass1()
        TestPass2()

        Me.Refresh()

        Timer1.Enabled = True
    End Sub

    '********************************************************************************************************************
    Public Sub TestPullDownJumperDevice0()

        If MD0.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            ' The check runs only while the label reads FAIL, so a PASS is latched and never
            ' reverted. The board passes when every channel from 1 to 16 reads 10 or less.
            If DOWN0.Text = "FAIL" Then
                For I = 1 To 16
                    If ADInputArray(I).value > 10 Then Success = False
                Next
                If Success = True Then
                    DOWN0.ForeColor = Color.Green
                    DOWN0.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPullDownJumperDevice1()

        If MD1.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            If DOWN1.Text = "FAIL" Then
                ' Board 1 uses list entries 17 to 32. Board 2 uses 33 to 48.
                For I = 17 To 32
                    If ADInputArray(I).value > 10 Then Success = False
                Next
                If Success = True Then
                    DOWN1.ForeColor = Color.Green
                    DOWN1.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPullDownJumperDevice2()

        If MD2.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            If DOWN2.Text = "FAIL" Then
                For I = 33 To 48
                    If ADInputArray(I).value > 10 Then Success = False
                Next
                If Success = True Then
                    DOWN2.ForeColor = Color.Green
                    DOWN2.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPullUpJumperDevice0()

        If MD0.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            If UP0.Text = "FAIL" Then
                For I = 1 To 16
                    ' All 16 channels must read 245 or more for the pull-up to pass.
                    If ADInputArray(I).value < 245 Then Success = False
                Next
                If Success = True Then
                    UP0.ForeColor = Color.Green
                    UP0.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPullUpJumperDevice1()

        If MD1.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            If UP1.Text = "FAIL" Then
                For I = 17 To 32
                    If ADInputArray(I).value < 245 Then Success = False
                Next
                If Success = True Then
                    UP1.ForeColor = Color.Green
                    UP1.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPullUpJumperDevice2()

        If MD2.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            If UP2.Text = "FAIL" Then
                For I = 33 To 48
                    If ADInputArray(I).value < 245 Then Success = False
                Next
                If Success = True Then
                    UP2.ForeColor = Color.Green
                    UP2.Text = "PASS"
                    SoundPASS()
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestSingleChannelDevice0()

        If MD0.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True
            Dim BrokenJumpers As Integer = 0
            Dim ConnectCounter As Integer = 0
            Dim ChannelConnected As Integer = 0

            If Success = True Then
                For I = 1 To 16
                    ' When ConnectCounter ends at 1, ChannelConnected holds the only low channel.
                    ' Otherwise it holds the last low channel seen and is not used.
                    If ADInputArray(I).value < 10 Then ConnectCounter = ConnectCounter + 1 : ChannelConnected = I
                    If ADInputArray(I).value > 245 Then BrokenJumpers = BrokenJumpers + 1
                Next
                ' Exactly one channel jumper may be fitted. 15 of the 16 channels must read above
                ' 245 and exactly one below 10. A value from 10 to 245 counts toward neither, so
                ' any mid-level channel blocks the pass.
                If BrokenJumpers = 15 Then
                    If ConnectCounter = 1 Then
                        ' Only a channel still at FAIL is marked, so each channel sounds the pass
                        ' tone once.
                        If PassFailArray(ChannelConnected).Text = "FAIL" Then
                            PassFailArray(ChannelConnected).forecolor = Color.Green
                            PassFailArray(ChannelConnected).text = "PASS"
                            SoundPASS()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub TestSingleChannelDevice1()

        If MD1.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True
            Dim BrokenJumpers As Integer = 0
            Dim ConnectCounter As Integer = 0
            Dim ChannelConnected As Integer = 0

            If Success = True Then
                For I = 17 To 32
                    If ADInputArray(I).value < 10 Then ConnectCounter = ConnectCounter + 1 : ChannelConnected = I
                    If ADInputArray(I).value > 245 Then BrokenJumpers = BrokenJumpers + 1
                Next
                If BrokenJumpers = 15 Then
                    If ConnectCounter = 1 Then
                        If PassFailArray(ChannelConnected).Text = "FAIL" Then
                            PassFailArray(ChannelConnected).forecolor = Color.Green
                            PassFailArray(ChannelConnected).text = "PASS"
                            SoundPASS()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub TestSingleChannelDevice2()

        If MD2.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True
            Dim BrokenJumpers As Integer = 0
            Dim ConnectCounter As Integer = 0
            Dim ChannelConnected As Integer = 0

            If Success = True Then
                For I = 33 To 48
                    If ADInputArray(I).value < 10 Then ConnectCounter = ConnectCounter + 1 : ChannelConnected = I
                    If ADInputArray(I).value > 245 Then BrokenJumpers = BrokenJumpers + 1
                Next
                If BrokenJumpers = 15 Then
                    If ConnectCounter = 1 Then
                        If PassFailArray(ChannelConnected).Text = "FAIL" Then
                            PassFailArray(ChannelConnected).forecolor = Color.Green
                            PassFailArray(ChannelConnected).text = "PASS"
                            SoundPASS()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPass0()

        If MD0.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            For I = 1 To 16
                If PassFailArray(I).Text = "FAIL" Then Success = False
            Next
            ' Unchecking MD0 removes board 0 from polling and from every test on later ticks.
            If Success = True Then MD0.Checked = False
        End If

    End Sub

    Public Sub TestPass1()

        If MD1.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            For I = 17 To 32
                If PassFailArray(I).Text = "FAIL" Then Success = False
            Next
            If Success = True Then MD1.Checked = False
        End If

    End Sub

    Public Sub TestPass2()

        If MD2.Checked = True Then
            Dim I As Integer
            Dim Success As Boolean = True

            For I = 33 To 48
                If PassFailArray(I).Text = "FAIL" Then Success = False
            Next
            If Success = True Then MD2.Checked = False
        End If

    End Sub

    '********************************************************************************************************************
    Public Sub TestPassAll()
        ' Nothing is finished while any board is still selected.
        If MD0.Checked = True Then Exit Sub
        If MD1.Checked = True Then Exit Sub
        If MD2.Checked = True Then Exit Sub

        ' SoundFinished can play up to three times, once for each board whose pull-down and
        ' pull-up both show PASS.
        If DOWN0.Text = "PASS" And UP0.Text = "PASS" Then SoundFinished()
        If DOWN1.Text = "PASS" And UP1.Text = "PASS" Then SoundFinished()
        If DOWN2.Text = "PASS" And UP2.Text = "PASS" Then SoundFinished()

        ' The window closes only when all three boards have passed both pull-down and pull-up.
        If DOWN0.Text = "PASS" And DOWN1.Text = "PASS" And DOWN2.Text = "PASS" Then
            If UP0.Text = "PASS" And UP1.Text = "PASS" And UP2.Text = "PASS" Then
                Timer1.Enabled = False
                Me.DialogResult = DialogResult.Cancel      ' Closes Window and returns DialogResult to Caller
            End If
        End If

    End Sub

    Private Sub frmAD1216_Quality_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Polling stops, and the latched password replies are cleared so the next session has to
        ' see 85 and 86 again.
        Timer1.Enabled = False
        Test85 = False
        Test86 = False
    End Sub

    Private Sub frmAD1216_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both lists get 49 entries, with indices 0 to 48 matching the control numbers. Entries 1
        ' to 16, 17 to 32 and 33 to 48 belong to boards 0, 1 and 2. Entry 0 is PF0 and AD0.
        ADInputArray = New ArrayList()
        PassFailArray = New ArrayList()

        PassFailArray.Add(PF0)
        ADInputArray.Add(AD0)
        PassFailArray.Add(PF1)
        ADInputArray.Add(AD1)
        PassFailArray.Add(PF2)
        ADInputArray.Add(AD2)
        PassFailArray.Add(PF3)
        ADInputArray.Add(AD3)
        PassFailArray.Add(PF4)
        ADInputArray.Add(AD4)
        PassFailArray.Add(PF5)
        ADInputArray.Add(AD5)
        PassFailArray.Add(PF6)
        ADInputArray.Add(AD6)
        PassFailArray.Add(PF7)
        ADInputArray.Add(AD7)
        PassFailArray.Add(PF8)
        ADInputArray.Add(AD8)
        PassFailArray.Add(PF9)
        ADInputArray.Add(AD9)
        PassFailArray.Add(PF10)
        ADInputArray.Add(AD10)
        PassFailArray.Add(PF11)
        ADInputArray.Add(AD11)
        PassFailArray.Add(PF12)
        ADInputArray.Add(AD12)
        PassFailArray.Add(PF13)
        ADInputArray.Add(AD13)
        PassFailArray.Add(PF14)
        ADInputArray.Add(AD14)
        PassFailArray.Add(PF15)
        ADInputArray.Add(AD15)
        PassFailArray.Add(PF16)
        ADInputArray.Add(AD16)
        PassFailArray.Add(PF17)
        ADInputArray.Add(AD17)
        PassFailArray.Add(PF18)
        ADInputArray.Add(AD18)
        PassFailArray.Add(PF19)
        ADInputArray.Add(AD19)
        PassFailArray.Add(PF20)
        ADInputArray.Add(AD20)
        PassFailArray.Add(PF21)
        ADInputArray.Add(AD21)
        PassFailArray.Add(PF22)
        ADInputArray.Add(AD22)
        PassFailArray.Add(PF23)
        ADInputArray.Add(AD23)
        PassFailArray.Add(PF24)
        ADInputArray.Add(AD24)
        PassFailArray.Add(PF25)
        ADInputArray.Add(AD25)
        PassFailArray.Add(PF26)
        ADInputArray.Add(AD26)
        PassFailArray.Add(PF27)
        ADInputArray.Add(AD27)
        PassFailArray.Add(PF28)
        ADInputArray.Add(AD28)
        PassFailArray.Add(PF29)
        ADInputArray.Add(AD29)
        PassFailArray.Add(PF30)
        ADInputArray.Add(AD30)
        PassFailArray.Add(PF31)
        ADInputArray.Add(AD31)
        PassFailArray.Add(PF32)
        ADInputArray.Add(AD32)
        PassFailArray.Add(PF33)
        ADInputArray.Add(AD33)
        PassFailArray.Add(PF34)
        ADInputArray.Add(AD34)
        PassFailArray.Add(PF35)
        ADInputArray.Add(AD35)
        PassFailArray.Add(PF36)
        ADInputArray.Add(AD36)
        PassFailArray.Add(PF37)
        ADInputArray.Add(AD37)
        PassFailArray.Add(PF38)
        ADInputArray.Add(AD38)
        PassFailArray.Add(PF39)
        ADInputArray.Add(AD39)
        PassFailArray.Add(PF40)
        ADInputArray.Add(AD40)
        PassFailArray.Add(PF41)
        ADInputArray.Add(AD41)
        PassFailArray.Add(PF42)
        ADInputArray.Add(AD42)
        PassFailArray.Add(PF43)
        ADInputArray.Add(AD43)
        PassFailArray.Add(PF44)
        ADInputArray.Add(AD44)
        PassFailArray.Add(PF45)
        ADInputArray.Add(AD45)
        PassFailArray.Add(PF46)
        ADInputArray.Add(AD46)
        PassFailArray.Add(PF47)
        ADInputArray.Add(AD47)
        PassFailArray.Add(PF48)
        ADInputArray.Add(AD48)

        ' The meters and both lists are set up before the timer starts, because every tick reads
        ' the lists.
        Call Setup8BitMeters()
        Timer1.Enabled = True

    End Sub

End Class
