' Partial form class that maps firmware buttons to device programming, builds the list of Atmel
' firmware images, sets programmer checkboxes in patterns, and fills the port test grid. Each
' fixed firmware button joins FirmwarePath, a relative hex file path and a "-D" device option into
' one string and hands it to ProgramME. The Atmel path runs in order: form load lists the .elf
' files, a selection in FirmwareList sets the shared AtmelCPU field and enables AtmelProgram, and
' that button passes both values to ProgramATMEL. The port scan enumerates serial ports, drops
' those adminInfo reports as selected, and writes one row per remaining port into TestList.
#Region "Imports"

Imports NCDEnterprise

#End Region

Partial Public Class frmNcdAdmin
	Inherits System.Windows.Forms.Form

#Region "Load Firmware List"

#Region "Mirror Series"

	''' <summary>
	''' Every firmware handler here passes a single string of the form FirmwarePath + relative .HEX
	''' path + " -D" + device name, so the file path and the device option reach ProgramME together.
	''' Because the relative path is appended straight onto FirmwarePath, FirmwarePath must already
	''' end with a path separator for the file to resolve.
	''' </summary>
	Private Sub MirM_Inputs_Click(sender As System.Object, e As System.EventArgs) Handles MirM_Inputs.Click
		ProgramME(FirmwarePath & "Mirror\MirM_Sender_V2.HEX -DPIC16F690")
	End Sub

	''' <summary>
	''' The four MirW handlers differ only in channel count in the file name (1, 2, 4, 8); all four
	''' use the same device option, so adding a channel variant means adding one file and one
	''' handler with that same option.
	''' </summary>
	Private Sub MIRCC1x_S3B_MirW_Click(sender As System.Object, e As System.EventArgs) Handles MIRCC1x_S3B_MirW.Click
		ProgramME(FirmwarePath & "Mirror\MirW_Sender_1-Channel_S3B.HEX -DPIC18F14K22")
	End Sub

	Private Sub MIRCC2x_S3B_MirW_Click(sender As System.Object, e As System.EventArgs) Handles MIRCC2x_S3B_MirW.Click
		ProgramME(FirmwarePath & "Mirror\MirW_Sender_2-Channel_S3B.HEX -DPIC18F14K22")
	End Sub

	Private Sub MIRCC4x_S3B_MirW_Click(sender As System.Object, e As System.EventArgs) Handles MIRCC4x_S3B_MirW.Click
		ProgramME(FirmwarePath & "Mirror\MirW_Sender_4-Channel_S3B.HEX -DPIC18F14K22")
	End Sub

	Private Sub MIRCC8x_S3B_MirW_Click(sender As System.Object, e As System.EventArgs) Handles MIRCC8x_S3B_MirW.Click
		ProgramME(FirmwarePath & "Mirror\MirW_Sender_8-Channel_S3B.HEX -DPIC18F14K22")
	End Sub

	''' <summary>
	''' Unlike the other handlers in this region, these two images sit directly in FirmwarePath
	''' rather than in the Mirror subfolder, and they use a different device option from the Mirror
	''' senders.
	''' </summary>
	Private Sub PR3317_Click(sender As System.Object, e As System.EventArgs) Handles PR3317.Click 'Hardware I2C
		ProgramME(FirmwarePath & "PR33-17_HW-I2C.hex -DPIC12F1840")
	End Sub

	Private Sub PR3318_Click(sender As System.Object, e As System.EventArgs) Handles PR3318.Click 'Hardware I2C
		ProgramME(FirmwarePath & "PR33-18_HW-I2C.hex -DPIC12F1840")
	End Sub

#End Region

