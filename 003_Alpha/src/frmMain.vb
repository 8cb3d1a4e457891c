' Main window of the Alpha Station tool. On load, SetupCommunicationGUI connects NcdComponent1
' over a serial port or TCP, and ReadSettings reads the controller's identity text and a
' 64-element configuration array. ScanIdentity pulls "PR" tokens from the identity into PRList,
' and BuildCommandList uses them and Configuration(19) to fill the Controller list. Choosing an
' entry in Controller opens a modal dialog that gets the same NcdComponent1 instance. ReadSettings
' must succeed before BuildCommandList runs, since the list builder indexes Configuration
' directly.
Imports NCDEnterprise

Public Class frmMain
    ''' <summary>
    ''' Whether the form is still inside MainForm_Load; it is cleared once the connection dialog has
    ''' been accepted and the port opened.
    ''' </summary>
    Public UsingAPI As Boolean = True
    Public HelpDecimal As Boolean = True
    Public formloading As Boolean = True
    ''' <summary>
    ''' Holds the array last returned by GetConfiguration. ReadSettings only accepts it when it has
    ''' exactly 64 elements, and BuildCommandList reads index 19 from it.
    ''' </summary>
    Public Configuration As Array

    Public EncryptionChanged As Boolean = False
    Public Ports As Integer
    Public Shared FusionClassController As Boolean = False
    Public Shared OSOffset As Integer = 54

    ''' <summary>
    ''' Starts at 1 and is replaced by configuration element 18 on each successful read.
    ''' </summary>
    Public TotalI2CPorts As Integer = 1
    ''' <summary>
    ''' Set to True only when the first ReadSettings call at load succeeds.
    ''' </summary>
    Public readAlready As Boolean = False
    ''' <summary>
    ''' Taken from configuration element 59 on each successful read.
    ''' </summary>
    Public E3CDeviceNumber As Byte = 0


    ''' <summary>
    ''' Pre-fills the connection dialog with the settings restored by LoadLastSetting and copies the
    ''' user's choices back into NcdComponent1. Only after that does it open the port and save the
    ''' settings, so a later run starts from this choice.
    ''' </summary>
    Sub SetupCommunicationGUI()
        NcdComponent1.LoadLastSetting()

        Dim frmSelectConnection As New frmSelectConnection()
        frmSelectConnection.WirelessRemote = NcdComponent1.RemoteWirelessNode
        frmSelectConnection.DestHigh = NcdComponent1.WirelessDestHigh
        frmSelectConnection.DestLow = NcdComponent1.WirelessDestLow
        frmSelectConnection.UsingSerialPort = NcdComponent1.UsingComPort
        frmSelectConnection.IPAddress = NcdComponent1.IPAddress
        frmSelectConnection.PortName = NcdComponent1.PortName
        frmSelectConnection.Baudrate = NcdComponent1.BaudRate
        frmSelectConnection.PortNumber = NcdComponent1.Port

        If frmSelectConnection.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The serial branch keeps the current TCP pacing, while the TCP branch sets pacing:
            ' none for the high-speed profile, ZigBee pacing otherwise. The wireless remote fields
            ' are copied in both cases.
            If frmSelectConnection.UsingSerialPort Then
                NcdComponent1.PortName = frmSelectConnection.PortName
                NcdComponent1.BaudRate = frmSelectConnection.Baudrate
                NcdComponent1.UsingComPort = True
            Else
                NcdComponent1.UsingComPort = False
                NcdComponent1.IPAddress = frmSelectConnection.IPAddress
                NcdComponent1.Port = frmSelectConnection.PortNumber

                If frmSelectConnection.HighSpeedNetworkProfile Then
                    NcdComponent1.SetTcpWritePace(IPPacer.None)
                Else
                    NcdComponent1.SetTcpWritePace(IPPacer.ZigBee)
                End If
            End If
            NcdComponent1.RemoteWirelessNode = frmSelectConnection.WirelessRemote
            NcdComponent1.WirelessDestHigh = frmSelectConnection.DestHigh
            NcdComponent1.WirelessDestLow = frmSelectConnection.DestLow
        Else
            End
        End If
        NcdComponent1.OpenPort()
        NcdComponent1.SaveLastSetting()
    End Sub
    ''' <summary>
    ''' Order matters here: the port must be open before ConfigurationMode and ReadSettings talk to
    ''' the controller. ConfigurationMode is sent 255 here and 0 when the form closes.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Alpha Station - Version " & Application.ProductVersion

        SetupCommunicationGUI()


        formloading = False

        NCDLib.Enterprise.Setup.ConfigurationMode(NcdComponent1, 255)


        If ReadSettings() Then
            ' ReadSettings has already built the list on success, so this call builds the same
            ' entries again.
            BuildCommandList()
            readAlready = True
        End If

    End Sub

    Private Sub MainForm_unload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        NCDLib.Enterprise.Setup.ConfigurationMode(NcdComponent1, 0)
    End Sub

    ''' <summary>
    ''' The button is disabled while ReadSettings runs so that a second click cannot start another
    ''' read before the first returns.
    ''' </summary>
    Private Sub Read_Click(sender As Object, e As EventArgs) Handles Read.Click

        Read.Enabled = False
        ReadSettings()
        Read.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True only when the identity text is not "None" and the configuration array has
    ''' exactly 64 elements. If it is missing or has another length, TotalI2CPorts, E3CDeviceNumber
    ''' and the command list keep their old values.
    ''' </summary>
    Public Function ReadSettings() As Boolean
        Dim returnvalue As Boolean = False

        Identifier.Text = NCDLib.Enterprise.Setup.Identify(NcdComponent1)


        If Identifier.Text <> "None" Then
            ' PRList must be filled before BuildCommandList runs, because the hardware entries are
            ' matched against it.
            ScanIdentity()
            Configuration = NCDLib.Enterprise.Setup.GetConfiguration(NcdComponent1)

            If Configuration IsNot Nothing Then
                If Configuration.Length = 64 Then
                    Dim x As Integer

                    Debug.Print("Configuration Data Below:")
                    For x = 0 To Configuration.Length - 1
                        Debug.Print(x.ToString & "-" & Configuration(x).ToString)
                    Next

                    TotalI2CPorts = CType(Configuration(18), Integer)


                    E3CDeviceNumber = CType(Configuration(59), Byte)
                    BuildCommandList()
                    returnvalue = True
                End If
            End If
        End If

        Return returnvalue
    End Function

    ''' <summary>
    ''' Scans the identity text for every "PR" and adds the token that runs from there up to the
    ''' next space. For example, in "X PR54-11 PR53-6 Y" the counter reaches 8 at the space after
    ''' "PR54-11", and Mid takes 8-1=7 characters to give "PR54-11". A token with no space after it,
    ''' at the very end of the text, is not added. intStringLength is reset after each token so that
    ''' counts do not carry over.
    ''' </summary>
    Sub ScanIdentity()

        Dim strA As String
        Dim intCount As Integer
        Dim intSubCount As Integer
        Dim intStringLength As Integer
        Dim intRunLength As Integer

        strA = Identifier.Text

        PRList.Items.Clear()

        For intCount = 1 To strA.Length
            If Mid(strA, intCount, 2) = "PR" Then
                Debug.Print("Production Run Detected")
                For intSubCount = intCount To strA.Length
                    intStringLength += 1
                    If Mid(strA, intSubCount, 1) = " " Then
                        Debug.Print(Mid(strA, intCount, intStringLength - 1))
                        PRList.Items.Add(Mid(strA, intCount, intStringLength - 1))
                        Exit For
                    End If
                Next
                intStringLength = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds Controller from scratch. Header and blank lines are plain items that the selection
    ''' handler ignores. Hardware entries appear only for production runs found in PRList, and the
    ''' ProXR command group appears only when configuration element 19 equals 1.
    ''' </summary>
    Sub BuildCommandList()
        Dim FWVersionString As String = "1.01"

        Controller.Items.Clear()

        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Hardware   -----------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")

        If MatchProductionRun("PR54-11", "1.000", FWVersionString) Then Controller.Items.Add("PR54-11     8-Channel Multiplexer")
        If MatchProductionRun("PR54-12", "1.000", FWVersionString) Then Controller.Items.Add("PR54-12     8-Channel Expansion")
        If MatchProductionRun("PR53-6", "1.000", FWVersionString) Then Controller.Items.Add("PR53-6     4-Channel 0-20mA/0-40mA Receiver")
        If MatchProductionRun("PR53-7", "1.000", FWVersionString) Then Controller.Items.Add("PR53-7     4-Channel 4-20mA Current Loop Receiver")
        If MatchProductionRun("PR53-8", "1.000", FWVersionString) Then Controller.Items.Add("PR53-8     4-Channel 4-20mA Transmitter")
        If MatchProductionRun("PR53-11", "1.000", FWVersionString) Then Controller.Items.Add("PR53-11   4-Channel AC Current Monitoring")

        Controller.Items.Add("  ")


        ' Configuration must already hold a valid array here; this is ensured by the callers that
        ' run after a successful ReadSettings.
        If Configuration(19) = 1 Then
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


        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Accessories    ---------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")

        Controller.Items.Add("OLED Manager")

        Controller.Items.Add(" ")

        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("-------    Utilities -------------------------------------------------------------------")
        Controller.Items.Add("----------------------------------------------------------------------------------------")
        Controller.Items.Add("Device Configuration")
        Controller.Items.Add("FRAM Memory Manager")
        Controller.Items.Add("I2C Boot Commands")
        Controller.Items.Add("I2C Bus Scanner & ProXR Linker")
        Controller.Items.Add("I2C Port Selctor")
        Controller.Items.Add("E3C Device Networking")

    End Sub

    ''' <summary>
    ''' Returns True when PR exactly equals the text of any PRList entry, using a case-sensitive
    ''' whole-string compare. The result depends only on that match, not on the two firmware
    ''' strings.
    ''' </summary>
    Function MatchProductionRun(ByVal PR As String, ByVal MinimumFirmwareVersion As String, ByVal CurrentFirmwareVersion As String) As Boolean
        Dim success As Boolean = False
        Dim index As Integer
        For index = 0 To PRList.Items.Count - 1
            If PR = PRList.Items(index).ToString Then
                success = True
                Exit For
            End If
        Next
        Return success
    End Function

    ''' <summary>
    ''' Turns a two-character hex string into its value, as in "4F" giving 4*16+15 = 79. Any input
    ''' whose length is not 2 gives 0.
    ''' </summary>
    Function ASCIIHexToHex(ByVal ASCII As String) As Object

        Dim returnvalue As Object = 0

        If ASCII.Length <> 2 Then
            Debug.Print("Conversion Error: ASCII Must be 2 Characters Wide")
            returnvalue = 0
        Else
            Dim HiNibble As Integer = Asc(Mid(ASCII, 1, 1))
            Dim LoNibble As Integer = Asc(Mid(ASCII, 2, 1))
            Dim A As Integer = ASC2Hex(HiNibble)
            Dim B As Integer = ASC2Hex(LoNibble)
            returnvalue = (A * 16) + B

            returnvalue = returnvalue
        End If

        Return returnvalue

    End Function

    ''' <summary>
    ''' Maps one ASCII character code to its hex digit value: '0'-'9' (48-57) minus 48, 'A'-'F'
    ''' (65-70) minus 55 giving 10-15, and 'a'-'f' (97-102) minus 87. Every other code gives 0, so
    ''' "G1" converts as if it were "01".
    ''' </summary>
    Function ASC2Hex(ByVal Hex As Integer)
        If Hex > 47 And Hex < 58 Then
            Hex = Hex - 48
            Return (Hex)
        ElseIf Hex > 64 And Hex < 71 Then
            Hex = Hex - 55
            Return (Hex)
        ElseIf Hex > 96 And Hex < 103 Then
            Hex = Hex - 87
            Return (Hex)
        Else
            Return (0)
        End If

    End Function

    ''' <summary>
    ''' Dispatches on the exact text of the selected item, including its inner padding spaces. An
    ''' item text changed in BuildCommandList must therefore be changed here as well, or the entry
    ''' will open nothing. Each dialog receives the shared NcdComponent1 and runs modally, so
    ''' control returns here only after it closes.
    ''' </summary>
    Private Sub Controller_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Controller.SelectedIndexChanged

        If Controller.SelectedItem = "Sensor Configuration" Then
            Dim frmSensorConfiguration As New frmSensorConfiguration
            frmSensorConfiguration.SensorAddress = "0013A200-40F4CAF3"
            frmSensorConfiguration.SensorType = 8
            frmSensorConfiguration.SensorNodeID = 88
            frmSensorConfiguration.NCDComponent1 = NcdComponent1
            frmSensorConfiguration.ShowDialog()
        End If
        If Controller.SelectedItem = "Sensor View & Setup" Then
            Dim frmSensorViewer As New frmSensorViewer
            frmSensorViewer.NCDComponent1 = NcdComponent1
            frmSensorViewer.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Bit Triggers" Then
            Dim frmBitTriggerControlPanel As New frmBitTriggerConfiguration
            frmBitTriggerControlPanel.NCDComponent1 = NcdComponent1
            frmBitTriggerControlPanel.ShowDialog()
        End If

        If Controller.SelectedItem = "E3C Device Networking" Then
            Dim frmE3CControlPanel As New frmE3CControlPanel
            frmE3CControlPanel.NCDComponent1 = NcdComponent1
            frmE3CControlPanel.ShowDialog()
        End If

        If Controller.SelectedItem = "I2C Port Selctor" Then
            Dim frmI2CChannelSelector As New frmI2CChannelSelector
            frmI2CChannelSelector.NCDComponent1 = NcdComponent1
            frmI2CChannelSelector.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Limiters" Then
            Dim frmLimiterControlPanel As New frmLimiterConfiguration
            frmLimiterControlPanel.NCDComponent1 = NcdComponent1
            frmLimiterControlPanel.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Counters" Then
            Dim frmCounters As New frmCounters
            frmCounters.NCDComponent1 = NcdComponent1
            frmCounters.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Timers" Then
            Dim frmRelayTimers As New frmRelayTimers
            frmRelayTimers.NCDComponent1 = NcdComponent1
            frmRelayTimers.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Macros" Then
            Dim frmMacros As New frmMacros
            frmMacros.NCDComponent1 = NcdComponent1
            frmMacros.ShowDialog()
        End If

        If Controller.SelectedItem = "Device Configuration" Then
            Dim frmSystemConfiguration As New frmControlPanels
            frmSystemConfiguration.NCDComponent1 = NcdComponent1
            frmSystemConfiguration.ShowDialog()
            ' The dialog may have changed the controller's configuration, so it is read again,
            ' which rebuilds Controller from the new values.
            ReadSettings()
        End If

        If Controller.SelectedItem = "FRAM Memory Manager" Then
            Dim frmFRAM_Editor As New frmFRAM_Editor
            frmFRAM_Editor.NCDComponent1 = NcdComponent1
            frmFRAM_Editor.ShowDialog()
        End If

        If Controller.SelectedItem = "I2C Bus Scanner & ProXR Linker" Then
            Dim I2CBusScanner As New I2CBusScanner
            I2CBusScanner.NCDComponent1 = NcdComponent1
            I2CBusScanner.ShowDialog()
        End If

        If Controller.SelectedItem = "ProXR Enterprise" Then
            Dim frmProXREnterprise As New frmProXREnterprise
            frmProXREnterprise.NCDComponent1 = NcdComponent1
            frmProXREnterprise.ShowDialog()
        End If

        If Controller.SelectedItem = "OLED Manager" Then
            Dim frmOLEDManager As New frmOLED_Manager
            frmOLEDManager.NCDComponent1 = NcdComponent1
            frmOLEDManager.ShowDialog()
        End If


        ' These strings must match the hardware entries in BuildCommandList character for
        ' character, including the run of spaces after the production run code.
        If Controller.SelectedItem = "PR53-6     4-Channel 0-20mA/0-40mA Receiver" Then
            Dim frmPR53_6 As New frmPR53_6
            frmPR53_6.NCDComponent1 = NcdComponent1
            frmPR53_6.ShowDialog()
        End If

        If Controller.SelectedItem = "PR53-7     4-Channel 4-20mA Current Loop Receiver" Then
            Dim FSPR53_7 As New frmPR53_7
            FSPR53_7.NCDComponent1 = NcdComponent1
            FSPR53_7.ShowDialog()
        End If

        If Controller.SelectedItem = "PR53-8     4-Channel 4-20mA Transmitter" Then
            Dim frmPR53_8 As New frmPR53_8
            frmPR53_8.NcdComponent1 = NcdComponent1
            frmPR53_8.ShowDialog()
        End If

        If Controller.SelectedItem = "PR53-11   4-Channel AC Current Monitoring" Then
            Dim frmPR53_11 As New frmPR53_11
            frmPR53_11.NcdComponent1 = NcdComponent1
            frmPR53_11.ShowDialog()
        End If

    End Sub
End Class
