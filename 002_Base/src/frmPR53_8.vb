Option Explicit On

Imports NCDEnterprise
Public Class frmPR53_8

    ''' <summary>
    ''' Public and never assigned in this class, so it stays Nothing until set from outside.
    ''' </summary>
    Public NCDComponent1 As NCDController

    ''' <summary>
    ''' Each channel comes back as a byte pair, high byte first, so channel n uses bytes 2n-2 and
    ''' 2n-1. A Nothing result leaves every slider and label unchanged.
    ''' </summary>
    Private Sub ReadStateOfOutputs_Click(sender As Object, e As EventArgs) Handles ReadStateOfOutputs.Click
        Dim Outputs() As Byte = NCDLib.Enterprise.Device.PR53_8.ReadOutputs(NCDComponent1)
        If Outputs Is Nothing Then Exit Sub
        ' Worked example: bytes 31 and 255 give 31*256+255 = 8191, the top of the slider range.
        ShowOutput(Channel1, Channel1Raw, Channel1Real, CInt(Outputs(0)) * 256 + Outputs(1))
        ShowOutput(Channel2, Channel2Raw, Channel2Real, CInt(Outputs(2)) * 256 + Outputs(3))
        ShowOutput(Channel3, Channel3Raw, Channel3Real, CInt(Outputs(4)) * 256 + Outputs(5))
        ShowOutput(Channel4, Channel4Raw, Channel4Real, CInt(Outputs(6)) * 256 + Outputs(7))
    End Sub

    Private Sub ShowOutput(Bar As HScrollBar, Raw As Label, Real As Label, Value As Integer)
        ' A scroll bar throws if given a value outside its range, so only the bar is clamped. The
        ' raw label still shows the unclamped number, so 9000 gives bar 8191 and text "9000".
        Bar.Value = NCDLib.Safe.Limit_Value(Value, 0, 8191)
        Raw.Text = Value.ToString
        Real.Text = NCDLib.Enterprise.Device.PR53_8.RealValue(Value)
    End Sub

    ''' <summary>
    ''' All four channel sliders run from 0 to 8191, as set in the designer.
    ''' </summary>
    Private Sub Channel1_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel1.Scroll
        ' The device is written first, then the labels are refreshed from the same slider value.
        NCDLib.Enterprise.Device.PR53_8.SetOutput(NCDComponent1, 1, e.NewValue)
        ShowOutput(Channel1, Channel1Raw, Channel1Real, e.NewValue)
    End Sub

    Private Sub Channel2_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel2.Scroll
        NCDLib.Enterprise.Device.PR53_8.SetOutput(NCDComponent1, 2, e.NewValue)
        ShowOutput(Channel2, Channel2Raw, Channel2Real, e.NewValue)
    End Sub

    Private Sub Channel3_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel3.Scroll
        NCDLib.Enterprise.Device.PR53_8.SetOutput(NCDComponent1, 3, e.NewValue)
        ShowOutput(Channel3, Channel3Raw, Channel3Real, e.NewValue)
    End Sub

    Private Sub Channel4_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel4.Scroll
        NCDLib.Enterprise.Device.PR53_8.SetOutput(NCDComponent1, 4, e.NewValue)
        ShowOutput(Channel4, Channel4Raw, Channel4Real, e.NewValue)
    End Sub

    Private Sub PR53_8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reuses the read handler so the form opens showing the device's current outputs, read
        ' through whatever NCDComponent1 holds at that moment.
        ReadStateOfOutputs_Click(sender, e)
    End Sub
End Class
