' Main window of a configuration tool for a controller reached through the shared NcdComponent1
' connection, over either a serial port or TCP. On load it asks the user for connection settings,
' opens the port and calls Setup.ConfigurationMode with 255. It then reads the device's identity
' string and a 64-element configuration array. ScanIdentity pulls production-run codes out of the
' identity into PRList, and BuildCommandList uses PRList and the configuration to fill the
' Controller list. Choosing a list entry opens a modal dialog that is given the same
' NcdComponent1. Closing the form calls ConfigurationMode with 0.
Imports System.IO.Ports
Imports NCDLib.Enterprise

Public Class frmMain

    Public Shared FusionClassController As Boolean = False
    Public UsingAPI As Boolean = True
    Public Shared OSOffset As Integer = 54
    Public HelpDecimal As Boolean = True
    Public formloading As Boolean = True
    ''' <summary>
    ''' Filled by ReadSettings from Setup.GetConfiguration and kept only when it has exactly 64
    ''' elements; elements 18, 19 and 59 are read in this form.
    ''' </summary>
    Public Configuration As Array
    Public EncryptionChanged As Boolean = False
    Public Ports As Integer
    ''' <summary>
    ''' Stays 1 until a successful ReadSettings copies element 18 of Configuration into it.
    ''' </summary>
    Public TotalI2CPorts As Integer = 1
    ''' <summary>
    ''' Set only by MainForm_Load, after its first ReadSettings succeeds; a later read from the Read
    ''' button does not touch it.
    ''' </summary>
    Public readAlready As Boolean = False
    Public E3CDeviceNumber As Byte = 0
    ''' <summary>
    ''' Loads the last saved connection into the selection dialog, copies the user's choices back
    ''' into NcdComponent1, then opens the port and saves the settings for the next start.
    ''' </summary>
    Public Sub SetupCommunicationGUI()

        NcdComponent1.LoadLastSetting()
        Dim Connection As New frmSelectConnection
        '
        'Configure the NCDComponent1 based on the users last selection
        '
        Connection.WirelessRemote = NcdComponent1.RemoteWirelessNode
        Connection.DestHigh = NcdComponent1.WirelessDestHigh
        Connection.DestLow = NcdComponent1.WirelessDestLow
        Connection.UsingSerialPort = NcdComponent1.UsingComPort
        Connection.IPAddress = NcdComponent1.IPAddress
        Connection.PortName = NcdComponent1.PortName
        Connection.Baudrate = NcdComponent1.BaudRate
        Connection.PortNumber = NcdComponent1.Port
        '
        'Show the Communication Settings Form
        '
        If Connection.ShowDialog() = Windows.Forms.DialogResult.OK Then

            If Connection.UsingSerialPort = True Then
                NcdComponent1.PortName = Connection.PortName
                NcdComponent1.BaudRate = Connection.Baudrate
                NcdComponent1.UsingComPort = True
            Else
                NcdComponent1.UsingComPort = False
                NcdComponent1.IPAddress = Connection.IPAddress
                NcdComponent1.Port = Connection.PortNumber

                'Tell NCD Controller if we are using a low speed network setting
                'Modbus Ethernet is always low speed, but other protocols can run fast (no delay). Only set delay at lower speeds.
                If Connection.HighSpeedNetworkProfile = True Then
                    ' Pace 0 is used for the high-speed profile and pace 1 for the slower one.
                    NcdComponent1.SetTcpWritePace(0)
                Else
                    NcdComponent1.SetTcpWritePace(1)
                End If


            End If

            ' The wireless node and destination values are copied back for both serial and network
            ' connections.
            NcdComponent1.RemoteWirelessNode = Connection.WirelessRemote
            NcdComponent1.WirelessDestHigh = Connection.DestHigh
            NcdComponent1.WirelessDestLow = Connection.DestLow

        Else
            End
        End If

        ' The port is opened before the settings are saved, and both happen only after OK, because
        ' Cancel ends the program above.
        NcdComponent1.OpenPort()
        NcdComponent1.SaveLastSetting()


    End Sub


    ''' <summary>
    ''' Order matters: the connection must be open before ConfigurationMode and ReadSettings send
    ''' anything to the device.
    ''' </summary>
    Private Sub MainForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        SetupCommunicationGUI()
        formloading = False
        ' Paired with the call using 0 in MainForm_unload, so the mode set here lasts for as long
        ' as the form is open.
        Setup.ConfigurationMode(NcdComponent1, 255)

        'read the slave Address and Set the appropriate settings

        If ReadSettings() = True Then
            ' Rebuilds the list once more after the rebuild inside ReadSettings; the result is the
            ' same, because it is built from the same Configuration and PRList.
            BuildCommandList()
            readAlready = True

        End If

    End Sub

    Private Sub MainForm_unload(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        ' Runs when the form closes, undoing the ConfigurationMode call made during load.
        Setup.ConfigurationMode(NcdComponent1, 0)
    End Sub
    Private Sub Read_Click(sender As System.Object, e As System.EventArgs) Handles Read.Click

        ' The button stays disabled until ReadSettings returns, so a second read cannot be started
        ' from it in the meantime.
        Read.Enabled = False
        ReadSettings()
        Read.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns True only when the device gives an identity other than "None" and a configuration of
    ''' exactly 64 elements. Any other case returns False and leaves Configuration and the
    ''' Controller list as they were, except PRList, which ScanIdentity has already refilled.
    ''' </summary>
    Public Function ReadSettings() As Boolean

        ReadSettings = False

        ' read the software identifier (static)
        Identifier.Text = Setup.Identify(NcdComponent1)

        ' The string "None" from Setup.Identify is treated as no device answering, so no
        ' configuration is requested.
        If Identifier.Text <> "None" Then

            ScanIdentity()

            Configuration = Setup.GetConfiguration(NcdComponent1)

            If Configuration IsNot Nothing Then
                ' A null result or a length other than 64 is rejected, so the fixed indexes below
                ' never go out of range.
                If Configuration.Length = 64 Then
                    Debug.Print("Configuration Data Below:")
                    For i = 0 To Configuration.Length - 1
                        Debug.Print(i.ToString & "-" & Configuration(i).ToString)
                    Next

                    ' Values are assigned straight from the array; element 18 gives the I2C port
                    ' count and element 59 the E3C device number.
                    TotalI2CPorts = Configuration(18)
                    E3CDeviceNumber = Configuration(59)

                    BuildCommandList()
                    Return True

                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Mid is 1-based. For "X PR54-11 PR53-6 ", "PR" is found at x=3 and the first space at y=10,
    ''' giving z=8, so Mid(Data, 3, 7) adds "PR54-11". A "PR" code with no space after it is never
    ''' added, so the identity needs a trailing space after its last code.
    ''' </summary>
    Public Sub ScanIdentity()

        Dim Data As String
        Dim x, y, z As Integer

        Data = Identifier.Text
        PRList.Items.Clear()

        For x = 1 To Data.Length

            If Mid(Data, x, 2) = "PR" Then
                Debug.Print("Production Run Detected")
                For y = x To Data.Length

                    ' z counts the characters from x to y inclusive, which is why z - 1 is the
                    ' length of the code without the space.
                    z += 1
                    If Mid(Data, y, 1) = " " Then
                        Debug.Print(Mid(Data, x, z - 1))
                        PRList.Items.Add(Mid(Data, x, z - 1))
                        Exit For
                    End If
                Next
                ' z is reset so that the next "PR" match starts its count from zero.
                z = 0

            End If
        Next

    End Sub
    '
    Public Sub BuildCommandList()

        ' Needs Configuration to hold at least 20 elements, because element 19 is read without a
        ' null check. Both callers run it only after ReadSettings has accepted a 64-element array.
        ' The list is cleared first, so repeated calls do not duplicate entries.
        Dim FirmwareVersion As String = "1.01"

        'Update the command List

        Controller.Items.Clear()

        '------------------------------------------------
        'Show Installed Hardware Based on Production Run
        '-------------------------------------------------
        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Hardware   -----------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")

        ' Each hardware line is added only when its code is an exact entry in PRList. The added
        ' text must match the strings tested in Controller_SelectedIndexChanged, including the
        ' spacing.
        If MatchProductionRun("PR54-11", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR54-11     8-Channel Multiplexer")
        End If
        If MatchProductionRun("PR54-12", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR54-12     8-Channel Expansion")
        End If
        If MatchProductionRun("PR53-6", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR53-6     4-Channel 0-20mA/0-40mA Receiver")
        End If
        If MatchProductionRun("PR53-7", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR53-7     4-Channel 4-20mA Current Loop Receiver")
        End If
        If MatchProductionRun("PR53-8", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR53-8     4-Channel 4-20mA Transmitter")
        End If
        If MatchProductionRun("PR53-11", "1.000", FirmwareVersion) = True Then
            Controller.Items.Add("PR53-11   4-Channel AC Current Monitoring")
        End If
        Controller.Items.Add("  ")

        '-----------------
        'Show I2C Commands
        '-----------------
        If Configuration(19) = 1 Then
            ' These command entries appear only when element 19 of Configuration equals 1.
            Controller.Items.Add("----------------------------------------------------------------------------------------")
            Controller.Items.Add("-------    Commands   -----------------------------------------------------------")
            Controller.Items.Add("----------------------------------------------------------------------------------------")
            Controller.Items.Add("ProXR Enterprise")
            Controller.Items.Add("ProXR Counters")
            Controller.Items.Add("ProXR Limiters")
            Controller.Items.Add("ProXR Bit Triggers")
            Controller.Items.Add("ProXR Macros")
            Controller.Items.Add("ProXR Timers")
            Controller.Items.Add("  ")
        End If

        '--------------------
        'Show Accessory Boards
        '--------------------
        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Accessories    ---------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")

        Controller.Items.Add("OLED Manager")

        '---------------------
        'Show Utility Commands
        '----------------------------------------
        Controller.Items.Add(" ")
        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Utilities -------------------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("Device Configuration")
        Controller.Items.Add("FRAM Memory Manager")
        Controller.Items.Add("I2C Boot Commands")
        Controller.Items.Add("I2C Bus Scanner & ProXR Linker")
        ' The spelling "Selctor" must stay the same as the string compared in
        ' Controller_SelectedIndexChanged, or picking this entry opens nothing.
        Controller.Items.Add("I2C Port Selctor")
        Controller.Items.Add("E3C Device Networking")




    End Sub

    ''' <summary>
    ''' Linear, case-sensitive search of PRList for an exact match. Only the code name is compared;
    ''' the two firmware version arguments do not affect the result.
    ''' </summary>
    Public Function MatchProductionRun(PR As String, MinimumFirmwareVersion As String, CurrentFirmwareVersion As String) As Boolean
        Dim Status As Boolean = False

        For x As Integer = 0 To PRList.Items.Count - 1
            If PR = PRList.Items(x).ToString Then
                Status = True
                Exit For
            End If

        Next
        Return Status
    End Function

    ''' <summary>
    ''' Turns a two-character hex string into its value, returning 0 for any other length.
    ''' Characters that are not hex digits count as 0.
    ''' </summary>
    Public Function ASCIIHexToHex(ASCII As String)

        ASCIIHexToHex = 0   'Return Value is Long

        'Input DataString Could Be a String
        Dim ascii1, ascii2 As Integer
        Dim hex1, hex2 As Integer

        If ASCII.Length <> 2 Then
            Debug.Print("Conversion Error: ASCII Must be 2 Characters Wide")
            Return 0
        End If

        ascii1 = Asc(Mid(ASCII, 1, 1))
        ascii2 = Asc(Mid(ASCII, 2, 1))

        hex1 = ASC2Hex(ascii1)
        hex2 = ASC2Hex(ascii2)

        ' For "3F": '3' is 51, which gives 3; 'F' is 70, which gives 15; so the result is 3 * 16 +
        ' 15 = 63.
        ASCIIHexToHex = hex1 * 16 + hex2

        Return ASCIIHexToHex

    End Function

    ''' <summary>
    ''' Maps a character code to its hex digit value. The ranges 48 to 57 ('0' to '9'), 65 to 70
    ''' ('A' to 'F') and 97 to 102 ('a' to 'f') give 0 to 15; any other code gives 0.
    ''' </summary>
    Public Function ASC2Hex(Hex As Integer)
        If Hex > 47 And Hex < 58 Then
            Hex = Hex - 48
            Return Hex
        End If

        If Hex > 64 And Hex < 71 Then
            Hex = Hex - 55
            Return Hex
        End If

        If Hex > 96 And Hex < 103 Then
            Hex = Hex - 87
            Return Hex
        End If
        Return 0

    End Function


    ''' <summary>
    ''' Opens a dialog by comparing the selected item's text with fixed strings, so headers, dashes
    ''' and blank lines match nothing and open nothing. Each dialog gets the same NcdComponent1 and
    ''' is shown modally, so only one dialog uses the connection at a time.
    ''' </summary>
    Private Sub Controller_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Controller.SelectedIndexChanged

        If Controller.SelectedItem = "Sensor Configuration" Then
            Dim sensorConfiguration As New frmSensorConfiguration
            sensorConfiguration.SensorAddress = "0013A200-40F4CAF3"
            sensorConfiguration.SensorType = 8
            sensorConfiguration.SensorNodeID = 88
            sensorConfiguration.NCDComponent1 = NcdComponent1
            sensorConfiguration.ShowDialog()
        End If

        If Controller.SelectedItem = "Sensor View & Setup" Then
            Dim Sensorviewer As New frmSensorViewer
            Sensorviewer.NCDComponent1 = NcdComponent1
            Sensorviewer.ShowDialog()

        End If
        If Controller.SelectedItem = "ProXR Bit Triggers" Then
            Dim frm As New frmBitTriggerConfiguration
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "E3C Device Networking" Then
            Dim frm As New frmE3CControlPanel
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "I2C Port Selctor" Then
            Dim frm As New frmI2CChannelSelector
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "ProXR Limiters" Then
            Dim frm As New frmLimiterConfiguration
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "ProXR Counters" Then
            Dim frm As New frmCounters
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "ProXR Timers" Then
            Dim frm As New frmRelayTimers
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "ProXR Macros" Then
            Dim frm As New frmMacros
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "Device Configuration" Then
            Dim frm As New frmControlPanels
            frm.NCDComponent1 = NcdComponent1
            ' After the device settings dialog closes, the settings are read again, so a changed
            ' configuration rebuilds the Controller list.
            frm.ShowDialog()
            'Possible Change, let's re-read
            ReadSettings()


        End If

        If Controller.SelectedItem = "FRAM Memory Manager" Then
            Dim frm As New frmFRAM_Editor
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "I2C Bus Scanner & ProXR Linker" Then
            Dim frm As New I2CBusScanner
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If


        If Controller.SelectedItem = "ProXR Enterprise" Then
            Dim frm As New frmProXREnterprise
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "OLED Manager" Then
            Dim frm As New frmOLED_Manager
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        'Accessories
        If Controller.SelectedItem = "PR53-6     4-Channel 0-20mA/0-40mA Receiver" Then
            ' The accessory dialogs below are opened only from the hardware lines that
            ' BuildCommandList added for production runs found in PRList.
            Dim frm As New frmPR53_6
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "PR53-7     4-Channel 4-20mA Current Loop Receiver" Then
            Dim frm As New frmPR53_7
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If

        If Controller.SelectedItem = "PR53-8     4-Channel 4-20mA Transmitter" Then
            Dim frm As New frmPR53_8
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If
        If Controller.SelectedItem = "PR53-11   4-Channel AC Current Monitoring" Then
            Dim frm As New frmPR53_11
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        End If


    End Sub

End Class
