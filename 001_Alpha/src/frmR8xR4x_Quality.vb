''' <summary>
''' Runs a timed relay-by-relay walk through a relay controller for a quality check, while the
''' operator records PASS/FAIL marks and a final result. The relay-count radio buttons set how many
''' banks TestBanks covers and whether GroupBox1's bank options are enabled. Timer1_Tick advances
''' Relay, calls AdvanceBank when the current bank's relays are used up, and sends a one-bit byte to
''' NCDComponent1.R8xPro.SetRelayStatus. Each tick turns the timer off and back on at its end, so
''' pausing works by leaving a tick early. The Pass, Fail and Skip buttons stop the timer and store
''' the outcome in TestResult.
''' </summary>
Public Class frmR8xR4x_Quality
    ''' <summary>
    ''' Must be assigned before the form loads, because Load starts the timer and every tick calls
    ''' through this field.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Position within the current bank; 0 sends an all-off byte, and 1 up to the bank's relay
    ''' count select one relay.
    ''' </summary>
    Private Relay As Integer
    ''' <summary>
    ''' One-based bank number, changed by the single-bank handlers and by AdvanceBank.
    ''' </summary>
    Private Bank As Integer

    Protected Test85 As Boolean = False
    Protected Test86 As Boolean = False


    ''' <summary>
    ''' Stays "Skip" if the form is closed without Pass or Fail being pressed.
    ''' </summary>
    Public TestResult As String = "Skip"

    ''' <summary>
    ''' Set by the caller before showing the form; Load checks the matching radio button, 0 falls
    ''' back to the 4-relay model, and any other unlisted value checks none.
    ''' </summary>
    Public RelaysSelected As Integer = 0

    Private Sub frmProXR_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stops ticks so no relay command is sent after the form closes.
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub

    Private Sub ProXR_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Checking a radio button below also raises its CheckedChanged handler, which sets
        ' TestBanks and GroupBox1.
        Timer1.Enabled = True
        If RelaysSelected = 0 Then Relay4.Checked = True
        If RelaysSelected = 1 Then Relay1.Checked = True
        If RelaysSelected = 2 Then Relay2.Checked = True
        If RelaysSelected = 4 Then Relay4.Checked = True
        If RelaysSelected = 8 Then Relay8.Checked = True
        If RelaysSelected = 16 Then Relay16.Checked = True
        If RelaysSelected = 24 Then Relay24.Checked = True
        If RelaysSelected = 32 Then Relay32.Checked = True
        If RelaysSelected = 40 Then Relay40.Checked = True
        If RelaysSelected = 48 Then Relay48.Checked = True
        If RelaysSelected = 56 Then Relay56.Checked = True
        If RelaysSelected = 64 Then Relay64.Checked = True
    End Sub

    Private Sub Relay8_CheckedChanged(sender As Object, e As EventArgs) Handles Relay8.CheckedChanged
        ' Single-bank models pin TestBanks and Bank to 1; only the 8-relay one keeps the bank
        ' options enabled.
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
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
        ' Clicking a result label flips it between PASS in green and FAIL in red.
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
        ' Each scroll unit is 20 ms, so a value of 10 gives 200 ms between relay steps.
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
        ' Both Scroll and ValueChanged update lb1, so values set by the radio handlers are shown
        ' too.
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
        ' Stopped for the length of the tick so ticks cannot overlap while the relay command is
        ' sent; re-enabled at the end.
        Timer1.Enabled = False

        ' Leaves the timer off; Pause_Click turns it back on when resuming.
        If Pause.Text = "Resume Relay Test" Then Exit Sub

        ' With Relay4 checked, Relay runs 1 to 4, then 5 exceeds 4, so it drops to 0, the bank
        ' advances and that tick sends all-off.
        Relay = Relay + 1
        'Handle 8 relay per Bank Model
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If

        '1 Relay per bank Model
        If Relay1.Checked Then
            If Relay > 1 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        '2 Relay per bank Model
        If Relay2.Checked Then
            If Relay > 2 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        '4 Relay per bank Model
        If Relay4.Checked Then
            If Relay > 4 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        ' Relay n maps to bit n-1, so Relay 3 gives 4 and Relay 8 gives 128.
        Dim s As Integer
        If Relay = 0 Then s = 0
        If Relay = 1 Then s = 1
        If Relay = 2 Then s = 2
        If Relay = 3 Then s = 4
        If Relay = 4 Then s = 8
        If Relay = 5 Then s = 16
        If Relay = 6 Then s = 32
        If Relay = 7 Then s = 64
        If Relay = 8 Then s = 128

        Debug.Print(Bank.ToString)
        NCDComponent1.R8xPro.SetRelayStatus(CByte(s))

        Timer1.Enabled = True
    End Sub

    Public Sub AdvanceBank()
        Debug.Print("Advancing Bank")
        ' With TestSelected checked, the test stays on the bank set in TestBanks; otherwise it
        ' cycles, e.g. with 3 banks 1 to 2 to 3 and back to 1. With one bank, Bank is left as it
        ' is.
        If TestSelected.Checked Then
            Bank = TestBanks.Value
        Else
            If TestBanks.Value > 1 Then
                Bank = Bank + 1
                Debug.Print(Bank.ToString)
                If Bank > TestBanks.Value Then Bank = 1
            End If
        End If
    End Sub

    Private Sub Reset_Click(sender As Object, e As EventArgs) Handles Reset.Click
        ' Puts every result label back to FAIL so each one must be marked PASS again.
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

    Private Sub frmProXR_Quality_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay16.CheckedChanged
        ' Multi-bank models set TestBanks to the relay count divided by 8, e.g. 16 gives 2; Bank
        ' is not reset here, and AdvanceBank wraps it once it passes TestBanks.
        TestBanks.Value = 2
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
        GroupBox1.Enabled = True
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
        GroupBox1.Enabled = True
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
        ' The button's text is the pause state that Timer1_Tick reads.
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else
            Pause.Text = "Pause Relay Test"
            ' Needed because the paused tick left the timer off.
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
        ' Stops the walk and records the outcome; the form stays open.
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
End Class
