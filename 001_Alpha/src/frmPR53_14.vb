' On load, reads stored output values and a recovery option from the device EEPROM into four
' scroll bars and a selector, showing each raw value and a scaled voltage. Moving a scroll bar
' sends that channel's value to the device at once. The selector and the button store power-up
' options or the current four values. After each device call, GetTXRXData copies the library's
' last sent and received strings into the form. FormLoading stays True until load finishes, so
' filling the selector does not write back to the device.
Imports NCDEnterprise

Public Class frmPR53_14

    Public NCDComponent1 As NCDEnterprise.NCDController
    Public ScaleSetting As Integer = 0
    Public FormLoading As Boolean = True

    Private Sub frmPR53_14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ReadEEPROM(15) As Byte
        ' Reads 16 bytes starting at EEPROM address 7600; only bytes 0 to 7 are used, as four
        ' two-byte pairs in the order DAC1 to DAC4.
        ReadEEPROM = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, 7600, 16)

        If (ReadEEPROM IsNot Nothing) Then
            If (ReadEEPROM.Length = 16) Then

                ' Each pair is combined and limited to 0 to 4095 before it becomes the scroll bar
                ' value. Setting Value in code does not raise Scroll, so loading sends nothing to
                ' the device.
                DAC1.Value = NCDLib.Safe.Limit_Value(NCDLib.Math.MSBLSB(ReadEEPROM(0), ReadEEPROM(1)), 0, 4095)
                DAC2.Value = NCDLib.Safe.Limit_Value(NCDLib.Math.MSBLSB(ReadEEPROM(2), ReadEEPROM(3)), 0, 4095)
                DAC3.Value = NCDLib.Safe.Limit_Value(NCDLib.Math.MSBLSB(ReadEEPROM(4), ReadEEPROM(5)), 0, 4095)
                DAC4.Value = NCDLib.Safe.Limit_Value(NCDLib.Math.MSBLSB(ReadEEPROM(6), ReadEEPROM(7)), 0, 4095)

                Dim LocalData As Decimal

                RAW1.Text = DAC1.Value.ToString()
                ' The raw value times the fixed factor gives the displayed voltage: 4095 shows as
                ' 10.399V and 2048 as 5.201V.
                LocalData = (DAC1.Value * 0.0025394871794871795)
                Real1.Text = String.Format("{0:0.000}", LocalData) & "V"

                RAW2.Text = DAC2.Value.ToString()
                LocalData = (DAC2.Value * 0.0025394871794871795)
                Real2.Text = String.Format("{0:0.000}", LocalData) & "V"

                RAW3.Text = DAC3.Value.ToString()
                LocalData = (DAC3.Value * 0.0025394871794871795)
                Real3.Text = String.Format("{0:0.000}", LocalData) & "V"

                RAW4.Text = DAC4.Value.ToString()
                LocalData = (DAC4.Value * 0.0025394871794871795)
                Real4.Text = String.Format("{0:0.000}", LocalData) & "V"

            Else
                ' With a reply of the wrong length, the scroll bars and labels keep their designer
                ' values.
                Debug.Print("BAD LENGTH: " & ReadEEPROM.Length.ToString())
            End If
        End If

        ReadEEPROM = NCDLib.Enterprise.Setup.EEPROM_Read(NCDComponent1, True, 7633, 16)
        If (ReadEEPROM IsNot Nothing) Then
            ' Only the first byte read at 7633 is used, limited to 0 to 2 to pick a selector
            ' entry.
            Recovery.SelectedIndex = NCDLib.Safe.Limit_Value(ReadEEPROM(0), 0, 2)
        End If


        'Done with form load, allow updates to form
        FormLoading = False
    End Sub


    Private Sub DAC1_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC1.Scroll
        Dim LocalData As Decimal
        ' The raw text and voltage are refreshed with the same factor as in load. The channel
        ' number is then passed as both range arguments, so only this output is set.
        DAC1.Value = e.NewValue

        RAW1.Text = DAC1.Value.ToString()
        LocalData = (DAC1.Value * 0.0025394871794871795)
        Real1.Text = String.Format("{0:0.000}", LocalData) & "V"

        NCDLib.Enterprise.Device.PR53_14.SetOutputs(NCDComponent1, 1, 1, DAC1.Value)
        Call GetTXRXData()
    End Sub

    Private Sub DAC2_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC2.Scroll
        Dim LocalData As Decimal
        DAC2.Value = e.NewValue

        RAW2.Text = DAC2.Value.ToString()
        LocalData = (DAC2.Value * 0.0025394871794871795)
        Real2.Text = String.Format("{0:0.000}", LocalData) & "V"

        NCDLib.Enterprise.Device.PR53_14.SetOutputs(NCDComponent1, 2, 2, DAC2.Value)
        Call GetTXRXData()
    End Sub

    Private Sub DAC3_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC3.Scroll
        Dim LocalData As Decimal
        DAC3.Value = e.NewValue

        RAW3.Text = DAC3.Value.ToString()
        LocalData = (DAC3.Value * 0.0025394871794871795)
        Real3.Text = String.Format("{0:0.000}", LocalData) & "V"

        NCDLib.Enterprise.Device.PR53_14.SetOutputs(NCDComponent1, 3, 3, DAC3.Value)
        Call GetTXRXData()
    End Sub

    Private Sub DAC4_Scroll(sender As Object, e As ScrollEventArgs) Handles DAC4.Scroll
        Dim LocalData As Decimal
        DAC4.Value = e.NewValue

        RAW4.Text = DAC4.Value.ToString()
        LocalData = (DAC4.Value * 0.0025394871794871795)
        Real4.Text = String.Format("{0:0.000}", LocalData) & "V"

        NCDLib.Enterprise.Device.PR53_14.SetOutputs(NCDComponent1, 4, 4, DAC4.Value)
        Call GetTXRXData()
    End Sub


    Public Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
        ' Refresh repaints at once, so the strings update while a scroll bar is still being
        ' dragged.
        Me.Refresh()
    End Sub

    Private Sub Recovery_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Recovery.SelectedIndexChanged
        If (FormLoading = True) Then Return

        NCDLib.Enterprise.Device.PR53_14.StorePowerUpDefaultOptions(NCDComponent1, Recovery.SelectedIndex)

        Call GetTXRXData()
    End Sub

    Private Sub StorePowerupDefaultState_Click(sender As Object, e As EventArgs) Handles StorePowerupDefaultState.Click
        ' Setting index 2 first raises SelectedIndexChanged when the index actually changes. That
        ' stores option 2 on the device before the four current values are stored as the power-up
        ' state.
        Recovery.SelectedIndex = 2

        If (FormLoading = True) Then Return

        NCDLib.Enterprise.Device.PR53_14.StorePowerUpDefaultState(NCDComponent1, DAC1.Value, DAC2.Value, DAC3.Value, DAC4.Value)

        Call GetTXRXData()
    End Sub

End Class
