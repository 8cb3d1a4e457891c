' Polls a four-channel input device on a timer and shows each channel as a raw value, a scaled
' value and a progress bar. Loading the form starts the timer, and each tick reads the device
' through NCDComponent1 using ScaleSetting. The scale checkbox switches ScaleSetting and the
' progress bar maximums together, so reads and bar ranges stay matched.
Imports NCDLib
Public Class frmPR53_6
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Either 0 or 1, set by ScaleSelection; the same value goes to ReadInputs and RealValue so the
    ''' read and the conversion agree.
    ''' </summary>
    Public ScaleSetting As Integer = 0

    Private Sub frmPR53_6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        RefreshUI()
    End Sub

    Public Sub RefreshUI()
        Dim returnBytes() As Byte
        ' The reply holds two bytes per channel, channel 1 first, so indexes 0 to 7 are read
        ' below; Nothing or a reply shorter than 8 bytes leaves the previous values on screen.
        returnBytes = CType(Enterprise.Device.PR53_6.ReadInputs(NCDComponent1, 1, 4, ScaleSetting), Byte())

        If Not returnBytes Is Nothing AndAlso returnBytes.Length >= 8 Then
            'Raw 4 data
            RAW1.Text = Enterprise.Device.PR53_6.RawValue(returnBytes(0), returnBytes(1))
            RAW2.Text = Enterprise.Device.PR53_6.RawValue(returnBytes(2), returnBytes(3))
            RAW3.Text = Enterprise.Device.PR53_6.RawValue(returnBytes(4), returnBytes(5))
            RAW4.Text = Enterprise.Device.PR53_6.RawValue(returnBytes(6), returnBytes(7))

            'Real 4 Data
            Real1.Text = Enterprise.Device.PR53_6.RealValue(returnBytes(0), returnBytes(1), ScaleSetting)
            Real2.Text = Enterprise.Device.PR53_6.RealValue(returnBytes(2), returnBytes(3), ScaleSetting)
            Real3.Text = Enterprise.Device.PR53_6.RealValue(returnBytes(4), returnBytes(5), ScaleSetting)
            Real4.Text = Enterprise.Device.PR53_6.RealValue(returnBytes(6), returnBytes(7), ScaleSetting)

            'Progress Bars
            Channel1.Value = CInt(Enterprise.Device.PR53_6.RawValueDec(returnBytes(0), returnBytes(1)))
            Channel2.Value = CInt(Enterprise.Device.PR53_6.RawValueDec(returnBytes(2), returnBytes(3)))
            Channel3.Value = CInt(Enterprise.Device.PR53_6.RawValueDec(returnBytes(4), returnBytes(5)))
            Channel4.Value = CInt(Enterprise.Device.PR53_6.RawValueDec(returnBytes(6), returnBytes(7)))
        End If
    End Sub

    Private Sub ScaleSelection_CheckedChanged(sender As Object, e As EventArgs) Handles ScaleSelection.CheckedChanged
        ' The timer stays off while ScaleSetting and all four maximums change, so no refresh runs
        ' in between.
        Timer1.Enabled = False
        If ScaleSelection.Checked Then
            ScaleSetting = 1
            ' 65535 is the largest 16-bit value; the unchecked branch uses 16383, the largest
            ' 14-bit value.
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
