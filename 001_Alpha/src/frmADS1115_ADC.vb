''' <summary>
''' Reads the four input channels of an ADS1115 converter and shows each reading as a progress bar,
''' a raw count and a scaled voltage or current. Each read goes through the Enterprise library with
''' a port number when I2CBasic is False, or through the I2CBasic library without a port otherwise.
''' After each read, the form fills the bar, formats the raw count, scales it with Interpreter, and
''' shows the last transmitted and received strings. The caller must set NCDComponent1, I2CBasic and
''' I2CPorts before the form loads, because Load and every read use them.
''' </summary>
Public Class frmADS1115_ADC

	Public NCDComponent1 As NCDEnterprise.NCDController

	Public formloading As Boolean = True
	Public I2CBasic As Boolean = False
	Public I2CPorts As Integer

#Region "Analog Inputs"

	Private Sub Read_1_Click(sender As Object, e As EventArgs) Handles Read_1.Click
		Dim ADC As Long
		Dim Port As Byte = CByte(Me.Port.Value)
		Dim Channel As Byte = 0
		Dim Resolution As Byte = CByte(Resolution1.SelectedIndex)
		' The gain passed is the index of the selection in Gain1, not a gain value. Address1 gives
		' the device address on both paths.
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)

		' Maximum is set before Value, so the reading bounded by Limit_Value to the range 0 to
		' GetMax always fits the bar.
		Channel1.Maximum = GetMax(Resolution)
		Channel1.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		' Right-aligns the count in six characters with group separators, so 16000 shows as
		' "16,000".
		RawADC1.Text = (String.Format("{0,6:N0}", ADC))
		VC1.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		' Interpreter has already refreshed these boxes, so this second call shows the same
		' strings again.
		GetTXRXData()
	End Sub

	Private Sub Read_2_Click(sender As Object, e As EventArgs) Handles Read_2.Click
		Dim ADC As Long
		Dim Port As Byte = CByte(Me.Port.Value)
		Dim Channel As Byte = 1
		Dim Resolution As Byte = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel2.Maximum = GetMax(Resolution)
		Channel2.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC2.Text = (String.Format("{0,6:N0}", ADC))
		VC2.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()
	End Sub

	Private Sub Read_3_Click(sender As Object, e As EventArgs) Handles Read_3.Click
		Dim ADC As Long
		Dim Port As Byte = CByte(Me.Port.Value)
		Dim Channel As Byte = 2
		Dim Resolution As Byte = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel3.Maximum = GetMax(Resolution)
		Channel3.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC3.Text = (String.Format("{0,6:N0}", ADC))
		VC3.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()
	End Sub

	Private Sub Read_4_Click(sender As Object, e As EventArgs) Handles Read_4.Click
		Dim ADC As Long
		Dim Port As Byte = CByte(Me.Port.Value)
		Dim Channel As Byte = 3
		Dim Resolution As Byte = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel4.Maximum = GetMax(Resolution)
		Channel4.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC4.Text = (String.Format("{0,6:N0}", ADC))
		VC4.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()
	End Sub