#Region "Push Series"

	''' <summary>
	''' The Push handlers form a grid of five transports (WIFI, Ethernet, S3B, Serial, USB) by four
	''' channel counts (1, 2, 4, 8), all in the Push subfolder with one shared device option. The
	''' procedure name does not matter for wiring; the Handles clause alone binds each button to its
	''' file.
	''' </summary>
	Private Sub MirCC1x_WiFi_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC1x_WiFi_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_WIFI_1-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC2x_WiFi_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC2x_WiFi_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_WIFI_2-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC4x_WiFi_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC4x_WiFi_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_WIFI_4-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC8x_WiFi_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC8x_WiFi_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_WIFI_8-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC1x_Ethernet_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC1x_Ethernet_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_1-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC2x_Ethernet_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC2x_Ethernet_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_2-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC4x_Ethernet_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC4x_Ethernet_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_4-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC8x_Ethernet_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC8x_Ethernet_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_8-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC1x_S3B_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC1x_S3B_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_S3B_1-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC2x_S3B_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC2x_S3B_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_S3B_2-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC4x_S3B_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC4x_S3B_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_S3B_4-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC8x_S3B_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC8x_S3B_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_S3B_8-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC1x_Serial_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC1x_Serial_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Serial_1-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC2x_Serial_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC2x_Serial_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Serial_2-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC4x_Serial_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC4x_Serial_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Serial_4-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC8x_Serial_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC8x_Serial_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_Serial_8-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC1x_USB_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC1x_USB_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_USB_1-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC2x_USB_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC2x_USB_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_USB_2-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC4x_USB_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC4x_USB_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_USB_4-Channel.HEX -DPIC18F14K22")
	End Sub

	Private Sub MirCC8x_USB_Push_Click_1(sender As System.Object, e As System.EventArgs) Handles MirCC8x_USB_Push.Click
		ProgramME(FirmwarePath & "Push\PushAlert_USB_8-Channel.HEX -DPIC18F14K22")
	End Sub

#End Region

