' Window that sets the four current outputs of a PR53_33 through NCDComponent1, which must be
' assigned before the form loads. On load, two 16-byte EEPROM blocks restore the slider positions
' and the recovery choice. After that, each slider move sends its value to the device and shows
' both the raw count and the milliamp reading. After each command, GetTXRXData echoes the last
' transmitted and received strings.
Imports NCDEnterprise
Imports NCDLib
Imports Alpha.NCDLib.Safe
Imports NCDLib.Enterprise
Public Class frmPR53_33

#Region "Public variables"
    Public NCDComponent1 As NCDEnterprise.NCDController

    ' Variables
    Public ScaleSetting As Integer = 0
    ''' <summary>
    ''' Stays True until the load handler finishes, so controls set from EEPROM don't write back to
    ''' the device.
    ''' </summary>
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Raw slider counts are multiplied by this to give milliamps, e.g. the upper limit 15250 ×
    ''' 0.00164689 ≈ 25.115 mA.
    ''' </summary>
    Public Multiplier As Decimal = 0.00164689D

#End Region

    Private Sub frmPR53_33_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim EEPROMData(15) As Byte

        EEPROMData = Setup.EEPROM_Read(NCDComponent1, True, 7616, 16)
        If EEPROMData IsNot Nothing Then
            ' Bytes 0 to 7 form four two-byte values, and each passes through Limit_Value with
            ' bounds 0 and 15250 before reaching its slider.
            DAC1.Value = Limit_Value(NCDLib.Math.MSBLSB(EEPROMData(0), EEPROMData(1)), 0, 15250)
            DAC2.Value = Limit_Value(NCDLib.Math.MSBLSB(EEPROMData(2), EEPROMData(3)), 0, 15250)
            DAC3.Value = Limit_Value(NCDLib.Math.MSBLSB(EEPROMData(4), EEPROMData(5)), 0, 15250)
            DAC4.Value = Limit_Value(NCDLib.Math.MSBLSB(EEPROMData(6), EEPROMData(7)), 0, 15250)

            RAW1.Text = DAC1.Value.ToString
            Real1.Text = String.Format("{0:0.000}", DAC1.Value * Multiplier) & "mA"

            RAW2.Text = DAC2.Value.ToString
            Real2.Text = String.Format("{0:0.000}", DAC2.Value * Multiplier) & "mA"

            RAW3.Text = DAC3.Value.ToString
            Real3.Text = String.Format("{0:0.000}", DAC3.Value * Multiplier) & "mA"

            RAW4.Text = DAC4.Value.ToString
            Real4.Text = String.Format("{0:0.000}", DAC4.Value * Multiplier) & "mA"
        End If

        EEPROMData = Setup.EEPROM_Read(NCDComponent1, True, 7632, 16)
        If EEPROMData IsNot Nothing Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which returns early here because
            ' FormLoading is still True.
            Recovery.SelectedIndex = Limit_Value(EEPROMData(0), 0, 2)
        End If

        FormLoading = False
    End Sub

    Private Sub DAC1_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC1.Scroll
        ' The new position is applied first, so the labels and the device both get it rather than
        ' the old value.
        DAC1.Value = e.NewValue
        RAW1.Text = DAC1.Value.ToString
        Real1.Text = String.Format("{0:0.000}", DAC1.Value * Multiplier) & "mA"

        ' Channel 1 is passed as both channel arguments.
        Device.PR53_33.SetOutputs(NCDComponent1, 1, 1, DAC1.Value)
        GetTXRXData()
    End Sub

    Private Sub DAC2_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC2.Scroll
        DAC2.Value = e.NewValue
        RAW2.Text = DAC2.Value.ToString
        Real2.Text = String.Format("{0:0.000}", DAC2.Value * Multiplier) & "mA"

        Device.PR53_33.SetOutputs(NCDComponent1, 2, 2, DAC2.Value)
        GetTXRXData()
    End Sub

    Private Sub DAC3_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC3.Scroll
        DAC3.Value = e.NewValue
        RAW3.Text = DAC3.Value.ToString
        Real3.Text = String.Format("{0:0.000}", DAC3.Value * Multiplier) & "mA"

        Device.PR53_33.SetOutputs(NCDComponent1, 3, 3, DAC3.Value)
        GetTXRXData()
    End Sub

    Private Sub DAC4_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC4.Scroll
        DAC4.Value = e.NewValue
        RAW4.Text = DAC4.Value.ToString
        Real4.Text = String.Format("{0:0.000}", DAC4.Value * Multiplier) & "mA"

        Device.PR53_33.SetOutputs(NCDComponent1, 4, 4, DAC4.Value)
        GetTXRXData()
    End Sub

    Public Sub GetTXRXData()

        txtTransmitString.Text = NCDLib.GetLastTransmitString
        txtRecString.Text = NCDLib.GetLastReceivingString
        ' Forces a repaint so the strings update during continuous scrolling.
        Me.Refresh()

    End Sub

    Private Sub Recovery_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Recovery.SelectedIndexChanged

        ' Stop running multiple connection prompts at SQA
        If FormLoading = True Then
            Exit Sub
        End If

        Debug.Print("Selected item:" & Recovery.SelectedIndex.ToString)

        Device.PR53_33.StorePowerUpDefaultOptions(NCDComponent1, Recovery.SelectedIndex)
        GetTXRXData()
    End Sub

    Private Sub StorePowerupDefaultState_Click(sender As Object, e As EventArgs) Handles StorePowerupDefaultState.Click

        ' When not loading, this raises SelectedIndexChanged, which already stores option 2, so
        ' the options are sent again below.
        Recovery.SelectedIndex = 2

        ' Stop running multiple connection prompts at SQA
        If FormLoading = True Then
            Exit Sub
        End If

        Device.PR53_33.StorePowerUpDefaultOptions(NCDComponent1, Recovery.SelectedIndex)
        ' Stores the current slider positions as the power-up outputs.
        Device.PR53_33.StorePowerUpDefaultState(NCDComponent1, DAC1.Value, DAC2.Value, DAC3.Value, DAC4.Value)
        GetTXRXData()
    End Sub
End Class
