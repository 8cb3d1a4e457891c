' Runs an operator-driven check of an eight-channel analog input board through NCDComponent1.
' Timer1 starts on Load and polls once per tick, reading channels 0 to 7 in order, showing them on
' the AD bars and text when 8-bit mode is selected, and comparing them with near-empty and
' near-full thresholds. Each matching pattern latches a flag that turns one label to PASS. When
' all ten labels read PASS, the form beeps and sets DialogResult. The Pass, Fail and Skip buttons
' stop polling and record a verdict in TestResult for the caller.
Option Explicit On

Public Class frmReactorAD8_Quality
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' These flags and Iso1 to Iso8 are latched: code here sets them True and never back to False,
    ''' so a pattern seen on any earlier tick keeps its label at PASS.
    ''' </summary>
    Dim AllUp As Boolean = False
    Dim AllDown As Boolean = False
    ''' <summary>
    ''' Iso1 to Iso8 each belong to one channel and are set when that channel alone reads low while
    ''' the other seven read high.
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
    ''' Passed straight to NCDLib.ReadByteAPI by GetByte to select how the byte is read.
    ''' </summary>
    Public UsingAPI As Boolean = False
    ''' <summary>
    ''' Starts as "Skip" and changes only when the Pass, Fail or Skip button is clicked. Finishing
    ''' through the all-PASS path leaves it unchanged.
    ''' </summary>
    Public TestResult As String = "Skip"

    ''' <summary>
    ''' Each channel's line shows the raw count and a voltage scaled to 5 V full range. For example,
    ''' in 8-bit mode 128 * 5 / 255 = 2.5098039..., and Str gives " 2.50980392156863". Mid keeps the
    ''' first 7 characters, including Str's leading sign space, so the text reads " 128  2.5098V".
    ''' </summary>
    Sub RefreshText()
        Dim Resolution As Integer
        ' If neither option is checked, Resolution stays 0. Because / is floating-point division,
        ' 5 / 0 becomes Infinity rather than raising an error.
        If BIT8.Checked = True Then Resolution = 255
        If BIT10.Checked = True Then Resolution = 1023
        ADT1.Text = Str(AD1.Value) + " " + Mid(Str((AD1.Value * (5 / Resolution))), 1, 7) + "V"
        ADT2.Text = Str(AD2.Value) + " " + Mid(Str((AD2.Value * (5 / Resolution))), 1, 7) + "V"
        ADT3.Text = Str(AD3.Value) + " " + Mid(Str((AD3.Value * (5 / Resolution))), 1, 7) + "V"
        ADT4.Text = Str(AD4.Value) + " " + Mid(Str((AD4.Value * (5 / Resolution))), 1, 7) + "V"
        ADT5.Text = Str(AD5.Value) + " " + Mid(Str((AD5.Value * (5 / Resolution))), 1, 7) + "V"
        ADT6.Text = Str(AD6.Value) + " " + Mid(Str((AD6.Value * (5 / Resolution))), 1, 7) + "V"
        ADT7.Text = Str(AD7.Value) + " " + Mid(Str((AD7.Value * (5 / Resolution))), 1, 7) + "V"
        ADT8.Text = Str(AD8.Value) + " " + Mid(Str((AD8.Value * (5 / Resolution))), 1, 7) + "V"
        ' Refresh repaints, and DoEvents lets pending messages run, so the new values appear while
        ' the timer tick is still in progress.
        Refresh()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Returns Object, since no type is declared. Any negative value from ReadByteAPI is raised to
    ''' 0, so callers only ever see 0 or above.
    ''' </summary>
    Function GetByte()
        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If GetByte < 0 Then GetByte = 0
    End Function
    ''' <summary>
    ''' Combines two bytes, high then low, into one value. For example, 3 and 255 give 3 * 256 + 255
    ''' = 1023. The clamp checks only the combined total: -1 and 0 give 0, but 1 and -1 give 255.
    ''' </summary>
    Function GetWord()
        Dim Dat
        Dim DatA As Integer = NCDComponent1.ReadByte()
        Dim DatB As Integer = NCDComponent1.ReadByte()
        Dat = (DatA * 256) + DatB
        If Dat < 0 Then Dat = 0
        Return Dat
    End Function

    ''' <summary>
    ''' Widens every bar to the 10-bit range 0 to 1023. The timer only writes the bars in 8-bit
    ''' mode, so in 10-bit mode they keep their last values.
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
    ''' Narrows every bar to the 8-bit range 0 to 255, which matches the 250 and 5 thresholds used
    ''' in Timer1_Tick.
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
    ''' While loop mode is on, the resolution cannot be changed. Turning it off unlocks the
    ''' resolution and also re-enables the channel and read buttons through EnableInterface.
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
    ''' Greys out the eight channel buttons and both read buttons. EnableInterface is its exact
    ''' inverse.
    ''' </summary>
    Sub DisableInterface()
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
    Sub EnableInterface()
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
    ''' Stops polling so no further tick talks to the device while the form closes.
    ''' </summary>
    Private Sub frmAD8_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Polling starts as soon as the form loads; no button press is needed.
    ''' </summary>
    Private Sub frmAD8_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The timer is switched off first and back on only at the end of the tick. This stops a second
    ''' tick from starting while the reads and DoEvents are still running. A..H are fresh locals, so
    ''' each starts at 0 on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim A As Integer, B As Integer, C As Integer,
        D As Integer, EVal As Integer, F As Integer, G As Integer, H As Integer

        Dim HasBeen As Boolean = False
        Dim PassCondition As Boolean = False

        ' Purge is called before every channel read, so each read starts from a freshly purged
        ' controller rather than anything left by the previous channel.
        NCDComponent1.Purge()
        ' A negative reading is treated as a failed read. The nesting stops at the first failure,
        ' leaves HasBeen False and skips every pattern check for that tick, so one bad read cannot
        ' set a flag.
        A = NCDComponent1.Reactor.ReadADValue(0)
        If A >= 0 Then
            NCDComponent1.Purge()
            B = NCDComponent1.Reactor.ReadADValue(1)
            If B >= 0 Then
                NCDComponent1.Purge()
                C = NCDComponent1.Reactor.ReadADValue(2)
                If C >= 0 Then
                    NCDComponent1.Purge()
                    D = NCDComponent1.Reactor.ReadADValue(3)
                    If D >= 0 Then
                        NCDComponent1.Purge()
                        EVal = NCDComponent1.Reactor.ReadADValue(4)
                        If EVal >= 0 Then
                            NCDComponent1.Purge()
                            F = NCDComponent1.Reactor.ReadADValue(5)
                            If F >= 0 Then
                                NCDComponent1.Purge()
                                G = NCDComponent1.Reactor.ReadADValue(6)
                                If G >= 0 Then
                                    NCDComponent1.Purge()
                                    H = NCDComponent1.Reactor.ReadADValue(7)
                                    If H >= 0 Then
                                        HasBeen = True
                                        ' In 10-bit mode the readings are still checked below but
                                        ' are not displayed. Their larger range also makes the ">
                                        ' 250" tests pass for mid-scale 10-bit counts.
                                        If BIT8.Checked = True Then
                                            AD1.Value = A
                                            AD2.Value = B
                                            AD3.Value = C
                                            AD4.Value = D
                                            AD5.Value = EVal
                                            AD6.Value = F
                                            AD7.Value = G
                                            AD8.Value = H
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
        ' Every pattern uses the same bands: above 250 counts as high and below 5 as low. A
        ' channel reading from 5 to 250 fails every pattern on that tick. AllUp also sets
        ' PassCondition, which reflects only the current tick.
        If HasBeen = True Then
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            AllUp = True
                                            PassCondition = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' All eight channels below 5 latches AllDown. This state does not set PassCondition.
            If A < 5 Then
                If B < 5 Then
                    If C < 5 Then
                        If D < 5 Then
                            If EVal < 5 Then
                                If F < 5 Then
                                    If G < 5 Then
                                        If H < 5 Then
                                            AllDown = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' This block and the seven after it test one channel each. The tested channel must
            ' read below 5 and all others above 250. For example, readings 255, 3, 254, 252, 255,
            ' 251, 253, 255 match only the Iso2 block.
            If A < 5 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso1 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Same pattern as the block above, with channel 1 (B) as the low channel.
            If A > 250 Then
                If B < 5 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso2 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 2 (C) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C < 5 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso3 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 3 (D) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D < 5 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso4 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 4 (EVal) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal < 5 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso5 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 5 (F) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F < 5 Then
                                    If G > 250 Then
                                        If H > 250 Then
                                            Iso6 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 6 (G) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G < 5 Then
                                        If H > 250 Then
                                            Iso7 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Channel 7 (H) is the low channel here.
            If A > 250 Then
                If B > 250 Then
                    If C > 250 Then
                        If D > 250 Then
                            If EVal > 250 Then
                                If F > 250 Then
                                    If G > 250 Then
                                        If H < 5 Then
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
        ' The labels map as follows: Label11 is all-low, Label9 is all-high, and Label13 to
        ' Label20 are Iso1 to Iso8. Checking the text first means each label beeps only once, on
        ' its first change to PASS, even though its flag stays True on later ticks.
        If AllDown = True Then
            If Label11.Text <> "PASS" Then
                Label11.ForeColor = Color.Green
                Label11.Text = "PASS"
                Console.Beep()
            End If
        End If

        If AllUp = True Then
            If Label9.Text <> "PASS" Then
                Label9.ForeColor = Color.Green
                Label9.Text = "PASS"
                Console.Beep()
            End If

        End If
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
        ' While either summary label still reads "FAIL", the hint depends on whether this tick
        ' read all-high. Once neither reads "FAIL", the hint is rewritten only on all-high ticks.
        ' Otherwise it keeps its last text.
        If Label11.Text = "FAIL" Or Label9.Text = "FAIL" Then
            If PassCondition = False Then
                Label21.ForeColor = Color.Red
                Label21.Text = "CANNOT TEST INDIVIDUAL INPUTS WITH PULL UP/DOWN JUMPER IN THE DOWN POSITION"
            Else
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."

            End If
        Else
            If PassCondition = True Then
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        End If
        ' Only when all ten labels read PASS does the form give a one-second 1600 Hz beep and set
        ' DialogResult to Cancel. For a form shown with ShowDialog, that closes it once this
        ' handler returns.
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
        ' The timer is re-armed only after all display and pattern work is finished, which keeps
        ' the one-tick-at-a-time rule described at the top of this handler.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling, which freezes the labels and flags, and records the operator's verdict in
    ''' TestResult.
    ''' </summary>
    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
        Timer1.Enabled = False
        TestResult = "Pass"
    End Sub

    ''' <summary>
    ''' Stops polling like Pass does, but records "Fail".
    ''' </summary>
    Private Sub Fail_Click(sender As Object, e As EventArgs) Handles Fail.Click
        Timer1.Enabled = False
        TestResult = "Fail"
    End Sub

    ''' <summary>
    ''' Stops polling and restores the default "Skip" verdict, overwriting any earlier Pass or Fail
    ''' click.
    ''' </summary>
    Private Sub Skip_Click(sender As Object, e As EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub
End Class
