' Drives a relay board quality check through a shared controller. The form's Load event starts
' Timer1, and each tick steps a relay counter and sends a three-byte command built from it. The
' relay-count radio buttons decide where that counter wraps and how many banks the test spans. The
' PASS/FAIL labels are toggled by hand, and the Pass, Fail and Skip buttons stop the timer and
' leave the verdict in TestResult for whoever opened the form.
Imports System.IO.Ports
Imports NCDEnterprise.NCDController

Public Class frmZR1xZR2x_Quality
    ''' <summary>
    ''' Counter that Timer1_Tick advances once per tick and wraps back to 0.
    ''' </summary>
    Dim Relay As Integer
    ''' <summary>
    ''' Bank in use, kept within 1 to TestBanks.Value by AdvanceBank.
    ''' </summary>
    Dim Bank As Integer
    ''' <summary>
    ''' Must be assigned before the form loads, because Load enables the timer and every tick calls
    ''' Purge and WriteByte on it.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False
    ''' <summary>
    ''' Read by the caller after the form closes; stays "Skip" unless Pass or Fail is clicked.
    ''' </summary>
    Public TestResult As String = "Skip"
    Public RelaysSelected As Integer = 0

    ''' <summary>
    ''' Stops the timer so no tick writes to the controller once the form is closing.
    ''' </summary>
    Private Sub frmProXR_Quality_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False

    End Sub

    Private Sub ProXR_Quality_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        ' A value of 0 picks the four-relay option. Values other than those listed check no button
        ' here.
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

    ''' <summary>
    ''' Only the eight-relay choice enables GroupBox1. Like the other CheckedChanged handlers, this
    ''' runs both when the button is checked and when it is unchecked.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay8.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay2_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay2.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay1_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay1.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Any text other than "FAIL" switches to FAIL, so each click flips the label between the two
    ''' verdicts.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As System.EventArgs) Handles Label4.Click

        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    Private Sub TestSpeed_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        ' The slider value times 20 gives milliseconds, so a value of 10 means one relay step
        ' every 200 ms.
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestSpeed_ValueChanged(sender As Object, e As System.EventArgs) Handles TestSpeed.ValueChanged
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestBanks_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub TestBanks_ValueChanged(sender As Object, e As System.EventArgs) Handles TestBanks.ValueChanged
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub Label6_Click(sender As Object, e As System.EventArgs) Handles Label6.Click

        If Label6.Text = "FAIL" Then 'Relay Test
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Label9_Click(sender As Object, e As System.EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As System.EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turning the timer off while the tick runs stops a new tick from starting during the
        ' serial writes. It comes back on at the end, or through Pause_Click when the test is
        ' resumed.
        Timer1.Enabled = False
        If Pause.Text = "Resume Relay Test" Then Exit Sub
        Relay = Relay + 1
        ' Eight relays is the widest span. The smaller relay options below wrap sooner. For
        ' example, with Relay2 checked the counter runs 1, 2, then 3 is reset to 0, so the cycle
        ' is 1, 2, 0.
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If
        If Relay1.Checked = True AndAlso Relay > 1 Then
                Relay = 0
                AdvanceBank()
            End If
        If Relay2.Checked = True AndAlso Relay > 2 Then
                Relay = 0
                AdvanceBank()
            End If
        If Relay4.Checked = True AndAlso Relay > 4 Then
                Relay = 0
                AdvanceBank()
            End If
        ' A local Integer starts at zero, so d_bank is 0 whenever Relay is above 2. With eight
        ' relays the bytes run 1, 2, then 0 for the remaining steps.
        Dim d_bank As Integer
        If Relay = 0 Then d_bank = &H0 'A
        If Relay = 1 Then d_bank = &H1 'B
        If Relay = 2 Then d_bank = &H2 'C
        Debug.Print(Bank.ToString)
        ' Repaints the form before the controller writes that follow.
        Me.Refresh()
        ' Stale input is cleared before the three bytes are written.
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(&HFE)
        NCDComponent1.WriteByte(&H6)
        NCDComponent1.WriteByte(d_bank)
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' When single-bank testing is on, Bank is pinned to the slider value. Otherwise Bank steps up
    ''' and wraps. For example, with TestBanks at 3, Bank goes 1, 2, 3, 1. When TestBanks is 1, Bank
    ''' does not change.
    ''' </summary>
    Sub AdvanceBank()
        Debug.Print("Advancing Bank")
        If TestSelected.Checked = True Then 'If test single is clicked
            Bank = TestBanks.Value 'Only test that bank
            Exit Sub
        End If
        If TestBanks.Value > 1 Then 'If the Test bank is more than one
            Bank = Bank + 1 'Step one bank up and test
            Debug.Print(Bank.ToString)
            If Bank > TestBanks.Value Then Bank = 1
        End If
    End Sub

    Private Sub Reset_Click(sender As Object, e As System.EventArgs) Handles Reset.Click
        ' Clears both flags and returns all six verdict labels to FAIL.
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

    ''' <summary>
    ''' The timer also stops when the form loses focus. Only the Resume button turns it back on.
    ''' </summary>
    Private Sub frmProXR_Quality_LostFocus(sender As Object, e As System.EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay16.CheckedChanged
        ' Each of these sets the bank count to relays divided by eight, for example 24 relays
        ' gives 3 banks. Unlike the one-bank handlers, they leave Bank unchanged.
        TestBanks.Value = 2
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As System.EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
    End Sub

    Private Sub Label14_Click(sender As Object, e As System.EventArgs) Handles Label14.Click

        If Label14.Text = "FAIL" Then
            Label14.Text = "PASS"
            Label14.ForeColor = Color.Green
        Else
            Label14.Text = "FAIL"
            Label14.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Pause_Click(sender As Object, e As System.EventArgs) Handles Pause.Click
        ' Pausing only changes the caption. Timer1_Tick sees the "Resume Relay Test" text, exits,
        ' and leaves the timer off. Resuming restores the caption and restarts the timer.
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else

            Pause.Text = "Pause Relay Test"
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Pass_Click(sender As Object, e As System.EventArgs) Handles Pass.Click
        ' Each result button stops the timer first, so no further commands reach the board after a
        ' verdict is chosen.
        Timer1.Enabled = False
        TestResult = "Pass"
    End Sub

    Private Sub Fail_Click(sender As Object, e As System.EventArgs) Handles Fail.Click
        Timer1.Enabled = False
        TestResult = "Fail"
    End Sub

    Private Sub Skip_Click(sender As Object, e As System.EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub
End Class
