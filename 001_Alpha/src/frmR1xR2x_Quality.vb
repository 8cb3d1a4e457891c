''' <summary>
''' Drives a manual relay quality check on a connected NCD controller and records the operator's
''' verdict in TestResult. The caller sets NCDComponent1 and RelaysSelected; Load reads
''' RelaysSelected to pick a relay-count radio button, whose CheckedChanged handler presets the
''' TestBanks slider. On each Timer1 tick, the form steps the Relay counter, wraps it at the limit
''' set by the checked radio button, calls AdvanceBank on each wrap, and sends a three-byte command
''' to the controller. Clicking a result label toggles it between PASS and FAIL, and the Pass, Fail
''' and Skip buttons stop the timer and store the result.
''' </summary>
Public Class frmR1xR2x_Quality
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Step counter that Timer1_Tick increments before each write and resets to 0 when it passes
    ''' the limit for the checked relay count.
    ''' </summary>
    Dim Relay As Integer
    ''' <summary>
    ''' Current bank number, cycled by AdvanceBank; in this form it is only printed to the debug
    ''' output, never sent to the controller.
    ''' </summary>
    Dim Bank As Integer
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False
    ''' <summary>
    ''' Starts as "Skip", so a form closed without pressing Pass or Fail reports Skip.
    ''' </summary>
    Public TestResult As String = "Skip"

    Private Sub frmProXR_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub


    Private Sub ProXR_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer starts before the radio button is chosen, but ticks are handled on the UI
        ' thread, so the first tick sees the choice made below.
        Timer1.Enabled = True
        ' RelaysSelected must be assigned before the form loads because it is read only here; 0
        ' and any unlisted value fall back to the 4-relay setting (0) or leave no button checked.
        If RelaysSelected = 0 Then Relay4.Checked = True
        If RelaysSelected = 1 Then Relay1.Checked = True
        If RelaysSelected = 2 Then Relay2.Checked = True
        If RelaysSelected = 4 Then Relay4.Checked = True
        If RelaysSelected = 8 Then Relay8.Checked = True
        If RelaysSelected = 16 Then Relay16.Checked = True
        If RelaysSelected = 24 Then Relay24.Checked = True
        If RelaysSelected = 32 Then Relay32.Checked = True
        If RelaysSelected = 48 Then Relay48.Checked = True
        If RelaysSelected = 56 Then Relay56.Checked = True
        If RelaysSelected = 64 Then Relay64.Checked = True

    End Sub
    ' Relays Selected
    Private Sub Relay8_CheckedChanged(sender As Object, e As EventArgs) Handles Relay8.CheckedChanged
        ' CheckedChanged also fires when this button is unchecked, so these three lines also run
        ' when the operator switches away from Relay8.
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        ' GroupBox1 is enabled only for the 8-relay choice; the 1, 2 and 4 relay choices disable
        ' it.
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay2.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay1.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Any text other than "FAIL" becomes FAIL, so a label starts a PASS/FAIL toggle no matter
        ' what it showed before.
        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    Private Sub TestSpeed_Scroll(sender As Object, e As ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        ' The slider value maps to 20 ms per step; for example, a value of 25 gives a 500 ms tick.
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestSpeed_ValueChanged(sender As Object, e As EventArgs) Handles TestSpeed.ValueChanged
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestBanks_Scroll(sender As Object, e As ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub TestBanks_ValueChanged(sender As Object, e As EventArgs) Handles TestBanks.ValueChanged
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        If Label6.Text = "FAIL" Then
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped while the tick runs so that a slow write cannot overlap the next
        ' tick, and it is restarted at the end.
        Timer1.Enabled = False
        ' The Pause button's caption serves as the pause flag: while it reads "Resume Relay Test"
        ' each tick only re-arms the timer.
        If Pause.Text = "Resume Relay Test" Then
            Timer1.Enabled = True
            Exit Sub
        End If
        Relay += 1
        ' The general limit is 8; the checks below lower it for the 1, 2 and 4 relay choices. For
        ' example, with Relay1 checked the counter goes 1, then 2 resets it to 0 and advances the
        ' bank, so the sends alternate 1, 0.
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If
        If Relay1.Checked = True Then
            If Relay > 1 Then
                Relay = 0
                AdvanceBank()
            End If
        End If
        If Relay2.Checked = True Then
            If Relay > 2 Then
                Relay = 0
                AdvanceBank()
            End If
        End If
        If Relay4.Checked = True Then
            If Relay > 4 Then
                Relay = 0
                AdvanceBank()
            End If
        End If
        Dim RelayEncoding As Integer
        If Relay = 0 Then RelayEncoding = 0 ' 00 00 0000
        If Relay = 1 Then RelayEncoding = 1 ' 00 00 0001
        If Relay = 2 Then RelayEncoding = 2 ' 00 00 0010

        Debug.Print(Bank.ToString)
        Refresh()
        ' Pending input is purged before each command so that stale controller bytes do not build
        ' up between ticks.
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(6)
        NCDComponent1.WriteByte(RelayEncoding)
        Timer1.Enabled = True
    End Sub

    Sub AdvanceBank()
        Debug.Print("Advancing Bank")
        ' With TestSelected checked, Bank stays on the slider value; otherwise it cycles upward
        ' and wraps to 1. For example, with TestBanks at 3, Bank 3 becomes 4, which exceeds 3 and
        ' is reset to 1.
        If TestSelected.Checked = True Then
            Bank = TestBanks.Value
        Else
            ' A single-bank setting leaves Bank unchanged.
            If TestBanks.Value > 1 Then
                Bank += 1  ' Go to an up bank
                Debug.Print(Bank.ToString)
                If Bank > TestBanks.Value Then Bank = 1
            End If
        End If
    End Sub

    Private Sub Reset_Click(sender As Object, e As EventArgs) Handles Reset.Click
        ' Resets the two flags and returns all six result labels to the red FAIL state.
        Test85 = False
        Test86 = False
        Label3.Text = "FAIL"
        Label3.ForeColor = Color.Red
        Label4.Text = "FAIL"
        Label4.ForeColor = Color.Red
        Label6.Text = "FAIL"
        Label6.ForeColor = Color.Red
        Label9.Text = "FAIL"
        Label9.ForeColor = Color.Red
        Label11.Text = "FAIL"
        Label11.ForeColor = Color.Red
        Label14.Text = "FAIL"
        Label14.ForeColor = Color.Red
    End Sub

    Private Sub frmProXR_Quality_LostFocus(sender As Object, e As EventArgs) Handles MyBase.LostFocus
        Timer1.Enabled = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay16.CheckedChanged
        ' These relay-count choices set only the bank count, at 8 relays per bank (16 = 2 banks,
        ' up to 64 = 8 banks); unlike Relay1 to Relay8, they leave Bank and GroupBox1 unchanged.
        TestBanks.Value = 2
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
    End Sub


    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        If Label14.Text = "FAIL" Then
            Label14.Text = "PASS"
            Label14.ForeColor = Color.Green
        Else
            Label14.Text = "FAIL"
            Label14.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Pause_Click(sender As Object, e As EventArgs) Handles Pause.Click
        ' Toggles only the caption; Timer1_Tick checks that caption to decide whether to skip a
        ' step.
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else
            Pause.Text = "Pause Relay Test"
        End If
    End Sub

    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
        ' Each verdict button stops the cycling before it records its result string.
        Timer1.Enabled = False
        TestResult = "Pass"
    End Sub

    Private Sub Fail_Click(sender As Object, e As EventArgs) Handles Fail.Click
        Timer1.Enabled = False
        TestResult = "Fail"
    End Sub

    Private Sub Skip_Click(sender As Object, e As EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub

    ''' <summary>
    ''' Set by the opener before Load runs; Load matches it against 0, 1, 2, 4, 8, 16, 24, 32, 48,
    ''' 56 and 64.
    ''' </summary>
    Public RelaysSelected As Integer = 0
End Class
