' Lets the user compose a byte command of up to eight bytes, either from ProXR relay menus or from
' a list of ProXR functions, or by editing the byte boxes directly. The public CommandArray
' carries the command in and out: the form loads it into the numeric controls when it opens, and
' OK writes the controls back into it. Each selection handler calls RefreshUI, which decides which
' menus and byte boxes are visible and whether Generate is enabled. Generate fills the byte boxes
' and sets CommandLength. A change to CommandLength triggers RefreshUI again, so the visible byte
' boxes follow the new length.
Imports System.ComponentModel
Imports NCDLib


Public Class frmCommandBuilder


	''' <summary>
	''' Element 0 holds the command length and elements 1 to 8 hold the command bytes, matching the
	''' controls Command1 to Command8.
	''' </summary>
	Public CommandArray(8) As Byte

	''' <summary>
	''' Command boxes are zeroed first so that bytes from a longer, earlier command are not left
	''' behind. Setting CommandLength at the end raises ValueChanged, and that refreshes which boxes
	''' are shown.
	''' </summary>
	Private Sub GenerateCommand_Click(sender As Object, e As EventArgs) Handles GenerateCommand.Click

		Dim ByteCount As Byte = 0

		Command1.Value = 0
		Command2.Value = 0
		Command3.Value = 0
		Command4.Value = 0
		Command5.Value = 0
		Command6.Value = 0
		Command7.Value = 0

		' Builds six bytes: 189, then the port number, then 253, then the command index, bank
		' number and relay number. For example, I2C Port 2, command index 3, the first bank and
		' the fifth relay give 189, 2, 253, 3, 1, 5 with length 6.
		If CommandSet.SelectedItem = "ProXR Relay Commands" Then
			Command1.Value = 189
			ByteCount += 1

			Command2.Value = I2CPort.SelectedIndex + 1
			ByteCount += 1

			Command3.Value = 253
			ByteCount += 1

			Command4.Value = SelectCommand.SelectedIndex
			ByteCount += 1

			Command5.Value = SelectBank.SelectedIndex + 1
			ByteCount += 1

			Command6.Value = SelectRelay.SelectedIndex + 1
			ByteCount += 1

			Description.Text = CommandSet.SelectedItem + " " + I2CPort.SelectedItem + " " + SelectCommand.SelectedItem + ":" + SelectBank.SelectedItem + " " + SelectRelay.SelectedItem

			CommandLength.Value = ByteCount
		End If


		' Every function starts with 253 followed by a function code. Functions that take a
		' parameter put the chosen list position plus one in the last byte, giving four bytes. The
		' others are three bytes long.
		If CommandSet.SelectedItem = "ProXR Functions" Then

			If Functions.SelectedItem = "Emergency Relays Off" Then
				CommandLength.Value = 3
				Command1.Value = 253
				Command2.Value = 17
				Command3.Value = 0
			End If

			If Functions.SelectedItem = "Emergency Relays On" Then
				CommandLength.Value = 3
				Command1.Value = 253
				Command2.Value = 17
				Command3.Value = 255
			End If

			If Functions.SelectedItem = "Trigger Macro" Then
				CommandLength.Value = 3
				Command1.Value = 253
				Command2.Value = 14
				Command3.Value = Parameters.SelectedIndex + 1
			End If


			' Choosing "Timer 5" (index 4) produces 253, 13, 6, 5.
			If Functions.SelectedItem = "Trigger Timer" Then
				CommandLength.Value = 4
				Command1.Value = 253
				Command2.Value = 13
				Command3.Value = 6
				Command4.Value = Parameters.SelectedIndex + 1
			End If

			If Functions.SelectedItem = "Trigger All Timers" Then
				CommandLength.Value = 3
				Command1.Value = 253
				Command2.Value = 13
				Command3.Value = 2
			End If


			If Functions.SelectedItem = "Cancel Timer" Then
				CommandLength.Value = 4
				Command1.Value = 253
				Command2.Value = 13
				Command3.Value = 7
				Command4.Value = Parameters.SelectedIndex + 1
			End If

			If Functions.SelectedItem = "Cancel All Timers" Then
				CommandLength.Value = 3
				Command1.Value = 253
				Command2.Value = 13
				Command3.Value = 3
			End If


			If Functions.SelectedItem = "Increase Counter" Then
				CommandLength.Value = 4
				Command1.Value = 253
				Command2.Value = 20
				Command3.Value = 1
				Command4.Value = Parameters.SelectedIndex + 1
			End If


			If Functions.SelectedItem = "Decrease Counter" Then
				CommandLength.Value = 4
				Command1.Value = 253
				Command2.Value = 20
				Command3.Value = 2
				Command4.Value = Parameters.SelectedIndex + 1
			End If


			If Functions.SelectedItem = "Reset Counter" Then
				CommandLength.Value = 4
				Command1.Value = 253
				Command2.Value = 20
				Command3.Value = 0
				Command4.Value = Parameters.SelectedIndex + 1
			End If

		End If


	End Sub


	''' <summary>
	''' Shows only the menus for the selected command set. It then hides all eight byte-and-label
	''' pairs and re-shows the first CommandLength of them, so a length of 3 shows Command1 to
	''' Command3 and Byte1 to Byte3. Generate starts disabled and is enabled only when the current
	''' selections are enough to build a command.
	''' </summary>
	Public Sub RefreshUI()


		If CommandSet.SelectedItem = "ProXR Relay Commands" Then
			I2CPort.Visible = True
			SelectCommand.Visible = True
			SelectBank.Visible = True
			SelectRelay.Visible = True
			Parameters.Visible = False

		Else
			I2CPort.Visible = False
			SelectCommand.Visible = False
			SelectBank.Visible = False
			SelectRelay.Visible = False


		End If


		If CommandSet.SelectedItem = "ProXR Functions" Then
			Functions.Visible = True

		Else
			Functions.Visible = False

		End If


		Command1.Visible = False
		Byte1.Visible = False
		Command2.Visible = False
		Byte2.Visible = False
		Command3.Visible = False
		Byte3.Visible = False
		Command4.Visible = False
		Byte4.Visible = False
		Command5.Visible = False
		Byte5.Visible = False
		Command6.Visible = False
		Byte6.Visible = False
		Command7.Visible = False
		Byte7.Visible = False
		Command8.Visible = False
		Byte8.Visible = False


		If CommandLength.Value > 0 Then
			Command1.Visible = True
			Byte1.Visible = True
		End If

		If CommandLength.Value > 1 Then
			Command2.Visible = True
			Byte2.Visible = True
		End If

		If CommandLength.Value > 2 Then
			Command3.Visible = True
			Byte3.Visible = True
		End If

		If CommandLength.Value > 3 Then
			Command4.Visible = True
			Byte4.Visible = True
		End If

		If CommandLength.Value > 4 Then
			Command5.Visible = True
			Byte5.Visible = True
		End If

		If CommandLength.Value > 5 Then
			Command6.Visible = True
			Byte6.Visible = True
		End If

		If CommandLength.Value > 6 Then
			Command7.Visible = True
			Byte7.Visible = True
		End If

		If CommandLength.Value > 7 Then
			Command8.Visible = True
			Byte8.Visible = True
		End If

		GenerateCommand.Enabled = False

		' The relay command set needs a selection in each of the four relay lists before Generate
		' is enabled.
		If CommandSet.SelectedItems.Count > 0 Then

			If CommandSet.SelectedItem = "ProXR Relay Commands" Then

				If I2CPort.SelectedItems.Count > 0 Then

					If SelectCommand.SelectedItems.Count > 0 Then

						If SelectBank.SelectedItems.Count > 0 Then

							If SelectRelay.SelectedItems.Count > 0 Then

								GenerateCommand.Enabled = True

							End If

						End If

					End If

				End If

			End If

			Dim ItemTXT As String
			ItemTXT = Functions.SelectedItem


			If CommandSet.SelectedItem = "ProXR Functions" Then

				' NO PARAMETER FUNCTIONS _____________________________________
				If (ItemTXT = "Emergency Relays Off" Or ItemTXT = "Emergency Relays On" Or ItemTXT = "Trigger All Timers" Or ItemTXT = "Cancel All Timers" Or ItemTXT = "Trigger All Timers") Then

					GenerateCommand.Enabled = True

				End If

				' PARAMETER FUNCTIONS ________________________________________
				If (ItemTXT = "Trigger Macro" Or ItemTXT = "Trigger Timer" Or ItemTXT = "Cancel Timer" Or ItemTXT = "Increase Counter" Or ItemTXT = "Decrease Counter" Or ItemTXT = "Reset Counter") Then

					' Parameter functions enable Generate only when exactly one parameter is
					' chosen, because its index becomes the last command byte.
					If Parameters.SelectedItems.Count = 1 Then

						GenerateCommand.Enabled = True

					End If

				End If

			End If

			'REPORTING STATE
			If GenerateCommand.Enabled = False Then

				' These selection counts are written to the debug output only when Generate stays
				' disabled, which helps show which list is still empty.
				Debug.Print(CommandSet.SelectedItems.Count.ToString)
				Debug.Print(I2CPort.SelectedItems.Count.ToString)
				Debug.Print(SelectCommand.SelectedItems.Count.ToString)
				Debug.Print(SelectBank.SelectedItems.Count.ToString)
				Debug.Print(SelectRelay.SelectedItems.Count.ToString)

			End If

		End If

	End Sub


	Private Sub frmCommandBuilder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		' CommandLength is set before the byte values. Its ValueChanged event then runs RefreshUI,
		' which only changes visibility, so the bytes loaded after it still appear in the boxes
		' that were made visible.
		Me.Width = 699

		' The stored length is passed through Safe.Limit_Value with the bounds 0 and 8, which
		' match the eight byte boxes.
		CommandLength.Value = Safe.Limit_Value(CommandArray(0), 0, 8)
		Command1.Value = CommandArray(1)
		Command2.Value = CommandArray(2)
		Command3.Value = CommandArray(3)
		Command4.Value = CommandArray(4)
		Command5.Value = CommandArray(5)
		Command6.Value = CommandArray(6)
		Command7.Value = CommandArray(7)
		Command8.Value = CommandArray(8)

		Dim portCount As Integer

		' The port list is numbered from 1, so a port's list index plus one equals the number in
		' its label. Generate relies on this when it computes the second relay byte.
		portCount = My.Forms.frmMain.TotalI2CPorts

		For i As Integer = 1 To portCount Step 1
			I2CPort.Items.Add("I2C Port " + i.ToString)
		Next


	End Sub

	Private Sub CommandLength_ValueChanged(sender As Object, e As EventArgs) Handles CommandLength.ValueChanged

		RefreshUI()

	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

		Me.Close()

	End Sub

	''' <summary>
	''' Copies the current length and all eight boxes into CommandArray, so any later code can read
	''' the result from the public field. The form is not closed here.
	''' </summary>
	Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

		CommandArray(0) = CommandLength.Value
		CommandArray(1) = Command1.Value

		CommandArray(2) = Command2.Value

		CommandArray(3) = Command3.Value

		CommandArray(4) = Command4.Value

		CommandArray(5) = Command5.Value

		CommandArray(6) = Command6.Value

		CommandArray(7) = Command7.Value

		CommandArray(8) = Command8.Value

	End Sub

	Private Sub CommandSet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CommandSet.SelectedIndexChanged

		RefreshUI()

	End Sub

	''' <summary>
	''' Each list's selection handler simply re-runs RefreshUI, so the Generate button always
	''' reflects the latest set of choices.
	''' </summary>
	Private Sub I2CPort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles I2CPort.SelectedIndexChanged

		RefreshUI()

	End Sub


	Private Sub SelectCommand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectCommand.SelectedIndexChanged

		RefreshUI()

	End Sub

	Private Sub SelectBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectBank.SelectedIndexChanged

		RefreshUI()

	End Sub

	Private Sub SelectRelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectRelay.SelectedIndexChanged

		RefreshUI()

	End Sub

	Private Sub Functions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Functions.SelectedIndexChanged

		' Parameters is hidden first and shown again only for the functions that take one.
		Parameters.Visible = False

		If Functions.Visible Then

			If Functions.SelectedItem = "Trigger Macro" Then
				Parameters.Visible = True
				' The list is cleared before it is refilled, so switching between functions does
				' not append a second set of entries. Macros and timers each offer 32 choices and
				' counters offer 16.
				Parameters.Items.Clear()
				For i = 1 To 32 Step 1
					Parameters.Items.Add("Macro " + i.ToString)
				Next
			End If

			If (Functions.SelectedItem = "Trigger Timer" Or Functions.SelectedItem = "Cancel Timer") Then
				Parameters.Visible = True
				Parameters.Items.Clear()
				For i = 1 To 32 Step 1
					Parameters.Items.Add("Timer " + i.ToString)
				Next
			End If


			If (Functions.SelectedItem = "Increase Counter" Or Functions.SelectedItem = "Decrease Counter" Or Functions.SelectedItem = "Reset Counter") Then
				Parameters.Visible = True
				Parameters.Items.Clear()
				For i = 1 To 16 Step 1
					Parameters.Items.Add("Counter " + i.ToString)
				Next

			End If


		End If


		' RefreshUI runs after the list is rebuilt, so a parameter selection cleared by the refill
		' is reflected in the Generate button's state.
		RefreshUI()

	End Sub

	Private Sub Parameters_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Parameters.SelectedIndexChanged
		RefreshUI()
	End Sub

	''' <summary>
	''' Wired to EraseCommand. Setting the length to zero hides every byte box through the
	''' ValueChanged handler. Command1 to Command7 are then zeroed and the OK button is shown.
	''' </summary>
	Private Sub ManualMode_Click(sender As Object, e As EventArgs) Handles EraseCommand.Click

		Dim ByteCount As Byte = 0

		CommandLength.Value = 0
		Command1.Value = 0
		Command2.Value = 0
		Command3.Value = 0
		Command4.Value = 0
		Command5.Value = 0
		Command6.Value = 0
		Command7.Value = 0

		btnOK.Visible = True

	End Sub

End Class
