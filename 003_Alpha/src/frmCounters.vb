''' <summary>
''' Lists sixteen counters read through the controller held in NCDComponent1 and lets the user
''' raise, lower or zero the one chosen in CounterNumber. Loading, each of the three change buttons
''' and the refresh button all end in ReadCounters, which rereads every counter, so the list shows
''' the device's replies after each command rather than values kept on the form.
''' </summary>
Public Class frmCounters
    Public NCDComponent1 As NCDEnterprise.NCDController

    Private Sub frmCounters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadCounters()
    End Sub

    ''' <summary>
    ''' Lists counters 1 to 16, each from its two-byte reply (high byte first).
    ''' </summary>
    Public Sub ReadCounters()
        Dim Reply() As Byte
        CounterList.Items.Clear()
        For Counter As Integer = 1 To 16
            Reply = Enterprise.ProXR.Counters.GetCounter(NCDComponent1, Counter)
            If Reply Is Nothing Then
                CounterList.Items.Add("Counter " & Counter & ": no reply")
            Else
                ' CInt makes the arithmetic Integer, so bytes 1 and 44 give 1 × 256 + 44 = 300,
                ' and the largest value is 255 × 256 + 255 = 65535.
                CounterList.Items.Add("Counter " & Counter & ": " & (CInt(Reply(0)) * 256 + Reply(1)))
            End If
        Next
    End Sub

    Private Sub IncreaseCounter_Click(sender As Object, e As EventArgs) Handles IncreaseCounter.Click
        Enterprise.ProXR.Counters.IncreaseCounter(NCDComponent1, CounterNumber.Value)
        ReadCounters()
    End Sub

    Private Sub DecreaseCounter_Click(sender As Object, e As EventArgs) Handles DecreaseCounter.Click
        Enterprise.ProXR.Counters.DecreaseCounter(NCDComponent1, CounterNumber.Value)
        ReadCounters()
    End Sub

    Private Sub ResetCounter_Click(sender As Object, e As EventArgs) Handles ResetCounter.Click
        Enterprise.ProXR.Counters.ResetCounter(NCDComponent1, CounterNumber.Value)
        ReadCounters()
    End Sub

    Private Sub RefreshCounters_Click(sender As Object, e As EventArgs) Handles RefreshCounters.Click
        ReadCounters()
    End Sub
End Class