#Region "ASM1 Endnode"

	''' <summary>
	''' The eight ASM1 handlers load ASM1-1 to ASM1-8 from the endNode subfolder, all with the same
	''' device option; the digit in the button name matches the digit in the file name.
	''' </summary>
	Private Sub ASM11_Click(sender As System.Object, e As System.EventArgs) Handles ASM11.Click
		ProgramME(FirmwarePath & "endNode\ASM1-1.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM12_Click(sender As System.Object, e As System.EventArgs) Handles ASM12.Click
		ProgramME(FirmwarePath & "endNode\ASM1-2.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM13_Click(sender As System.Object, e As System.EventArgs) Handles ASM13.Click
		ProgramME(FirmwarePath & "endNode\ASM1-3.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM14_Click(sender As System.Object, e As System.EventArgs) Handles ASM14.Click
		ProgramME(FirmwarePath & "endNode\ASM1-4.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM15_Click(sender As System.Object, e As System.EventArgs) Handles ASM15.Click
		ProgramME(FirmwarePath & "endNode\ASM1-5.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM16_Click(sender As System.Object, e As System.EventArgs) Handles ASM16.Click
		ProgramME(FirmwarePath & "endNode\ASM1-6.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM17_Click(sender As System.Object, e As System.EventArgs) Handles ASM17.Click
		ProgramME(FirmwarePath & "endNode\ASM1-7.HEX -DPIC18F46K22")
	End Sub

	Private Sub ASM18_Click(sender As System.Object, e As System.EventArgs) Handles ASM18.Click
		ProgramME(FirmwarePath & "endNode\ASM1-8.HEX -DPIC18F46K22")
	End Sub


#End Region

#End Region

#Region "Programmer Form Stuff"

	''' <summary>
	''' Runs once when the form loads: it fills the admin information first, resets the last
	''' programmer number, then fills FirmwareList with the bare names of the .elf images in the
	''' Enterprise subfolder so FirmwareList_SelectedIndexChanged can match them by name.
	''' </summary>
	Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		FillAdminInfo()

		' Sets the upper end of the range used by the None, Even, Odd, Thirds and Fourths buttons,
		' so right after load those buttons act on programmers from FirstProgrammer.Value up to 1
		' only.
		LastProgrammer.Value = 1
		Debug.Print(FirmwarePath)
		' t is the exact folder prefix that each returned path is expected to start with, and p is
		' the 1-based position of the first character after it, which is where Mid must begin.
		Dim t = FirmwarePath & "Enterprise\"
		Dim p = t.Length + 1
		' Only the top level of the folder is searched and only names ending in .elf are returned;
		' the trimming below relies on each returned path starting with exactly the text in t.
		For Each foundfile As String In My.Computer.FileSystem.GetFiles(FirmwarePath & "Enterprise\", FileIO.SearchOption.SearchTopLevelOnly, "*.elf")
			' Length of the bare name: the whole path minus the prefix (p - 1 characters) minus
			' the four characters of ".elf". Example: a 10-character prefix gives p = 11; for
			' "PR55-20.elf" the full path is 21 characters, so words = 21 - 11 - 3 = 7.
			Dim words As Integer = foundfile.Length - p - 3

			Dim formattedfile As String
			' Mid is 1-based, so starting at p skips the prefix exactly; with the numbers above it
			' returns the 7 characters "PR55-20".
			formattedfile = Mid(foundfile, p, words)
			FirmwareList.Items.Add(formattedfile)
		Next foundfile

	End Sub

	''' <summary>
	''' Picks the Atmel part for the chosen image by exact name match and shows it in CPU.Text;
	''' enabling AtmelProgram here means the program button only gets switched on after AtmelCPU has
	''' been set for a selection.
	''' </summary>
	Private Sub FirmwareList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles FirmwareList.SelectedIndexChanged
		AtmelProgram.Enabled = True
		' Default part for every image not listed below; the names tested are all different, so at
		' most one override applies and the order of the If lines does not change the result.
		AtmelCPU = "atmega168pa"
		' Matches are exact and case-sensitive against the text from the load trimming, so a
		' renamed .elf file falls back to the default part unless its new name is added here.
		If FirmwareList.SelectedItem = "PR49-24H" Then AtmelCPU = "atmega328p"
		If FirmwareList.SelectedItem = "PR55-20" Then AtmelCPU = "atmega328p"
		If FirmwareList.SelectedItem = "PR52-33N" Then AtmelCPU = "atmega328p"
		If FirmwareList.SelectedItem = "PR55-17C_Autoencoder" Then AtmelCPU = "atiny841"
		If FirmwareList.SelectedItem = "PR55-17C_Emulator" Then AtmelCPU = "atiny841"
		If FirmwareList.SelectedItem = "Unity" Then AtmelCPU = "atiny841"
		' CPU.Text always mirrors AtmelCPU after a selection change, so what the user sees is the
		' value ProgramATMEL will be given.
		CPU.Text = AtmelCPU
	End Sub

	''' <summary>
	''' Passes the selected image name (the trimmed .elf name, without folder or extension) and the
	''' part chosen by the last selection change to ProgramATMEL.
	''' </summary>
	Private Sub AtmelProgram_Click(sender As System.Object, e As System.EventArgs) Handles AtmelProgram.Click
		ProgramATMEL(FirmwareList.SelectedItem, AtmelCPU)
	End Sub

	''' <summary>
	''' Unchecks programmers numbered FirstProgrammer.Value to LastProgrammer.Value; checkboxes
	''' outside that range keep their state, numbers outside 1 to 56 match no line and do nothing,
	''' and if First is greater than Last the loop body never runs.
	''' </summary>
	Private Sub None_Click(sender As System.Object, e As System.EventArgs) Handles None.Click
		Dim I As Integer
		Dim FirstNum As Integer = FirstProgrammer.Value
		Dim LastNum As Integer = LastProgrammer.Value
		For I = FirstNum To LastNum
			If I = 1 Then Programmer1.Checked = False
			If I = 2 Then Programmer2.Checked = False
			If I = 3 Then Programmer3.Checked = False
			If I = 4 Then Programmer4.Checked = False
			If I = 5 Then Programmer5.Checked = False
			If I = 6 Then Programmer6.Checked = False
			If I = 7 Then Programmer7.Checked = False
			If I = 8 Then Programmer8.Checked = False
			If I = 9 Then Programmer9.Checked = False
			If I = 10 Then Programmer10.Checked = False
			If I = 11 Then Programmer11.Checked = False
			If I = 12 Then Programmer12.Checked = False
			If I = 13 Then Programmer13.Checked = False
			If I = 14 Then Programmer14.Checked = False
			If I = 15 Then Programmer15.Checked = False
			If I = 16 Then Programmer16.Checked = False
			If I = 17 Then Programmer17.Checked = False
			If I = 18 Then Programmer18.Checked = False
			If I = 19 Then Programmer19.Checked = False
			If I = 20 Then Programmer20.Checked = False
			If I = 21 Then Programmer21.Checked = False
			If I = 22 Then Programmer22.Checked = False
			If I = 23 Then Programmer23.Checked = False
			If I = 24 Then Programmer24.Checked = False
			If I = 25 Then Programmer25.Checked = False
			If I = 26 Then Programmer26.Checked = False
			If I = 27 Then Programmer27.Checked = False
			If I = 28 Then Programmer28.Checked = False
			If I = 29 Then Programmer29.Checked = False
			If I = 30 Then Programmer30.Checked = False
			If I = 31 Then Programmer31.Checked = False
			If I = 32 Then Programmer32.Checked = False
			If I = 33 Then Programmer33.Checked = False
			If I = 34 Then Programmer34.Checked = False
			If I = 35 Then Programmer35.Checked = False
			If I = 36 Then Programmer36.Checked = False
			If I = 37 Then Programmer37.Checked = False
			If I = 38 Then Programmer38.Checked = False
			If I = 39 Then Programmer39.Checked = False
			If I = 40 Then Programmer40.Checked = False
			If I = 41 Then Programmer41.Checked = False
			If I = 42 Then Programmer42.Checked = False
			If I = 43 Then Programmer43.Checked = False
			If I = 44 Then Programmer44.Checked = False
			If I = 45 Then Programmer45.Checked = False
			If I = 46 Then Programmer46.Checked = False
			If I = 47 Then Programmer47.Checked = False
			If I = 48 Then Programmer48.Checked = False
			If I = 49 Then Programmer49.Checked = False
			If I = 50 Then Programmer50.Checked = False
			If I = 51 Then Programmer51.Checked = False
			If I = 52 Then Programmer52.Checked = False
			If I = 53 Then Programmer53.Checked = False
			If I = 54 Then Programmer54.Checked = False
			If I = 55 Then Programmer55.Checked = False
			If I = 56 Then Programmer56.Checked = False
		Next
	End Sub

	''' <summary>
	''' Within the range, even-numbered programmers are checked and odd ones unchecked; the pattern
	''' follows the absolute number, not the position in the range. Example: range 3 to 7 checks 4
	''' and 6 and unchecks 3, 5 and 7.
	''' </summary>
	Private Sub Even_Click(sender As System.Object, e As System.EventArgs) Handles Even.Click
		Dim I As Integer
		Dim FirstNum As Integer = FirstProgrammer.Value
		Dim LastNum As Integer = LastProgrammer.Value
		For I = FirstNum To LastNum
			If I = 1 Then Programmer1.Checked = False
			If I = 2 Then Programmer2.Checked = True
			If I = 3 Then Programmer3.Checked = False
			If I = 4 Then Programmer4.Checked = True
			If I = 5 Then Programmer5.Checked = False
			If I = 6 Then Programmer6.Checked = True
			If I = 7 Then Programmer7.Checked = False
			If I = 8 Then Programmer8.Checked = True
			If I = 9 Then Programmer9.Checked = False
			If I = 10 Then Programmer10.Checked = True
			If I = 11 Then Programmer11.Checked = False
			If I = 12 Then Programmer12.Checked = True
			If I = 13 Then Programmer13.Checked = False
			If I = 14 Then Programmer14.Checked = True
			If I = 15 Then Programmer15.Checked = False
			If I = 16 Then Programmer16.Checked = True
			If I = 17 Then Programmer17.Checked = False
			If I = 18 Then Programmer18.Checked = True
			If I = 19 Then Programmer19.Checked = False
			If I = 20 Then Programmer20.Checked = True
			If I = 21 Then Programmer21.Checked = False
			If I = 22 Then Programmer22.Checked = True
			If I = 23 Then Programmer23.Checked = False
			If I = 24 Then Programmer24.Checked = True
			If I = 25 Then Programmer25.Checked = False
			If I = 26 Then Programmer26.Checked = True
			If I = 27 Then Programmer27.Checked = False
			If I = 28 Then Programmer28.Checked = True
			If I = 29 Then Programmer29.Checked = False
			If I = 30 Then Programmer30.Checked = True
			If I = 31 Then Programmer31.Checked = False
			If I = 32 Then Programmer32.Checked = True
			If I = 33 Then Programmer33.Checked = False
			If I = 34 Then Programmer34.Checked = True
			If I = 35 Then Programmer35.Checked = False
			If I = 36 Then Programmer36.Checked = True
			If I = 37 Then Programmer37.Checked = False
			If I = 38 Then Programmer38.Checked = True
			If I = 39 Then Programmer39.Checked = False
			If I = 40 Then Programmer40.Checked = True
			If I = 41 Then Programmer41.Checked = False
			If I = 42 Then Programmer42.Checked = True
			If I = 43 Then Programmer43.Checked = False
			If I = 44 Then Programmer44.Checked = True
			If I = 45 Then Programmer45.Checked = False
			If I = 46 Then Programmer46.Checked = True
			If I = 47 Then Programmer47.Checked = False
			If I = 48 Then Programmer48.Checked = True
			If I = 49 Then Programmer49.Checked = False
			If I = 50 Then Programmer50.Checked = True
			If I = 51 Then Programmer51.Checked = False
			If I = 52 Then Programmer52.Checked = True
			If I = 53 Then Programmer53.Checked = False
			If I = 54 Then Programmer54.Checked = True
			If I = 55 Then Programmer55.Checked = False
			If I = 56 Then Programmer56.Checked = True
		Next
	End Sub

	''' <summary>
	''' Mirror image of Even_Click: within the range, odd numbers are checked and even ones
	''' unchecked. Example: range 2 to 5 checks 3 and 5 and unchecks 2 and 4.
	''' </summary>
	Private Sub Odd_Click(sender As System.Object, e As System.EventArgs) Handles Odd.Click
		Dim I As Integer
		Dim FirstNum As Integer = FirstProgrammer.Value
		Dim LastNum As Integer = LastProgrammer.Value
		For I = FirstNum To LastNum
			If I = 1 Then Programmer1.Checked = True
			If I = 2 Then Programmer2.Checked = False
			If I = 3 Then Programmer3.Checked = True
			If I = 4 Then Programmer4.Checked = False
			If I = 5 Then Programmer5.Checked = True
			If I = 6 Then Programmer6.Checked = False
			If I = 7 Then Programmer7.Checked = True
			If I = 8 Then Programmer8.Checked = False
			If I = 9 Then Programmer9.Checked = True
			If I = 10 Then Programmer10.Checked = False
			If I = 11 Then Programmer11.Checked = True
			If I = 12 Then Programmer12.Checked = False
			If I = 13 Then Programmer13.Checked = True
			If I = 14 Then Programmer14.Checked = False
			If I = 15 Then Programmer15.Checked = True
			If I = 16 Then Programmer16.Checked = False
			If I = 17 Then Programmer17.Checked = True
			If I = 18 Then Programmer18.Checked = False
			If I = 19 Then Programmer19.Checked = True
			If I = 20 Then Programmer20.Checked = False
			If I = 21 Then Programmer21.Checked = True
			If I = 22 Then Programmer22.Checked = False
			If I = 23 Then Programmer23.Checked = True
			If I = 24 Then Programmer24.Checked = False
			If I = 25 Then Programmer25.Checked = True
			If I = 26 Then Programmer26.Checked = False
			If I = 27 Then Programmer27.Checked = True
			If I = 28 Then Programmer28.Checked = False
			If I = 29 Then Programmer29.Checked = True
			If I = 30 Then Programmer30.Checked = False
			If I = 31 Then Programmer31.Checked = True
			If I = 32 Then Programmer32.Checked = False
			If I = 33 Then Programmer33.Checked = True
			If I = 34 Then Programmer34.Checked = False
			If I = 35 Then Programmer35.Checked = True
			If I = 36 Then Programmer36.Checked = False
			If I = 37 Then Programmer37.Checked = True
			If I = 38 Then Programmer38.Checked = False
			If I = 39 Then Programmer39.Checked = True
			If I = 40 Then Programmer40.Checked = False
			If I = 41 Then Programmer41.Checked = True
			If I = 42 Then Programmer42.Checked = False
			If I = 43 Then Programmer43.Checked = True
			If I = 44 Then Programmer44.Checked = False
			If I = 45 Then Programmer45.Checked = True
			If I = 46 Then Programmer46.Checked = False
			If I = 47 Then Programmer47.Checked = True
			If I = 48 Then Programmer48.Checked = False
			If I = 49 Then Programmer49.Checked = True
			If I = 50 Then Programmer50.Checked = False
			If I = 51 Then Programmer51.Checked = True
			If I = 52 Then Programmer52.Checked = False
			If I = 53 Then Programmer53.Checked = True
			If I = 54 Then Programmer54.Checked = False
			If I = 55 Then Programmer55.Checked = True
			If I = 56 Then Programmer56.Checked = False
		Next
	End Sub

	''' <summary>
	''' Checks programmers whose number leaves remainder 1 when divided by 3 (1, 4, 7, ... 55) and
	''' unchecks the rest in range. Because the pattern is anchored at 1, range 5 to 10 checks 7 and
	''' 10, not 5 and 8.
	''' </summary>
	Private Sub Thirds_Click(sender As System.Object, e As System.EventArgs) Handles Thirds.Click
		Dim I As Integer
		Dim FirstNum As Integer = FirstProgrammer.Value
		Dim LastNum As Integer = LastProgrammer.Value
		For I = FirstNum To LastNum
			If I = 1 Then Programmer1.Checked = True
			If I = 2 Then Programmer2.Checked = False
			If I = 3 Then Programmer3.Checked = False
			If I = 4 Then Programmer4.Checked = True
			If I = 5 Then Programmer5.Checked = False
			If I = 6 Then Programmer6.Checked = False
			If I = 7 Then Programmer7.Checked = True
			If I = 8 Then Programmer8.Checked = False
			If I = 9 Then Programmer9.Checked = False
			If I = 10 Then Programmer10.Checked = True
			If I = 11 Then Programmer11.Checked = False
			If I = 12 Then Programmer12.Checked = False
			If I = 13 Then Programmer13.Checked = True
			If I = 14 Then Programmer14.Checked = False
			If I = 15 Then Programmer15.Checked = False
			If I = 16 Then Programmer16.Checked = True
			If I = 17 Then Programmer17.Checked = False
			If I = 18 Then Programmer18.Checked = False
			If I = 19 Then Programmer19.Checked = True
			If I = 20 Then Programmer20.Checked = False
			If I = 21 Then Programmer21.Checked = False
			If I = 22 Then Programmer22.Checked = True
			If I = 23 Then Programmer23.Checked = False
			If I = 24 Then Programmer24.Checked = False
			If I = 25 Then Programmer25.Checked = True
			If I = 26 Then Programmer26.Checked = False
			If I = 27 Then Programmer27.Checked = False
			If I = 28 Then Programmer28.Checked = True
			If I = 29 Then Programmer29.Checked = False
			If I = 30 Then Programmer30.Checked = False
			If I = 31 Then Programmer31.Checked = True
			If I = 32 Then Programmer32.Checked = False
			If I = 33 Then Programmer33.Checked = False
			If I = 34 Then Programmer34.Checked = True
			If I = 35 Then Programmer35.Checked = False
			If I = 36 Then Programmer36.Checked = False
			If I = 37 Then Programmer37.Checked = True
			If I = 38 Then Programmer38.Checked = False
			If I = 39 Then Programmer39.Checked = False
			If I = 40 Then Programmer40.Checked = True
			If I = 41 Then Programmer41.Checked = False
			If I = 42 Then Programmer42.Checked = False
			If I = 43 Then Programmer43.Checked = True
			If I = 44 Then Programmer44.Checked = False
			If I = 45 Then Programmer45.Checked = False
			If I = 46 Then Programmer46.Checked = True
			If I = 47 Then Programmer47.Checked = False
			If I = 48 Then Programmer48.Checked = False
			If I = 49 Then Programmer49.Checked = True
			If I = 50 Then Programmer50.Checked = False
			If I = 51 Then Programmer51.Checked = False
			If I = 52 Then Programmer52.Checked = True
			If I = 53 Then Programmer53.Checked = False
			If I = 54 Then Programmer54.Checked = False
			If I = 55 Then Programmer55.Checked = True
			If I = 56 Then Programmer56.Checked = False
		Next
	End Sub

	''' <summary>
	''' Checks programmers whose number leaves remainder 1 when divided by 4 (1, 5, 9, ... 53) and
	''' unchecks the rest in range. Example: range 6 to 14 checks 9 and 13 and unchecks the other
	''' seven.
	''' </summary>
	Private Sub Fourths_Click(sender As System.Object, e As System.EventArgs) Handles Fourths.Click
		Dim I As Integer
		Dim FirstNum As Integer = FirstProgrammer.Value
		Dim LastNum As Integer = LastProgrammer.Value
		For I = FirstNum To LastNum
			If I = 1 Then Programmer1.Checked = True
			If I = 2 Then Programmer2.Checked = False
			If I = 3 Then Programmer3.Checked = False
			If I = 4 Then Programmer4.Checked = False
			If I = 5 Then Programmer5.Checked = True
			If I = 6 Then Programmer6.Checked = False
			If I = 7 Then Programmer7.Checked = False
			If I = 8 Then Programmer8.Checked = False
			If I = 9 Then Programmer9.Checked = True
			If I = 10 Then Programmer10.Checked = False
			If I = 11 Then Programmer11.Checked = False
			If I = 12 Then Programmer12.Checked = False
			If I = 13 Then Programmer13.Checked = True
			If I = 14 Then Programmer14.Checked = False
			If I = 15 Then Programmer15.Checked = False
			If I = 16 Then Programmer16.Checked = False
			If I = 17 Then Programmer17.Checked = True
			If I = 18 Then Programmer18.Checked = False
			If I = 19 Then Programmer19.Checked = False
			If I = 20 Then Programmer20.Checked = False
			If I = 21 Then Programmer21.Checked = True
			If I = 22 Then Programmer22.Checked = False
			If I = 23 Then Programmer23.Checked = False
			If I = 24 Then Programmer24.Checked = False
			If I = 25 Then Programmer25.Checked = True
			If I = 26 Then Programmer26.Checked = False
			If I = 27 Then Programmer27.Checked = False
			If I = 28 Then Programmer28.Checked = False
			If I = 29 Then Programmer29.Checked = True
			If I = 30 Then Programmer30.Checked = False
			If I = 31 Then Programmer31.Checked = False
			If I = 32 Then Programmer32.Checked = False
			If I = 33 Then Programmer33.Checked = True
			If I = 34 Then Programmer34.Checked = False
			If I = 35 Then Programmer35.Checked = False
			If I = 36 Then Programmer36.Checked = False
			If I = 37 Then Programmer37.Checked = True
			If I = 38 Then Programmer38.Checked = False
			If I = 39 Then Programmer39.Checked = False
			If I = 40 Then Programmer40.Checked = False
			If I = 41 Then Programmer41.Checked = True
			If I = 42 Then Programmer42.Checked = False
			If I = 43 Then Programmer43.Checked = False
			If I = 44 Then Programmer44.Checked = False
			If I = 45 Then Programmer45.Checked = True
			If I = 46 Then Programmer46.Checked = False
			If I = 47 Then Programmer47.Checked = False
			If I = 48 Then Programmer48.Checked = False
			If I = 49 Then Programmer49.Checked = True
			If I = 50 Then Programmer50.Checked = False
			If I = 51 Then Programmer51.Checked = False
			If I = 52 Then Programmer52.Checked = False
			If I = 53 Then Programmer53.Checked = True
			If I = 54 Then Programmer54.Checked = False
			If I = 55 Then Programmer55.Checked = False
			If I = 56 Then Programmer56.Checked = False
		Next
	End Sub

	''' <summary>
	''' This handler and the two below program a hex file taken straight from FirmwarePath and then
	''' call SelectTest(4); the SelectTest call runs only after ProgramME has returned.
	''' </summary>
	Private Sub R124PL_Standard_Click(sender As System.Object, e As System.EventArgs) Handles R124PL_Standard.Click
		ProgramME(FirmwarePath & "ProXR-AD8-Lite124.hex -DPIC16F690")
		' All three handlers in this group pass the same value 4 to SelectTest, so they share
		' whatever that choice sets up after programming.
		SelectTest(4)
	End Sub

	Private Sub R8PL_Standard_Click(sender As System.Object, e As System.EventArgs) Handles R8PL_Standard.Click
		ProgramME(FirmwarePath & "ProXR-AD8-Lite8.hex -DPIC16F690")
		SelectTest(4)
	End Sub


	''' <summary>
	''' Same two-step sequence as the ProgXR-AD8 handlers above, with the same device option and the
	''' same SelectTest value, differing only in the hex file.
	''' </summary>
	Private Sub UPOT8PROXR_Click(sender As System.Object, e As System.EventArgs) Handles UPOT8PROXR.Click
		ProgramME(FirmwarePath & "ProXR-POT-USB.hex -DPIC16F690")
		SelectTest(4)
	End Sub

	''' <summary>
	''' Returns the names of the serial ports that are present and not already taken according to
	''' adminInfo, or Nothing when the port enumeration itself returns Nothing.
	''' </summary>
	Private Function GetUsableComPorts() As String()
		Dim portlist As New ArrayList
		' The enumeration result is kept in the mSerialPortInfos field, so it stays on the form
		' after this call returns and is replaced on every scan.
		mSerialPortInfos = ListPorts.EnumPorts
		If mSerialPortInfos IsNot Nothing Then
			For Each info As SerialDeviceInfo In mSerialPortInfos
				Dim mySerialDeviceInfo As SerialDeviceInfo = info
				portlist.Add(mySerialDeviceInfo.PortName)

			Next
			' ToArray with GetType(String) turns the untyped ArrayList into a String array in the
			' same order as the enumeration; an enumeration with no ports gives an empty array
			' here rather than Nothing.
			Dim Comlist() As String = portlist.ToArray(GetType(String))
			' The filter gets the full list and its result replaces it, so only the ports it
			' returns reach the grid; the order and contents after this step are decided by
			' GetUnselectedPorts.
			Comlist = adminInfo.GetUnselectedPorts(Comlist)
			Return Comlist
		End If
		' Only reached when enumeration gave Nothing; BuildCOMList checks for Nothing and then
		' adds no rows.
		Return Nothing
	End Function

	Private Sub ScanPorts_Click(sender As System.Object, e As System.EventArgs) Handles ScanPorts.Click


		BuildCOMList()
	End Sub

	''' <summary>
	''' Rebuilds TestList from scratch: one row per usable port, with column 0 set to True, column 1
	''' holding the port name and column 2 holding "Untested"; the three grid action controls are
	''' shown afterward even when no rows were added.
	''' </summary>
	Public Sub BuildCOMList()

		' Clearing first is what makes Count - 1 below the index of the row just added; without
		' it, new rows would land after old ones and the cells of the wrong rows would be written.
		TestList.Rows.Clear()



		' Nothing here means the enumeration failed, which leaves the grid empty; an empty array
		' leads to the same empty grid.
		Dim Ports() As String = GetUsableComPorts()
		Dim Count As Integer = 0
		If (Ports IsNot Nothing) Then
			For Each I In Ports
				TestList.Rows.Add()
				Count = Count + 1
				' Example: for ports COM3 and COM5 the first pass writes row 0 and the second row
				' 1, each marked True in column 0 before the name and status text are written.
				TestList.Item(0, Count - 1).Value = True
				PutCellData(1, Count - 1, I)
				PutCellData(2, Count - 1, "Untested")

			Next
		End If
		' These three controls become visible on every scan, with or without rows, and nothing in
		' this method hides them again.
		SelectAll.Visible = True
		SelectNone.Visible = True
		TestSelectedDevices.Visible = True
	End Sub

	''' <summary>
	''' Writes Dat into the cell at column x and row Y of TestList; both indexes are 0-based and
	''' must refer to an existing cell, as BuildCOMList makes sure by adding the row first.
	''' </summary>
	Public Sub PutCellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
		TestList.Item(x, Y).Value = Dat
	End Sub

	''' <summary>
	''' Reads the cell at column x and row Y and returns its value converted to String, so the
	''' column 0 value True would come back as "True" and an empty cell as Nothing.
	''' </summary>
	Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String

		Return TestList.Item(x, Y).Value
	End Function

#End Region

End Class
