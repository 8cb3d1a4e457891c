' Lets a user switch the eight relays of a controller bank under preset relay groupings, and shows
' the bytes each command exchanged. Choosing a bank with SetBank runs BankChange, which reads a
' status byte and maps its bits onto Button1 to Button8. Each button click sends an on or off
' command carrying that relay's Group combo index, then RefreshButtons re-reads the real state.
' The radio-button presets set the Group indices and enable only the relays that lead a group. All
' traffic goes through WriteBytesAPI, Confirm and Confirm2Bytes with NCDComponent1 and UsingAPI,
' and CMD_Data runs after each exchange so the displayed transmit and receive strings belong to
' it.
Imports NCDEnterprise
Imports Base.NCDLib

Public Class frmRelayGrouping
	''' <summary>
	''' Connection object handed to every read and write helper. The form never assigns it, so it
	''' has to be set before any handler that talks to the hardware runs, Load included.
	''' </summary>
	Public NCDComponent1 As NCDEnterprise.NCDController
	''' <summary>
	''' Copied from frmMain.UsingAPI when the form is constructed, so a later change on frmMain does
	''' not reach a form that is already open.
	''' </summary>
	Public UsingAPI As Boolean = frmMain.UsingAPI

	''' <summary>
	''' Updates the bank label and, for a real bank, redraws every button from the controller's
	''' status byte. Bank 0 is shown as "0 (All Banks)" and leaves the button texts as they were,
	''' because no status is read for it.
	''' </summary>
	Public Sub BankChange()
		If SetBank.Value > 0 Then
			TextBox3.Text = SetBank.Value.ToString
		Else
			TextBox3.Text = "0 (All Banks)"
		End If
		Dim B As Integer
		' The bank is sent on its own only when per-command banks are off, because the relay
		' commands in that mode carry no bank number.
		If chkSpecifiedBanks.Checked = False Then
			WriteBytesAPI(NCDComponent1, UsingAPI, 254, 49, SetBank.Value)
			B = Confirm()
			CMD_Data("Select a Relay Bank to Control:", "", False)
		End If
		' Bit 0 of the status byte maps to Button1 and bit 7 to Button8. For example, B = 5
		' (binary 00000101) shows ON on Button1 and Button3 and OFF on the other six.
		If SetBank.Value > 0 Then
			WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, SetBank.Value)
			B = Confirm()
			' Callers treat a Confirm result of -1 as no reply, and the buttons keep their
			' previous text in that case.
			If B = -1 Then
				MsgBox("Unable to Communicate with Controller.")
				Exit Sub
			End If
			If (B And 1) = 1 Then
				Button1.Text = "ON"
			Else
				Button1.Text = "OFF"
			End If
			If (B And 2) = 2 Then
				Button2.Text = "ON"
			Else
				Button2.Text = "OFF"
			End If
			If (B And 4) = 4 Then
				Button3.Text = "ON"
			Else
				Button3.Text = "OFF"
			End If
			If (B And 8) = 8 Then
				Button4.Text = "ON"
			Else
				Button4.Text = "OFF"
			End If
			If (B And 16) = 16 Then
				Button5.Text = "ON"
			Else
				Button5.Text = "OFF"
			End If
			If (B And 32) = 32 Then
				Button6.Text = "ON"
			Else
				Button6.Text = "OFF"
			End If
			If (B And 64) = 64 Then
				Button7.Text = "ON"
			Else
				Button7.Text = "OFF"
			End If
			If (B And 128) = 128 Then
				Button8.Text = "ON"
			Else
				Button8.Text = "OFF"
			End If
		End If

	End Sub
	''' <summary>
	''' A scroll that moves the value raises both Scroll and ValueChanged, so BankChange and its
	''' controller traffic can run twice for one move.
	''' </summary>
	Private Sub SetBank_Scroll(sender As Object, e As ScrollEventArgs) Handles SetBank.Scroll
		BankChange()
	End Sub

	Private Sub SetBank_ValueChanged(sender As Object, e As EventArgs) Handles SetBank.ValueChanged
		BankChange()
	End Sub
	''' <summary>
	''' Re-reads the real relay state after every switch on a single bank. Grouped relays follow their leader, so a
	''' single click can change several buttons. For example, Group1 at index 1 and relay 1 ON gives
	''' status 3, and buttons 1 and 2 show ON.
	''' </summary>
	Public Sub RefreshButtons()
		' Bank 0 has no single status byte to read, so the text that the click handler set
		' provisionally stays as it is.
		If SetBank.Value = 0 Then Exit Sub
		WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, SetBank.Value)
		Dim B As Integer = Confirm()
		' On a failed read, the button texts keep whatever the click handler set, which may differ
		' from the real relays.
		If B = -1 Then
			MsgBox("Unable to Communicate with Controller.")
			Exit Sub
		End If
		If (B And 1) = 1 Then
			Button1.Text = "ON"
		Else
			Button1.Text = "OFF"
		End If
		If (B And 2) = 2 Then
			Button2.Text = "ON"
		Else
			Button2.Text = "OFF"
		End If
		If (B And 4) = 4 Then
			Button3.Text = "ON"
		Else
			Button3.Text = "OFF"
		End If
		If (B And 8) = 8 Then
			Button4.Text = "ON"
		Else
			Button4.Text = "OFF"
		End If
		If (B And 16) = 16 Then
			Button5.Text = "ON"
		Else
			Button5.Text = "OFF"
		End If
		If (B And 32) = 32 Then
			Button6.Text = "ON"
		Else
			Button6.Text = "OFF"
		End If
		If (B And 64) = 64 Then
			Button7.Text = "ON"
		Else
			Button7.Text = "OFF"
		End If
		If (B And 128) = 128 Then
			Button8.Text = "ON"
		Else
			Button8.Text = "OFF"
		End If
	End Sub

	''' <summary>
	''' Enables Relay1, 3, 5 and 7 with index 1 and disables 2, 4, 6 and 8. Across the presets, a
	''' leader with index n is followed by n disabled relays.
	''' </summary>
	Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = True
		Relay4.Enabled = False
		Relay5.Enabled = True
		Relay6.Enabled = False
		Relay7.Enabled = True
		Relay8.Enabled = False
		Group1.SelectedIndex = 1
		Group3.SelectedIndex = 1
		Group5.SelectedIndex = 1
		Group7.SelectedIndex = 1
	End Sub

	''' <summary>
	''' Gives index 3 to Group1 and Group5 and disables relays 2 to 4 and 6 to 8, so only Relay1 and
	''' Relay5 remain selectable.
	''' </summary>
	Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = False
		Relay5.Enabled = True
		Relay6.Enabled = False
		Relay7.Enabled = False
		Relay8.Enabled = False
		Group1.SelectedIndex = 3
		Group5.SelectedIndex = 3
		Group7.SelectedIndex = 0
	End Sub

	''' <summary>
	''' Resets every Group index to 0 and enables all eight relays, so each relay is addressed
	''' alone.
	''' </summary>
	Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = True
		Relay3.Enabled = True
		Relay4.Enabled = True
		Relay5.Enabled = True
		Relay6.Enabled = True
		Relay7.Enabled = True
		Relay8.Enabled = True
		Group1.SelectedIndex = 0
		Group2.SelectedIndex = 0
		Group3.SelectedIndex = 0
		Group4.SelectedIndex = 0
		Group5.SelectedIndex = 0
		Group6.SelectedIndex = 0
		Group7.SelectedIndex = 0
	End Sub

	''' <summary>
	''' Relay1 gets index 4 and relays 2 to 5 are disabled. Relays 6, 7 and 8 stay enabled, with
	''' index 0 on Group6 and Group7.
	''' </summary>
	Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = False
		Relay5.Enabled = False
		Relay6.Enabled = True
		Relay7.Enabled = True
		Relay8.Enabled = True
		Group1.SelectedIndex = 4
		Group6.SelectedIndex = 0
		Group7.SelectedIndex = 0
	End Sub

	''' <summary>
	''' Relay1 gets index 5 and relays 2 to 6 are disabled. Relays 7 and 8 stay enabled, with Group7
	''' at 0.
	''' </summary>
	Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = False
		Relay5.Enabled = False
		Relay6.Enabled = False
		Relay7.Enabled = True
		Relay8.Enabled = True
		Group1.SelectedIndex = 5
		Group7.SelectedIndex = 0
	End Sub

	''' <summary>
	''' Relay1 gets index 6 and relays 2 to 7 are disabled, leaving only Relay8 enabled beside it.
	''' </summary>
	Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = False
		Relay5.Enabled = False
		Relay6.Enabled = False
		Relay7.Enabled = False
		Relay8.Enabled = True
		Group1.SelectedIndex = 6
	End Sub

	''' <summary>
	''' Relay1 gets index 7 and every other relay is disabled.
	''' </summary>
	Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = False
		Relay5.Enabled = False
		Relay6.Enabled = False
		Relay7.Enabled = False
		Relay8.Enabled = False
		Group1.SelectedIndex = 7
	End Sub

	''' <summary>
	''' Relay1 and Relay4 each get index 2, with the two relays after each disabled. Relays 7 and 8
	''' stay enabled, with Group7 at 0.
	''' </summary>
	Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
		Relay1.Enabled = True
		Relay2.Enabled = False
		Relay3.Enabled = False
		Relay4.Enabled = True
		Relay5.Enabled = False
		Relay6.Enabled = False
		Relay7.Enabled = True
		Relay8.Enabled = True
		Group1.SelectedIndex = 2
		Group4.SelectedIndex = 2
		Group7.SelectedIndex = 0
	End Sub

	''' <summary>
	''' The current button text, not a hardware read, decides between on and off. Each on code is
	''' its off code plus 8: 0-7 and 8-15 without a bank, 100-107 and 108-115 with one. Relay n uses
	''' the nth code of each range.
	''' </summary>
	Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
		If Button1.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				' No bank number is sent here. BankChange already sent SetBank.Value as a separate
				' command.
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 8, Group1.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay One with Relay Grouping Option:", "", False)
			Else
				' In per-command bank mode, the bank goes before the group index.
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 108, SetBank.Value, Group1.SelectedIndex)
				' Fusion-class controllers are read for two reply bytes after a bank-addressed
				' command, and all others for one.
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay One with Relay Grouping Option:", "", False)
			End If
			' Provisional text. RefreshButtons below replaces it with the read state whenever
			' SetBank.Value is above 0.
			Button1.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 0, Group1.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay One with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 100, SetBank.Value, Group1.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay One with Relay Grouping Option:", "", False)
			End If
			Button1.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	''' <summary>
	''' Same flow as Button1_Click, using Group2's index with codes 9 and 1, or 109 and 101 with a
	''' bank.
	''' </summary>
	Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
		If Button2.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 9, Group2.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Two with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 109, SetBank.Value, Group2.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Two with Relay Grouping Option:", "", False)
			End If
			Button2.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 1, Group2.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Two with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 101, SetBank.Value, Group2.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Two with Relay Grouping Option:", "", False)
			End If
			Button2.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	''' <summary>
	''' Same flow as Button1_Click, using Group3's index with codes 10 and 2, or 110 and 102 with a
	''' bank.
	''' </summary>
	Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
		If Button3.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 10, Group3.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Three with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 110, SetBank.Value, Group3.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Three with Relay Grouping Option:", "", False)
			End If
			Button3.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 2, Group3.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Three with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 102, SetBank.Value, Group3.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Three with Relay Grouping Option:", "", False)
			End If
			Button3.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	''' <summary>
	''' Same flow as Button1_Click, using Group4's index with codes 11 and 3, or 111 and 103 with a
	''' bank.
	''' </summary>
	Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
		If Button4.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 11, Group4.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Four with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 111, SetBank.Value, Group4.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Four with Relay Grouping Option:", "", False)
			End If
			Button4.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 3, Group4.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Four with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 103, SetBank.Value, Group4.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Four with Relay Grouping Option:", "", False)
			End If
			Button4.Text = "OFF"
		End If
		RefreshButtons()
	End Sub

	''' <summary>
	''' Same flow as Button1_Click, using Group5's index with codes 12 and 4, or 112 and 104 with a
	''' bank.
	''' </summary>
	Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
		If Button5.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 12, Group5.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Five with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 112, SetBank.Value, Group5.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Five with Relay Grouping Option:", "", False)
			End If
			Button5.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 4, Group5.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Five with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 104, SetBank.Value, Group5.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Five with Relay Grouping Option:", "", False)
			End If
			Button5.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	''' <summary>
	''' Same flow as Button1_Click, using Group6's index with codes 13 and 5, or 113 and 105 with a
	''' bank.
	''' </summary>
	Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
		If Button6.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 13, Group6.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Six with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 113, SetBank.Value, Group6.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Six with Relay Grouping Option:", "", False)
			End If
			Button6.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 5, Group6.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Six with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 105, SetBank.Value, Group6.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Six with Relay Grouping Option:", "", False)
			End If
			Button6.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	''' <summary>
	''' Same flow as Button1_Click, using Group7's index with codes 14 and 6, or 114 and 106 with a
	''' bank.
	''' </summary>
	Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
		If Button7.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 14, Group7.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn On Relay Seven with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 114, SetBank.Value, Group7.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Seven with Relay Grouping Option:", "", False)
			End If
			Button7.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 6, Group7.SelectedIndex)
				B = Confirm()
				CMD_Data("Turn Off Relay Seven with Relay Grouping Option:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 106, SetBank.Value, Group7.SelectedIndex)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Seven with Relay Grouping Option:", "", False)
			End If
			Button7.Text = "OFF"
		End If
		RefreshButtons()
	End Sub
	Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
		If Button8.Text = "OFF" Then
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				' Unlike relays 1 to 7, relay 8's commands carry no group index. The form has
				' Group combos only from Group1 to Group7.
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 15)
				B = Confirm()
				CMD_Data("Turn On Relay Eight:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 115, SetBank.Value)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn On Relay Eight:", "", False)
			End If
			Button8.Text = "ON"
		Else
			Dim B As Integer
			If chkSpecifiedBanks.Checked = False Then
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 7)
				B = Confirm()
				CMD_Data("Turn Off Relay Eight:", "", False)
			Else
				WriteBytesAPI(NCDComponent1, UsingAPI, 254, 107, SetBank.Value)
				If frmMain.FusionClassController Then
					Dim B2 As Array = Confirm2Bytes()
				Else
					B = Confirm()
				End If
				CMD_Data("Turn Off Relay Eight:", "", False)
			End If
			Button8.Text = "OFF"
		End If
		RefreshButtons()
	End Sub

	Private Sub frmRelayGrouping_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		If UsingAPI Then
			Text &= " (API Mode)"
		End If
		' GetAttachedBanks returns 0 when the read fails, which limits SetBank to bank 0 only.
		SetBank.Maximum = GetAttachedBanks()
		' Fusion-class controllers always use per-command banks, so the checkbox is forced on and
		' hidden, and the user cannot clear it.
		If frmMain.FusionClassController Then
			LinkLabel1.Text = "ProXR Advanced Quick Start Guide"
			chkSpecifiedBanks.Checked = True
			chkSpecifiedBanks.Visible = False
		End If
	End Sub

	'***************************************************
	'*********************** Hardware I/O and Functions Below!

	Public Function GetAttachedBanks()
		' A failed read and a stored 0 both arrive here as 0 from GetEE, and both show the error
		' box.
		Dim B As Integer = GetEE(10)
		If B > 0 Then
			Return B
		Else
			MsgBox("Unable to Communicate with Controller.")
			Return 0
		End If
	End Function
	''' <summary>
	''' Sends the address after the command code and reads a single reply byte. A -1 from a failed
	''' read becomes 0, so callers cannot tell a failure from a stored 0. With no As clause, the
	''' function returns Object.
	''' </summary>
	Public Function GetEE(ByVal Addr As Integer)
		WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
		Dim B As Object = Confirm()
		If B = -1 Then B = 0
		Return B
	End Function

	''' <summary>
	''' Reads a single reply byte. The handlers in this form treat -1 as a failed read.
	''' </summary>
	Public Function Confirm()
		Return ReadByteAPI(NCDComponent1, UsingAPI)
	End Function

	''' <summary>
	''' Returns the two-byte reply as an Array. It is called only for Fusion-class controllers on
	''' bank-addressed relay commands.
	''' </summary>
	Public Function Confirm2Bytes()
		Return ReadBytesAPI(NCDComponent1, UsingAPI, 2)
	End Function

	''' <summary>
	''' Fills the command panel from the library's last transmit and receive strings, so it has to
	''' be called after the write and read of the command it describes. When OneWay is True, a fixed
	''' note replaces the transmit text. Component goes to CMD_Method unchanged, and every call in
	''' this form passes "".
	''' </summary>
	Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
		CMD_Description.Text = Description
		If OneWay = False Then
			If UsingAPI Then
				CMD_Transmit.Text = GetLastTransmitString() & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
			Else
				CMD_Transmit.Text = GetLastTransmitString()
			End If
		Else
			CMD_Transmit.Text = "No Bytes Received from This Command"
		End If
		CMD_Receive.Text = GetLastReceivingString()
		CMD_Method.Text = Component
	End Sub

	''' <summary>
	''' Any exception from Process.Start, for example when nothing can open the address, is
	''' swallowed, so a failed open shows the user nothing.
	''' </summary>
	Public Sub LinkTo(ByVal Address As String)
		Try
			System.Diagnostics.Process.Start(Address)
		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Opens the guide that matches the controller type. Load set the label text to the same
	''' choice.
	''' </summary>
	Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		If frmMain.FusionClassController Then
			LinkTo("https://docs.example/fusion-proxr-advanced-quick-start-guide/")
		Else
			LinkTo("https://docs.example/proxr-quick-start-guide/")
		End If
	End Sub

	''' <summary>
	''' Toggles between a compact height ending at Relay8 and a full height reaching past
	''' GroupBox23. frmMain.OSOffset is added in both cases, with 20 extra pixels for the full
	''' height.
	''' </summary>
	Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
		If MORE.Text = "MORE" Then
			MORE.Text = "LESS"
			Me.Height = GroupBox23.Top + GroupBox23.Height + frmMain.OSOffset + 20
		Else
			MORE.Text = "MORE"
			Me.Height = Relay8.Top + Relay8.Height + frmMain.OSOffset
		End If
	End Sub
End Class