#End Region

	Private Sub frmADS1115_ADC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' Both statements after the colon belong to the single-line Then, so the port limit is set
		' only on the Enterprise path.
		If I2CBasic = False Then I2CPortGroup.Visible = True : Port.Maximum = I2CPorts

	End Sub

	Public Sub GetTXRXData()
		txtTransmitString.Text = NCDLib.GetLastTransmitString()
		txtRecString.Text = NCDLib.GetLastReceivingString()
	End Sub

	''' <summary>
	''' Returns 32767 for any resolution passed in, and repaints the form before returning.
	''' </summary>
	Public Function GetMax(Resolution As Object) As Integer
		Dim Output As Integer = 32767

		Refresh()
		Return Output
	End Function

	''' <summary>
	''' Picks a counts-to-units factor from the type text and the resolution text, then formats the
	''' result to three decimals and adds the unit.
	''' </summary>
	Public Function Interpreter(Type As String, Resolution As String, ADC As Long) As String
		Dim Interprested As Decimal				'Actual Interprested value
		Dim dot As String = ""				'Unit Type for End if string
		Dim OutputString As String				'Final String Ouput value

		Refresh()

		' If the type matches no case, the value stays 0 and there is no unit, so the result is
		' "0.000". If the type matches but the resolution does not, the result is "0.000" with the
		' unit.
		Select Case Type
			Case "0-5V ADC"
				' CAL.Value adds a trim of CAL.Value microvolts per count. For example, 2048
				' counts with CAL at 0 gives 2048 × 0.0012207 = 2.500, shown as "2.500V".
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * ((5000 / 4096) / 1000 + (CAL.Value / 1000000))
				' At 16-bit resolution, each count is 2048/32767/1000 volts, about 0.0000625 V.
				' With CAL at 0, 16000 counts gives about 1.00003, shown as "1.000V".
				If Resolution = "16-Bit Resolution" Then Interprested = ADC * ((2048 / 32767) / 1000 + (CAL.Value / 1000000))
				dot = "V"
			Case "0-10V ADC"
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * ((10000 / 4096 / 1000) + (CAL.Value / 1000000))
				' The 0-10V type uses the same 16-bit factor as the 0-5V type.
				If Resolution = "16-Bit Resolution" Then Interprested = ADC * ((2048 / 32767) / 1000 + (CAL.Value / 1000000))
				dot = "V"
			Case "0-20V ADC"
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * ((20000 / 4096 / 1000) + (CAL.Value / 1000000))
				dot = "V"
			Case "0-24V ADC"
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * ((24000 / 4096 / 1000) + (CAL.Value / 1000000))
				dot = "V"
			Case "4-20mA Inputs"
				' Current inputs use a fixed factor with no CAL trim. For example, 2000 counts ×
				' 0.0055 gives "11.000mA".
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * 0.0055
				dot = "mA"
			Case "0-20mA Inputs"
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * 0.0055
				dot = "mA"
			Case "0-40mA Inputs"
				If Resolution = "12-Bit Resolution" Then Interprested = ADC * 0.01105
				dot = "mA"
		End Select
		OutputString = String.Format("{0:0.000}", Interprested) + dot
		Refresh()
		GetTXRXData()
		Return OutputString
	End Function

	''' <summary>
	''' Reads channels 0 to 3 in order into the four displays, the same way the single-channel
	''' buttons do. The port is read once and used for all four reads.
	''' </summary>
	Private Sub Read_18_Click(sender As Object, e As EventArgs) Handles Read_18.Click
		Dim ADC As Long
		Dim Port As Byte = CByte(Me.Port.Value)
		Dim Channel As Byte = 0
		Dim Resolution As Byte = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel1.Maximum = GetMax(Resolution)
		Channel1.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC1.Text = (String.Format("{0,6:N0}", ADC))
		VC1.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()

		' Resolution is read again before each channel, but GetMax returns the same ceiling each
		' time.
		Channel = 1
		Resolution = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel2.Maximum = GetMax(Resolution)
		Channel2.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC2.Text = (String.Format("{0,6:N0}", ADC))
		VC2.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()

		Channel = 2
		Resolution = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel3.Maximum = GetMax(Resolution)
		Channel3.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC3.Text = (String.Format("{0,6:N0}", ADC))
		VC3.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()

		Channel = 3
		Resolution = CByte(Resolution1.SelectedIndex)
		If I2CBasic = False Then ADC = NCDLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(NCDComponent1, Port, CInt(Me.Address1.Value), Channel, Gain1.SelectedIndex) Else ADC = NCDLib.I2CBasic.Chip.ADS1115.Read_Channel(NCDComponent1, CInt(Address1.Value), Channel, Gain1.SelectedIndex)
		Channel4.Maximum = GetMax(Resolution)
		Channel4.Value = NCDLib.Safe.Limit_Value(ADC, 0, GetMax(Resolution))
		RawADC4.Text = (String.Format("{0,6:N0}", ADC))
		VC4.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, ADC)
		GetTXRXData()
	End Sub
End Class
