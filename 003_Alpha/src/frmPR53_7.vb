''' <summary>
''' Polls a PR53_7 device through NCDComponent1 on each Timer1 tick and shows four channels as raw
''' text, scaled text and bars. Loading the form starts the timer, and every tick calls RefreshUI,
''' which reads with the current ScaleSetting. The scale checkbox switches ScaleSetting between 0
''' and 1 and sets the bar maxima to match. The form never assigns NCDComponent1 itself; it is
''' public and is passed to every read.
''' </summary>
Public Class frmPR53_7
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' The gain for each read and for RealValue. 0 pairs with bar maxima of 16383 and 1 with 65535.
    ''' </summary>
    Public ScaleSetting As Integer = 0
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RefreshUI()
    End Sub
    Public Sub RefreshUI()
        Dim data As Byte()
        ' Reads channels 1 to 4 at the current gain. Each channel comes back as two bytes, so
        ' channel n uses data(2n-2) and data(2n-1). When Nothing or fewer than 8 bytes come back,
        ' the boxes and bars keep their last readings.
        data = CType(NCDLib.Enterprise.Device.PR53_7.ReadInputs(NCDComponent1, 1, 4, ScaleSetting), Byte())
        If Not data Is Nothing AndAlso data.Length >= 8 Then
            RAW1.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(data(0), data(1))
            RAW2.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(data(2), data(3))
            RAW3.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(data(4), data(5))
            RAW4.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(data(6), data(7))
            Real1.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(data(0), data(1), ScaleSetting)
            Real2.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(data(2), data(3), ScaleSetting)
            Real3.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(data(4), data(5), ScaleSetting)
            Real4.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(data(6), data(7), ScaleSetting)
            ' The bars take the decoded reading as an integer, so their Maximum must cover the
            ' current scale's range.
            Channel1.Value = CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(data(0), data(1)))
            Channel2.Value = CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(data(2), data(3)))
            Channel3.Value = CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(data(4), data(5)))
            Channel4.Value = CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(data(6), data(7)))

        End If
    End Sub

    Private Sub ScaleSelection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleSelection.CheckedChanged
        ' Timer1 is stopped while ScaleSetting and the four maxima change, and restarted only once
        ' they agree.
        Timer1.Enabled = False
        ' Checked gives ScaleSetting 1 with a maximum of 65535 (2^16-1); unchecked gives 0 with
        ' 16383 (2^14-1).
        If ScaleSelection.Checked Then
            ScaleSetting = 1
            Channel1.Maximum = 65535
            Channel2.Maximum = 65535
            Channel3.Maximum = 65535
            Channel4.Maximum = 65535
        Else
            ScaleSetting = 0
            Channel1.Maximum = 16383
            Channel2.Maximum = 16383
            Channel3.Maximum = 16383
            Channel4.Maximum = 16383
        End If
        Timer1.Enabled = True
    End Sub
End Class
