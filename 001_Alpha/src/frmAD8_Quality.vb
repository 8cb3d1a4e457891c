''' <summary>
''' Runs an interactive quality test for an eight-channel analog input board reached through
''' NCDComponent1. The read buttons purge the link, send a two-byte command (254 and then a code),
''' and read one byte per channel in 8-bit mode or two bytes in 10-bit mode through GetByte and
''' GetWord. The results go into AD1–AD8, and RefreshText shows each raw count and its voltage.
''' Timer1 polls all eight channels in the background and latches flags when every channel reads
''' high, every channel reads low, or exactly one channel reads low. Those flags turn labels to
''' PASS, and the form closes itself once all ten labels pass. NCDComponent1 and UsingAPI must be
''' set before the form loads, because loading starts the timer; callers read TestResult afterwards.
''' </summary>
Public Class frmAD8_Quality
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Latched result flags. Timer1_Tick only ever sets them to True and nothing here clears them,
    ''' so a pattern seen once stays passed for the life of the form.
    ''' </summary>
    Dim AllUp As Boolean = False
    Dim AllDown As Boolean = False
    ''' <summary>
    ''' Iso1–Iso8 each mean that channel N read low while the other seven read high, in one poll.
    ''' </summary>
    Dim Iso1 As Boolean = False
    Dim Iso2 As Boolean = False
    Dim Iso3 As Boolean = False
    Dim Iso4 As Boolean = False
    Dim Iso5 As Boolean = False
    Dim Iso6 As Boolean = False
    Dim Iso7 As Boolean = False
    Dim Iso8 As Boolean = False
    ''' <summary>
    ''' Passed only to the NCDLib calls in the timer poll. The button handlers talk to NCDComponent1
    ''' directly and ignore this flag.
    ''' </summary>
    Public UsingAPI As Boolean = True
    ''' <summary>
    ''' Starts as "Skip". Only the Pass, Fail and Skip buttons change it, so closing the form any
    ''' other way leaves "Skip".
    ''' </summary>
    Public TestResult As String = "Skip"

    ''' <summary>
    ''' Reads each channel with its own command. In 8-bit mode codes 150 to 157 map to channels 1 to
    ''' 8; in 10-bit mode codes 158 to 165 do. The whole pass repeats while chkLoop is checked, and
    ''' unchecking it ends the loop after the current pass.
    ''' </summary>
    Private Sub btnReadOneInput_Click(sender As Object, e As EventArgs) Handles btnReadOneInput.Click
        ' Disables the read buttons because RefreshText pumps messages mid-loop; without this, a
        ' second click could start another read loop that interleaves its commands with this one.
        DisableInterface()
        If BIT8.Checked Then
            Do
                ' Purge discards any stale bytes so the bytes read next belong to this command and
                ' not to an earlier request.
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(150)
                ' GetByte yields 0 to 255, which matches the 255 maximum set by
                ' BIT8_CheckedChanged.
                AD1.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(151)
                AD2.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(152)
                AD3.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(153)
                AD4.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(154)
                AD5.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(155)
                AD6.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(156)
                AD7.Value = GetByte()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(157)
                AD8.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(158)
                ' GetWord reads a high byte then a low byte. For example, bytes 3 and 255 give
                ' 3*256+255 = 1023, the 10-bit maximum.
                AD1.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(159)
                AD2.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(160)
                AD3.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(161)
                AD4.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(162)
                AD5.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(163)
                AD6.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(164)
                AD7.Value = GetWord()

                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(165)
                AD8.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Shows each channel as its raw count and a voltage on a 5 V scale, with the divisor picked by
    ''' resolution. Example in 10-bit mode: a count of 512 gives 512*5/1023 ≈ 2.50244. Str adds a
    ''' leading space, Mid keeps the first 7 characters " 2.5024", and the label reads " 512
    ''' 2.5024V".
    ''' </summary>
    Public Sub RefreshText()
        ' If neither BIT8 nor BIT10 is checked this stays 0. The / operator then does Double
        ' division and gives infinity rather than raising an error.
        Dim ResConst As Integer
        If BIT8.Checked Then ResConst = 255
        If BIT10.Checked Then ResConst = 1023
        ADT1.Text = Str(AD1.Value) & " " & Mid$(Str(((AD1.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT2.Text = Str(AD2.Value) & " " & Mid$(Str(((AD2.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT3.Text = Str(AD3.Value) & " " & Mid$(Str(((AD3.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT4.Text = Str(AD4.Value) & " " & Mid$(Str(((AD4.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT5.Text = Str(AD5.Value) & " " & Mid$(Str(((AD5.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT6.Text = Str(AD6.Value) & " " & Mid$(Str(((AD6.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT7.Text = Str(AD7.Value) & " " & Mid$(Str(((AD7.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ADT8.Text = Str(AD8.Value) & " " & Mid$(Str(((AD8.Value) * (5 / (ResConst)))), 1, 7) & "V"
        ' Refresh repaints at once. DoEvents lets pending clicks and timer ticks run, which is the
        ' only way a user can uncheck chkLoop while a read loop is spinning.
        Me.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads all eight channels with one command: 166 returns eight single bytes, and 167 returns
    ''' eight high/low byte pairs. The reads must follow channel order, because the device answers
    ''' channel 1 first.
    ''' </summary>
    Private Sub btnRead8_Click(sender As Object, e As EventArgs) Handles btnRead8.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(166)
                AD1.Value = GetByte()
                AD2.Value = GetByte()
                AD3.Value = GetByte()
                AD4.Value = GetByte()
                AD5.Value = GetByte()
                AD6.Value = GetByte()
                AD7.Value = GetByte()
                AD8.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(167)
                AD1.Value = GetWord()
                AD2.Value = GetWord()
                AD3.Value = GetWord()
                AD4.Value = GetWord()
                AD5.Value = GetWord()
                AD6.Value = GetWord()
                AD7.Value = GetWord()
                AD8.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' No return type is declared, so this returns Object. A negative result from ReadByte is
    ''' replaced with 0, so callers never store a negative count.
    ''' </summary>
    Public Function GetByte()
        GetByte = NCDComponent1.ReadByte()
        If GetByte < 0 Then GetByte = 0
    End Function

    ''' <summary>
    ''' Combines two consecutive reads into one value, high byte first. For example, A=2 and B=10
    ''' give 2*256+10 = 522. A negative total is replaced with 0.
    ''' </summary>
    Public Function GetWord()
        Dim A, B As Integer
        A = NCDComponent1.ReadByte()
        B = NCDComponent1.ReadByte()
        GetWord = A * 256 + B
        If GetWord < 0 Then GetWord = 0
    End Function

    ''' <summary>
    ''' Reads channel 1 alone using the same codes as the first step of btnReadOneInput: 150 in
    ''' 8-bit mode, 158 in 10-bit mode. Button2 to Button8 follow the same pattern for the next
    ''' channel and the next code.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(150)
                AD1.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(158)
                AD1.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 2: code 151 in 8-bit mode, 159 in 10-bit mode.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(151)
                AD2.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(159)
                AD2.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 3: code 152 in 8-bit mode, 160 in 10-bit mode.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(152)
                AD3.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(160)
                AD3.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 4: code 153 in 8-bit mode, 161 in 10-bit mode.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(153)
                AD4.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(161)
                AD4.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 5: code 154 in 8-bit mode, 162 in 10-bit mode.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(154)
                AD5.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(162)
                AD5.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 6: code 155 in 8-bit mode, 163 in 10-bit mode.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(155)
                AD6.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(163)
                AD6.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 7: code 156 in 8-bit mode, 164 in 10-bit mode.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(156)
                AD7.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(164)
                AD7.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 8: code 157 in 8-bit mode, 165 in 10-bit mode.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(157)
                AD8.Value = GetByte()
                RefreshText()
            Loop While chkLoop.Checked
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(165)
                AD8.Value = GetWord()
                RefreshText()
            Loop While chkLoop.Checked
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Raises every channel control's limit to 1023, the largest value GetWord produces from a
    ''' 10-bit reading. This runs on any change to BIT10, whatever its new state.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(sender As Object, e As EventArgs) Handles BIT10.CheckedChanged
        AD1.Maximum = 1023
        AD2.Maximum = 1023
        AD3.Maximum = 1023
        AD4.Maximum = 1023
        AD5.Maximum = 1023
        AD6.Maximum = 1023
        AD7.Maximum = 1023
        AD8.Maximum = 1023
    End Sub

    ''' <summary>
    ''' Sets every channel control's limit to 255, the largest single byte GetByte returns. This
    ''' runs on any change to BIT8, whatever its new state.
    ''' </summary>
    Private Sub BIT8_CheckedChanged(sender As Object, e As EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255
    End Sub

    ''' <summary>
    ''' Locks the resolution choice while looping. The read loops test BIT8 once before they start,
    ''' but RefreshText checks it on every pass, so a change mid-loop would scale readings with the
    ''' wrong divisor.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(sender As Object, e As EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked = True Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            ' Unchecking also re-enables the read buttons, alongside the loop's own
            ' EnableInterface call once its last pass ends.
            EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Covers only the ten read buttons. chkLoop and the Pass, Fail and Skip buttons stay usable,
    ''' so a running loop can still be stopped.
    ''' </summary>
    Public Sub DisableInterface()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False
    End Sub

    Public Sub EnableInterface()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling so no tick runs against the device after the form starts closing.
    ''' </summary>
    Private Sub frmAD8_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Background polling starts as soon as the form loads; NCDComponent1 must already be assigned.
    ''' </summary>
    Private Sub frmAD8_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Polls the board once per tick. The timer is turned off first so a slow read cannot overlap
    ''' the next tick, and it is turned back on at label PE on every path out of the method.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim An1, An2, An3, An4, An5, An6, An7, An8 As Integer
        Dim DataReceived As Boolean = False
        Dim PJPD As Boolean = False
        ' Sends the same all-channels command as btnRead8 in 8-bit mode and expects eight bytes
        ' back, channel 1 first.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 166})
        Dim Dat() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        ' If no data comes back, the tick jumps straight to PE. No flags or labels change, and
        ' polling simply resumes.
        If Dat IsNot Nothing Then
            An1 = Dat(0)
            An2 = Dat(1)
            An3 = Dat(2)
            An4 = Dat(3)
            An5 = Dat(4)
            An6 = Dat(5)
            An7 = Dat(6)
            An8 = Dat(7)
        Else
            GoTo PE
        End If
        If An1 >= 0 Then
            If An2 >= 0 Then
                If An3 >= 0 Then
                    If An4 >= 0 Then
                        If An5 >= 0 Then
                            If An6 >= 0 Then
                                If An7 >= 0 Then
                                    If An8 >= 0 Then
                                        DataReceived = True
                                        ' The display only updates in 8-bit mode, because these
                                        ' are single-byte counts. In 10-bit mode the threshold
                                        ' checks below still run but leave AD1–AD8 untouched.
                                        If BIT8.Checked Then
                                            AD1.Value = An1
                                            AD2.Value = An2
                                            AD3.Value = An3
                                            AD4.Value = An4
                                            AD5.Value = An5
                                            AD6.Value = An6
                                            AD7.Value = An7
                                            AD8.Value = An8
                                            RefreshText()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Sorts the eight readings with two thresholds: above 250 counts as high and below 5
        ' counts as low. A reading from 5 to 250 matches no pattern, so it sets no flag on this
        ' tick.
        If DataReceived = True Then
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then
                                            AllUp = True
                                            ' PJPD is local and only reflects this tick. It is
                                            ' True when every input reads high right now, and
                                            ' drives the Label21 message below.
                                            PJPD = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Every channel below 5 sets AllDown. For example, readings of 0,1,0,2,0,0,3,0
            ' qualify.
            If An1 < 5 Then
                If An2 < 5 Then
                    If An3 < 5 Then
                        If An4 < 5 Then
                            If An5 < 5 Then
                                If An6 < 5 Then
                                    If An7 < 5 Then
                                        If An8 < 5 Then
                                            AllDown = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Each of the next eight blocks checks for exactly one low channel with all the others
            ' high, moving the low position one channel per block. For example,
            ' 0,255,255,255,255,255,255,255 sets Iso1, and 255,0,255,255,255,255,255,255 sets
            ' Iso2.
            If An1 < 5 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then
                                            Iso1 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 2 low, the rest high: Iso2.
            If An1 > 250 Then
                If An2 < 5 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then Iso2 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 3 low, the rest high: Iso3.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 < 5 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then Iso3 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 4 low, the rest high: Iso4.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 < 5 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then Iso4 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 5 low, the rest high: Iso5.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 < 5 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then Iso5 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 6 low, the rest high: Iso6.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 < 5 Then
                                    If An7 > 250 Then
                                        If An8 > 250 Then Iso6 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 7 low, the rest high: Iso7.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 < 5 Then
                                        If An8 > 250 Then Iso7 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 8 low, the rest high: Iso8.
            If An1 > 250 Then
                If An2 > 250 Then
                    If An3 > 250 Then
                        If An4 > 250 Then
                            If An5 > 250 Then
                                If An6 > 250 Then
                                    If An7 > 250 Then
                                        If An8 < 5 Then Iso8 = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Copies latched flags onto their labels. The Text <> "PASS" guard means each label beeps
        ' only on the tick it first turns PASS, not on every later tick.
        If AllDown = True Then
            If Label11.Text <> "PASS" Then
                Label11.ForeColor = Color.Green
                Label11.Text = "PASS"
                Console.Beep()
            End If
        End If

        ' Label9 tracks the all-high test.
        If AllUp = True Then
            If Label9.Text <> "PASS" Then
                Label9.ForeColor = Color.Green
                Label9.Text = "PASS"
                Console.Beep()
            End If
        End If

        ' Label13 to Label20 track the single-low tests for channels 1 to 8, in order.
        If Iso1 = True Then
            If Label13.Text <> "PASS" Then
                Label13.ForeColor = Color.Green
                Label13.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso2 = True Then
            If Label14.Text <> "PASS" Then
                Label14.ForeColor = Color.Green
                Label14.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso3 = True Then
            If Label15.Text <> "PASS" Then
                Label15.ForeColor = Color.Green
                Label15.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso4 = True Then
            If Label16.Text <> "PASS" Then
                Label16.ForeColor = Color.Green
                Label16.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso5 = True Then
            If Label17.Text <> "PASS" Then
                Label17.ForeColor = Color.Green
                Label17.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso6 = True Then
            If Label18.Text <> "PASS" Then
                Label18.ForeColor = Color.Green
                Label18.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso7 = True Then
            If Label19.Text <> "PASS" Then
                Label19.ForeColor = Color.Green
                Label19.Text = "PASS"
                Console.Beep()
            End If
        End If

        If Iso8 = True Then
            If Label20.Text <> "PASS" Then
                Label20.ForeColor = Color.Green
                Label20.Text = "PASS"
                Console.Beep()
            End If
        End If

        ' Sets the guidance text. While the all-low or all-high test still reads FAIL, a tick with
        ' every input high shows the green grounding instructions, and any other tick shows the
        ' red jumper warning. Once neither reads FAIL, only an all-high tick changes the text, and
        ' otherwise Label21 keeps its previous message.
        If (Label11.Text = "FAIL") Or (Label9.Text = "FAIL") Then
            If PJPD = True Then
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            Else
                Label21.ForeColor = Color.Red
                Label21.Text = "CANNOT TEST INDIVIDUAL INPUTS WITH PULL UP/DOWN JUMPER IN THE DOWN POSITION"
            End If
        Else
            If PJPD = True Then
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        End If

        ' All ten labels at PASS give a long beep and set DialogResult. For a form shown with
        ' ShowDialog, that closes it, and TestResult keeps whatever value it already had.
        If Label11.Text = "PASS" Then
            If Label9.Text = "PASS" Then
                If Label13.Text = "PASS" Then
                    If Label14.Text = "PASS" Then
                        If Label15.Text = "PASS" Then
                            If Label16.Text = "PASS" Then
                                If Label17.Text = "PASS" Then
                                    If Label18.Text = "PASS" Then
                                        If Label19.Text = "PASS" Then
                                            If Label20.Text = "PASS" Then
                                                Console.Beep(1600, 1000)
                                                DialogResult = DialogResult.Cancel
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

' Single exit point. It is reached both by falling through and by the GoTo taken when no data
' arrives, so polling always resumes unless another handler has turned the timer off.
PE:     Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling and records the result, but does not close the form here.
    ''' </summary>
    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
        Timer1.Enabled = False
        TestResult = "Pass"
    End Sub

    ''' <summary>
    ''' Same as Pass, recording "Fail".
    ''' </summary>
    Private Sub Fail_Click(sender As Object, e As EventArgs) Handles Fail.Click
        Timer1.Enabled = False
        TestResult = "Fail"
    End Sub

    ''' <summary>
    ''' Same as Pass, recording "Skip".
    ''' </summary>
    Private Sub Skip_Click(sender As Object, e As EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub
End Class
