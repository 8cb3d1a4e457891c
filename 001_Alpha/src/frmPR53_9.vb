''' <summary>
''' A timer polls four analog channels through the PR53_9 helpers on each tick and shows each
''' channel as raw text, as a scaled value and as a clamped bar. It then shows the library's last
''' sent and received strings. ScaleSetting is shared by the read call, the scaled conversion and
''' the checkbox handler, which also resizes the bars.
''' </summary>
Public Class frmPR53_9
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public ScaleSetting As Integer = 0
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        RefreshUI()
        ' Once the form is hidden the timer switches itself off, and only the scale handler turns
        ' it back on.
        If Me.Visible = False Then Timer1.Enabled = False
    End Sub

    Public Sub RefreshUI()
        Dim arr() As Byte
        arr = NCDLib.Enterprise.Device.PR53_9.ReadInputs(NCDComponent1, 1, 4, ScaleSetting)
        If arr IsNot Nothing Then
            ' Each channel takes two bytes, so a reply under eight bytes returns early and also
            ' skips the transmit and receive refresh. A Nothing reply still reaches that refresh.
            If arr.Length < 8 Then Exit Sub
            RAW1.Text = NCDLib.Enterprise.Device.PR53_9.RawValue(arr(0), arr(1))
            RAW2.Text = NCDLib.Enterprise.Device.PR53_9.RawValue(arr(2), arr(3))
            RAW3.Text = NCDLib.Enterprise.Device.PR53_9.RawValue(arr(4), arr(5))
            RAW4.Text = NCDLib.Enterprise.Device.PR53_9.RawValue(arr(6), arr(7))
            Real1.Text = NCDLib.Enterprise.Device.PR53_9.RealValue(arr(0), arr(1), ScaleSetting)
            Real2.Text = NCDLib.Enterprise.Device.PR53_9.RealValue(arr(2), arr(3), ScaleSetting)
            Real3.Text = NCDLib.Enterprise.Device.PR53_9.RealValue(arr(4), arr(5), ScaleSetting)
            Real4.Text = NCDLib.Enterprise.Device.PR53_9.RealValue(arr(6), arr(7), ScaleSetting)
            ' The value is clamped to 0 through the bar's Maximum, so a reading of 40000 against
            ' 32767 shows as 32767.
            Channel1.Value = NCDLib.Safe.Limit_Value(NCDLib.Enterprise.Device.PR53_9.RawValueDec(arr(0), arr(1)), 0, Channel1.Maximum)
            Channel2.Value = NCDLib.Safe.Limit_Value(NCDLib.Enterprise.Device.PR53_9.RawValueDec(arr(2), arr(3)), 0, Channel2.Maximum)
            Channel3.Value = NCDLib.Safe.Limit_Value(NCDLib.Enterprise.Device.PR53_9.RawValueDec(arr(4), arr(5)), 0, Channel3.Maximum)
            Channel4.Value = NCDLib.Safe.Limit_Value(NCDLib.Enterprise.Device.PR53_9.RawValueDec(arr(6), arr(7)), 0, Channel4.Maximum)
        End If
        GetTXRXData()
    End Sub

    Private Sub ScaleSelection_CheckedChanged(sender As Object, e As EventArgs) Handles ScaleSelection.CheckedChanged
        Timer1.Enabled = False
        If ScaleSelection.Checked = True Then
            ScaleSetting = 1
            Channel1.Maximum = 65535
            Channel2.Maximum = 65535
            Channel3.Maximum = 65535
            Channel4.Maximum = 65535
        Else
            ScaleSetting = 0
            Channel1.Maximum = 32767
            Channel2.Maximum = 32767
            Channel3.Maximum = 32767
            Channel4.Maximum = 32767
        End If
        ' Re-enabling here also restarts polling that stopped when the form was hidden.
        Timer1.Enabled = True
    End Sub
    Public Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub
End Class
