' Steps through PWM output channels on a timer so an operator can watch each output and mark it
' pass or fail. Timer1_Tick advances a shared Relay counter through the channels, wraps it at the
' board size picked by the Relay radio buttons, and calls AdvanceBank on each wrap. The Bank field
' then decides whether the current channel is driven full on or off. Pause, Pass, Fail, Skip and
' the form's closing and focus events all stop the timer, and the chosen verdict is left in
' TestResult for the caller.
Option Strict On
Public Class frmPWM8x_Quality
    ''' <summary>
    ''' Must be assigned before the form loads, because Load starts the timer and every tick calls
    ''' into its PWM object.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Position in the channel cycle: 1 to 8 while stepping, and 0 just after a wrap.
    ''' </summary>
    Dim Relay As Integer
    ''' <summary>
    ''' Bank being shown, from 1 to TestBanks.Value. The tick drives the channel to 255 only when
    ''' this is 1.
    ''' </summary>
    Dim Bank As Integer
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False
    ''' <summary>
    ''' Verdict read by the caller after the form closes. It stays "Skip" unless the Pass or Fail
    ''' button is clicked.
    ''' </summary>
    Public TestResult As String = "Skip"
    Public RelaysSelected As Integer = 0

    Private Sub frmProXR_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub

    Private Sub ProXR_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so switching between radio buttons runs both
    ''' handlers. The newly checked one runs last and its settings win.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(sender As Object, e As EventArgs) Handles Relay8.CheckedChanged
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

    ''' <summary>
    ''' Toggles an operator verdict label between PASS and FAIL. Any text other than "FAIL" counts
    ''' as PASS, so the next click turns it to FAIL.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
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
        ' Each slider step is 20 ms, so a value of 25 gives a 500 ms tick.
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
        ' Assigning TestBanks.Value from the radio handlers also lands here, so lb1 stays in step
        ' with them.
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
        Dim myview As Integer
        ' Stops the timer while the tick runs and starts it again at the end, so a slow device
        ' call can't overlap the next tick. An early exit leaves it stopped until Pause_Click
        ' resumes it.
        Timer1.Enabled = False
        If Pause.Text = "Resume PWM Test" Then
            Exit Sub
        End If
        ' Counts 1 to 8, then wraps to 0 and moves to the next bank. The checks below wrap sooner
        ' on smaller boards. For example, with Relay4 checked the sequence is 1, 2, 3, 4, then 5
        ' becomes 0.
        Relay += 1
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If

        If Relay1.Checked Then
            If Relay > 1 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        If Relay2.Checked Then
            If Relay > 2 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        If Relay4.Checked Then
            If Relay > 4 Then
                Relay = 0
                AdvanceBank()
            End If
        End If
        If Relay = 0 Then myview = 0
        If Relay = 1 Then myview = 1
        If Relay = 2 Then myview = 2
        If Relay = 3 Then myview = 4
        If Relay = 4 Then myview = 8
        If Relay = 5 Then myview = 16
        If Relay = 6 Then myview = 32
        If Relay = 7 Then myview = 64
        If Relay = 8 Then myview = 128

        ' Changes the 1-based counter into a 0-based channel byte from 0 to 7. On the wrap tick,
        ' Relay is 0, so c is clamped to 0 and channel 0 is written again.
        Dim c As Integer = Relay - 1
        If c < 0 Then c = 0
        Debug.Print(Bank.ToString)
        ' Only bank 1 sends level 255. Any other bank writes 0 to the channel.
        If Bank = 1 Then
            NCDComponent1.PWM.SetLevel(CByte(c), CByte(255))
        Else
            NCDComponent1.PWM.SetLevel(CByte(c), CByte(0))
        End If
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' When TestSelected is checked, the bank is pinned to the slider value. Otherwise it cycles
    ''' from 1 up to TestBanks.Value. For example, with a value of 3 the sequence is 1, 2, 3, 1.
    ''' With a value of 1 the bank is left unchanged.
    ''' </summary>
    Public Sub AdvanceBank()
        Debug.Print("Advancing Bank")
        If TestSelected.Checked Then
            Bank = TestBanks.Value
            Exit Sub
        End If
        If TestBanks.Value > 1 Then
            Bank += 1
            Debug.Print(Bank.ToString)
            If Bank > TestBanks.Value Then Bank = 1
        End If
    End Sub

    ''' <summary>
    ''' Clears both internal flags and sets every verdict label back to FAIL in red.
    ''' </summary>
    Private Sub Reset_Click(sender As Object, e As EventArgs) Handles Reset.Click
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

    ''' <summary>
    ''' Each multi-bank board size sets the bank count to the channel count divided by 8. For
    ''' example, Relay16 gives 2 and Relay64 gives 8.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay16.CheckedChanged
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

    ''' <summary>
    ''' The button's own caption stores the paused state, which Timer1_Tick reads. Resuming has to
    ''' restart the timer, because a paused tick exits with the timer stopped.
    ''' </summary>
    Private Sub Pause_Click(sender As Object, e As EventArgs) Handles Pause.Click
        If Pause.Text = "Pause PWM Test" Then
            Pause.Text = "Resume PWM Test"
        Else
            Pause.Text = "Pause PWM Test"
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stops stepping and records the verdict. The form stays open, and the caller reads
    ''' TestResult.
    ''' </summary>
    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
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
