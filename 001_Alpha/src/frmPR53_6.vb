' Polls a four-channel input device on a timer and shows each channel three ways: a raw value, a
' scaled value, and a clamped bar position. Each reply supplies two bytes per channel.
' ScaleSetting is shared by the read call, the scaled conversion and the bar maximums.
Imports NCDLib.Enterprise.Device.PR53_6

Public Class frmPR53_6

    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Only 0 or 1 is ever assigned, by the checkbox handler, which also sets the bar maximums to
    ''' 16383 or 65535 to match.
    ''' </summary>
    Public ScaleSetting As Integer = 0

    Private Sub frmPR53_6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Start Timer
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        RefreshUI()

        ' The timer turns itself off once the form is hidden.
        If Me.Visible = False Then Timer1.Enabled = False

    End Sub

    Sub RefreshUI()

        Try
            ' Any exception here is swallowed, so a failed poll leaves the old values on screen.
            Dim _tempdata As Byte() = ReadInputs(NCDComponent1, 1, 4, ScaleSetting)

            If _tempdata IsNot Nothing Then

                ' A reply shorter than 8 bytes leaves the previous readings on screen.
                If _tempdata.Length < 8 Then Exit Sub

                'Poll data

                RAW1.Text = RawValue(_tempdata(0), _tempdata(1))
                RAW2.Text = RawValue(_tempdata(2), _tempdata(3))
                RAW3.Text = RawValue(_tempdata(4), _tempdata(5))
                RAW4.Text = RawValue(_tempdata(6), _tempdata(7))

                Real1.Text = RealValue(_tempdata(0), _tempdata(1), ScaleSetting)
                Real2.Text = RealValue(_tempdata(2), _tempdata(3), ScaleSetting)
                Real3.Text = RealValue(_tempdata(4), _tempdata(5), ScaleSetting)
                Real4.Text = RealValue(_tempdata(6), _tempdata(7), ScaleSetting)

                ' Clamping keeps each bar inside 0 to Maximum. For example, a decoded 20000 at
                ' scale 0 shows as 16383.
                Channel1.Value = CInt(NCDLib.Safe.Limit_Value(CInt(RawValueDec(_tempdata(0), _tempdata(1))), 0, Channel1.Maximum))
                Channel2.Value = CInt(NCDLib.Safe.Limit_Value(CInt(RawValueDec(_tempdata(2), _tempdata(3))), 0, Channel2.Maximum))
                Channel3.Value = CInt(NCDLib.Safe.Limit_Value(CInt(RawValueDec(_tempdata(4), _tempdata(5))), 0, Channel3.Maximum))
                Channel4.Value = CInt(NCDLib.Safe.Limit_Value(CInt(RawValueDec(_tempdata(6), _tempdata(7))), 0, Channel4.Maximum))

            End If

            ' This runs when the read returns Nothing but is skipped for short replies.
            GetTXRXData()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ScaleSelection_CheckedChanged(sender As Object, e As EventArgs) Handles ScaleSelection.CheckedChanged

        Timer1.Enabled = False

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

        ' This restarts polling even if hiding the form had stopped it.
        Timer1.Enabled = True

    End Sub

    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub
End Class
