' Polls a four-channel input device once per timer tick and shows each channel's raw reading, a
' calibrated real value and a bar level, plus the last transmitted and received strings. RefreshUI
' reads all channels in one call using ScaleSetting, then decodes two bytes per channel. The
' checkbox sets ScaleSetting and the bar maximums together. The calibration spinners feed
' RealValue on the next tick, and CalAll copies its value into all four.
Imports NCDEnterprise

Public Class frmPR53_7
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public ScaleSetting As Integer = 0 'Init=unit Gain, 1=GainOfOne


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        RefreshUI()
        ' The timer stops itself only after the form is hidden, so one final read still happens on
        ' that tick.
        If Me.Visible = False Then : Timer1.Enabled = False : End If
    End Sub

    Public Sub RefreshUI()
        Dim recvBuffer() As Byte
        recvBuffer = CType(NCDLib.Enterprise.Device.PR53_7.ReadInputs(NCDComponent1, 1, 4, ScaleSetting), Byte())
        If recvBuffer IsNot Nothing Then
            ' Four channels need two bytes each, so a shorter reply skips all display updates but
            ' still shows the TX/RX strings.
            If recvBuffer.Length < 8 Then
                GetTXRXData()
                Exit Sub
            End If
            'Displaying raw and value  
            RAW1.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(recvBuffer(0), recvBuffer(1))
            RAW2.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(recvBuffer(2), recvBuffer(3))
            RAW3.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(recvBuffer(4), recvBuffer(5))
            RAW4.Text = NCDLib.Enterprise.Device.PR53_7.RawValue(recvBuffer(6), recvBuffer(7))

            Real1.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(recvBuffer(0), recvBuffer(1), ScaleSetting, CInt(Cal1.Value))
            Real2.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(recvBuffer(2), recvBuffer(3), ScaleSetting, CInt(Cal2.Value))
            Real3.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(recvBuffer(4), recvBuffer(5), ScaleSetting, CInt(Cal3.Value))
            Real4.Text = NCDLib.Enterprise.Device.PR53_7.RealValue(recvBuffer(6), recvBuffer(7), ScaleSetting, CInt(Cal4.Value))

            ' The decoded value is clamped to 0..Maximum so the bar never gets a value outside its
            ' range.
            Channel1.Value = CInt(NCDLib.Safe.Limit_Value(CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(recvBuffer(0), recvBuffer(1))), 0, Channel1.Maximum))
            Channel2.Value = CInt(NCDLib.Safe.Limit_Value(CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(recvBuffer(2), recvBuffer(3))), 0, Channel2.Maximum))
            Channel3.Value = CInt(NCDLib.Safe.Limit_Value(CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(recvBuffer(4), recvBuffer(5))), 0, Channel3.Maximum))
            Channel4.Value = CInt(NCDLib.Safe.Limit_Value(CInt(NCDLib.Enterprise.Device.PR53_7.RawValueDec(recvBuffer(6), recvBuffer(7))), 0, Channel4.Maximum))
        End If
        GetTXRXData()
    End Sub


    Private Sub ScaleSelection_CheckedChanged(sender As Object, e As EventArgs) Handles ScaleSelection.CheckedChanged
        ' Polling pauses while ScaleSetting and the four maximums change, and resumes once they
        ' agree.
        Timer1.Enabled = False
        If ScaleSelection.Checked Then
            ScaleSetting = 1
            ' 65535 is the full unsigned 16-bit range, while 32767 below is half of it.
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
        Timer1.Enabled = True
    End Sub


    Public Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub

    Private Sub CalAll_ValueChanged(sender As Object, e As EventArgs) Handles CalAll.ValueChanged
        ' Each Cal spinner can still be changed on its own afterwards; CalAll overwrites all four
        ' only when it changes.
        Cal1.Value = CalAll.Value
        Cal2.Value = CalAll.Value
        Cal3.Value = CalAll.Value
        Cal4.Value = CalAll.Value
    End Sub
End Class
