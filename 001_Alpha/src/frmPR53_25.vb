' Drives a PR53_25 board through the NCDController that must be assigned to NCDComponent1 before
' the form loads. Loading reads a 16-byte EEPROM page to seed the two DAC bars and the recovery
' list, RefreshUI reads both input channels, and each DAC scroll writes its output at once. After
' each device call, GetTXRXData shows the last transmitted and received strings. FormLoading stays
' True through loading so that seeding the recovery list writes nothing back.
Imports NCDLib
Imports NCDLib.Enterprise
Imports Alpha.NCDLib.Enterprise.Device
Imports NCDEnterprise

Public Class frmPR53_25
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' 0 gives channel bars that top out at 16383 and 1 gives bars that reach 65535; it is passed
    ''' to ReadInputs and RealValue so the readings match the bars.
    ''' </summary>
    Public ScaleSetting As Integer = 0
    Public FormLoading As Boolean = True

    Private Sub frmPR53_25_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim PageData(15) As Byte
        PageData = Setup.EEPROM_Read(NCDComponent1, True, 7600, 16)

        If (PageData IsNot Nothing) Then
            '0 - 1: DAC1
            '2 - 3: DAC2
            '4 - 5: Optional Value 1
            '6 - 7: Optional Value 2
            '8 - Recovery Mode
            '9 - 15: Reserved
            DAC1.Value = Safe.Limit_Value(NCDLib.Math.MSBLSB(PageData(0), PageData(1)), 0, 4095)
            ' Each DAC value is two bytes, MSB first, clamped to 0..4095 so a bad page cannot push
            ' the scroll bar out of its range.
            DAC2.Value = Safe.Limit_Value(NCDLib.Math.MSBLSB(PageData(2), PageData(3)), 0, 4095)

            RAW3.Text = DAC1.Value.ToString()
            ' At 4095 this shows 10.399V.
            Real3.Text = String.Format("{0:0.000}", CDec(DAC1.Value * 0.0025394871794871795)) & "V"

            RAW4.Text = DAC2.Value.ToString()
            Real4.Text = String.Format("{0:0.000}", CDec(DAC2.Value * 0.0025394871794871795)) & "V"

            ' Bits 7 and 6 of byte 8 pick the mode: neither set gives 0, bit 6 alone gives 1, bit
            ' 7 alone gives 2, and both set leaves the list unchanged.
            If ((PageData(8) And 128) = 0 And (PageData(8) And 64) = 0) Then Recovery.SelectedIndex = 0
            If ((PageData(8) And 128) = 0 And (PageData(8) And 64) = 64) Then Recovery.SelectedIndex = 1
            If ((PageData(8) And 128) = 128 And (PageData(8) And 64) = 0) Then Recovery.SelectedIndex = 2
        End If

        FormLoading = False
    End Sub

    Sub RefreshUI()
        Dim Inputs() As Byte

        ' The four returned bytes are MSB/LSB pairs, one pair per channel.
        Inputs = PR53_25.ReadInputs(NCDComponent1, 1, 2, ScaleSetting)
        If (Inputs IsNot Nothing) Then
            RAW1.Text = PR53_25.RawValue(Inputs(0), Inputs(1))
            RAW2.Text = PR53_25.RawValue(Inputs(2), Inputs(3))
            Real1.Text = PR53_25.RealValue(Inputs(0), Inputs(1), ScaleSetting)
            Real2.Text = PR53_25.RealValue(Inputs(2), Inputs(3), ScaleSetting)
            Channel1.Value = PR53_25.RawValueDec(Inputs(0), Inputs(1))
            Channel2.Value = PR53_25.RawValueDec(Inputs(2), Inputs(3))
        End If

        Call GetTXRXData()
    End Sub

    Private Sub ScaleSelection_CheckedChanged(sender As Object, e As EventArgs) Handles ScaleSelection.CheckedChanged
        If (ScaleSelection.Checked = True) Then
            ScaleSetting = 1
            Channel1.Maximum = 65535
            Channel2.Maximum = 65535
        Else
            ScaleSetting = 0
            Channel1.Maximum = 16383
            Channel2.Maximum = 16383
        End If
    End Sub

    Private Sub ReadAll_Click(sender As Object, e As EventArgs) Handles ReadAll.Click
        Call RefreshUI()
        Call GetTXRXData()
    End Sub

    Private Sub DAC1_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC1.Scroll
        DAC1.Value = e.NewValue
        RAW3.Text = DAC1.Value.ToString()
        Real3.Text = String.Format("{0:0.000}", CDec(DAC1.Value * 0.0025394871794871795)) & "V"
        Call PR53_25.SetOutputs(NCDComponent1, 1, 1, DAC1.Value)
        Call GetTXRXData()
    End Sub

    Private Sub DAC2_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC2.Scroll
        DAC2.Value = e.NewValue
        RAW4.Text = DAC2.Value.ToString()
        Real4.Text = String.Format("{0:0.000}", CDec(DAC2.Value * 0.0025394871794871795)) & "V"
        Call PR53_25.SetOutputs(NCDComponent1, 2, 2, DAC2.Value)
        Call GetTXRXData()
    End Sub

    Sub GetTXRXData()
        txtTransmitString.Text = GetLastTransmitString()
        txtRecString.Text = GetLastReceivingString()
        Me.Refresh()
    End Sub

    Private Sub Recovery_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Recovery.SelectedIndexChanged
        ' Setting SelectedIndex during loading raises this event; this guard keeps that from
        ' storing options to the device.
        If (FormLoading = True) Then Exit Sub
        Call PR53_25.StorePowerUpDefaultOptions(NCDComponent1, Recovery.SelectedIndex)
        Call GetTXRXData()
    End Sub

    Private Sub StorePowerupDefaultState_Click(sender As Object, e As EventArgs) Handles StorePowerupDefaultState.Click
        ' Raises Recovery_SelectedIndexChanged, so recovery option 2 is stored before the DAC
        ' values become the power-up state.
        Recovery.SelectedIndex = 2
        If (FormLoading = True) Then Exit Sub
        Call PR53_25.StorePowerUpDefaultState(NCDComponent1, DAC1.Value, DAC2.Value)
        Call GetTXRXData()
    End Sub
End Class
