''' <summary>
''' Windows form that reads eight analog-to-digital channels through an NCD controller, shows each
''' as a raw count and a voltage, and runs a latched pass/fail check on them. The manual read
''' buttons disable the other read buttons, purge the port, send 254 followed by a command code, and
''' then read one byte per channel in 8-bit mode or a high/low byte pair in 10-bit mode, repeating
''' while chkLoop is checked. A timer started on Load polls all eight channels each tick, matches
''' them against high (&gt;250) and low (&lt;5) patterns, and sets form-level flags that are never
''' cleared, so a label that shows PASS stays PASS. When all ten result labels read PASS the tick
''' beeps and sets DialogResult to Cancel. The Pass, Fail and Skip buttons stop polling and store
''' the outcome in TestResult, which is public.
''' </summary>
Public Class frmAD8_Port2_Quality
    ''' <summary>
    ''' Used by every read in this form but never assigned here, so it must be set before the form
    ''' loads, because Load starts the polling timer at once.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    ''' <summary>
    ''' Latched results from Timer1_Tick: each is only ever set to True, so one matching poll is
    ''' enough to keep its label green for the life of the form.
    ''' </summary>
    Dim AllUp As Boolean = False
    Dim AllDown As Boolean = False
    ''' <summary>
    ''' Iso1 to Iso8 latch when exactly that channel reads low (&lt;5) while the other seven read
    ''' high (&gt;250) in a single poll.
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
    ''' Passed to the NCDLib write and read helpers in Timer1_Tick, which receive it together with
    ''' the controller; defaults to True.
    ''' </summary>
    Public UsingAPI As Boolean = True
    ''' <summary>
    ''' Starts as "Skip" and changes only in the Pass, Fail and Skip click handlers, so it keeps
    ''' that value if the form closes without one of them being clicked.
    ''' </summary>
    Public TestResult As String = "Skip"

    ''' <summary>
    ''' Reads the channels one at a time, sending a separate command for each one: codes 150 to 157
    ''' read channels 1 to 8 as single bytes, and codes 158 to 165 read them as two-byte words.
    ''' </summary>
    Private Sub btnReadOneInput_Click(sender As Object, e As EventArgs) Handles btnReadOneInput.Click
        ' RefreshText calls DoEvents, so clicks are handled while the loop runs; disabling the
        ' read buttons stops a second read loop from starting inside this one.
        DisableInterface()

        ' The checked resolution picks both the command set and the reader: one byte per channel
        ' for 8-bit, a high/low pair for 10-bit.
        If BIT8.Checked = True Then
            ' Do...Loop Until always runs at least once, and it repeats only while chkLoop stays
            ' checked; the DoEvents call in RefreshText is what lets the user uncheck it.
            Do
                ' Purging before each command discards leftover bytes, so the next ReadByte
                ' returns the reply to this command and not a stale one.
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(150)
                ' The value must fit within the bar's Maximum, which the BIT8 handler sets to 255
                ' for this mode.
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
            Loop Until chkLoop.Checked = False
        Else
            ' In 10-bit mode each channel replies with two bytes, and GetWord joins them into a
            ' value from 0 to 1023.
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(158)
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
            Loop Until chkLoop.Checked = False
        End If

        ' Reached only after the loop ends, that is, after chkLoop has been unchecked.
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Writes each bar value as a raw count and as a voltage scaled to 5 V full scale. For example,
    ''' 128 in 8-bit mode gives 128 * 5 / 255 = 2.50980..., and Mid keeps the first 7 characters of
    ''' Str's output (which includes a leading sign space), so the label reads " 128  2.5098V".
    ''' </summary>
    Public Sub RefreshText()
        ' Holds the full-scale count, 255 or 1023, depending on which resolution option is
        ' checked.
        Dim AtoDVal As Integer

        If BIT8.Checked = True Then
            AtoDVal = 255
        End If

        If BIT10.Checked = True Then
            AtoDVal = 1023
        End If

        ' The / operator divides in floating point, so 5 / 1023 keeps its fraction: 1023 counts
        ' gives exactly 5 V.
        ADT1.Text = Str(AD1.Value) + " " + Mid(Str(AD1.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT2.Text = Str(AD2.Value) + " " + Mid(Str(AD2.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT3.Text = Str(AD3.Value) + " " + Mid(Str(AD3.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT4.Text = Str(AD4.Value) + " " + Mid(Str(AD4.Value * (5 / AtoDVal)), 1, 7) + "V"

        ADT5.Text = Str(AD5.Value) + " " + Mid(Str(AD5.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT6.Text = Str(AD6.Value) + " " + Mid(Str(AD6.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT7.Text = Str(AD7.Value) + " " + Mid(Str(AD7.Value * (5 / AtoDVal)), 1, 7) + "V"
        ADT8.Text = Str(AD8.Value) + " " + Mid(Str(AD8.Value * (5 / AtoDVal)), 1, 7) + "V"

        ' Refresh repaints the form immediately, and DoEvents then handles pending input, such as
        ' a click on chkLoop, before control returns to the read loop.
        Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads all eight channels with one command: code 166 returns eight single bytes, and code 167
    ''' returns eight high/low pairs (16 bytes). The order of the reads assigns the replies to AD1
    ''' through AD8.
    ''' </summary>
    Private Sub btnRead8_Click(sender As Object, e As EventArgs) Handles btnRead8.Click
        DisableInterface()

        If BIT8.Checked = True Then
            Do
                ' A single purge per pass is enough, because every byte that follows belongs to
                ' the one command sent next.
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
            Loop Until chkLoop.Checked = False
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
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Has no As clause, so it returns Object. Any negative ReadByte result is replaced by 0, so
    ''' callers never write a negative value into a bar.
    ''' </summary>
    Public Function GetByte()
        Dim BTTemp
        BTTemp = NCDComponent1.ReadByte
        If BTTemp < 0 Then BTTemp = 0
        GetByte = BTTemp
    End Function

    ''' <summary>
    ''' Builds a big-endian word: the first byte read is the high byte. For example, a high byte of
    ''' 3 and a low byte of 255 give 3 * 256 + 255 = 1023, the 10-bit maximum.
    ''' </summary>
    Public Function GetWord()
        Dim BTHi As Integer
        Dim BTLo As Integer
        Dim W_Word As Integer
        BTHi = NCDComponent1.ReadByte
        BTLo = NCDComponent1.ReadByte
        W_Word = BTHi * 256 + BTLo
        ' Only the combined value is clamped: if both reads return -1, the total is -257 and
        ' becomes 0.
        If W_Word < 0 Then W_Word = 0
        GetWord = W_Word
    End Function

    ''' <summary>
    ''' Polls channel 1 alone, using code 150 in 8-bit mode and 158 in 10-bit mode. Buttons 2 to 8
    ''' follow the same pattern, with the code offset by the channel number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(150)
                AD1.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(158)
                AD1.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 2: code 151 for 8-bit, 159 for 10-bit.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(151)
                AD2.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(159)
                AD2.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 3: code 152 for 8-bit, 160 for 10-bit.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(152)
                AD3.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(160)
                AD3.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 4: code 153 for 8-bit, 161 for 10-bit.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(153)
                AD4.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(161)
                AD4.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 5: code 154 for 8-bit, 162 for 10-bit.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(154)
                AD5.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(162)
                AD5.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 6: code 155 for 8-bit, 163 for 10-bit.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(155)
                AD6.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(163)
                AD6.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 7: code 156 for 8-bit, 164 for 10-bit.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(156)
                AD7.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(164)
                AD7.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 8: code 157 for 8-bit, 165 for 10-bit.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(157)
                AD8.Value = GetByte()
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDComponent1.Purge()
                NCDComponent1.WriteByte(254)
                NCDComponent1.WriteByte(165)
                AD8.Value = GetWord()
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when BIT10 is checked and also when it is unchecked, so the bar maxima
    ''' reflect whichever of this handler and BIT8's ran last.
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
    ''' Sets the 8-bit full scale so the bars match the 0–255 readings from GetByte and from the
    ''' timer poll.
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
    ''' Locks the resolution choice while looping, so the command set and the voltage scaling cannot
    ''' change in the middle of a loop. Unchecking also re-enables the read buttons.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(sender As Object, e As EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked = True Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Disables only the ten read buttons; chkLoop, the resolution options and Pass/Fail/Skip stay
    ''' usable while a loop runs.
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
    ''' Stops the poll so no further tick runs against a closing form.
    ''' </summary>
    Private Sub frmAD8_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Polling starts as soon as the form loads, which is why NCDComponent1 must already be
    ''' assigned at that point.
    ''' </summary>
    Private Sub frmAD8_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Turning the timer off first keeps a tick from running inside another tick through the
    ''' DoEvents call in RefreshText; every path out of this method re-enables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        ' Unlike the form-level flags, these two reset on every tick: topTest reports only whether
        ' this tick saw all channels high.
        Dim valid As Boolean = False
        Dim topTest As Boolean = False

        Dim AD1val As Integer
        Dim AD2val As Integer
        Dim AD3val As Integer
        Dim AD4val As Integer
        Dim AD5val As Integer
        Dim AD6val As Integer
        Dim AD7val As Integer
        Dim AD8val As Integer
        'use of winapi for communication as needed...
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &HA6, 2})

        ' Expects one byte per channel in reply to the three-byte command sent just before it;
        ' &HA6 is 166, the same code btnRead8 uses for the 8-bit all-channel read.
        Dim response As Byte() = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)

        ' If there is no response, the timer is re-armed and the tick exits, so a failed read is
        ' simply retried on the next tick.
        If response IsNot Nothing Then
            ' Each value comes from a Byte, so it lies between 0 and 255.
            AD1val = response(0)
            AD2val = response(1)
            AD3val = response(2)
            AD4val = response(3)
            AD5val = response(4)
            AD6val = response(5)
            AD7val = response(6)
            AD8val = response(7)
        Else
            Timer1.Enabled = True
            Exit Sub
        End If

        ' Because the values come from bytes, these checks hold for every response that arrives,
        ' so valid is True whenever data was read.
        If AD1val >= 0 Then
            If AD2val >= 0 Then
                If AD3val >= 0 Then
                    If AD4val >= 0 Then
                        If AD5val >= 0 Then
                            If AD6val >= 0 Then
                                If AD7val >= 0 Then
                                    If AD8val >= 0 Then
                                        valid = True

                                        ' The bars and text update only in 8-bit mode, but the
                                        ' threshold tests below always compare the raw bytes,
                                        ' whichever resolution is selected.
                                        If BIT8.Checked = True Then
                                            AD1.Value = AD1val
                                            AD2.Value = AD2val
                                            AD3.Value = AD3val
                                            AD4.Value = AD4val
                                            AD5.Value = AD5val
                                            AD6.Value = AD6val
                                            AD7.Value = AD7val
                                            AD8.Value = AD8val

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

        ' All thresholds are 8-bit counts: above 250 is about 4.90 V (250 * 5 / 255) and below 5
        ' is about 0.098 V (5 * 5 / 255).
        If valid Then
            'look for full bottom backpin input...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            ' topTest records that every channel was high on this
                                            ' tick; the guidance text below uses it.
                                            AllUp = True
                                            topTest = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            'look for full vout lo - ground...
            If AD1val < 5 Then
                If AD2val < 5 Then
                    If AD3val < 5 Then
                        If AD4val < 5 Then
                            If AD5val < 5 Then
                                If AD6val < 5 Then
                                    If AD7val < 5 Then
                                        If AD8val < 5 Then
                                            ' AllDown latches once all eight channels read below 5
                                            ' on the same poll.
                                            AllDown = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If


            'look for input 1...
            If AD1val < 5 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            ' For example, readings 2,255,255,255,255,255,255,255
                                            ' latch Iso1, while 2,2,255,... match no Iso pattern
                                            ' because two channels are low.
                                            Iso1 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 2...
            If AD1val > 250 Then
                If AD2val < 5 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            ' Each remaining block checks for a different single
                                            ' low channel; the patterns are mutually exclusive, so
                                            ' at most one Iso flag can be newly set per tick.
                                            Iso2 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 3...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val < 5 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            Iso3 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 4...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val < 5 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            Iso4 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 5...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val < 5 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            Iso5 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 6...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val < 5 Then
                                    If AD7val > 250 Then
                                        If AD8val > 250 Then
                                            Iso6 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 7...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val < 5 Then
                                        If AD8val > 250 Then
                                            Iso7 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'look for input 8...
            If AD1val > 250 Then
                If AD2val > 250 Then
                    If AD3val > 250 Then
                        If AD4val > 250 Then
                            If AD5val > 250 Then
                                If AD6val > 250 Then
                                    If AD7val > 250 Then
                                        If AD8val < 5 Then
                                            Iso8 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' The label changes, and the beep sounds, only on the first transition to PASS, so each
        ' test beeps once. Label11 follows AllDown and Label9 follows AllUp.
        If AllDown = True Then
            If Not Label11.Text = "PASS" Then
                Label11.ForeColor = Color.Green
                Label11.Text = "PASS"
                Console.Beep()
            End If
        End If

        If AllUp = True Then
            If Not Label9.Text = "PASS" Then
                Label9.ForeColor = Color.Green
                Label9.Text = "PASS"
                Console.Beep()
            End If
        End If

        ' Label13 to Label20 follow Iso1 to Iso8 in order.
        If Iso1 = True Then
            If Not Label13.Text = "PASS" Then
                Label13.ForeColor = Color.Green
                Label13.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso2 = True Then
            If Not Label14.Text = "PASS" Then
                Label14.ForeColor = Color.Green
                Label14.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso3 = True Then
            If Not Label15.Text = "PASS" Then
                Label15.ForeColor = Color.Green
                Label15.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso4 = True Then
            If Not Label16.Text = "PASS" Then
                Label16.ForeColor = Color.Green
                Label16.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso5 = True Then
            If Not Label17.Text = "PASS" Then
                Label17.ForeColor = Color.Green
                Label17.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso6 = True Then
            If Not Label18.Text = "PASS" Then
                Label18.ForeColor = Color.Green
                Label18.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso7 = True Then
            If Not Label19.Text = "PASS" Then
                Label19.ForeColor = Color.Green
                Label19.Text = "PASS"
                Console.Beep()
            End If
        End If
        If Iso8 = True Then
            If Not Label20.Text = "PASS" Then
                Label20.ForeColor = Color.Green
                Label20.Text = "PASS"
                Console.Beep()
            End If
        End If

        ' "FAIL" is compared as label text, and nothing in this form ever sets that text. While
        ' either all-state label still reads FAIL, the red warning appears unless this tick saw
        ' every channel high. Label21 is not cleared otherwise, so it keeps its last message.
        If Label11.Text = "FAIL" Or Label9.Text = "FAIL" Then
            If Not topTest Then
                Label21.ForeColor = Color.Red
                Label21.Text = "CANNOT TEST INDIVIDUAL INPUTS WITH PULL UP/DOWN JUMPER IN THE DOWN POSITION"
            Else
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        Else
            ' Once neither label reads FAIL, the green instruction is refreshed only on ticks
            ' where every channel is high.
            If topTest Then
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        End If

        ' Needs all ten labels at PASS at once. Setting DialogResult closes a form shown with
        ' ShowDialog; TestResult is left as it is, "Skip" unless a result button was clicked.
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
                                                Me.DialogResult = Windows.Forms.DialogResult.Cancel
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

        ' The timer is re-armed even after DialogResult is set; FormClosing then turns it off.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only stops polling and records the result; closing the form is not handled here.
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
    ''' Stores "Skip", the same value TestResult starts with, so the caller sees no difference from
    ''' never clicking.
    ''' </summary>
    Private Sub Skip_Click(sender As Object, e As EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub
End Class
