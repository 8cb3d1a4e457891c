' Moves the controller's 64-slot configuration array between the device and this form's controls,
' and keeps the form's visible and enabled controls consistent with the chosen options.
' ReadSettings fills the Port1 baud list, reads the identity and configuration, spreads the slots
' onto controls and then calls UIRules. Store_Click gathers the controls back into the same slots
' and writes them, plus an optional encryption key, while the device is in configuration mode.
' RefreshMux and Store_Click share one slot layout for I2C speeds: the visible ports are packed
' from slot 2 up, and their count goes in slot 18. UIRules runs after reads and on several value
' changes, and it gates the Store button on key and network ID checks.
Imports NCDLib.Enterprise

Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form back to the device: it switches into configuration mode, rebuilds slots from
    ''' the controls, stores them, optionally stores a new key, then passes 0 to leave configuration
    ''' mode. Only the slots assigned below are changed; every other slot of Configuration is sent
    ''' back as ReadSettings loaded it, so Configuration must already hold a read array.
    ''' </summary>
    Private Sub Store_Click(sender As Object, e As EventArgs) Handles Store.Click

        Setup.ConfigurationMode(NCDComponent1, 120)
        CheckMode()

        ' Store is disabled while the write runs and is enabled again at the end.
        Store.Enabled = False
        Debug.Print("Compiling Settings....")
        ' temp is the next free slot for I2C speeds; speeds start at slot 2 because slots 0 and 1
        ' hold the two multiplexer selections.
        Dim temp As Integer = 2

        Configuration(0) = Me.MuxA.SelectedIndex
        Configuration(1) = Me.MuxB.SelectedIndex

        ' Only visible speed controls are packed, in the fixed order A1–A8 then B1–B8 with no
        ' gaps, which matches how RefreshMux reads them back. For example, MuxA giving four ports
        ' and MuxB giving one fills slots 2 to 6 and leaves temp at 7.
        If I2C_Speed_A1.Visible = True Then
            Configuration(temp) = I2C_Speed_A1.Value
            temp += 1
        End If
        If I2C_Speed_A2.Visible = True Then
            Configuration(temp) = I2C_Speed_A2.Value
            temp += 1
        End If
        If I2C_Speed_A3.Visible = True Then
            Configuration(temp) = I2C_Speed_A3.Value
            temp += 1
        End If
        If I2C_Speed_A4.Visible = True Then
            Configuration(temp) = I2C_Speed_A4.Value
            temp += 1
        End If
        If I2C_Speed_A5.Visible = True Then
            Configuration(temp) = I2C_Speed_A5.Value
            temp += 1
        End If
        If I2C_Speed_A6.Visible = True Then
            Configuration(temp) = I2C_Speed_A6.Value
            temp += 1
        End If
        If I2C_Speed_A7.Visible = True Then
            Configuration(temp) = I2C_Speed_A7.Value
            temp += 1
        End If
        If I2C_Speed_A8.Visible = True Then
            Configuration(temp) = I2C_Speed_A8.Value
            temp += 1
        End If
        If I2C_Speed_B1.Visible = True Then
            Configuration(temp) = I2C_Speed_B1.Value
            temp += 1
        End If
        If I2C_Speed_B2.Visible = True Then
            Configuration(temp) = I2C_Speed_B2.Value
            temp += 1
        End If
        If I2C_Speed_B3.Visible = True Then
            Configuration(temp) = I2C_Speed_B3.Value
            temp += 1
        End If
        If I2C_Speed_B4.Visible = True Then
            Configuration(temp) = I2C_Speed_B4.Value
            temp += 1
        End If
        If I2C_Speed_B5.Visible = True Then
            Configuration(temp) = I2C_Speed_B5.Value
            temp += 1
        End If
        If I2C_Speed_B6.Visible = True Then
            Configuration(temp) = I2C_Speed_B6.Value
            temp += 1
        End If
        If I2C_Speed_B7.Visible = True Then
            Configuration(temp) = I2C_Speed_B7.Value
            temp += 1
        End If
        If I2C_Speed_B8.Visible = True Then
            Configuration(temp) = I2C_Speed_B8.Value
            temp += 1
        End If
        ' temp started at 2, so temp - 2 counts the packed speeds. With all 16 visible they fill
        ' slots 2–17, and this count lands in 18 without overlap; ReadSettings shows it as the
        ' available port count.
        Configuration(18) = temp - 2
        Configuration(19) = ProXREnabled.SelectedIndex
        Configuration(20) = RelayMode.SelectedIndex
        Configuration(21) = RelayRefreshing.SelectedIndex
        Configuration(32) = SN_1.Value
        Configuration(33) = SN_2.Value
        Configuration(34) = SN_3.Value
        Configuration(35) = SN_4.Value
        Configuration(36) = SN_5.Value
        Configuration(37) = SN_6.Value
        Configuration(38) = SN_7.Value
        Configuration(39) = SN_8.Value
        ' Intervals below 10 are stored as 0, the same threshold UIRules uses to show "Ping
        ' Disabled".
        If PingInterval.Value < 10 Then
            Configuration(42) = 0
        Else
            Configuration(42) = PingInterval.Value
        End If


        Configuration(46) = Preamble.Value

        ' Com2 is stored as 2 or 0, and ReadSettings only checks whether the slot equals 2.
        If Com2.Checked = True Then
            Configuration(49) = 2
        Else
            Configuration(49) = 0
        End If
        Configuration(50) = PCA9685.SelectedIndex
        ' The network ID is split across two slots; ReadSettings rebuilds it as slot 51 * 256 +
        ' slot 52, so slots holding 3 and 232 give back 1000.
        Configuration(51) = NCDLib.Math.GetMSB(NetID.Value)
        Configuration(52) = NCDLib.Math.GetLSB(NetID.Value)
        Configuration(54) = RelayOutputSetup.SelectedIndex
        Configuration(55) = WirelessTarget.SelectedIndex
        If Modbus.Checked = True Then
            Configuration(56) = 1
        Else
            Configuration(56) = 0
        End If
        If Encryption.Checked = True Then
            Configuration(57) = 1
        Else
            Configuration(57) = 0
        End If
        Configuration(58) = NodeID.Value
        Configuration(59) = E3C.Value
        Configuration(60) = Port2Interface.SelectedIndex
        ' Both baud slots are converted from the selected item text. On reading, Port2 is restored
        ' through BaudChipValueToText, while Port1 is restored by using slot 63 as the list index.
        Configuration(61) = Setup.Change.BaudTextToChipValue(Port2Baud.SelectedItem)
        Configuration(63) = Setup.Change.BaudTextToChipValue(Port1Baud.SelectedItem)

        Debug.Print("-----------------------------Configuration Data Below:")
        ' Dumps every slot to the debug output; this has no effect on what is stored.
        For i = 0 To Configuration.Length - 1
            Debug.Print("---->" & i.ToString & "-" & Configuration(i).ToString)
        Next
        Debug.Print("-----------------------------end configuration data")

        '+++++++++++++++++++++++Store Configuration Below+++++++++++++++++++++++
        Debug.Print("Store Configuration Data Below:")
        Setup.PutConfiguration(NCDComponent1, Configuration)


        Dim tempstr As String

        ' The key is parsed in two-character pairs, so an odd-length key gets a leading "0": "ABC"
        ' becomes "0ABC" and is parsed as two bytes. The padded text is written back into the box.
        If (EncryptionKey.TextLength And 1) = 1 Then
            tempstr = "0" & EncryptionKey.Text
        Else
            tempstr = EncryptionKey.Text
        End If


        Dim tempIndex As Integer

        EncryptionKey.Text = tempstr
        ' The buffer holds a length byte followed by the key bytes. Because / is floating
        ' division, a 32-character key gives New Byte(16.0), which has 17 elements: index 0 holds
        ' 16 and indexes 1–16 hold the key. An empty key gives one element holding 0.
        Dim tempdata() As Byte = New Byte(EncryptionKey.TextLength / 2) {}
        tempIndex = 0
        tempdata(0) = ((EncryptionKey.TextLength / 2))

        ' Each step reads one pair from the 1-based position i, so i = 1, 3, 5 fill indexes 1, 2,
        ' 3. Characters outside 0-9, A-F and a-f become nibble 0 through ASC2Hex.
        For i = 1 To EncryptionKey.TextLength() Step 2
            tempIndex += 1

            Dim abcd As Integer = ASCIIHexToHex(Mid(EncryptionKey.Text, i, 2))
            tempdata(tempIndex) = abcd

        Next
        'Putting Encryption Key Below
        If EncryptionKey.Text <> "" Then
            If EncryptionChanged = True Then
                Debug.Print("Time to Store a New Encryption Key")

                Dim intResponse As MsgBoxResult

                intResponse = MsgBox("Are you sure you want to store a new encryption key? The old key will be over-written by this operation.", MsgBoxStyle.YesNo, "Overwrite Encryption Key?")
                If intResponse = vbYes Then

                    Setup.PutEncryption(NCDComponent1, tempdata)
                    EncryptionKey.Text = ""
                    EncryptionChanged = False
                End If
                If intResponse = vbNo Then

                End If
            End If
        Else
            EncryptionChanged = False
        End If

        ' CheckMode after leaving configuration mode repaints the mode button from the device's
        ' reply.
        Store.Enabled = True
        Setup.ConfigurationMode(NCDComponent1, 0)
        CheckMode()

    End Sub

    ''' <summary>
    ''' Loads the device state into the form. The Port1 list is rebuilt first because slot 63 is
    ''' used directly as its index, so the order of these items decides which choice each stored
    ''' value selects.
    ''' </summary>
    Public Sub ReadSettings()

        Port1Baud.Items.Clear()

        Port1Baud.Items.Add("9600 Baud -0.08% Timing Error")
        Port1Baud.Items.Add("19.2K Baud +0.16% Timing Error")
        Port1Baud.Items.Add("38.4K Baud +0.16% Timing Error")
        Port1Baud.Items.Add("57.6K Baud -0.79% Timing Error")
        Port1Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
        Port1Baud.Items.Add("230.4K Baud +2.12% Timing Error")
        Port1Baud.Items.Add("250,000 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("266,660 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("285,710 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("307,700 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("333,330 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("363,620 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("400,000 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("500,000 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("571,410 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("666,660 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("800,000 Baud 0.00% Timing Error (USB Only)")
        Port1Baud.Items.Add("1,000,000 Baud 0.00% Timing Error (USB Only)")

        Identifier.Text = Setup.Identify(NCDComponent1)
        Configuration = Setup.GetConfiguration(NCDComponent1)

        ' Controls are updated only for a non-null 64-slot reply; any other reply leaves them as
        ' they were, though UIRules still runs.
        If Configuration IsNot Nothing AndAlso Configuration.Length = 64 Then
            'Editing Components
            Debug.Print("Configuration Data Below:")
            For i = 0 To Configuration.Length - 1
                Debug.Print(i.ToString & "-" & Configuration(i).ToString)
            Next
            MuxA.SelectedIndex = Configuration(0)
            MuxB.SelectedIndex = Configuration(1)
            PortsAvailable.Text = "Available I2C Ports: " & Configuration(18).ToString
            ProXREnabled.SelectedIndex = Configuration(19)
            RelayMode.SelectedIndex = Configuration(20)
            RelayRefreshing.SelectedIndex = Configuration(21)
            SN_1.Value = Configuration(32)
            SN_2.Value = Configuration(33)
            SN_3.Value = Configuration(34)
            SN_4.Value = Configuration(35)
            SN_5.Value = Configuration(36)
            SN_6.Value = Configuration(37)
            SN_7.Value = Configuration(38)
            SN_8.Value = Configuration(39)
            PingInterval.Value = Configuration(42)
            Preamble.Value = Configuration(46)
            Com2.Checked = (Configuration(49) = 2)
            PCA9685.SelectedIndex = Configuration(50)
            ' This is the inverse of the split in Store_Click: slot 51 * 256 + slot 52.
            NetID.Value = Configuration(51) * 256 + Configuration(52)
            RelayOutputSetup.SelectedIndex = Configuration(54)
            WirelessTarget.SelectedIndex = Configuration(55)
            ' Any nonzero value counts as enabled here, while Store_Click writes only 1 or 0.
            Modbus.Checked = (Configuration(56) > 0)
            Encryption.Checked = (Configuration(57) > 0)
            NodeID.Value = Configuration(58)
            E3C.Value = Configuration(59)
            Port2Interface.SelectedIndex = Configuration(60)
            Port2Baud.SelectedItem = Setup.Change.BaudChipValueToText(Configuration(61))
            Port1Baud.SelectedIndex = Configuration(63)
        End If
        ' Runs after the controls are set, so visibility, colors and Store's state follow the
        ' values just read.
        UIRules()

    End Sub

    ''' <summary>
    ''' Converts a two-character hex string to its value: the first character is the high nibble
    ''' times 16 and the second is the low nibble, so "4F" gives 4 * 16 + 15 = 79. Any length other
    ''' than 2 returns 0 and prints a debug message. The function declares no return type, so its
    ''' result is late-bound.
    ''' </summary>
    Public Function ASCIIHexToHex(ASCII As String)
        ASCIIHexToHex = 0
        If ASCII.Length <> 2 Then
            Debug.Print("Conversion Error: ASCII Must be 2 Characters Wide")
            ASCIIHexToHex = 0
        Else

            Dim leftdigit As Integer
            Dim rightdigit As Integer

            Dim asc1 As Integer
            Dim asc2 As Integer

            Dim adsh1 As Integer
            Dim adsh2 As Integer
            leftdigit = Asc(Mid(ASCII, 1, 1))
            rightdigit = Asc(Mid(ASCII, 2, 1))

            adsh1 = ASC2Hex(leftdigit)
            adsh2 = ASC2Hex(rightdigit)

            asc1 = adsh1 * 16
            asc2 = asc1 + adsh2

            ASCIIHexToHex = asc2

        End If
    End Function

    ''' <summary>
    ''' Maps one character code to its hex digit value: 48–57 ('0'–'9') minus 48, 65–70 ('A'–'F')
    ''' minus 55, and 97–102 ('a'–'f') minus 87, so 70 ('F') gives 15. Every other code gives 0.
    ''' </summary>
    Public Function ASC2Hex(Hex As Integer)

        If Hex > 47 And Hex < 58 Then
            Hex = Hex - 48
            Return Hex
        ElseIf Hex > 64 And Hex < 71 Then
            Hex = Hex - 55
            Return Hex
        ElseIf Hex > 96 And Hex < 103 Then
            Hex = Hex - 87
            Return Hex
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Recomputes which controls are visible and whether Store may be used. It starts with Store
    ''' enabled and no error shown, and only the checks inside the Port2Interface index 5 branch can
    ''' turn Store off again.
    ''' </summary>
    Public Sub UIRules()
        Dim InvalidKeyValue As Boolean = False ' true if key is invalid

        Store.Enabled = True
        ErrorCode.Visible = False

        ' Com2 shows or hides the whole port-2 group first. The interface checks below run whether
        ' or not Com2 is checked, so they can override these choices.
        If Com2.Checked = True Then
            Port2Interface.Visible = True
            Port2Baud.Visible = True
            Modbus.Visible = True
            WirelessOptions.Visible = True
            Destination.Visible = True
            E3C_Group.Visible = True
        Else
            Port2Interface.Visible = False
            Port2Baud.Visible = False
            Modbus.Visible = False
            WirelessOptions.Visible = False
            Destination.Visible = False
            E3C_Group.Visible = False
        End If

        If PingInterval.Value < 10 Then
            PingStatus.Text = "Ping Disabled"
            PingStatus.ForeColor = Color.Red
        Else
            PingStatus.Text = "Ping Enabled"
            PingStatus.ForeColor = Color.Blue
        End If

        ' Indexes 0 to 4 hide the wireless, destination and ping groups, and only index 3 shows
        ' E3C. Index 5 shows the wireless groups and runs the key and ID checks. With no selection
        ' (-1), none of these blocks run.
        If Port2Interface.SelectedIndex = 0 Then
            WirelessOptions.Visible = False
            Destination.Visible = False
            PingGroup.Visible = False
            E3C_Group.Visible = False
        End If
        If Port2Interface.SelectedIndex = 1 Then
            WirelessOptions.Visible = False
            Destination.Visible = False
            PingGroup.Visible = False
            E3C_Group.Visible = False
        End If
        If Port2Interface.SelectedIndex = 2 Then
            WirelessOptions.Visible = False
            Destination.Visible = False
            PingGroup.Visible = False
            E3C_Group.Visible = False
        End If
        If Port2Interface.SelectedIndex = 3 Then
            WirelessOptions.Visible = False
            Destination.Visible = False
            PingGroup.Visible = False
            E3C_Group.Visible = True
        End If
        If Port2Interface.SelectedIndex = 4 Then
            WirelessOptions.Visible = False
            Destination.Visible = False
            PingGroup.Visible = False
            E3C_Group.Visible = False
        End If
        If Port2Interface.SelectedIndex = 5 Then
            WirelessOptions.Visible = True
            Destination.Visible = True
            PingGroup.Visible = True
            E3C_Group.Visible = False
            Dim charcon As Integer
            ' Flags any character outside 0-9, A-F and a-f by rejecting codes below 48, codes
            ' 58–64, codes 71–96 and codes above 102.
            For i = 1 To EncryptionKey.TextLength()

                charcon = Asc(Mid(EncryptionKey.Text, i, 1))
                If charcon < 48 Then
                    InvalidKeyValue = True
                End If
                If charcon > 57 And charcon < 65 Then
                    InvalidKeyValue = True
                End If
                If charcon > 70 And charcon < 97 Then
                    InvalidKeyValue = True
                End If
                If charcon > 102 Then
                    InvalidKeyValue = True
                End If
            Next

            ' A wrong length takes precedence, because its message replaces the character message.
            ' Lengths 32 and 0 both pass, so an empty key does not block Store.
            If EncryptionKey.TextLength <> 32 And EncryptionKey.TextLength <> 0 Then
                ErrorCode.Text = "Store Disabled: Encryption Key Requires 32 HEX Characters."
                EncryptionKey.ForeColor = Color.Red
                InvalidKeyValue = True
            Else
                If InvalidKeyValue = True Then
                    ErrorCode.Text = "Store Disabled: Valid Hex Characters Range from 0-9 and A-F ONLY."
                    EncryptionKey.ForeColor = Color.Red
                End If

            End If
            If InvalidKeyValue = True Then
                Store.Enabled = False
                ErrorCode.Visible = True
            Else
                EncryptionKey.ForeColor = Color.Blue
                Store.Enabled = True
                ErrorCode.Visible = False
            End If


            ' Target index 1 shows fixed, locked values (six zeros, then 255 and 255). Index 2
            ' locks the first four at 0, 19, 162 and 0 and leaves the last four editable. Both
            ' branches reload these values on every UIRules call.
            If WirelessTarget.SelectedIndex = 0 Then
                SN_1.Visible = False
                SN_2.Visible = False
                SN_3.Visible = False
                SN_4.Visible = False
                SN_5.Visible = False
                SN_6.Visible = False
                SN_7.Visible = False
                SN_8.Visible = False
            End If
            If WirelessTarget.SelectedIndex = 1 Then
                SN_1.Visible = True
                SN_2.Visible = True
                SN_3.Visible = True
                SN_4.Visible = True
                SN_5.Visible = True
                SN_6.Visible = True
                SN_7.Visible = True
                SN_8.Visible = True
                SN_1.Enabled = False
                SN_2.Enabled = False
                SN_3.Enabled = False
                SN_4.Enabled = False
                SN_5.Enabled = False
                SN_6.Enabled = False
                SN_7.Enabled = False
                SN_8.Enabled = False
                SN_1.Value = 0
                SN_2.Value = 0
                SN_3.Value = 0
                SN_4.Value = 0
                SN_5.Value = 0
                SN_6.Value = 0
                SN_7.Value = 255
                SN_8.Value = 255
            End If

            If WirelessTarget.SelectedIndex = 2 Then
                SN_1.Visible = True
                SN_2.Visible = True
                SN_3.Visible = True
                SN_4.Visible = True
                SN_5.Visible = True
                SN_6.Visible = True
                SN_7.Visible = True
                SN_8.Visible = True
                SN_1.Enabled = False
                SN_2.Enabled = False
                SN_3.Enabled = False
                SN_4.Enabled = False
                SN_5.Enabled = True
                SN_6.Enabled = True
                SN_7.Enabled = True
                SN_8.Enabled = True
                SN_1.Value = 0
                SN_2.Value = 19
                SN_3.Value = 162
                SN_4.Value = 0
                SN_5.Value = 0
                SN_6.Value = 0
                SN_7.Value = 0
                SN_8.Value = 0
            End If

            ' 31693 is the decimal form of the 7BCD named in the message. This check runs after
            ' the key checks, so it disables Store even when the key is valid.
            If NetID.Value = 31693 Then
                NetID.ForeColor = Color.Red
                ErrorCode.Visible = True
                ErrorCode.Text = "Network ID Cannot be Set to 7BCD, this ID is reserved."
                Store.Enabled = False
            Else
                NetID.ForeColor = Color.Blue
            End If

        End If

    End Sub

    ''' <summary>
    ''' The network ID and the ping interval both feed UIRules, so a change to either reruns all its
    ''' rules.
    ''' </summary>
    Private Sub NetID_ValueChanged(sender As Object, e As EventArgs) Handles NetID.ValueChanged, PingInterval.ValueChanged
        UIRules()
    End Sub

    Private Sub RebootSoft_Click(sender As Object, e As EventArgs) Handles RebootSoft.Click
        Setup.Reboot_Soft(NCDComponent1)
    End Sub

    Private Sub RebootHard_Click(sender As Object, e As EventArgs) Handles RebootHard.Click
        Setup.Reboot_Hard(NCDComponent1)
    End Sub

    Private Sub MuxA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MuxA.SelectedIndexChanged
        RefreshMux()
    End Sub

    Private Sub MuxB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MuxB.SelectedIndexChanged
        RefreshMux()
    End Sub

    ''' <summary>
    ''' Shows the I2C ports the multiplexers make available (MuxA 0, 1, 2 give A1, A1-A4, A1-A8;
    ''' MuxB 0, 1, 2, 3 give none, B1, B1-B4, B1-B8), numbers them and loads their speeds from
    ''' slot 2 up in the order Store_Click packs them. Display ("Port Configuration") shows them
    ''' again from the configuration as read.
    ''' </summary>
    Public Sub RefreshMux() Handles Display.Click
        ' Port labels, Speeds and SpeedLabels share one order: A1–A8 at indexes 0–7, then B1–B8 at
        ' 8–15.
        Dim PortLabels() As Label = {LPortA1, LPortA2, LPortA3, LPortA4, LPortA5, LPortA6, LPortA7, LPortA8,
                                     LPortB1, LPortB2, LPortB3, LPortB4, LPortB5, LPortB6, LPortB7, LPortB8}
        ' The selected index is offset by one so that no selection (-1) still picks an entry: MuxA
        ' at -1 or 0 gives one A port, and MuxB at -1 or 0 gives none.
        Dim PortsA As Integer = {1, 1, 4, 8}(MuxA.SelectedIndex + 1)
        Dim PortsB As Integer = {0, 0, 1, 4, 8}(MuxB.SelectedIndex + 1)
        ' Port counts the shown ports in order, so it serves as both the label number and the slot
        ' offset: the nth shown port reads slot n + 1, starting at slot 2 as Store_Click packs
        ' them. With four A ports and one B port, B1 is labelled "Port 5" and reads slot 6.
        Dim Port As Integer = 0
        For i = 0 To 15
            Dim Shown As Boolean = (i < PortsA) Or (i >= 8 And i < 8 + PortsB)
            Speeds(i).Visible = Shown
            SpeedLabels(i).Visible = Shown
            PortLabels(i).Visible = Shown
            If Shown Then
                Port += 1
                PortLabels(i).Text = "Port " & Port
                ' Setting Value raises I2C_Speed_ValueChanged only when the value actually
                ' changes, so the label is also set directly on the next line.
                If Configuration IsNot Nothing AndAlso Configuration.Length = 64 Then Speeds(i).Value = Configuration(1 + Port)
                SpeedLabels(i).Text = Setup.LookupI2CSpeed(Speeds(i).Value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns a new array on each call; its order must match SpeedLabels and the packing order in
    ''' Store_Click.
    ''' </summary>
    Function Speeds() As NumericUpDown()
        Return {I2C_Speed_A1, I2C_Speed_A2, I2C_Speed_A3, I2C_Speed_A4, I2C_Speed_A5, I2C_Speed_A6, I2C_Speed_A7, I2C_Speed_A8,
                I2C_Speed_B1, I2C_Speed_B2, I2C_Speed_B3, I2C_Speed_B4, I2C_Speed_B5, I2C_Speed_B6, I2C_Speed_B7, I2C_Speed_B8}
    End Function

    Function SpeedLabels() As Label()
        Return {I2CA1_Label, I2CA2_Label, I2CA3_Label, I2CA4_Label, I2CA5_Label, I2CA6_Label, I2CA7_Label, I2CA8_Label,
                I2CB1_Label, I2CB2_Label, I2CB3_Label, I2CB4_Label, I2CB5_Label, I2CB6_Label, I2CB7_Label, I2CB8_Label}
    End Function

    Private Sub I2C_Speed_ValueChanged(sender As Object, e As EventArgs) Handles I2C_Speed_A1.ValueChanged, I2C_Speed_A2.ValueChanged, I2C_Speed_A3.ValueChanged, I2C_Speed_A4.ValueChanged,
            I2C_Speed_A5.ValueChanged, I2C_Speed_A6.ValueChanged, I2C_Speed_A7.ValueChanged, I2C_Speed_A8.ValueChanged, I2C_Speed_B1.ValueChanged, I2C_Speed_B2.ValueChanged,
            I2C_Speed_B3.ValueChanged, I2C_Speed_B4.ValueChanged, I2C_Speed_B5.ValueChanged, I2C_Speed_B6.ValueChanged, I2C_Speed_B7.ValueChanged, I2C_Speed_B8.ValueChanged
        ' Finds the sender's position in Speeds and updates the label at the same position in
        ' SpeedLabels; sender.Value is resolved late-bound.
        SpeedLabels(Array.IndexOf(Speeds, sender)).Text = Setup.LookupI2CSpeed(sender.Value)
    End Sub

    Private Sub EncryptionLabel_Click(sender As Object, e As EventArgs) Handles EncryptionLabel.Click
        EncryptionKey.Focus()
    End Sub

    ''' <summary>
    ''' Opens the mode dialog modally on the same device component, then repaints the mode button
    ''' once the dialog closes.
    ''' </summary>
    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs) Handles btnChangeMode.Click
        Dim DeviceMode As New frmDeviceMode
        DeviceMode.NCDComponent1 = NCDComponent1
        DeviceMode.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Paints btnChangeMode with the Test2Way reply: 85 run mode, 86 configuration mode, -1 no reply.
    ''' </summary>
    Sub CheckMode()
        ' Replies other than 85 and 86 leave the button as it was; a -1 reply also shows a
        ' message.
        Dim Result As Integer = Setup.Test2Way(NCDComponent1)
        If Result = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        End If
        If Result = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If Result = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub
End Class
