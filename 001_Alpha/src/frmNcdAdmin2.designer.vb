Partial Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNcdAdmin2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Activate = New System.Windows.Forms.Button()
        Me.Deactivate = New System.Windows.Forms.Button()
        Me.QuickLaunch = New System.Windows.Forms.CheckBox()
        Me.None = New System.Windows.Forms.Button()
        Me.Fourths = New System.Windows.Forms.Button()
        Me.Thirds = New System.Windows.Forms.Button()
        Me.Odd = New System.Windows.Forms.Button()
        Me.Even = New System.Windows.Forms.Button()
        Me.AutoProgram = New System.Windows.Forms.CheckBox()
        Me.AutoClose = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LastProgrammer = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FirstProgrammer = New System.Windows.Forms.NumericUpDown()
        Me.Programmer32 = New System.Windows.Forms.CheckBox()
        Me.Programmer31 = New System.Windows.Forms.CheckBox()
        Me.Programmer30 = New System.Windows.Forms.CheckBox()
        Me.Programmer29 = New System.Windows.Forms.CheckBox()
        Me.Programmer28 = New System.Windows.Forms.CheckBox()
        Me.Programmer27 = New System.Windows.Forms.CheckBox()
        Me.Programmer26 = New System.Windows.Forms.CheckBox()
        Me.Programmer25 = New System.Windows.Forms.CheckBox()
        Me.Programmer24 = New System.Windows.Forms.CheckBox()
        Me.Programmer23 = New System.Windows.Forms.CheckBox()
        Me.Programmer22 = New System.Windows.Forms.CheckBox()
        Me.Programmer21 = New System.Windows.Forms.CheckBox()
        Me.Programmer20 = New System.Windows.Forms.CheckBox()
        Me.Programmer19 = New System.Windows.Forms.CheckBox()
        Me.Programmer18 = New System.Windows.Forms.CheckBox()
        Me.Programmer17 = New System.Windows.Forms.CheckBox()
        Me.CPU = New System.Windows.Forms.Label()
        Me.Programmer16 = New System.Windows.Forms.CheckBox()
        Me.Programmer15 = New System.Windows.Forms.CheckBox()
        Me.Programmer14 = New System.Windows.Forms.CheckBox()
        Me.Programmer13 = New System.Windows.Forms.CheckBox()
        Me.Programmer12 = New System.Windows.Forms.CheckBox()
        Me.Programmer11 = New System.Windows.Forms.CheckBox()
        Me.Programmer10 = New System.Windows.Forms.CheckBox()
        Me.Programmer9 = New System.Windows.Forms.CheckBox()
        Me.Programmer8 = New System.Windows.Forms.CheckBox()
        Me.Programmer7 = New System.Windows.Forms.CheckBox()
        Me.Programmer6 = New System.Windows.Forms.CheckBox()
        Me.Programmer5 = New System.Windows.Forms.CheckBox()
        Me.Programmer4 = New System.Windows.Forms.CheckBox()
        Me.Programmer3 = New System.Windows.Forms.CheckBox()
        Me.Programmer2 = New System.Windows.Forms.CheckBox()
        Me.Programmer1 = New System.Windows.Forms.CheckBox()
        Me.LabelPrinter = New System.Windows.Forms.Button()
        Me.Setup = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.XBCOM32 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.XBCOM31 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.XBCOM30 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.XBCOM29 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.XBCOM28 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.XBCOM27 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.XBCOM26 = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.XBCOM25 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.XBCOM24 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.XBCOM23 = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.XBCOM22 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.XBCOM21 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.XBCOM20 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.XBCOM19 = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.XBCOM18 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.XBCOM17 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.XBCOM16 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.XBCOM15 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.XBCOM14 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.XBCOM13 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.XBCOM12 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.XBCOM11 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.XBCOM10 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.XBCOM9 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.XBCOM8 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.XBCOM7 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.XBCOM6 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.XBCOM5 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XBCOM4 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.XBCOM3 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.XBCOM2 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.XBCOM1 = New System.Windows.Forms.NumericUpDown()
        Me.txtProgrammer = New System.Windows.Forms.TextBox()
        Me.txtFirmware = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkDeleteAtmel = New System.Windows.Forms.Button()
        Me.btnAddAtmel = New System.Windows.Forms.Button()
        Me.AtmelICESerialNumbers = New System.Windows.Forms.ListBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ExcludeScanPorts = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ExcludedUSBPorts = New System.Windows.Forms.CheckedListBox()
        Me.SetProgrammerPath = New System.Windows.Forms.Button()
        Me.SetFirmwarePath = New System.Windows.Forms.Button()
        Me.Mirror = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Fusion_S3B_MirW_Receiver = New System.Windows.Forms.Button()
        Me.MIRCC8x_S3B_MirW = New System.Windows.Forms.Button()
        Me.MIRCC2x_S3B_MirW = New System.Windows.Forms.Button()
        Me.MIRCC4x_S3B_MirW = New System.Windows.Forms.Button()
        Me.MIRCC1x_S3B_MirW = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MirM_Inputs = New System.Windows.Forms.Button()
        Me.MirCCR8x_802154 = New System.Windows.Forms.Button()
        Me.MirCCR2x_802154 = New System.Windows.Forms.Button()
        Me.MirCCR4x_802154 = New System.Windows.Forms.Button()
        Me.MirCCR1x_802154 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MirXR8x_Wired = New System.Windows.Forms.Button()
        Me.MirXR2x_Wired = New System.Windows.Forms.Button()
        Me.MirXR4x_Wired = New System.Windows.Forms.Button()
        Me.MirXR1x_Wired = New System.Windows.Forms.Button()
        Me.MirXR8x_Ethernet = New System.Windows.Forms.Button()
        Me.MirXR2x_Ethernet = New System.Windows.Forms.Button()
        Me.MirXR4x_Ethernet = New System.Windows.Forms.Button()
        Me.MirXR1x_Ethernet = New System.Windows.Forms.Button()
        Me.MirXR8x_S3B = New System.Windows.Forms.Button()
        Me.MirXR2x_S3B = New System.Windows.Forms.Button()
        Me.MirXR4x_S3B = New System.Windows.Forms.Button()
        Me.MirXR1x_S3B = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MirCR8x_Wired_Receiver = New System.Windows.Forms.Button()
        Me.MirCR2x_Wired_Receiver = New System.Windows.Forms.Button()
        Me.MirCR4x_Wired_Receiver = New System.Windows.Forms.Button()
        Me.MirCR1x_Wired_Receiver = New System.Windows.Forms.Button()
        Me.MirCC8x_Wired_Sender = New System.Windows.Forms.Button()
        Me.MirCC2x_Wired_Sender = New System.Windows.Forms.Button()
        Me.MirCC4x_Wired_Sender = New System.Windows.Forms.Button()
        Me.MirCC1x_Wired_Sender = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MirCR8x_Ethernet_Receiver = New System.Windows.Forms.Button()
        Me.MirCR2x_Ethernet_Receiver = New System.Windows.Forms.Button()
        Me.MirCR1x_Ethernet_Receiver = New System.Windows.Forms.Button()
        Me.MirCR4x_Ethernet_Receiver = New System.Windows.Forms.Button()
        Me.MirCC8x_Etherent_Sender = New System.Windows.Forms.Button()
        Me.MirCC2x_Etherent_Sender = New System.Windows.Forms.Button()
        Me.MirCC4x_Etherent_Sender = New System.Windows.Forms.Button()
        Me.MirCC1x_Etherent_Sender = New System.Windows.Forms.Button()
        Me.MirCGroup = New System.Windows.Forms.GroupBox()
        Me.MirCR8x_S3B_Receiver = New System.Windows.Forms.Button()
        Me.MirCR2x_S3B_Receiver = New System.Windows.Forms.Button()
        Me.MirCR4x_S3B_Receiver = New System.Windows.Forms.Button()
        Me.MirCR1x_S3B_Receiver = New System.Windows.Forms.Button()
        Me.MIRCC8x_S3B_Sender = New System.Windows.Forms.Button()
        Me.MIRCC2x_S3B_Sender = New System.Windows.Forms.Button()
        Me.MIRCC4x_S3B_Sender = New System.Windows.Forms.Button()
        Me.MIRCC1x_S3B_Sender = New System.Windows.Forms.Button()
        Me.ProXR = New System.Windows.Forms.TabPage()
        Me.ProXRLite_Group = New System.Windows.Forms.GroupBox()
        Me.R8xPL_ZigBee = New System.Windows.Forms.Button()
        Me.R4xPL_ZigBee = New System.Windows.Forms.Button()
        Me.R2xPL_ZigBee = New System.Windows.Forms.Button()
        Me.R1xPL_ZigBee = New System.Windows.Forms.Button()
        Me.R8xPL_WiFi = New System.Windows.Forms.Button()
        Me.R4xPL_WiFi = New System.Windows.Forms.Button()
        Me.R2xPL_WiFi = New System.Windows.Forms.Button()
        Me.R1xPL_WiFi = New System.Windows.Forms.Button()
        Me.R8xPL_WebI = New System.Windows.Forms.Button()
        Me.R4xPL_WebI = New System.Windows.Forms.Button()
        Me.R2xPL_WebI = New System.Windows.Forms.Button()
        Me.R1xPL_WebI = New System.Windows.Forms.Button()
        Me.R8xPL_RS485 = New System.Windows.Forms.Button()
        Me.R4xPL_RS485 = New System.Windows.Forms.Button()
        Me.R2xPL_RS485 = New System.Windows.Forms.Button()
        Me.R1xPL_RS485 = New System.Windows.Forms.Button()
        Me.R8xPL_RS232 = New System.Windows.Forms.Button()
        Me.R4xPL_RS232 = New System.Windows.Forms.Button()
        Me.R2xPL_RS232 = New System.Windows.Forms.Button()
        Me.R1xPL_RS232 = New System.Windows.Forms.Button()
        Me.R8xPL_Ethernet = New System.Windows.Forms.Button()
        Me.R4xPL_Ethernet = New System.Windows.Forms.Button()
        Me.R2xPL_Ethernet = New System.Windows.Forms.Button()
        Me.R1xPL_Ethernet = New System.Windows.Forms.Button()
        Me.R8xPL_802154 = New System.Windows.Forms.Button()
        Me.R4xPL_802154 = New System.Windows.Forms.Button()
        Me.R2xPL_802154 = New System.Windows.Forms.Button()
        Me.R1xPL_802154 = New System.Windows.Forms.Button()
        Me.R8xPL_Bluetooth = New System.Windows.Forms.Button()
        Me.R4xPL_Bluetooth = New System.Windows.Forms.Button()
        Me.R2xPL_Bluetooth = New System.Windows.Forms.Button()
        Me.R1xPL_Bluetooth = New System.Windows.Forms.Button()
        Me.R8xPL_USB = New System.Windows.Forms.Button()
        Me.R4xPL_USB = New System.Windows.Forms.Button()
        Me.R2xPL_USB = New System.Windows.Forms.Button()
        Me.R1xPL_USB = New System.Windows.Forms.Button()
        Me.ProXR_Group = New System.Windows.Forms.GroupBox()
        Me.ZPOT = New System.Windows.Forms.Button()
        Me.ProXRUXP_ZigBee = New System.Windows.Forms.Button()
        Me.ProXRAD8_ZigBee = New System.Windows.Forms.Button()
        Me.ProXR_AD8_Ethernet = New System.Windows.Forms.Button()
        Me.ProXRUXP_WiFi = New System.Windows.Forms.Button()
        Me.ProXRAD8_WiFi = New System.Windows.Forms.Button()
        Me.ProXRUXP_WebI = New System.Windows.Forms.Button()
        Me.ProXRAD8_WebI = New System.Windows.Forms.Button()
        Me.ProXRUXP_RS485 = New System.Windows.Forms.Button()
        Me.ProXRAD8_RS485 = New System.Windows.Forms.Button()
        Me.ProXRUXP_RS232 = New System.Windows.Forms.Button()
        Me.ProXRAD8_RS232 = New System.Windows.Forms.Button()
        Me.ProXRUXP_Ethernet = New System.Windows.Forms.Button()
        Me.ProXR_AD8_802154 = New System.Windows.Forms.Button()
        Me.ProXRUXP_802154 = New System.Windows.Forms.Button()
        Me.ProXRUXP_Bluetooth = New System.Windows.Forms.Button()
        Me.ProXR_AD8_Bluetooth = New System.Windows.Forms.Button()
        Me.ProXRAD1216 = New System.Windows.Forms.Button()
        Me.ProXRUXP_USB = New System.Windows.Forms.Button()
        Me.ProXRAD8_USB = New System.Windows.Forms.Button()
        Me.Legacy = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.R16xPROXR = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.MirCC8x_Ethernet_Push = New System.Windows.Forms.Button()
        Me.MirCC4x_Ethernet_Push = New System.Windows.Forms.Button()
        Me.MirCC2x_Ethernet_Push = New System.Windows.Forms.Button()
        Me.MirCC1x_Ethernet_Push = New System.Windows.Forms.Button()
        Me.MirCC8x_WiFi_Push = New System.Windows.Forms.Button()
        Me.MirCC4x_WiFi_Push = New System.Windows.Forms.Button()
        Me.MirCC2x_WiFi_Push = New System.Windows.Forms.Button()
        Me.MirCC1x_WiFi_Push = New System.Windows.Forms.Button()
        Me.MirCC8x_USB_Push = New System.Windows.Forms.Button()
        Me.MirCC4x_USB_Push = New System.Windows.Forms.Button()
        Me.MirCC2x_USB_Push = New System.Windows.Forms.Button()
        Me.MirCC1x_USB_Push = New System.Windows.Forms.Button()
        Me.MirCC8x_Serial_Push = New System.Windows.Forms.Button()
        Me.MirCC4x_Serial_Push = New System.Windows.Forms.Button()
        Me.MirCC2x_Serial_Push = New System.Windows.Forms.Button()
        Me.MirCC1x_Serial_Push = New System.Windows.Forms.Button()
        Me.MirCC8x_S3B_Push = New System.Windows.Forms.Button()
        Me.MirCC4x_S3B_Push = New System.Windows.Forms.Button()
        Me.MirCC2x_S3B_Push = New System.Windows.Forms.Button()
        Me.MirCC1x_S3B_Push = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PR3318 = New System.Windows.Forms.Button()
        Me.PR3317 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.UPOT8PROXR = New System.Windows.Forms.Button()
        Me.R8PL_Standard = New System.Windows.Forms.Button()
        Me.R124PL_Standard = New System.Windows.Forms.Button()
        Me.ProXRStandardAD8ZigBee = New System.Windows.Forms.Button()
        Me.ProXRStandardAD8USB = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.KFX_endNode = New System.Windows.Forms.Button()
        Me.KFX = New System.Windows.Forms.Button()
        Me.FusionGroup = New System.Windows.Forms.GroupBox()
        Me.FusionMirW = New System.Windows.Forms.Button()
        Me.FusionS3B = New System.Windows.Forms.Button()
        Me.Fusion = New System.Windows.Forms.Button()
        Me.TaralistGroup = New System.Windows.Forms.GroupBox()
        Me.Taralist_ENH = New System.Windows.Forms.Button()
        Me.Reactor_Group = New System.Windows.Forms.GroupBox()
        Me.LRR4x0 = New System.Windows.Forms.Button()
        Me.LRR8x = New System.Windows.Forms.Button()
        Me.LRR4x = New System.Windows.Forms.Button()
        Me.LRR2x = New System.Windows.Forms.Button()
        Me.LRR1x = New System.Windows.Forms.Button()
        Me.Legacy_Group = New System.Windows.Forms.GroupBox()
        Me.BeanaVision = New System.Windows.Forms.Button()
        Me.R1x = New System.Windows.Forms.Button()
        Me.ZR1x = New System.Windows.Forms.Button()
        Me.R2x = New System.Windows.Forms.Button()
        Me.R8xPRO = New System.Windows.Forms.Button()
        Me.ZR2x = New System.Windows.Forms.Button()
        Me.R4xPRO = New System.Windows.Forms.Button()
        Me.Series = New System.Windows.Forms.TabControl()
        Me.Sensors = New System.Windows.Forms.TabPage()
        Me.LogWindow = New System.Windows.Forms.ListBox()
        Me.ProgNumber = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ICE = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TestRelay = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.COMSwitch = New System.Windows.Forms.Label()
        Me.ATMELDevices = New System.Windows.Forms.CheckedListBox()
        Me.COMSw = New System.Windows.Forms.NumericUpDown()
        Me.AtmelProgram = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.FirmwareList = New System.Windows.Forms.ListBox()
        Me.endNode = New System.Windows.Forms.TabPage()
        Me.PICProgram2 = New System.Windows.Forms.Button()
        Me.FirmwareList3 = New System.Windows.Forms.ListBox()
        Me.PICProgram = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.FirmwareList2 = New System.Windows.Forms.ListBox()
        Me.Testing = New System.Windows.Forms.TabPage()
        Me.Channels = New System.Windows.Forms.ComboBox()
        Me.TestSelectedDevices = New System.Windows.Forms.Button()
        Me.TestList = New System.Windows.Forms.DataGridView()
        Me.Test = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ManualTest = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TestResult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectNone = New System.Windows.Forms.Button()
        Me.TestApplication = New System.Windows.Forms.ComboBox()
        Me.SelectAll = New System.Windows.Forms.Button()
        Me.ScanPorts = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.QuickPrintBox = New System.Windows.Forms.TextBox()
        Me.Print3 = New System.Windows.Forms.Button()
        Me.Burn_endNode = New System.Windows.Forms.Button()
        Me.Burn_Sensors = New System.Windows.Forms.Button()
        Me.I2CScanButton = New System.Windows.Forms.Button()
        Me.ConfigS3BButton = New System.Windows.Forms.Button()
        Me.ConfigKFX = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.NcdController1 = New NCDEnterprise.NCDController(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LastProgrammer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstProgrammer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setup.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.XBCOM32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBCOM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mirror.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MirCGroup.SuspendLayout()
        Me.ProXR.SuspendLayout()
        Me.ProXRLite_Group.SuspendLayout()
        Me.ProXR_Group.SuspendLayout()
        Me.Legacy.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.FusionGroup.SuspendLayout()
        Me.TaralistGroup.SuspendLayout()
        Me.Reactor_Group.SuspendLayout()
        Me.Legacy_Group.SuspendLayout()
        Me.Series.SuspendLayout()
        Me.Sensors.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.COMSw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.endNode.SuspendLayout()
        Me.Testing.SuspendLayout()
        CType(Me.TestList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Activate)
        Me.GroupBox1.Controls.Add(Me.Deactivate)
        Me.GroupBox1.Controls.Add(Me.QuickLaunch)
        Me.GroupBox1.Controls.Add(Me.None)
        Me.GroupBox1.Controls.Add(Me.Fourths)
        Me.GroupBox1.Controls.Add(Me.Thirds)
        Me.GroupBox1.Controls.Add(Me.Odd)
        Me.GroupBox1.Controls.Add(Me.Even)
        Me.GroupBox1.Controls.Add(Me.AutoProgram)
        Me.GroupBox1.Controls.Add(Me.AutoClose)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LastProgrammer)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FirstProgrammer)
        Me.GroupBox1.Controls.Add(Me.Programmer32)
        Me.GroupBox1.Controls.Add(Me.Programmer31)
        Me.GroupBox1.Controls.Add(Me.Programmer30)
        Me.GroupBox1.Controls.Add(Me.Programmer29)
        Me.GroupBox1.Controls.Add(Me.Programmer28)
        Me.GroupBox1.Controls.Add(Me.Programmer27)
        Me.GroupBox1.Controls.Add(Me.Programmer26)
        Me.GroupBox1.Controls.Add(Me.Programmer25)
        Me.GroupBox1.Controls.Add(Me.Programmer24)
        Me.GroupBox1.Controls.Add(Me.Programmer23)
        Me.GroupBox1.Controls.Add(Me.Programmer22)
        Me.GroupBox1.Controls.Add(Me.Programmer21)
        Me.GroupBox1.Controls.Add(Me.Programmer20)
        Me.GroupBox1.Controls.Add(Me.Programmer19)
        Me.GroupBox1.Controls.Add(Me.Programmer18)
        Me.GroupBox1.Controls.Add(Me.Programmer17)
        Me.GroupBox1.Controls.Add(Me.CPU)
        Me.GroupBox1.Controls.Add(Me.Programmer16)
        Me.GroupBox1.Controls.Add(Me.Programmer15)
        Me.GroupBox1.Controls.Add(Me.Programmer14)
        Me.GroupBox1.Controls.Add(Me.Programmer13)
        Me.GroupBox1.Controls.Add(Me.Programmer12)
        Me.GroupBox1.Controls.Add(Me.Programmer11)
        Me.GroupBox1.Controls.Add(Me.Programmer10)
        Me.GroupBox1.Controls.Add(Me.Programmer9)
        Me.GroupBox1.Controls.Add(Me.Programmer8)
        Me.GroupBox1.Controls.Add(Me.Programmer7)
        Me.GroupBox1.Controls.Add(Me.Programmer6)
        Me.GroupBox1.Controls.Add(Me.Programmer5)
        Me.GroupBox1.Controls.Add(Me.Programmer4)
        Me.GroupBox1.Controls.Add(Me.Programmer3)
        Me.GroupBox1.Controls.Add(Me.Programmer2)
        Me.GroupBox1.Controls.Add(Me.Programmer1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 399)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(645, 231)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gang Programming Options"
        'Activate
        Me.Activate.Location = New System.Drawing.Point(462, 118)
        Me.Activate.Name = "Activate"
        Me.Activate.Size = New System.Drawing.Size(75, 23)
        Me.Activate.TabIndex = 67
        Me.Activate.Text = "Activate"
        Me.Activate.UseVisualStyleBackColor = True
        'Deactivate
        Me.Deactivate.Location = New System.Drawing.Point(543, 118)
        Me.Deactivate.Name = "Deactivate"
        Me.Deactivate.Size = New System.Drawing.Size(75, 23)
        Me.Deactivate.TabIndex = 66
        Me.Deactivate.Text = "Deactivate"
        Me.Deactivate.UseVisualStyleBackColor = True
        'QuickLaunch
        Me.QuickLaunch.AutoSize = True
        Me.QuickLaunch.Location = New System.Drawing.Point(462, 155)
        Me.QuickLaunch.Name = "QuickLaunch"
        Me.QuickLaunch.Size = New System.Drawing.Size(93, 17)
        Me.QuickLaunch.TabIndex = 65
        Me.QuickLaunch.Text = "Quick Launch"
        Me.QuickLaunch.UseVisualStyleBackColor = True
        'None
        Me.None.Location = New System.Drawing.Point(15, 18)
        Me.None.Name = "None"
        Me.None.Size = New System.Drawing.Size(75, 20)
        Me.None.TabIndex = 64
        Me.None.Text = "None"
        Me.None.UseVisualStyleBackColor = True
        'Fourths
        Me.Fourths.Location = New System.Drawing.Point(339, 18)
        Me.Fourths.Name = "Fourths"
        Me.Fourths.Size = New System.Drawing.Size(75, 20)
        Me.Fourths.TabIndex = 63
        Me.Fourths.Text = "Fourths"
        Me.Fourths.UseVisualStyleBackColor = True
        'Thirds
        Me.Thirds.Location = New System.Drawing.Point(258, 18)
        Me.Thirds.Name = "Thirds"
        Me.Thirds.Size = New System.Drawing.Size(75, 20)
        Me.Thirds.TabIndex = 62
        Me.Thirds.Text = "Thirds"
        Me.Thirds.UseVisualStyleBackColor = True
        'Odd
        Me.Odd.Location = New System.Drawing.Point(177, 18)
        Me.Odd.Name = "Odd"
        Me.Odd.Size = New System.Drawing.Size(75, 20)
        Me.Odd.TabIndex = 61
        Me.Odd.Text = "Odd"
        Me.Odd.UseVisualStyleBackColor = True
        'Even
        Me.Even.Location = New System.Drawing.Point(96, 18)
        Me.Even.Name = "Even"
        Me.Even.Size = New System.Drawing.Size(75, 20)
        Me.Even.TabIndex = 13
        Me.Even.Text = "Even"
        Me.Even.UseVisualStyleBackColor = True
        'AutoProgram
        Me.AutoProgram.AutoSize = True
        Me.AutoProgram.Checked = True
        Me.AutoProgram.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoProgram.Location = New System.Drawing.Point(462, 179)
        Me.AutoProgram.Name = "AutoProgram"
        Me.AutoProgram.Size = New System.Drawing.Size(115, 17)
        Me.AutoProgram.TabIndex = 36
        Me.AutoProgram.Text = "Auto Program CPU"
        Me.AutoProgram.UseVisualStyleBackColor = True
        'AutoClose
        Me.AutoClose.AutoSize = True
        Me.AutoClose.Checked = True
        Me.AutoClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoClose.Location = New System.Drawing.Point(462, 202)
        Me.AutoClose.Name = "AutoClose"
        Me.AutoClose.Size = New System.Drawing.Size(136, 17)
        Me.AutoClose.TabIndex = 35
        Me.AutoClose.Text = "Auto Close Programmer"
        Me.AutoClose.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(529, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Last Programmer"
        'LastProgrammer
        Me.LastProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastProgrammer.Location = New System.Drawing.Point(462, 81)
        Me.LastProgrammer.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.LastProgrammer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LastProgrammer.Name = "LastProgrammer"
        Me.LastProgrammer.Size = New System.Drawing.Size(61, 31)
        Me.LastProgrammer.TabIndex = 33
        Me.LastProgrammer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(529, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "First Programmer"
        'FirstProgrammer
        Me.FirstProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstProgrammer.Location = New System.Drawing.Point(462, 44)
        Me.FirstProgrammer.Maximum = New Decimal(New Integer() {56, 0, 0, 0})
        Me.FirstProgrammer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FirstProgrammer.Name = "FirstProgrammer"
        Me.FirstProgrammer.Size = New System.Drawing.Size(61, 31)
        Me.FirstProgrammer.TabIndex = 3
        Me.FirstProgrammer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Programmer32
        Me.Programmer32.AutoSize = True
        Me.Programmer32.Location = New System.Drawing.Point(356, 205)
        Me.Programmer32.Name = "Programmer32"
        Me.Programmer32.Size = New System.Drawing.Size(97, 17)
        Me.Programmer32.TabIndex = 31
        Me.Programmer32.Text = "Programmer 32"
        Me.Programmer32.UseVisualStyleBackColor = True
        'Programmer31
        Me.Programmer31.AutoSize = True
        Me.Programmer31.Location = New System.Drawing.Point(356, 182)
        Me.Programmer31.Name = "Programmer31"
        Me.Programmer31.Size = New System.Drawing.Size(97, 17)
        Me.Programmer31.TabIndex = 30
        Me.Programmer31.Text = "Programmer 31"
        Me.Programmer31.UseVisualStyleBackColor = True
        'Programmer30
        Me.Programmer30.AutoSize = True
        Me.Programmer30.Location = New System.Drawing.Point(356, 159)
        Me.Programmer30.Name = "Programmer30"
        Me.Programmer30.Size = New System.Drawing.Size(97, 17)
        Me.Programmer30.TabIndex = 29
        Me.Programmer30.Text = "Programmer 30"
        Me.Programmer30.UseVisualStyleBackColor = True
        'Programmer29
        Me.Programmer29.AutoSize = True
        Me.Programmer29.Location = New System.Drawing.Point(356, 136)
        Me.Programmer29.Name = "Programmer29"
        Me.Programmer29.Size = New System.Drawing.Size(97, 17)
        Me.Programmer29.TabIndex = 28
        Me.Programmer29.Text = "Programmer 29"
        Me.Programmer29.UseVisualStyleBackColor = True
        'Programmer28
        Me.Programmer28.AutoSize = True
        Me.Programmer28.Location = New System.Drawing.Point(356, 113)
        Me.Programmer28.Name = "Programmer28"
        Me.Programmer28.Size = New System.Drawing.Size(97, 17)
        Me.Programmer28.TabIndex = 27
        Me.Programmer28.Text = "Programmer 28"
        Me.Programmer28.UseVisualStyleBackColor = True
        'Programmer27
        Me.Programmer27.AutoSize = True
        Me.Programmer27.Location = New System.Drawing.Point(356, 90)
        Me.Programmer27.Name = "Programmer27"
        Me.Programmer27.Size = New System.Drawing.Size(97, 17)
        Me.Programmer27.TabIndex = 26
        Me.Programmer27.Text = "Programmer 27"
        Me.Programmer27.UseVisualStyleBackColor = True
        'Programmer26
        Me.Programmer26.AutoSize = True
        Me.Programmer26.Location = New System.Drawing.Point(356, 67)
        Me.Programmer26.Name = "Programmer26"
        Me.Programmer26.Size = New System.Drawing.Size(97, 17)
        Me.Programmer26.TabIndex = 25
        Me.Programmer26.Text = "Programmer 26"
        Me.Programmer26.UseVisualStyleBackColor = True
        'Programmer25
        Me.Programmer25.AutoSize = True
        Me.Programmer25.Location = New System.Drawing.Point(356, 44)
        Me.Programmer25.Name = "Programmer25"
        Me.Programmer25.Size = New System.Drawing.Size(97, 17)
        Me.Programmer25.TabIndex = 24
        Me.Programmer25.Text = "Programmer 25"
        Me.Programmer25.UseVisualStyleBackColor = True
        'Programmer24
        Me.Programmer24.AutoSize = True
        Me.Programmer24.Location = New System.Drawing.Point(245, 205)
        Me.Programmer24.Name = "Programmer24"
        Me.Programmer24.Size = New System.Drawing.Size(97, 17)
        Me.Programmer24.TabIndex = 23
        Me.Programmer24.Text = "Programmer 24"
        Me.Programmer24.UseVisualStyleBackColor = True
        'Programmer23
        Me.Programmer23.AutoSize = True
        Me.Programmer23.Location = New System.Drawing.Point(245, 182)
        Me.Programmer23.Name = "Programmer23"
        Me.Programmer23.Size = New System.Drawing.Size(97, 17)
        Me.Programmer23.TabIndex = 22
        Me.Programmer23.Text = "Programmer 23"
        Me.Programmer23.UseVisualStyleBackColor = True
        'Programmer22
        Me.Programmer22.AutoSize = True
        Me.Programmer22.Location = New System.Drawing.Point(245, 159)
        Me.Programmer22.Name = "Programmer22"
        Me.Programmer22.Size = New System.Drawing.Size(97, 17)
        Me.Programmer22.TabIndex = 21
        Me.Programmer22.Text = "Programmer 22"
        Me.Programmer22.UseVisualStyleBackColor = True
        'Programmer21
        Me.Programmer21.AutoSize = True
        Me.Programmer21.Location = New System.Drawing.Point(245, 136)
        Me.Programmer21.Name = "Programmer21"
        Me.Programmer21.Size = New System.Drawing.Size(97, 17)
        Me.Programmer21.TabIndex = 20
        Me.Programmer21.Text = "Programmer 21"
        Me.Programmer21.UseVisualStyleBackColor = True
        'Programmer20
        Me.Programmer20.AutoSize = True
        Me.Programmer20.Location = New System.Drawing.Point(245, 113)
        Me.Programmer20.Name = "Programmer20"
        Me.Programmer20.Size = New System.Drawing.Size(97, 17)
        Me.Programmer20.TabIndex = 19
        Me.Programmer20.Text = "Programmer 20"
        Me.Programmer20.UseVisualStyleBackColor = True
        'Programmer19
        Me.Programmer19.AutoSize = True
        Me.Programmer19.Location = New System.Drawing.Point(245, 90)
        Me.Programmer19.Name = "Programmer19"
        Me.Programmer19.Size = New System.Drawing.Size(97, 17)
        Me.Programmer19.TabIndex = 18
        Me.Programmer19.Text = "Programmer 19"
        Me.Programmer19.UseVisualStyleBackColor = True
        'Programmer18
        Me.Programmer18.AutoSize = True
        Me.Programmer18.Location = New System.Drawing.Point(245, 67)
        Me.Programmer18.Name = "Programmer18"
        Me.Programmer18.Size = New System.Drawing.Size(97, 17)
        Me.Programmer18.TabIndex = 17
        Me.Programmer18.Text = "Programmer 18"
        Me.Programmer18.UseVisualStyleBackColor = True
        'Programmer17
        Me.Programmer17.AutoSize = True
        Me.Programmer17.Location = New System.Drawing.Point(245, 44)
        Me.Programmer17.Name = "Programmer17"
        Me.Programmer17.Size = New System.Drawing.Size(97, 17)
        Me.Programmer17.TabIndex = 16
        Me.Programmer17.Text = "Programmer 17"
        Me.Programmer17.UseVisualStyleBackColor = True
        'CPU
        Me.CPU.AutoSize = True
        Me.CPU.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPU.Location = New System.Drawing.Point(459, 16)
        Me.CPU.Name = "CPU"
        Me.CPU.Size = New System.Drawing.Size(43, 18)
        Me.CPU.TabIndex = 9
        Me.CPU.Text = "CPU"
        'Programmer16
        Me.Programmer16.AutoSize = True
        Me.Programmer16.Location = New System.Drawing.Point(130, 205)
        Me.Programmer16.Name = "Programmer16"
        Me.Programmer16.Size = New System.Drawing.Size(97, 17)
        Me.Programmer16.TabIndex = 15
        Me.Programmer16.Text = "Programmer 16"
        Me.Programmer16.UseVisualStyleBackColor = True
        'Programmer15
        Me.Programmer15.AutoSize = True
        Me.Programmer15.Location = New System.Drawing.Point(130, 182)
        Me.Programmer15.Name = "Programmer15"
        Me.Programmer15.Size = New System.Drawing.Size(97, 17)
        Me.Programmer15.TabIndex = 14
        Me.Programmer15.Text = "Programmer 15"
        Me.Programmer15.UseVisualStyleBackColor = True
        'Programmer14
        Me.Programmer14.AutoSize = True
        Me.Programmer14.Location = New System.Drawing.Point(130, 159)
        Me.Programmer14.Name = "Programmer14"
        Me.Programmer14.Size = New System.Drawing.Size(97, 17)
        Me.Programmer14.TabIndex = 13
        Me.Programmer14.Text = "Programmer 14"
        Me.Programmer14.UseVisualStyleBackColor = True
        'Programmer13
        Me.Programmer13.AutoSize = True
        Me.Programmer13.Location = New System.Drawing.Point(130, 136)
        Me.Programmer13.Name = "Programmer13"
        Me.Programmer13.Size = New System.Drawing.Size(97, 17)
        Me.Programmer13.TabIndex = 12
        Me.Programmer13.Text = "Programmer 13"
        Me.Programmer13.UseVisualStyleBackColor = True
        'Programmer12
        Me.Programmer12.AutoSize = True
        Me.Programmer12.Location = New System.Drawing.Point(130, 113)
        Me.Programmer12.Name = "Programmer12"
        Me.Programmer12.Size = New System.Drawing.Size(97, 17)
        Me.Programmer12.TabIndex = 11
        Me.Programmer12.Text = "Programmer 12"
        Me.Programmer12.UseVisualStyleBackColor = True
        'Programmer11
        Me.Programmer11.AutoSize = True
        Me.Programmer11.Location = New System.Drawing.Point(130, 90)
        Me.Programmer11.Name = "Programmer11"
        Me.Programmer11.Size = New System.Drawing.Size(97, 17)
        Me.Programmer11.TabIndex = 10
        Me.Programmer11.Text = "Programmer 11"
        Me.Programmer11.UseVisualStyleBackColor = True
        'Programmer10
        Me.Programmer10.AutoSize = True
        Me.Programmer10.Location = New System.Drawing.Point(130, 67)
        Me.Programmer10.Name = "Programmer10"
        Me.Programmer10.Size = New System.Drawing.Size(97, 17)
        Me.Programmer10.TabIndex = 9
        Me.Programmer10.Text = "Programmer 10"
        Me.Programmer10.UseVisualStyleBackColor = True
        'Programmer9
        Me.Programmer9.AutoSize = True
        Me.Programmer9.Location = New System.Drawing.Point(130, 44)
        Me.Programmer9.Name = "Programmer9"
        Me.Programmer9.Size = New System.Drawing.Size(91, 17)
        Me.Programmer9.TabIndex = 8
        Me.Programmer9.Text = "Programmer 9"
        Me.Programmer9.UseVisualStyleBackColor = True
        'Programmer8
        Me.Programmer8.AutoSize = True
        Me.Programmer8.Location = New System.Drawing.Point(17, 205)
        Me.Programmer8.Name = "Programmer8"
        Me.Programmer8.Size = New System.Drawing.Size(91, 17)
        Me.Programmer8.TabIndex = 7
        Me.Programmer8.Text = "Programmer 8"
        Me.Programmer8.UseVisualStyleBackColor = True
        'Programmer7
        Me.Programmer7.AutoSize = True
        Me.Programmer7.Location = New System.Drawing.Point(17, 182)
        Me.Programmer7.Name = "Programmer7"
        Me.Programmer7.Size = New System.Drawing.Size(91, 17)
        Me.Programmer7.TabIndex = 6
        Me.Programmer7.Text = "Programmer 7"
        Me.Programmer7.UseVisualStyleBackColor = True
        'Programmer6
        Me.Programmer6.AutoSize = True
        Me.Programmer6.Location = New System.Drawing.Point(17, 159)
        Me.Programmer6.Name = "Programmer6"
        Me.Programmer6.Size = New System.Drawing.Size(91, 17)
        Me.Programmer6.TabIndex = 5
        Me.Programmer6.Text = "Programmer 6"
        Me.Programmer6.UseVisualStyleBackColor = True
        'Programmer5
        Me.Programmer5.AutoSize = True
        Me.Programmer5.Location = New System.Drawing.Point(17, 136)
        Me.Programmer5.Name = "Programmer5"
        Me.Programmer5.Size = New System.Drawing.Size(91, 17)
        Me.Programmer5.TabIndex = 4
        Me.Programmer5.Text = "Programmer 5"
        Me.Programmer5.UseVisualStyleBackColor = True
        'Programmer4
        Me.Programmer4.AutoSize = True
        Me.Programmer4.Location = New System.Drawing.Point(17, 113)
        Me.Programmer4.Name = "Programmer4"
        Me.Programmer4.Size = New System.Drawing.Size(91, 17)
        Me.Programmer4.TabIndex = 3
        Me.Programmer4.Text = "Programmer 4"
        Me.Programmer4.UseVisualStyleBackColor = True
        'Programmer3
        Me.Programmer3.AutoSize = True
        Me.Programmer3.Location = New System.Drawing.Point(17, 90)
        Me.Programmer3.Name = "Programmer3"
        Me.Programmer3.Size = New System.Drawing.Size(91, 17)
        Me.Programmer3.TabIndex = 2
        Me.Programmer3.Text = "Programmer 3"
        Me.Programmer3.UseVisualStyleBackColor = True
        'Programmer2
        Me.Programmer2.AutoSize = True
        Me.Programmer2.Location = New System.Drawing.Point(17, 67)
        Me.Programmer2.Name = "Programmer2"
        Me.Programmer2.Size = New System.Drawing.Size(91, 17)
        Me.Programmer2.TabIndex = 1
        Me.Programmer2.Text = "Programmer 2"
        Me.Programmer2.UseVisualStyleBackColor = True
        'Programmer1
        Me.Programmer1.AutoSize = True
        Me.Programmer1.Location = New System.Drawing.Point(17, 44)
        Me.Programmer1.Name = "Programmer1"
        Me.Programmer1.Size = New System.Drawing.Size(91, 17)
        Me.Programmer1.TabIndex = 0
        Me.Programmer1.Text = "Programmer 1"
        Me.Programmer1.UseVisualStyleBackColor = True
        'LabelPrinter
        Me.LabelPrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrinter.Location = New System.Drawing.Point(174, 56)
        Me.LabelPrinter.Name = "LabelPrinter"
        Me.LabelPrinter.Size = New System.Drawing.Size(149, 27)
        Me.LabelPrinter.TabIndex = 65
        Me.LabelPrinter.Text = "Print More Labels"
        Me.LabelPrinter.UseVisualStyleBackColor = True
        'Setup
        Me.Setup.BackColor = System.Drawing.SystemColors.Control
        Me.Setup.Controls.Add(Me.GroupBox15)
        Me.Setup.Controls.Add(Me.txtProgrammer)
        Me.Setup.Controls.Add(Me.txtFirmware)
        Me.Setup.Controls.Add(Me.Label3)
        Me.Setup.Controls.Add(Me.chkDeleteAtmel)
        Me.Setup.Controls.Add(Me.btnAddAtmel)
        Me.Setup.Controls.Add(Me.AtmelICESerialNumbers)
        Me.Setup.Controls.Add(Me.btnSave)
        Me.Setup.Controls.Add(Me.ExcludeScanPorts)
        Me.Setup.Controls.Add(Me.Label5)
        Me.Setup.Controls.Add(Me.ExcludedUSBPorts)
        Me.Setup.Controls.Add(Me.SetProgrammerPath)
        Me.Setup.Controls.Add(Me.SetFirmwarePath)
        Me.Setup.Location = New System.Drawing.Point(4, 22)
        Me.Setup.Name = "Setup"
        Me.Setup.Padding = New System.Windows.Forms.Padding(3)
        Me.Setup.Size = New System.Drawing.Size(1030, 355)
        Me.Setup.TabIndex = 14
        Me.Setup.Text = "Setup"
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.Label4)
        Me.GroupBox15.Controls.Add(Me.XBCOM32)
        Me.GroupBox15.Controls.Add(Me.Label22)
        Me.GroupBox15.Controls.Add(Me.XBCOM31)
        Me.GroupBox15.Controls.Add(Me.Label23)
        Me.GroupBox15.Controls.Add(Me.XBCOM30)
        Me.GroupBox15.Controls.Add(Me.Label24)
        Me.GroupBox15.Controls.Add(Me.XBCOM29)
        Me.GroupBox15.Controls.Add(Me.Label25)
        Me.GroupBox15.Controls.Add(Me.XBCOM28)
        Me.GroupBox15.Controls.Add(Me.Label26)
        Me.GroupBox15.Controls.Add(Me.XBCOM27)
        Me.GroupBox15.Controls.Add(Me.Label27)
        Me.GroupBox15.Controls.Add(Me.XBCOM26)
        Me.GroupBox15.Controls.Add(Me.Label28)
        Me.GroupBox15.Controls.Add(Me.XBCOM25)
        Me.GroupBox15.Controls.Add(Me.Label29)
        Me.GroupBox15.Controls.Add(Me.XBCOM24)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.XBCOM23)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Controls.Add(Me.XBCOM22)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.XBCOM21)
        Me.GroupBox15.Controls.Add(Me.Label33)
        Me.GroupBox15.Controls.Add(Me.XBCOM20)
        Me.GroupBox15.Controls.Add(Me.Label34)
        Me.GroupBox15.Controls.Add(Me.XBCOM19)
        Me.GroupBox15.Controls.Add(Me.Label35)
        Me.GroupBox15.Controls.Add(Me.XBCOM18)
        Me.GroupBox15.Controls.Add(Me.Label36)
        Me.GroupBox15.Controls.Add(Me.XBCOM17)
        Me.GroupBox15.Controls.Add(Me.Label14)
        Me.GroupBox15.Controls.Add(Me.XBCOM16)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.XBCOM15)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.XBCOM14)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.XBCOM13)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Controls.Add(Me.XBCOM12)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.XBCOM11)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Controls.Add(Me.XBCOM10)
        Me.GroupBox15.Controls.Add(Me.Label21)
        Me.GroupBox15.Controls.Add(Me.XBCOM9)
        Me.GroupBox15.Controls.Add(Me.Label13)
        Me.GroupBox15.Controls.Add(Me.XBCOM8)
        Me.GroupBox15.Controls.Add(Me.Label12)
        Me.GroupBox15.Controls.Add(Me.XBCOM7)
        Me.GroupBox15.Controls.Add(Me.Label11)
        Me.GroupBox15.Controls.Add(Me.XBCOM6)
        Me.GroupBox15.Controls.Add(Me.Label10)
        Me.GroupBox15.Controls.Add(Me.XBCOM5)
        Me.GroupBox15.Controls.Add(Me.Label9)
        Me.GroupBox15.Controls.Add(Me.XBCOM4)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.XBCOM3)
        Me.GroupBox15.Controls.Add(Me.Label7)
        Me.GroupBox15.Controls.Add(Me.XBCOM2)
        Me.GroupBox15.Controls.Add(Me.Label6)
        Me.GroupBox15.Controls.Add(Me.XBCOM1)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 82)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(564, 229)
        Me.GroupBox15.TabIndex = 29
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "XBee COM Ports in Sequence (0=N/A)"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(330, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "32"
        'XBCOM32
        Me.XBCOM32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM32.Location = New System.Drawing.Point(349, 201)
        Me.XBCOM32.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM32.Name = "XBCOM32"
        Me.XBCOM32.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM32.TabIndex = 127
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(330, 177)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 126
        Me.Label22.Text = "31"
        'XBCOM31
        Me.XBCOM31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM31.Location = New System.Drawing.Point(349, 175)
        Me.XBCOM31.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM31.Name = "XBCOM31"
        Me.XBCOM31.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM31.TabIndex = 125
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(330, 151)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 124
        Me.Label23.Text = "30"
        'XBCOM30
        Me.XBCOM30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM30.Location = New System.Drawing.Point(349, 149)
        Me.XBCOM30.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM30.Name = "XBCOM30"
        Me.XBCOM30.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM30.TabIndex = 123
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(330, 125)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 122
        Me.Label24.Text = "29"
        'XBCOM29
        Me.XBCOM29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM29.Location = New System.Drawing.Point(349, 123)
        Me.XBCOM29.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM29.Name = "XBCOM29"
        Me.XBCOM29.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM29.TabIndex = 121
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(330, 99)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 120
        Me.Label25.Text = "28"
        'XBCOM28
        Me.XBCOM28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM28.Location = New System.Drawing.Point(349, 97)
        Me.XBCOM28.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM28.Name = "XBCOM28"
        Me.XBCOM28.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM28.TabIndex = 119
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(330, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "27"
        'XBCOM27
        Me.XBCOM27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM27.Location = New System.Drawing.Point(349, 71)
        Me.XBCOM27.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM27.Name = "XBCOM27"
        Me.XBCOM27.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM27.TabIndex = 117
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(330, 47)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 116
        Me.Label27.Text = "26"
        'XBCOM26
        Me.XBCOM26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM26.Location = New System.Drawing.Point(349, 45)
        Me.XBCOM26.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM26.Name = "XBCOM26"
        Me.XBCOM26.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM26.TabIndex = 115
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(330, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 114
        Me.Label28.Text = "25"
        'XBCOM25
        Me.XBCOM25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM25.Location = New System.Drawing.Point(349, 19)
        Me.XBCOM25.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM25.Name = "XBCOM25"
        Me.XBCOM25.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM25.TabIndex = 113
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(226, 203)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = "24"
        'XBCOM24
        Me.XBCOM24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM24.Location = New System.Drawing.Point(245, 201)
        Me.XBCOM24.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM24.Name = "XBCOM24"
        Me.XBCOM24.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM24.TabIndex = 111
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(226, 177)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 110
        Me.Label30.Text = "23"
        'XBCOM23
        Me.XBCOM23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM23.Location = New System.Drawing.Point(245, 175)
        Me.XBCOM23.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM23.Name = "XBCOM23"
        Me.XBCOM23.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM23.TabIndex = 109
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(226, 151)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 108
        Me.Label31.Text = "22"
        'XBCOM22
        Me.XBCOM22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM22.Location = New System.Drawing.Point(245, 149)
        Me.XBCOM22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM22.Name = "XBCOM22"
        Me.XBCOM22.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM22.TabIndex = 107
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(226, 125)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "21"
        'XBCOM21
        Me.XBCOM21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM21.Location = New System.Drawing.Point(245, 123)
        Me.XBCOM21.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM21.Name = "XBCOM21"
        Me.XBCOM21.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM21.TabIndex = 105
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(226, 99)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = "20"
        'XBCOM20
        Me.XBCOM20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM20.Location = New System.Drawing.Point(245, 97)
        Me.XBCOM20.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM20.Name = "XBCOM20"
        Me.XBCOM20.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM20.TabIndex = 103
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(226, 73)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "19"
        'XBCOM19
        Me.XBCOM19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM19.Location = New System.Drawing.Point(245, 71)
        Me.XBCOM19.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM19.Name = "XBCOM19"
        Me.XBCOM19.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM19.TabIndex = 101
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(226, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "18"
        'XBCOM18
        Me.XBCOM18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM18.Location = New System.Drawing.Point(245, 45)
        Me.XBCOM18.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM18.Name = "XBCOM18"
        Me.XBCOM18.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM18.TabIndex = 99
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(226, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 98
        Me.Label36.Text = "17"
        'XBCOM17
        Me.XBCOM17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM17.Location = New System.Drawing.Point(245, 19)
        Me.XBCOM17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM17.Name = "XBCOM17"
        Me.XBCOM17.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM17.TabIndex = 97
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(120, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "16"
        'XBCOM16
        Me.XBCOM16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM16.Location = New System.Drawing.Point(139, 201)
        Me.XBCOM16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM16.Name = "XBCOM16"
        Me.XBCOM16.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM16.TabIndex = 95
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(120, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "15"
        'XBCOM15
        Me.XBCOM15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM15.Location = New System.Drawing.Point(139, 175)
        Me.XBCOM15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM15.Name = "XBCOM15"
        Me.XBCOM15.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM15.TabIndex = 93
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(120, 151)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "14"
        'XBCOM14
        Me.XBCOM14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM14.Location = New System.Drawing.Point(139, 149)
        Me.XBCOM14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM14.Name = "XBCOM14"
        Me.XBCOM14.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM14.TabIndex = 91
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(120, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "13"
        'XBCOM13
        Me.XBCOM13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM13.Location = New System.Drawing.Point(139, 123)
        Me.XBCOM13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM13.Name = "XBCOM13"
        Me.XBCOM13.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM13.TabIndex = 89
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(120, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "12"
        'XBCOM12
        Me.XBCOM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM12.Location = New System.Drawing.Point(139, 97)
        Me.XBCOM12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM12.Name = "XBCOM12"
        Me.XBCOM12.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM12.TabIndex = 87
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(120, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "11"
        'XBCOM11
        Me.XBCOM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM11.Location = New System.Drawing.Point(139, 71)
        Me.XBCOM11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM11.Name = "XBCOM11"
        Me.XBCOM11.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM11.TabIndex = 85
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(120, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "10"
        'XBCOM10
        Me.XBCOM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM10.Location = New System.Drawing.Point(139, 45)
        Me.XBCOM10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM10.Name = "XBCOM10"
        Me.XBCOM10.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM10.TabIndex = 83
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(120, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "9"
        'XBCOM9
        Me.XBCOM9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM9.Location = New System.Drawing.Point(139, 19)
        Me.XBCOM9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM9.Name = "XBCOM9"
        Me.XBCOM9.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM9.TabIndex = 81
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "8"
        'XBCOM8
        Me.XBCOM8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM8.Location = New System.Drawing.Point(35, 201)
        Me.XBCOM8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM8.Name = "XBCOM8"
        Me.XBCOM8.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM8.TabIndex = 79
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "7"
        'XBCOM7
        Me.XBCOM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM7.Location = New System.Drawing.Point(35, 175)
        Me.XBCOM7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM7.Name = "XBCOM7"
        Me.XBCOM7.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM7.TabIndex = 77
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "6"
        'XBCOM6
        Me.XBCOM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM6.Location = New System.Drawing.Point(35, 149)
        Me.XBCOM6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM6.Name = "XBCOM6"
        Me.XBCOM6.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM6.TabIndex = 75
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "5"
        'XBCOM5
        Me.XBCOM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM5.Location = New System.Drawing.Point(35, 123)
        Me.XBCOM5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM5.Name = "XBCOM5"
        Me.XBCOM5.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM5.TabIndex = 73
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "4"
        'XBCOM4
        Me.XBCOM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM4.Location = New System.Drawing.Point(35, 97)
        Me.XBCOM4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM4.Name = "XBCOM4"
        Me.XBCOM4.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM4.TabIndex = 71
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "3"
        'XBCOM3
        Me.XBCOM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM3.Location = New System.Drawing.Point(35, 71)
        Me.XBCOM3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM3.Name = "XBCOM3"
        Me.XBCOM3.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM3.TabIndex = 69
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "2"
        'XBCOM2
        Me.XBCOM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM2.Location = New System.Drawing.Point(35, 45)
        Me.XBCOM2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM2.Name = "XBCOM2"
        Me.XBCOM2.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM2.TabIndex = 67
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "1"
        'XBCOM1
        Me.XBCOM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XBCOM1.Location = New System.Drawing.Point(35, 19)
        Me.XBCOM1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.XBCOM1.Name = "XBCOM1"
        Me.XBCOM1.Size = New System.Drawing.Size(51, 20)
        Me.XBCOM1.TabIndex = 65
        'txtProgrammer
        Me.txtProgrammer.Location = New System.Drawing.Point(138, 47)
        Me.txtProgrammer.Name = "txtProgrammer"
        Me.txtProgrammer.Size = New System.Drawing.Size(435, 20)
        Me.txtProgrammer.TabIndex = 28
        'txtFirmware
        Me.txtFirmware.Location = New System.Drawing.Point(138, 15)
        Me.txtFirmware.Name = "txtFirmware"
        Me.txtFirmware.Size = New System.Drawing.Size(435, 20)
        Me.txtFirmware.TabIndex = 27
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(870, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Setup ATMEL Programmers:"
        'chkDeleteAtmel
        Me.chkDeleteAtmel.Location = New System.Drawing.Point(872, 317)
        Me.chkDeleteAtmel.Name = "chkDeleteAtmel"
        Me.chkDeleteAtmel.Size = New System.Drawing.Size(149, 23)
        Me.chkDeleteAtmel.TabIndex = 24
        Me.chkDeleteAtmel.Text = "Delete Atmel ICE Programmer"
        Me.chkDeleteAtmel.UseVisualStyleBackColor = True
        'btnAddAtmel
        Me.btnAddAtmel.Location = New System.Drawing.Point(872, 294)
        Me.btnAddAtmel.Name = "btnAddAtmel"
        Me.btnAddAtmel.Size = New System.Drawing.Size(149, 23)
        Me.btnAddAtmel.TabIndex = 25
        Me.btnAddAtmel.Text = "Add Atmel ICE Programmer"
        Me.btnAddAtmel.UseVisualStyleBackColor = True
        'AtmelICESerialNumbers
        Me.AtmelICESerialNumbers.FormattingEnabled = True
        Me.AtmelICESerialNumbers.Location = New System.Drawing.Point(873, 37)
        Me.AtmelICESerialNumbers.Name = "AtmelICESerialNumbers"
        Me.AtmelICESerialNumbers.Size = New System.Drawing.Size(148, 251)
        Me.AtmelICESerialNumbers.TabIndex = 23
        'btnSave
        Me.btnSave.Location = New System.Drawing.Point(9, 317)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(250, 23)
        Me.btnSave.TabIndex = 21
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        'ExcludeScanPorts
        Me.ExcludeScanPorts.Location = New System.Drawing.Point(601, 317)
        Me.ExcludeScanPorts.Name = "ExcludeScanPorts"
        Me.ExcludeScanPorts.Size = New System.Drawing.Size(250, 23)
        Me.ExcludeScanPorts.TabIndex = 22
        Me.ExcludeScanPorts.Text = "Scan Ports"
        Me.ExcludeScanPorts.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(598, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(228, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Exclude the Following COM Ports from Testing:"
        'ExcludedUSBPorts
        Me.ExcludedUSBPorts.FormattingEnabled = True
        Me.ExcludedUSBPorts.Location = New System.Drawing.Point(601, 37)
        Me.ExcludedUSBPorts.Name = "ExcludedUSBPorts"
        Me.ExcludedUSBPorts.Size = New System.Drawing.Size(250, 274)
        Me.ExcludedUSBPorts.TabIndex = 19
        'SetProgrammerPath
        Me.SetProgrammerPath.Location = New System.Drawing.Point(9, 44)
        Me.SetProgrammerPath.Name = "SetProgrammerPath"
        Me.SetProgrammerPath.Size = New System.Drawing.Size(123, 23)
        Me.SetProgrammerPath.TabIndex = 18
        Me.SetProgrammerPath.Text = "Set Programmer Path"
        Me.SetProgrammerPath.UseVisualStyleBackColor = True
        'SetFirmwarePath
        Me.SetFirmwarePath.Location = New System.Drawing.Point(9, 15)
        Me.SetFirmwarePath.Name = "SetFirmwarePath"
        Me.SetFirmwarePath.Size = New System.Drawing.Size(123, 23)
        Me.SetFirmwarePath.TabIndex = 17
        Me.SetFirmwarePath.Text = "Set Firmware Path"
        Me.SetFirmwarePath.UseVisualStyleBackColor = True
        'Mirror
        Me.Mirror.BackColor = System.Drawing.SystemColors.Control
        Me.Mirror.Controls.Add(Me.GroupBox6)
        Me.Mirror.Controls.Add(Me.GroupBox5)
        Me.Mirror.Controls.Add(Me.GroupBox2)
        Me.Mirror.Controls.Add(Me.GroupBox4)
        Me.Mirror.Controls.Add(Me.GroupBox3)
        Me.Mirror.Controls.Add(Me.MirCGroup)
        Me.Mirror.Location = New System.Drawing.Point(4, 22)
        Me.Mirror.Name = "Mirror"
        Me.Mirror.Size = New System.Drawing.Size(1030, 355)
        Me.Mirror.TabIndex = 6
        Me.Mirror.Text = "Mirror"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Fusion_S3B_MirW_Receiver)
        Me.GroupBox6.Controls.Add(Me.MIRCC8x_S3B_MirW)
        Me.GroupBox6.Controls.Add(Me.MIRCC2x_S3B_MirW)
        Me.GroupBox6.Controls.Add(Me.MIRCC4x_S3B_MirW)
        Me.GroupBox6.Controls.Add(Me.MIRCC1x_S3B_MirW)
        Me.GroupBox6.Location = New System.Drawing.Point(688, 183)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(328, 162)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MirW Series Controllers S3B"
        'Fusion_S3B_MirW_Receiver
        Me.Fusion_S3B_MirW_Receiver.Location = New System.Drawing.Point(165, 121)
        Me.Fusion_S3B_MirW_Receiver.Name = "Fusion_S3B_MirW_Receiver"
        Me.Fusion_S3B_MirW_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.Fusion_S3B_MirW_Receiver.TabIndex = 9
        Me.Fusion_S3B_MirW_Receiver.Text = "MirW Receiver S3B"
        Me.Fusion_S3B_MirW_Receiver.UseVisualStyleBackColor = True
        'MIRCC8x_S3B_MirW
        Me.MIRCC8x_S3B_MirW.Location = New System.Drawing.Point(7, 121)
        Me.MIRCC8x_S3B_MirW.Name = "MIRCC8x_S3B_MirW"
        Me.MIRCC8x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC8x_S3B_MirW.TabIndex = 8
        Me.MIRCC8x_S3B_MirW.Text = "MIRCC8x S3B"
        Me.MIRCC8x_S3B_MirW.UseVisualStyleBackColor = True
        'MIRCC2x_S3B_MirW
        Me.MIRCC2x_S3B_MirW.Location = New System.Drawing.Point(7, 54)
        Me.MIRCC2x_S3B_MirW.Name = "MIRCC2x_S3B_MirW"
        Me.MIRCC2x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC2x_S3B_MirW.TabIndex = 7
        Me.MIRCC2x_S3B_MirW.Text = "MIRCC2x S3B"
        Me.MIRCC2x_S3B_MirW.UseVisualStyleBackColor = True
        'MIRCC4x_S3B_MirW
        Me.MIRCC4x_S3B_MirW.Location = New System.Drawing.Point(7, 87)
        Me.MIRCC4x_S3B_MirW.Name = "MIRCC4x_S3B_MirW"
        Me.MIRCC4x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC4x_S3B_MirW.TabIndex = 6
        Me.MIRCC4x_S3B_MirW.Text = "MIRCC4x S3B"
        Me.MIRCC4x_S3B_MirW.UseVisualStyleBackColor = True
        'MIRCC1x_S3B_MirW
        Me.MIRCC1x_S3B_MirW.Location = New System.Drawing.Point(7, 19)
        Me.MIRCC1x_S3B_MirW.Name = "MIRCC1x_S3B_MirW"
        Me.MIRCC1x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC1x_S3B_MirW.TabIndex = 5
        Me.MIRCC1x_S3B_MirW.Text = "MIRCC1x S3B"
        Me.MIRCC1x_S3B_MirW.UseVisualStyleBackColor = True
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.MirM_Inputs)
        Me.GroupBox5.Controls.Add(Me.MirCCR8x_802154)
        Me.GroupBox5.Controls.Add(Me.MirCCR2x_802154)
        Me.GroupBox5.Controls.Add(Me.MirCCR4x_802154)
        Me.GroupBox5.Controls.Add(Me.MirCCR1x_802154)
        Me.GroupBox5.Location = New System.Drawing.Point(354, 183)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(328, 162)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "MirM Series Controllers"
        'MirM_Inputs
        Me.MirM_Inputs.Location = New System.Drawing.Point(165, 121)
        Me.MirM_Inputs.Name = "MirM_Inputs"
        Me.MirM_Inputs.Size = New System.Drawing.Size(152, 28)
        Me.MirM_Inputs.TabIndex = 9
        Me.MirM_Inputs.Text = "MIRM Inputs 802154"
        Me.MirM_Inputs.UseVisualStyleBackColor = True
        'MirCCR8x_802154
        Me.MirCCR8x_802154.Location = New System.Drawing.Point(7, 121)
        Me.MirCCR8x_802154.Name = "MirCCR8x_802154"
        Me.MirCCR8x_802154.Size = New System.Drawing.Size(152, 28)
        Me.MirCCR8x_802154.TabIndex = 8
        Me.MirCCR8x_802154.Text = "MIRCR8x 802154"
        Me.MirCCR8x_802154.UseVisualStyleBackColor = True
        'MirCCR2x_802154
        Me.MirCCR2x_802154.Location = New System.Drawing.Point(7, 53)
        Me.MirCCR2x_802154.Name = "MirCCR2x_802154"
        Me.MirCCR2x_802154.Size = New System.Drawing.Size(152, 28)
        Me.MirCCR2x_802154.TabIndex = 7
        Me.MirCCR2x_802154.Text = "MIRCR2x 802154"
        Me.MirCCR2x_802154.UseVisualStyleBackColor = True
        'MirCCR4x_802154
        Me.MirCCR4x_802154.Location = New System.Drawing.Point(7, 87)
        Me.MirCCR4x_802154.Name = "MirCCR4x_802154"
        Me.MirCCR4x_802154.Size = New System.Drawing.Size(152, 28)
        Me.MirCCR4x_802154.TabIndex = 6
        Me.MirCCR4x_802154.Text = "MIRCR4x 802154"
        Me.MirCCR4x_802154.UseVisualStyleBackColor = True
        'MirCCR1x_802154
        Me.MirCCR1x_802154.Location = New System.Drawing.Point(7, 19)
        Me.MirCCR1x_802154.Name = "MirCCR1x_802154"
        Me.MirCCR1x_802154.Size = New System.Drawing.Size(152, 28)
        Me.MirCCR1x_802154.TabIndex = 5
        Me.MirCCR1x_802154.Text = "MIRCR1x 802154"
        Me.MirCCR1x_802154.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.MirXR8x_Wired)
        Me.GroupBox2.Controls.Add(Me.MirXR2x_Wired)
        Me.GroupBox2.Controls.Add(Me.MirXR4x_Wired)
        Me.GroupBox2.Controls.Add(Me.MirXR1x_Wired)
        Me.GroupBox2.Controls.Add(Me.MirXR8x_Ethernet)
        Me.GroupBox2.Controls.Add(Me.MirXR2x_Ethernet)
        Me.GroupBox2.Controls.Add(Me.MirXR4x_Ethernet)
        Me.GroupBox2.Controls.Add(Me.MirXR1x_Ethernet)
        Me.GroupBox2.Controls.Add(Me.MirXR8x_S3B)
        Me.GroupBox2.Controls.Add(Me.MirXR2x_S3B)
        Me.GroupBox2.Controls.Add(Me.MirXR4x_S3B)
        Me.GroupBox2.Controls.Add(Me.MirXR1x_S3B)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 162)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MirX Series Controllers"
        'MirXR8x_Wired
        Me.MirXR8x_Wired.Location = New System.Drawing.Point(225, 121)
        Me.MirXR8x_Wired.Name = "MirXR8x_Wired"
        Me.MirXR8x_Wired.Size = New System.Drawing.Size(95, 28)
        Me.MirXR8x_Wired.TabIndex = 16
        Me.MirXR8x_Wired.Text = "MIRXR8x Wired"
        Me.MirXR8x_Wired.UseVisualStyleBackColor = True
        'MirXR2x_Wired
        Me.MirXR2x_Wired.Location = New System.Drawing.Point(225, 53)
        Me.MirXR2x_Wired.Name = "MirXR2x_Wired"
        Me.MirXR2x_Wired.Size = New System.Drawing.Size(95, 28)
        Me.MirXR2x_Wired.TabIndex = 15
        Me.MirXR2x_Wired.Text = "MIRXR2x Wired"
        Me.MirXR2x_Wired.UseVisualStyleBackColor = True
        'MirXR4x_Wired
        Me.MirXR4x_Wired.Location = New System.Drawing.Point(225, 87)
        Me.MirXR4x_Wired.Name = "MirXR4x_Wired"
        Me.MirXR4x_Wired.Size = New System.Drawing.Size(95, 28)
        Me.MirXR4x_Wired.TabIndex = 14
        Me.MirXR4x_Wired.Text = "MIRXR4x Wired"
        Me.MirXR4x_Wired.UseVisualStyleBackColor = True
        'MirXR1x_Wired
        Me.MirXR1x_Wired.Location = New System.Drawing.Point(225, 19)
        Me.MirXR1x_Wired.Name = "MirXR1x_Wired"
        Me.MirXR1x_Wired.Size = New System.Drawing.Size(95, 28)
        Me.MirXR1x_Wired.TabIndex = 13
        Me.MirXR1x_Wired.Text = "MIRXR1x Wired"
        Me.MirXR1x_Wired.UseVisualStyleBackColor = True
        'MirXR8x_Ethernet
        Me.MirXR8x_Ethernet.Location = New System.Drawing.Point(110, 120)
        Me.MirXR8x_Ethernet.Name = "MirXR8x_Ethernet"
        Me.MirXR8x_Ethernet.Size = New System.Drawing.Size(108, 28)
        Me.MirXR8x_Ethernet.TabIndex = 12
        Me.MirXR8x_Ethernet.Text = "MIRXR8x Ethernet"
        Me.MirXR8x_Ethernet.UseVisualStyleBackColor = True
        'MirXR2x_Ethernet
        Me.MirXR2x_Ethernet.Location = New System.Drawing.Point(110, 52)
        Me.MirXR2x_Ethernet.Name = "MirXR2x_Ethernet"
        Me.MirXR2x_Ethernet.Size = New System.Drawing.Size(108, 28)
        Me.MirXR2x_Ethernet.TabIndex = 11
        Me.MirXR2x_Ethernet.Text = "MIRXR2x Ethernet"
        Me.MirXR2x_Ethernet.UseVisualStyleBackColor = True
        'MirXR4x_Ethernet
        Me.MirXR4x_Ethernet.Location = New System.Drawing.Point(110, 86)
        Me.MirXR4x_Ethernet.Name = "MirXR4x_Ethernet"
        Me.MirXR4x_Ethernet.Size = New System.Drawing.Size(108, 28)
        Me.MirXR4x_Ethernet.TabIndex = 10
        Me.MirXR4x_Ethernet.Text = "MIRXR4x Ethernet"
        Me.MirXR4x_Ethernet.UseVisualStyleBackColor = True
        'MirXR1x_Ethernet
        Me.MirXR1x_Ethernet.Location = New System.Drawing.Point(110, 18)
        Me.MirXR1x_Ethernet.Name = "MirXR1x_Ethernet"
        Me.MirXR1x_Ethernet.Size = New System.Drawing.Size(108, 28)
        Me.MirXR1x_Ethernet.TabIndex = 9
        Me.MirXR1x_Ethernet.Text = "MIRXR1x Ethernet"
        Me.MirXR1x_Ethernet.UseVisualStyleBackColor = True
        'MirXR8x_S3B
        Me.MirXR8x_S3B.Location = New System.Drawing.Point(7, 121)
        Me.MirXR8x_S3B.Name = "MirXR8x_S3B"
        Me.MirXR8x_S3B.Size = New System.Drawing.Size(95, 28)
        Me.MirXR8x_S3B.TabIndex = 8
        Me.MirXR8x_S3B.Text = "MIRXR8x S3B"
        Me.MirXR8x_S3B.UseVisualStyleBackColor = True
        'MirXR2x_S3B
        Me.MirXR2x_S3B.Location = New System.Drawing.Point(7, 53)
        Me.MirXR2x_S3B.Name = "MirXR2x_S3B"
        Me.MirXR2x_S3B.Size = New System.Drawing.Size(95, 28)
        Me.MirXR2x_S3B.TabIndex = 7
        Me.MirXR2x_S3B.Text = "MIRXR2x S3B"
        Me.MirXR2x_S3B.UseVisualStyleBackColor = True
        'MirXR4x_S3B
        Me.MirXR4x_S3B.Location = New System.Drawing.Point(7, 87)
        Me.MirXR4x_S3B.Name = "MirXR4x_S3B"
        Me.MirXR4x_S3B.Size = New System.Drawing.Size(95, 28)
        Me.MirXR4x_S3B.TabIndex = 6
        Me.MirXR4x_S3B.Text = "MIRXR4x S3B"
        Me.MirXR4x_S3B.UseVisualStyleBackColor = True
        'MirXR1x_S3B
        Me.MirXR1x_S3B.Location = New System.Drawing.Point(7, 19)
        Me.MirXR1x_S3B.Name = "MirXR1x_S3B"
        Me.MirXR1x_S3B.Size = New System.Drawing.Size(95, 28)
        Me.MirXR1x_S3B.TabIndex = 5
        Me.MirXR1x_S3B.Text = "MIRXR1x S3B"
        Me.MirXR1x_S3B.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.MirCR8x_Wired_Receiver)
        Me.GroupBox4.Controls.Add(Me.MirCR2x_Wired_Receiver)
        Me.GroupBox4.Controls.Add(Me.MirCR4x_Wired_Receiver)
        Me.GroupBox4.Controls.Add(Me.MirCR1x_Wired_Receiver)
        Me.GroupBox4.Controls.Add(Me.MirCC8x_Wired_Sender)
        Me.GroupBox4.Controls.Add(Me.MirCC2x_Wired_Sender)
        Me.GroupBox4.Controls.Add(Me.MirCC4x_Wired_Sender)
        Me.GroupBox4.Controls.Add(Me.MirCC1x_Wired_Sender)
        Me.GroupBox4.Location = New System.Drawing.Point(688, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 162)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "MirC Series Controllers Wired"
        'MirCR8x_Wired_Receiver
        Me.MirCR8x_Wired_Receiver.Location = New System.Drawing.Point(165, 121)
        Me.MirCR8x_Wired_Receiver.Name = "MirCR8x_Wired_Receiver"
        Me.MirCR8x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR8x_Wired_Receiver.TabIndex = 12
        Me.MirCR8x_Wired_Receiver.Text = "MIRCR8x Wired Receiver"
        Me.MirCR8x_Wired_Receiver.UseVisualStyleBackColor = True
        'MirCR2x_Wired_Receiver
        Me.MirCR2x_Wired_Receiver.Location = New System.Drawing.Point(165, 53)
        Me.MirCR2x_Wired_Receiver.Name = "MirCR2x_Wired_Receiver"
        Me.MirCR2x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR2x_Wired_Receiver.TabIndex = 11
        Me.MirCR2x_Wired_Receiver.Text = "MIRCR2x Wired Receiver"
        Me.MirCR2x_Wired_Receiver.UseVisualStyleBackColor = True
        'MirCR4x_Wired_Receiver
        Me.MirCR4x_Wired_Receiver.Location = New System.Drawing.Point(165, 87)
        Me.MirCR4x_Wired_Receiver.Name = "MirCR4x_Wired_Receiver"
        Me.MirCR4x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR4x_Wired_Receiver.TabIndex = 10
        Me.MirCR4x_Wired_Receiver.Text = "MIRCR4x Wired Receiver"
        Me.MirCR4x_Wired_Receiver.UseVisualStyleBackColor = True
        'MirCR1x_Wired_Receiver
        Me.MirCR1x_Wired_Receiver.Location = New System.Drawing.Point(165, 19)
        Me.MirCR1x_Wired_Receiver.Name = "MirCR1x_Wired_Receiver"
        Me.MirCR1x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR1x_Wired_Receiver.TabIndex = 9
        Me.MirCR1x_Wired_Receiver.Text = "MIRCR1x Wired Receiver"
        Me.MirCR1x_Wired_Receiver.UseVisualStyleBackColor = True
        'MirCC8x_Wired_Sender
        Me.MirCC8x_Wired_Sender.Location = New System.Drawing.Point(7, 121)
        Me.MirCC8x_Wired_Sender.Name = "MirCC8x_Wired_Sender"
        Me.MirCC8x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC8x_Wired_Sender.TabIndex = 8
        Me.MirCC8x_Wired_Sender.Text = "MIRCC8x Wired Sender"
        Me.MirCC8x_Wired_Sender.UseVisualStyleBackColor = True
        'MirCC2x_Wired_Sender
        Me.MirCC2x_Wired_Sender.Location = New System.Drawing.Point(7, 53)
        Me.MirCC2x_Wired_Sender.Name = "MirCC2x_Wired_Sender"
        Me.MirCC2x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC2x_Wired_Sender.TabIndex = 7
        Me.MirCC2x_Wired_Sender.Text = "MIRCC2x Wired Sender"
        Me.MirCC2x_Wired_Sender.UseVisualStyleBackColor = True
        'MirCC4x_Wired_Sender
        Me.MirCC4x_Wired_Sender.Location = New System.Drawing.Point(7, 87)
        Me.MirCC4x_Wired_Sender.Name = "MirCC4x_Wired_Sender"
        Me.MirCC4x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC4x_Wired_Sender.TabIndex = 6
        Me.MirCC4x_Wired_Sender.Text = "MIRCC4x Wired Sender"
        Me.MirCC4x_Wired_Sender.UseVisualStyleBackColor = True
        'MirCC1x_Wired_Sender
        Me.MirCC1x_Wired_Sender.Location = New System.Drawing.Point(7, 19)
        Me.MirCC1x_Wired_Sender.Name = "MirCC1x_Wired_Sender"
        Me.MirCC1x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC1x_Wired_Sender.TabIndex = 5
        Me.MirCC1x_Wired_Sender.Text = "MIRCC1x Wired Sender"
        Me.MirCC1x_Wired_Sender.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.MirCR8x_Ethernet_Receiver)
        Me.GroupBox3.Controls.Add(Me.MirCR2x_Ethernet_Receiver)
        Me.GroupBox3.Controls.Add(Me.MirCR1x_Ethernet_Receiver)
        Me.GroupBox3.Controls.Add(Me.MirCR4x_Ethernet_Receiver)
        Me.GroupBox3.Controls.Add(Me.MirCC8x_Etherent_Sender)
        Me.GroupBox3.Controls.Add(Me.MirCC2x_Etherent_Sender)
        Me.GroupBox3.Controls.Add(Me.MirCC4x_Etherent_Sender)
        Me.GroupBox3.Controls.Add(Me.MirCC1x_Etherent_Sender)
        Me.GroupBox3.Location = New System.Drawing.Point(354, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 162)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "MirC Series Controllers Ethernet"
        'MirCR8x_Ethernet_Receiver
        Me.MirCR8x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 121)
        Me.MirCR8x_Ethernet_Receiver.Name = "MirCR8x_Ethernet_Receiver"
        Me.MirCR8x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR8x_Ethernet_Receiver.TabIndex = 12
        Me.MirCR8x_Ethernet_Receiver.Text = "MIRCR8x Ethernet Receiver"
        Me.MirCR8x_Ethernet_Receiver.UseVisualStyleBackColor = True
        'MirCR2x_Ethernet_Receiver
        Me.MirCR2x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 53)
        Me.MirCR2x_Ethernet_Receiver.Name = "MirCR2x_Ethernet_Receiver"
        Me.MirCR2x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR2x_Ethernet_Receiver.TabIndex = 11
        Me.MirCR2x_Ethernet_Receiver.Text = "MIRCR2x Ethernet Receiver"
        Me.MirCR2x_Ethernet_Receiver.UseVisualStyleBackColor = True
        'MirCR1x_Ethernet_Receiver
        Me.MirCR1x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 19)
        Me.MirCR1x_Ethernet_Receiver.Name = "MirCR1x_Ethernet_Receiver"
        Me.MirCR1x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR1x_Ethernet_Receiver.TabIndex = 9
        Me.MirCR1x_Ethernet_Receiver.Text = "MIRCR1x Ethernet Receiver"
        Me.MirCR1x_Ethernet_Receiver.UseVisualStyleBackColor = True
        'MirCR4x_Ethernet_Receiver
        Me.MirCR4x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 87)
        Me.MirCR4x_Ethernet_Receiver.Name = "MirCR4x_Ethernet_Receiver"
        Me.MirCR4x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR4x_Ethernet_Receiver.TabIndex = 10
        Me.MirCR4x_Ethernet_Receiver.Text = "MIRCR4x Ethernet Receiver"
        Me.MirCR4x_Ethernet_Receiver.UseVisualStyleBackColor = True
        'MirCC8x_Etherent_Sender
        Me.MirCC8x_Etherent_Sender.Location = New System.Drawing.Point(7, 121)
        Me.MirCC8x_Etherent_Sender.Name = "MirCC8x_Etherent_Sender"
        Me.MirCC8x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC8x_Etherent_Sender.TabIndex = 8
        Me.MirCC8x_Etherent_Sender.Text = "MIRCC8x Ethernet Sender"
        Me.MirCC8x_Etherent_Sender.UseVisualStyleBackColor = True
        'MirCC2x_Etherent_Sender
        Me.MirCC2x_Etherent_Sender.Location = New System.Drawing.Point(7, 53)
        Me.MirCC2x_Etherent_Sender.Name = "MirCC2x_Etherent_Sender"
        Me.MirCC2x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC2x_Etherent_Sender.TabIndex = 7
        Me.MirCC2x_Etherent_Sender.Text = "MIRCC2x Ethernet Sender"
        Me.MirCC2x_Etherent_Sender.UseVisualStyleBackColor = True
        'MirCC4x_Etherent_Sender
        Me.MirCC4x_Etherent_Sender.Location = New System.Drawing.Point(7, 87)
        Me.MirCC4x_Etherent_Sender.Name = "MirCC4x_Etherent_Sender"
        Me.MirCC4x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC4x_Etherent_Sender.TabIndex = 6
        Me.MirCC4x_Etherent_Sender.Text = "MIRCC4x Ethernet Sender"
        Me.MirCC4x_Etherent_Sender.UseVisualStyleBackColor = True
        'MirCC1x_Etherent_Sender
        Me.MirCC1x_Etherent_Sender.Location = New System.Drawing.Point(7, 19)
        Me.MirCC1x_Etherent_Sender.Name = "MirCC1x_Etherent_Sender"
        Me.MirCC1x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MirCC1x_Etherent_Sender.TabIndex = 5
        Me.MirCC1x_Etherent_Sender.Text = "MIRCC1x Ethernet Sender"
        Me.MirCC1x_Etherent_Sender.UseVisualStyleBackColor = True
        'MirCGroup
        Me.MirCGroup.Controls.Add(Me.MirCR8x_S3B_Receiver)
        Me.MirCGroup.Controls.Add(Me.MirCR2x_S3B_Receiver)
        Me.MirCGroup.Controls.Add(Me.MirCR4x_S3B_Receiver)
        Me.MirCGroup.Controls.Add(Me.MirCR1x_S3B_Receiver)
        Me.MirCGroup.Controls.Add(Me.MIRCC8x_S3B_Sender)
        Me.MirCGroup.Controls.Add(Me.MIRCC2x_S3B_Sender)
        Me.MirCGroup.Controls.Add(Me.MIRCC4x_S3B_Sender)
        Me.MirCGroup.Controls.Add(Me.MIRCC1x_S3B_Sender)
        Me.MirCGroup.Location = New System.Drawing.Point(16, 15)
        Me.MirCGroup.Name = "MirCGroup"
        Me.MirCGroup.Size = New System.Drawing.Size(328, 162)
        Me.MirCGroup.TabIndex = 10
        Me.MirCGroup.TabStop = False
        Me.MirCGroup.Text = "MirC Series Controllers S3B"
        'MirCR8x_S3B_Receiver
        Me.MirCR8x_S3B_Receiver.Location = New System.Drawing.Point(165, 121)
        Me.MirCR8x_S3B_Receiver.Name = "MirCR8x_S3B_Receiver"
        Me.MirCR8x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR8x_S3B_Receiver.TabIndex = 12
        Me.MirCR8x_S3B_Receiver.Text = "MIRCR8x S3B Receiver"
        Me.MirCR8x_S3B_Receiver.UseVisualStyleBackColor = True
        'MirCR2x_S3B_Receiver
        Me.MirCR2x_S3B_Receiver.Location = New System.Drawing.Point(165, 53)
        Me.MirCR2x_S3B_Receiver.Name = "MirCR2x_S3B_Receiver"
        Me.MirCR2x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR2x_S3B_Receiver.TabIndex = 11
        Me.MirCR2x_S3B_Receiver.Text = "MIRCR2x S3B Receiver"
        Me.MirCR2x_S3B_Receiver.UseVisualStyleBackColor = True
        'MirCR4x_S3B_Receiver
        Me.MirCR4x_S3B_Receiver.Location = New System.Drawing.Point(165, 87)
        Me.MirCR4x_S3B_Receiver.Name = "MirCR4x_S3B_Receiver"
        Me.MirCR4x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR4x_S3B_Receiver.TabIndex = 10
        Me.MirCR4x_S3B_Receiver.Text = "MIRCR4x S3B Receiver"
        Me.MirCR4x_S3B_Receiver.UseVisualStyleBackColor = True
        'MirCR1x_S3B_Receiver
        Me.MirCR1x_S3B_Receiver.Location = New System.Drawing.Point(165, 19)
        Me.MirCR1x_S3B_Receiver.Name = "MirCR1x_S3B_Receiver"
        Me.MirCR1x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
        Me.MirCR1x_S3B_Receiver.TabIndex = 9
        Me.MirCR1x_S3B_Receiver.Text = "MIRCR1x S3B Receiver"
        Me.MirCR1x_S3B_Receiver.UseVisualStyleBackColor = True
        'MIRCC8x_S3B_Sender
        Me.MIRCC8x_S3B_Sender.Location = New System.Drawing.Point(7, 121)
        Me.MIRCC8x_S3B_Sender.Name = "MIRCC8x_S3B_Sender"
        Me.MIRCC8x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC8x_S3B_Sender.TabIndex = 8
        Me.MIRCC8x_S3B_Sender.Text = "MIRCC8x S3B Sender"
        Me.MIRCC8x_S3B_Sender.UseVisualStyleBackColor = True
        'MIRCC2x_S3B_Sender
        Me.MIRCC2x_S3B_Sender.Location = New System.Drawing.Point(7, 53)
        Me.MIRCC2x_S3B_Sender.Name = "MIRCC2x_S3B_Sender"
        Me.MIRCC2x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC2x_S3B_Sender.TabIndex = 7
        Me.MIRCC2x_S3B_Sender.Text = "MIRCC2x S3B Sender"
        Me.MIRCC2x_S3B_Sender.UseVisualStyleBackColor = True
        'MIRCC4x_S3B_Sender
        Me.MIRCC4x_S3B_Sender.Location = New System.Drawing.Point(7, 87)
        Me.MIRCC4x_S3B_Sender.Name = "MIRCC4x_S3B_Sender"
        Me.MIRCC4x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC4x_S3B_Sender.TabIndex = 6
        Me.MIRCC4x_S3B_Sender.Text = "MIRCC4x S3B Sender"
        Me.MIRCC4x_S3B_Sender.UseVisualStyleBackColor = True
        'MIRCC1x_S3B_Sender
        Me.MIRCC1x_S3B_Sender.Location = New System.Drawing.Point(7, 19)
        Me.MIRCC1x_S3B_Sender.Name = "MIRCC1x_S3B_Sender"
        Me.MIRCC1x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
        Me.MIRCC1x_S3B_Sender.TabIndex = 5
        Me.MIRCC1x_S3B_Sender.Text = "MIRCC1x S3B Sender"
        Me.MIRCC1x_S3B_Sender.UseVisualStyleBackColor = True
        'ProXR
        Me.ProXR.BackColor = System.Drawing.SystemColors.Control
        Me.ProXR.Controls.Add(Me.ProXRLite_Group)
        Me.ProXR.Controls.Add(Me.ProXR_Group)
        Me.ProXR.Location = New System.Drawing.Point(4, 22)
        Me.ProXR.Name = "ProXR"
        Me.ProXR.Size = New System.Drawing.Size(1030, 355)
        Me.ProXR.TabIndex = 13
        Me.ProXR.Text = "ProXR"
        'ProXRLite_Group
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_ZigBee)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_ZigBee)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_ZigBee)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_ZigBee)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_WiFi)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_WiFi)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_WiFi)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_WiFi)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_WebI)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_WebI)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_WebI)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_WebI)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_RS485)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_RS485)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_RS485)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_RS485)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_RS232)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_RS232)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_RS232)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_RS232)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_Ethernet)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_Ethernet)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_Ethernet)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_Ethernet)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_802154)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_802154)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_802154)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_802154)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_Bluetooth)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_Bluetooth)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_Bluetooth)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_Bluetooth)
        Me.ProXRLite_Group.Controls.Add(Me.R8xPL_USB)
        Me.ProXRLite_Group.Controls.Add(Me.R4xPL_USB)
        Me.ProXRLite_Group.Controls.Add(Me.R2xPL_USB)
        Me.ProXRLite_Group.Controls.Add(Me.R1xPL_USB)
        Me.ProXRLite_Group.Location = New System.Drawing.Point(13, 7)
        Me.ProXRLite_Group.Name = "ProXRLite_Group"
        Me.ProXRLite_Group.Size = New System.Drawing.Size(586, 334)
        Me.ProXRLite_Group.TabIndex = 8
        Me.ProXRLite_Group.TabStop = False
        Me.ProXRLite_Group.Text = "ProXR Lite Series Controllers"
        'R8xPL_ZigBee
        Me.R8xPL_ZigBee.Location = New System.Drawing.Point(439, 267)
        Me.R8xPL_ZigBee.Name = "R8xPL_ZigBee"
        Me.R8xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_ZigBee.TabIndex = 40
        Me.R8xPL_ZigBee.Text = "R8xPL_ZigBee"
        Me.R8xPL_ZigBee.UseVisualStyleBackColor = True
        'R4xPL_ZigBee
        Me.R4xPL_ZigBee.Location = New System.Drawing.Point(295, 267)
        Me.R4xPL_ZigBee.Name = "R4xPL_ZigBee"
        Me.R4xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_ZigBee.TabIndex = 39
        Me.R4xPL_ZigBee.Text = "R4xPL ZigBee"
        Me.R4xPL_ZigBee.UseVisualStyleBackColor = True
        'R2xPL_ZigBee
        Me.R2xPL_ZigBee.Location = New System.Drawing.Point(151, 267)
        Me.R2xPL_ZigBee.Name = "R2xPL_ZigBee"
        Me.R2xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_ZigBee.TabIndex = 38
        Me.R2xPL_ZigBee.Text = "R2xPL ZigBee"
        Me.R2xPL_ZigBee.UseVisualStyleBackColor = True
        'R1xPL_ZigBee
        Me.R1xPL_ZigBee.Location = New System.Drawing.Point(7, 267)
        Me.R1xPL_ZigBee.Name = "R1xPL_ZigBee"
        Me.R1xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_ZigBee.TabIndex = 37
        Me.R1xPL_ZigBee.Text = "R1xPL ZigBee"
        Me.R1xPL_ZigBee.UseVisualStyleBackColor = True
        'R8xPL_WiFi
        Me.R8xPL_WiFi.Location = New System.Drawing.Point(439, 236)
        Me.R8xPL_WiFi.Name = "R8xPL_WiFi"
        Me.R8xPL_WiFi.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_WiFi.TabIndex = 36
        Me.R8xPL_WiFi.Text = "R8xPL_WiFi"
        Me.R8xPL_WiFi.UseVisualStyleBackColor = True
        'R4xPL_WiFi
        Me.R4xPL_WiFi.Location = New System.Drawing.Point(295, 236)
        Me.R4xPL_WiFi.Name = "R4xPL_WiFi"
        Me.R4xPL_WiFi.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_WiFi.TabIndex = 35
        Me.R4xPL_WiFi.Text = "R4xPL WiFi"
        Me.R4xPL_WiFi.UseVisualStyleBackColor = True
        'R2xPL_WiFi
        Me.R2xPL_WiFi.Location = New System.Drawing.Point(151, 236)
        Me.R2xPL_WiFi.Name = "R2xPL_WiFi"
        Me.R2xPL_WiFi.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_WiFi.TabIndex = 34
        Me.R2xPL_WiFi.Text = "R2xPL_WiFi"
        Me.R2xPL_WiFi.UseVisualStyleBackColor = True
        'R1xPL_WiFi
        Me.R1xPL_WiFi.Location = New System.Drawing.Point(7, 236)
        Me.R1xPL_WiFi.Name = "R1xPL_WiFi"
        Me.R1xPL_WiFi.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_WiFi.TabIndex = 33
        Me.R1xPL_WiFi.Text = "R1xPL WiFi"
        Me.R1xPL_WiFi.UseVisualStyleBackColor = True
        'R8xPL_WebI
        Me.R8xPL_WebI.Location = New System.Drawing.Point(439, 205)
        Me.R8xPL_WebI.Name = "R8xPL_WebI"
        Me.R8xPL_WebI.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_WebI.TabIndex = 32
        Me.R8xPL_WebI.Text = "R8xPL_WebI"
        Me.R8xPL_WebI.UseVisualStyleBackColor = True
        'R4xPL_WebI
        Me.R4xPL_WebI.Location = New System.Drawing.Point(295, 205)
        Me.R4xPL_WebI.Name = "R4xPL_WebI"
        Me.R4xPL_WebI.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_WebI.TabIndex = 31
        Me.R4xPL_WebI.Text = "R4xPL WebI"
        Me.R4xPL_WebI.UseVisualStyleBackColor = True
        'R2xPL_WebI
        Me.R2xPL_WebI.Location = New System.Drawing.Point(151, 205)
        Me.R2xPL_WebI.Name = "R2xPL_WebI"
        Me.R2xPL_WebI.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_WebI.TabIndex = 30
        Me.R2xPL_WebI.Text = "R2xPL_WebI"
        Me.R2xPL_WebI.UseVisualStyleBackColor = True
        'R1xPL_WebI
        Me.R1xPL_WebI.Location = New System.Drawing.Point(7, 205)
        Me.R1xPL_WebI.Name = "R1xPL_WebI"
        Me.R1xPL_WebI.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_WebI.TabIndex = 29
        Me.R1xPL_WebI.Text = "R1xPL WebI"
        Me.R1xPL_WebI.UseVisualStyleBackColor = True
        'R8xPL_RS485
        Me.R8xPL_RS485.Location = New System.Drawing.Point(439, 174)
        Me.R8xPL_RS485.Name = "R8xPL_RS485"
        Me.R8xPL_RS485.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_RS485.TabIndex = 28
        Me.R8xPL_RS485.Text = "R8xPL RS485"
        Me.R8xPL_RS485.UseVisualStyleBackColor = True
        'R4xPL_RS485
        Me.R4xPL_RS485.Location = New System.Drawing.Point(295, 174)
        Me.R4xPL_RS485.Name = "R4xPL_RS485"
        Me.R4xPL_RS485.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_RS485.TabIndex = 27
        Me.R4xPL_RS485.Text = "R4xPL RS485"
        Me.R4xPL_RS485.UseVisualStyleBackColor = True
        'R2xPL_RS485
        Me.R2xPL_RS485.Location = New System.Drawing.Point(151, 174)
        Me.R2xPL_RS485.Name = "R2xPL_RS485"
        Me.R2xPL_RS485.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_RS485.TabIndex = 26
        Me.R2xPL_RS485.Text = "R2xPL RS485"
        Me.R2xPL_RS485.UseVisualStyleBackColor = True
        'R1xPL_RS485
        Me.R1xPL_RS485.Location = New System.Drawing.Point(7, 174)
        Me.R1xPL_RS485.Name = "R1xPL_RS485"
        Me.R1xPL_RS485.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_RS485.TabIndex = 25
        Me.R1xPL_RS485.Text = "R1xPL RS485"
        Me.R1xPL_RS485.UseVisualStyleBackColor = True
        'R8xPL_RS232
        Me.R8xPL_RS232.Location = New System.Drawing.Point(439, 143)
        Me.R8xPL_RS232.Name = "R8xPL_RS232"
        Me.R8xPL_RS232.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_RS232.TabIndex = 24
        Me.R8xPL_RS232.Text = "R8xPL RS232"
        Me.R8xPL_RS232.UseVisualStyleBackColor = True
        'R4xPL_RS232
        Me.R4xPL_RS232.Location = New System.Drawing.Point(295, 143)
        Me.R4xPL_RS232.Name = "R4xPL_RS232"
        Me.R4xPL_RS232.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_RS232.TabIndex = 23
        Me.R4xPL_RS232.Text = "R4xPL RS232"
        Me.R4xPL_RS232.UseVisualStyleBackColor = True
        'R2xPL_RS232
        Me.R2xPL_RS232.Location = New System.Drawing.Point(151, 143)
        Me.R2xPL_RS232.Name = "R2xPL_RS232"
        Me.R2xPL_RS232.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_RS232.TabIndex = 22
        Me.R2xPL_RS232.Text = "R2xPL RS232"
        Me.R2xPL_RS232.UseVisualStyleBackColor = True
        'R1xPL_RS232
        Me.R1xPL_RS232.Location = New System.Drawing.Point(7, 143)
        Me.R1xPL_RS232.Name = "R1xPL_RS232"
        Me.R1xPL_RS232.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_RS232.TabIndex = 21
        Me.R1xPL_RS232.Text = "R1xPL RS232"
        Me.R1xPL_RS232.UseVisualStyleBackColor = True
        'R8xPL_Ethernet
        Me.R8xPL_Ethernet.Location = New System.Drawing.Point(439, 112)
        Me.R8xPL_Ethernet.Name = "R8xPL_Ethernet"
        Me.R8xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_Ethernet.TabIndex = 20
        Me.R8xPL_Ethernet.Text = "R8xPL Ethernet"
        Me.R8xPL_Ethernet.UseVisualStyleBackColor = True
        'R4xPL_Ethernet
        Me.R4xPL_Ethernet.Location = New System.Drawing.Point(295, 112)
        Me.R4xPL_Ethernet.Name = "R4xPL_Ethernet"
        Me.R4xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_Ethernet.TabIndex = 19
        Me.R4xPL_Ethernet.Text = "R4xPL Ethernet"
        Me.R4xPL_Ethernet.UseVisualStyleBackColor = True
        'R2xPL_Ethernet
        Me.R2xPL_Ethernet.Location = New System.Drawing.Point(151, 112)
        Me.R2xPL_Ethernet.Name = "R2xPL_Ethernet"
        Me.R2xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_Ethernet.TabIndex = 18
        Me.R2xPL_Ethernet.Text = "R2xPL Ethernet"
        Me.R2xPL_Ethernet.UseVisualStyleBackColor = True
        'R1xPL_Ethernet
        Me.R1xPL_Ethernet.Location = New System.Drawing.Point(7, 112)
        Me.R1xPL_Ethernet.Name = "R1xPL_Ethernet"
        Me.R1xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_Ethernet.TabIndex = 17
        Me.R1xPL_Ethernet.Text = "R1xPL Ethernet"
        Me.R1xPL_Ethernet.UseVisualStyleBackColor = True
        'R8xPL_802154
        Me.R8xPL_802154.Location = New System.Drawing.Point(439, 81)
        Me.R8xPL_802154.Name = "R8xPL_802154"
        Me.R8xPL_802154.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_802154.TabIndex = 16
        Me.R8xPL_802154.Text = "R8xPL 802.15.4"
        Me.R8xPL_802154.UseVisualStyleBackColor = True
        'R4xPL_802154
        Me.R4xPL_802154.Location = New System.Drawing.Point(295, 81)
        Me.R4xPL_802154.Name = "R4xPL_802154"
        Me.R4xPL_802154.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_802154.TabIndex = 15
        Me.R4xPL_802154.Text = "R4xPL 802.15.4"
        Me.R4xPL_802154.UseVisualStyleBackColor = True
        'R2xPL_802154
        Me.R2xPL_802154.Location = New System.Drawing.Point(151, 81)
        Me.R2xPL_802154.Name = "R2xPL_802154"
        Me.R2xPL_802154.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_802154.TabIndex = 14
        Me.R2xPL_802154.Text = "R2xPL 802.15.4"
        Me.R2xPL_802154.UseVisualStyleBackColor = True
        'R1xPL_802154
        Me.R1xPL_802154.Location = New System.Drawing.Point(7, 81)
        Me.R1xPL_802154.Name = "R1xPL_802154"
        Me.R1xPL_802154.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_802154.TabIndex = 13
        Me.R1xPL_802154.Text = "R1xPL 802.15.4"
        Me.R1xPL_802154.UseVisualStyleBackColor = True
        'R8xPL_Bluetooth
        Me.R8xPL_Bluetooth.Location = New System.Drawing.Point(439, 50)
        Me.R8xPL_Bluetooth.Name = "R8xPL_Bluetooth"
        Me.R8xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_Bluetooth.TabIndex = 12
        Me.R8xPL_Bluetooth.Text = "R8xPL Bluetooth"
        Me.R8xPL_Bluetooth.UseVisualStyleBackColor = True
        'R4xPL_Bluetooth
        Me.R4xPL_Bluetooth.Location = New System.Drawing.Point(295, 50)
        Me.R4xPL_Bluetooth.Name = "R4xPL_Bluetooth"
        Me.R4xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_Bluetooth.TabIndex = 11
        Me.R4xPL_Bluetooth.Text = "R4xPL Bluetooth"
        Me.R4xPL_Bluetooth.UseVisualStyleBackColor = True
        'R2xPL_Bluetooth
        Me.R2xPL_Bluetooth.Location = New System.Drawing.Point(151, 50)
        Me.R2xPL_Bluetooth.Name = "R2xPL_Bluetooth"
        Me.R2xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_Bluetooth.TabIndex = 10
        Me.R2xPL_Bluetooth.Text = "R2xPL Bluetooth"
        Me.R2xPL_Bluetooth.UseVisualStyleBackColor = True
        'R1xPL_Bluetooth
        Me.R1xPL_Bluetooth.Location = New System.Drawing.Point(7, 50)
        Me.R1xPL_Bluetooth.Name = "R1xPL_Bluetooth"
        Me.R1xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_Bluetooth.TabIndex = 9
        Me.R1xPL_Bluetooth.Text = "R1xPL Bluetooth"
        Me.R1xPL_Bluetooth.UseVisualStyleBackColor = True
        'R8xPL_USB
        Me.R8xPL_USB.Location = New System.Drawing.Point(439, 19)
        Me.R8xPL_USB.Name = "R8xPL_USB"
        Me.R8xPL_USB.Size = New System.Drawing.Size(138, 28)
        Me.R8xPL_USB.TabIndex = 8
        Me.R8xPL_USB.Text = "R8xPL USB"
        Me.R8xPL_USB.UseVisualStyleBackColor = True
        'R4xPL_USB
        Me.R4xPL_USB.Location = New System.Drawing.Point(295, 19)
        Me.R4xPL_USB.Name = "R4xPL_USB"
        Me.R4xPL_USB.Size = New System.Drawing.Size(138, 28)
        Me.R4xPL_USB.TabIndex = 7
        Me.R4xPL_USB.Text = "R4xPL USB"
        Me.R4xPL_USB.UseVisualStyleBackColor = True
        'R2xPL_USB
        Me.R2xPL_USB.Location = New System.Drawing.Point(151, 19)
        Me.R2xPL_USB.Name = "R2xPL_USB"
        Me.R2xPL_USB.Size = New System.Drawing.Size(138, 28)
        Me.R2xPL_USB.TabIndex = 6
        Me.R2xPL_USB.Text = "R2xPL USB"
        Me.R2xPL_USB.UseVisualStyleBackColor = True
        'R1xPL_USB
        Me.R1xPL_USB.Location = New System.Drawing.Point(7, 19)
        Me.R1xPL_USB.Name = "R1xPL_USB"
        Me.R1xPL_USB.Size = New System.Drawing.Size(138, 28)
        Me.R1xPL_USB.TabIndex = 5
        Me.R1xPL_USB.Text = "R1xPL USB"
        Me.R1xPL_USB.UseVisualStyleBackColor = True
        'ProXR_Group
        Me.ProXR_Group.Controls.Add(Me.ZPOT)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_ZigBee)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_ZigBee)
        Me.ProXR_Group.Controls.Add(Me.ProXR_AD8_Ethernet)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_WiFi)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_WiFi)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_WebI)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_WebI)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_RS485)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_RS485)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_RS232)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_RS232)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_Ethernet)
        Me.ProXR_Group.Controls.Add(Me.ProXR_AD8_802154)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_802154)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_Bluetooth)
        Me.ProXR_Group.Controls.Add(Me.ProXR_AD8_Bluetooth)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD1216)
        Me.ProXR_Group.Controls.Add(Me.ProXRUXP_USB)
        Me.ProXR_Group.Controls.Add(Me.ProXRAD8_USB)
        Me.ProXR_Group.Location = New System.Drawing.Point(605, 7)
        Me.ProXR_Group.Name = "ProXR_Group"
        Me.ProXR_Group.Size = New System.Drawing.Size(294, 334)
        Me.ProXR_Group.TabIndex = 7
        Me.ProXR_Group.TabStop = False
        Me.ProXR_Group.Text = "ProXR Series Controllers"
        'ZPOT
        Me.ZPOT.Location = New System.Drawing.Point(147, 298)
        Me.ZPOT.Name = "ZPOT"
        Me.ZPOT.Size = New System.Drawing.Size(135, 28)
        Me.ZPOT.TabIndex = 26
        Me.ZPOT.Text = "ZPOT (PR60-21BC)"
        Me.ZPOT.UseVisualStyleBackColor = True
        'ProXRUXP_ZigBee
        Me.ProXRUXP_ZigBee.Location = New System.Drawing.Point(147, 267)
        Me.ProXRUXP_ZigBee.Name = "ProXRUXP_ZigBee"
        Me.ProXRUXP_ZigBee.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_ZigBee.TabIndex = 25
        Me.ProXRUXP_ZigBee.Text = "ProXR UXP ZigBee"
        Me.ProXRUXP_ZigBee.UseVisualStyleBackColor = True
        'ProXRAD8_ZigBee
        Me.ProXRAD8_ZigBee.Location = New System.Drawing.Point(7, 267)
        Me.ProXRAD8_ZigBee.Name = "ProXRAD8_ZigBee"
        Me.ProXRAD8_ZigBee.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_ZigBee.TabIndex = 24
        Me.ProXRAD8_ZigBee.Text = "ProXR AD8 ZigBee"
        Me.ProXRAD8_ZigBee.UseVisualStyleBackColor = True
        'ProXR_AD8_Ethernet
        Me.ProXR_AD8_Ethernet.Location = New System.Drawing.Point(7, 112)
        Me.ProXR_AD8_Ethernet.Name = "ProXR_AD8_Ethernet"
        Me.ProXR_AD8_Ethernet.Size = New System.Drawing.Size(135, 28)
        Me.ProXR_AD8_Ethernet.TabIndex = 12
        Me.ProXR_AD8_Ethernet.Text = "ProXR AD8 Ethernet"
        Me.ProXR_AD8_Ethernet.UseVisualStyleBackColor = True
        'ProXRUXP_WiFi
        Me.ProXRUXP_WiFi.Location = New System.Drawing.Point(147, 236)
        Me.ProXRUXP_WiFi.Name = "ProXRUXP_WiFi"
        Me.ProXRUXP_WiFi.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_WiFi.TabIndex = 23
        Me.ProXRUXP_WiFi.Text = "ProXR UXP WiFi"
        Me.ProXRUXP_WiFi.UseVisualStyleBackColor = True
        'ProXRAD8_WiFi
        Me.ProXRAD8_WiFi.Location = New System.Drawing.Point(7, 236)
        Me.ProXRAD8_WiFi.Name = "ProXRAD8_WiFi"
        Me.ProXRAD8_WiFi.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_WiFi.TabIndex = 22
        Me.ProXRAD8_WiFi.Text = "ProXR AD8 WiFi"
        Me.ProXRAD8_WiFi.UseVisualStyleBackColor = True
        'ProXRUXP_WebI
        Me.ProXRUXP_WebI.Location = New System.Drawing.Point(147, 205)
        Me.ProXRUXP_WebI.Name = "ProXRUXP_WebI"
        Me.ProXRUXP_WebI.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_WebI.TabIndex = 21
        Me.ProXRUXP_WebI.Text = "ProXR UXP WebI"
        Me.ProXRUXP_WebI.UseVisualStyleBackColor = True
        'ProXRAD8_WebI
        Me.ProXRAD8_WebI.Location = New System.Drawing.Point(7, 205)
        Me.ProXRAD8_WebI.Name = "ProXRAD8_WebI"
        Me.ProXRAD8_WebI.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_WebI.TabIndex = 20
        Me.ProXRAD8_WebI.Text = "ProXR AD8 WebI"
        Me.ProXRAD8_WebI.UseVisualStyleBackColor = True
        'ProXRUXP_RS485
        Me.ProXRUXP_RS485.Location = New System.Drawing.Point(147, 174)
        Me.ProXRUXP_RS485.Name = "ProXRUXP_RS485"
        Me.ProXRUXP_RS485.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_RS485.TabIndex = 19
        Me.ProXRUXP_RS485.Text = "ProXR UXP RS485"
        Me.ProXRUXP_RS485.UseVisualStyleBackColor = True
        'ProXRAD8_RS485
        Me.ProXRAD8_RS485.Location = New System.Drawing.Point(7, 174)
        Me.ProXRAD8_RS485.Name = "ProXRAD8_RS485"
        Me.ProXRAD8_RS485.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_RS485.TabIndex = 18
        Me.ProXRAD8_RS485.Text = "ProXR AD8 RS485"
        Me.ProXRAD8_RS485.UseVisualStyleBackColor = True
        'ProXRUXP_RS232
        Me.ProXRUXP_RS232.Location = New System.Drawing.Point(147, 143)
        Me.ProXRUXP_RS232.Name = "ProXRUXP_RS232"
        Me.ProXRUXP_RS232.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_RS232.TabIndex = 17
        Me.ProXRUXP_RS232.Text = "ProXR UXP RS232"
        Me.ProXRUXP_RS232.UseVisualStyleBackColor = True
        'ProXRAD8_RS232
        Me.ProXRAD8_RS232.Location = New System.Drawing.Point(7, 143)
        Me.ProXRAD8_RS232.Name = "ProXRAD8_RS232"
        Me.ProXRAD8_RS232.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_RS232.TabIndex = 16
        Me.ProXRAD8_RS232.Text = "ProXR AD8 RS232"
        Me.ProXRAD8_RS232.UseVisualStyleBackColor = True
        'ProXRUXP_Ethernet
        Me.ProXRUXP_Ethernet.Location = New System.Drawing.Point(147, 112)
        Me.ProXRUXP_Ethernet.Name = "ProXRUXP_Ethernet"
        Me.ProXRUXP_Ethernet.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_Ethernet.TabIndex = 15
        Me.ProXRUXP_Ethernet.Text = "ProXR UXP Ethernet"
        Me.ProXRUXP_Ethernet.UseVisualStyleBackColor = True
        'ProXR_AD8_802154
        Me.ProXR_AD8_802154.Location = New System.Drawing.Point(7, 81)
        Me.ProXR_AD8_802154.Name = "ProXR_AD8_802154"
        Me.ProXR_AD8_802154.Size = New System.Drawing.Size(135, 28)
        Me.ProXR_AD8_802154.TabIndex = 14
        Me.ProXR_AD8_802154.Text = "ProXR AD8 802.15.4"
        Me.ProXR_AD8_802154.UseVisualStyleBackColor = True
        'ProXRUXP_802154
        Me.ProXRUXP_802154.Location = New System.Drawing.Point(147, 81)
        Me.ProXRUXP_802154.Name = "ProXRUXP_802154"
        Me.ProXRUXP_802154.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_802154.TabIndex = 13
        Me.ProXRUXP_802154.Text = "ProXR UXP 802.15.4"
        Me.ProXRUXP_802154.UseVisualStyleBackColor = True
        'ProXRUXP_Bluetooth
        Me.ProXRUXP_Bluetooth.Location = New System.Drawing.Point(147, 50)
        Me.ProXRUXP_Bluetooth.Name = "ProXRUXP_Bluetooth"
        Me.ProXRUXP_Bluetooth.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_Bluetooth.TabIndex = 11
        Me.ProXRUXP_Bluetooth.Text = "ProXR UXP Bluetooth"
        Me.ProXRUXP_Bluetooth.UseVisualStyleBackColor = True
        'ProXR_AD8_Bluetooth
        Me.ProXR_AD8_Bluetooth.Location = New System.Drawing.Point(7, 50)
        Me.ProXR_AD8_Bluetooth.Name = "ProXR_AD8_Bluetooth"
        Me.ProXR_AD8_Bluetooth.Size = New System.Drawing.Size(135, 28)
        Me.ProXR_AD8_Bluetooth.TabIndex = 10
        Me.ProXR_AD8_Bluetooth.Text = "ProXR AD8 Bluetooth"
        Me.ProXR_AD8_Bluetooth.UseVisualStyleBackColor = True
        'ProXRAD1216
        Me.ProXRAD1216.Location = New System.Drawing.Point(7, 298)
        Me.ProXRAD1216.Name = "ProXRAD1216"
        Me.ProXRAD1216.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD1216.TabIndex = 9
        Me.ProXRAD1216.Text = "ProXR AD1216"
        Me.ProXRAD1216.UseVisualStyleBackColor = True
        'ProXRUXP_USB
        Me.ProXRUXP_USB.Location = New System.Drawing.Point(147, 19)
        Me.ProXRUXP_USB.Name = "ProXRUXP_USB"
        Me.ProXRUXP_USB.Size = New System.Drawing.Size(135, 28)
        Me.ProXRUXP_USB.TabIndex = 8
        Me.ProXRUXP_USB.Text = "ProXR UXP USB"
        Me.ProXRUXP_USB.UseVisualStyleBackColor = True
        'ProXRAD8_USB
        Me.ProXRAD8_USB.Location = New System.Drawing.Point(7, 19)
        Me.ProXRAD8_USB.Name = "ProXRAD8_USB"
        Me.ProXRAD8_USB.Size = New System.Drawing.Size(135, 28)
        Me.ProXRAD8_USB.TabIndex = 7
        Me.ProXRAD8_USB.Text = "ProXR AD8 USB"
        Me.ProXRAD8_USB.UseVisualStyleBackColor = True
        'Legacy
        Me.Legacy.BackColor = System.Drawing.SystemColors.Control
        Me.Legacy.Controls.Add(Me.GroupBox14)
        Me.Legacy.Controls.Add(Me.GroupBox7)
        Me.Legacy.Controls.Add(Me.GroupBox10)
        Me.Legacy.Controls.Add(Me.GroupBox9)
        Me.Legacy.Controls.Add(Me.GroupBox8)
        Me.Legacy.Controls.Add(Me.FusionGroup)
        Me.Legacy.Controls.Add(Me.TaralistGroup)
        Me.Legacy.Controls.Add(Me.Reactor_Group)
        Me.Legacy.Controls.Add(Me.Legacy_Group)
        Me.Legacy.Location = New System.Drawing.Point(4, 22)
        Me.Legacy.Name = "Legacy"
        Me.Legacy.Padding = New System.Windows.Forms.Padding(3)
        Me.Legacy.Size = New System.Drawing.Size(1030, 355)
        Me.Legacy.TabIndex = 0
        Me.Legacy.Text = "Legacy"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.R16xPROXR)
        Me.GroupBox14.Location = New System.Drawing.Point(223, 274)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(204, 75)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "R16xPROXR - PIC16F648A"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 13)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "Dana"
        'R16xPROXR
        Me.R16xPROXR.Location = New System.Drawing.Point(6, 19)
        Me.R16xPROXR.Name = "R16xPROXR"
        Me.R16xPROXR.Size = New System.Drawing.Size(186, 28)
        Me.R16xPROXR.TabIndex = 0
        Me.R16xPROXR.Text = "R16xPROXR"
        Me.R16xPROXR.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.MirCC8x_Ethernet_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC4x_Ethernet_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC2x_Ethernet_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC1x_Ethernet_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC8x_WiFi_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC4x_WiFi_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC2x_WiFi_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC1x_WiFi_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC8x_USB_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC4x_USB_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC2x_USB_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC1x_USB_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC8x_Serial_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC4x_Serial_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC2x_Serial_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC1x_Serial_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC8x_S3B_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC4x_S3B_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC2x_S3B_Push)
        Me.GroupBox7.Controls.Add(Me.MirCC1x_S3B_Push)
        Me.GroupBox7.Location = New System.Drawing.Point(433, 160)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(453, 189)
        Me.GroupBox7.TabIndex = 13
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Push Notification Series Controllers"
        'MirCC8x_Ethernet_Push
        Me.MirCC8x_Ethernet_Push.Location = New System.Drawing.Point(340, 150)
        Me.MirCC8x_Ethernet_Push.Name = "MirCC8x_Ethernet_Push"
        Me.MirCC8x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC8x_Ethernet_Push.TabIndex = 24
        Me.MirCC8x_Ethernet_Push.Text = "MIRCC8x Ethernet"
        Me.MirCC8x_Ethernet_Push.UseVisualStyleBackColor = True
        'MirCC4x_Ethernet_Push
        Me.MirCC4x_Ethernet_Push.Location = New System.Drawing.Point(229, 150)
        Me.MirCC4x_Ethernet_Push.Name = "MirCC4x_Ethernet_Push"
        Me.MirCC4x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC4x_Ethernet_Push.TabIndex = 23
        Me.MirCC4x_Ethernet_Push.Text = "MIRCC4x Ethernet"
        Me.MirCC4x_Ethernet_Push.UseVisualStyleBackColor = True
        'MirCC2x_Ethernet_Push
        Me.MirCC2x_Ethernet_Push.Location = New System.Drawing.Point(118, 151)
        Me.MirCC2x_Ethernet_Push.Name = "MirCC2x_Ethernet_Push"
        Me.MirCC2x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC2x_Ethernet_Push.TabIndex = 22
        Me.MirCC2x_Ethernet_Push.Text = "MIRCC2x Ethernet"
        Me.MirCC2x_Ethernet_Push.UseVisualStyleBackColor = True
        'MirCC1x_Ethernet_Push
        Me.MirCC1x_Ethernet_Push.Location = New System.Drawing.Point(7, 151)
        Me.MirCC1x_Ethernet_Push.Name = "MirCC1x_Ethernet_Push"
        Me.MirCC1x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC1x_Ethernet_Push.TabIndex = 21
        Me.MirCC1x_Ethernet_Push.Text = "MIRCC1x Ethernet"
        Me.MirCC1x_Ethernet_Push.UseVisualStyleBackColor = True
        'MirCC8x_WiFi_Push
        Me.MirCC8x_WiFi_Push.Location = New System.Drawing.Point(340, 117)
        Me.MirCC8x_WiFi_Push.Name = "MirCC8x_WiFi_Push"
        Me.MirCC8x_WiFi_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC8x_WiFi_Push.TabIndex = 20
        Me.MirCC8x_WiFi_Push.Text = "MIRCC8x WiFi"
        Me.MirCC8x_WiFi_Push.UseVisualStyleBackColor = True
        'MirCC4x_WiFi_Push
        Me.MirCC4x_WiFi_Push.Location = New System.Drawing.Point(229, 117)
        Me.MirCC4x_WiFi_Push.Name = "MirCC4x_WiFi_Push"
        Me.MirCC4x_WiFi_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC4x_WiFi_Push.TabIndex = 19
        Me.MirCC4x_WiFi_Push.Text = "MIRCC4x WiFi"
        Me.MirCC4x_WiFi_Push.UseVisualStyleBackColor = True
        'MirCC2x_WiFi_Push
        Me.MirCC2x_WiFi_Push.Location = New System.Drawing.Point(118, 117)
        Me.MirCC2x_WiFi_Push.Name = "MirCC2x_WiFi_Push"
        Me.MirCC2x_WiFi_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC2x_WiFi_Push.TabIndex = 18
        Me.MirCC2x_WiFi_Push.Text = "MIRCC2x WiFi"
        Me.MirCC2x_WiFi_Push.UseVisualStyleBackColor = True
        'MirCC1x_WiFi_Push
        Me.MirCC1x_WiFi_Push.Location = New System.Drawing.Point(7, 117)
        Me.MirCC1x_WiFi_Push.Name = "MirCC1x_WiFi_Push"
        Me.MirCC1x_WiFi_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC1x_WiFi_Push.TabIndex = 17
        Me.MirCC1x_WiFi_Push.Text = "MIRCC1x WiFi"
        Me.MirCC1x_WiFi_Push.UseVisualStyleBackColor = True
        'MirCC8x_USB_Push
        Me.MirCC8x_USB_Push.Location = New System.Drawing.Point(340, 84)
        Me.MirCC8x_USB_Push.Name = "MirCC8x_USB_Push"
        Me.MirCC8x_USB_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC8x_USB_Push.TabIndex = 16
        Me.MirCC8x_USB_Push.Text = "MIRCC8x USB"
        Me.MirCC8x_USB_Push.UseVisualStyleBackColor = True
        'MirCC4x_USB_Push
        Me.MirCC4x_USB_Push.Location = New System.Drawing.Point(229, 84)
        Me.MirCC4x_USB_Push.Name = "MirCC4x_USB_Push"
        Me.MirCC4x_USB_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC4x_USB_Push.TabIndex = 15
        Me.MirCC4x_USB_Push.Text = "MIRCC4x USB"
        Me.MirCC4x_USB_Push.UseVisualStyleBackColor = True
        'MirCC2x_USB_Push
        Me.MirCC2x_USB_Push.Location = New System.Drawing.Point(118, 84)
        Me.MirCC2x_USB_Push.Name = "MirCC2x_USB_Push"
        Me.MirCC2x_USB_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC2x_USB_Push.TabIndex = 14
        Me.MirCC2x_USB_Push.Text = "MIRCC2x USB"
        Me.MirCC2x_USB_Push.UseVisualStyleBackColor = True
        'MirCC1x_USB_Push
        Me.MirCC1x_USB_Push.Location = New System.Drawing.Point(7, 84)
        Me.MirCC1x_USB_Push.Name = "MirCC1x_USB_Push"
        Me.MirCC1x_USB_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC1x_USB_Push.TabIndex = 13
        Me.MirCC1x_USB_Push.Text = "MIRCC1x USB"
        Me.MirCC1x_USB_Push.UseVisualStyleBackColor = True
        'MirCC8x_Serial_Push
        Me.MirCC8x_Serial_Push.Location = New System.Drawing.Point(340, 50)
        Me.MirCC8x_Serial_Push.Name = "MirCC8x_Serial_Push"
        Me.MirCC8x_Serial_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC8x_Serial_Push.TabIndex = 12
        Me.MirCC8x_Serial_Push.Text = "MIRCC8x Serial"
        Me.MirCC8x_Serial_Push.UseVisualStyleBackColor = True
        'MirCC4x_Serial_Push
        Me.MirCC4x_Serial_Push.Location = New System.Drawing.Point(229, 50)
        Me.MirCC4x_Serial_Push.Name = "MirCC4x_Serial_Push"
        Me.MirCC4x_Serial_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC4x_Serial_Push.TabIndex = 11
        Me.MirCC4x_Serial_Push.Text = "MIRCC4x Serial"
        Me.MirCC4x_Serial_Push.UseVisualStyleBackColor = True
        'MirCC2x_Serial_Push
        Me.MirCC2x_Serial_Push.Location = New System.Drawing.Point(118, 50)
        Me.MirCC2x_Serial_Push.Name = "MirCC2x_Serial_Push"
        Me.MirCC2x_Serial_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC2x_Serial_Push.TabIndex = 10
        Me.MirCC2x_Serial_Push.Text = "MIRCC2x Serial"
        Me.MirCC2x_Serial_Push.UseVisualStyleBackColor = True
        'MirCC1x_Serial_Push
        Me.MirCC1x_Serial_Push.Location = New System.Drawing.Point(7, 50)
        Me.MirCC1x_Serial_Push.Name = "MirCC1x_Serial_Push"
        Me.MirCC1x_Serial_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC1x_Serial_Push.TabIndex = 9
        Me.MirCC1x_Serial_Push.Text = "MIRCC1x Serial"
        Me.MirCC1x_Serial_Push.UseVisualStyleBackColor = True
        'MirCC8x_S3B_Push
        Me.MirCC8x_S3B_Push.Location = New System.Drawing.Point(340, 16)
        Me.MirCC8x_S3B_Push.Name = "MirCC8x_S3B_Push"
        Me.MirCC8x_S3B_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC8x_S3B_Push.TabIndex = 8
        Me.MirCC8x_S3B_Push.Text = "MIRCC8x S3B"
        Me.MirCC8x_S3B_Push.UseVisualStyleBackColor = True
        'MirCC4x_S3B_Push
        Me.MirCC4x_S3B_Push.Location = New System.Drawing.Point(229, 16)
        Me.MirCC4x_S3B_Push.Name = "MirCC4x_S3B_Push"
        Me.MirCC4x_S3B_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC4x_S3B_Push.TabIndex = 7
        Me.MirCC4x_S3B_Push.Text = "MIRCC4x S3B"
        Me.MirCC4x_S3B_Push.UseVisualStyleBackColor = True
        'MirCC2x_S3B_Push
        Me.MirCC2x_S3B_Push.Location = New System.Drawing.Point(118, 16)
        Me.MirCC2x_S3B_Push.Name = "MirCC2x_S3B_Push"
        Me.MirCC2x_S3B_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC2x_S3B_Push.TabIndex = 6
        Me.MirCC2x_S3B_Push.Text = "MIRCC2x S3B"
        Me.MirCC2x_S3B_Push.UseVisualStyleBackColor = True
        'MirCC1x_S3B_Push
        Me.MirCC1x_S3B_Push.Location = New System.Drawing.Point(7, 16)
        Me.MirCC1x_S3B_Push.Name = "MirCC1x_S3B_Push"
        Me.MirCC1x_S3B_Push.Size = New System.Drawing.Size(105, 28)
        Me.MirCC1x_S3B_Push.TabIndex = 5
        Me.MirCC1x_S3B_Push.Text = "MIRCC1x S3B"
        Me.MirCC1x_S3B_Push.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.PR3318)
        Me.GroupBox10.Controls.Add(Me.PR3317)
        Me.GroupBox10.Location = New System.Drawing.Point(589, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(204, 51)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "USB to I2C"
        'PR3318
        Me.PR3318.Location = New System.Drawing.Point(103, 16)
        Me.PR3318.Name = "PR3318"
        Me.PR3318.Size = New System.Drawing.Size(90, 28)
        Me.PR3318.TabIndex = 6
        Me.PR3318.Text = "PR33-18"
        Me.PR3318.UseVisualStyleBackColor = True
        'PR3317
        Me.PR3317.Location = New System.Drawing.Point(7, 16)
        Me.PR3317.Name = "PR3317"
        Me.PR3317.Size = New System.Drawing.Size(90, 28)
        Me.PR3317.TabIndex = 5
        Me.PR3317.Text = "PR33-17"
        Me.PR3317.UseVisualStyleBackColor = True
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.UPOT8PROXR)
        Me.GroupBox9.Controls.Add(Me.R8PL_Standard)
        Me.GroupBox9.Controls.Add(Me.R124PL_Standard)
        Me.GroupBox9.Controls.Add(Me.ProXRStandardAD8ZigBee)
        Me.GroupBox9.Controls.Add(Me.ProXRStandardAD8USB)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 171)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(206, 178)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ProXR Standard"
        'UPOT8PROXR
        Me.UPOT8PROXR.Location = New System.Drawing.Point(6, 143)
        Me.UPOT8PROXR.Name = "UPOT8PROXR"
        Me.UPOT8PROXR.Size = New System.Drawing.Size(185, 28)
        Me.UPOT8PROXR.TabIndex = 10
        Me.UPOT8PROXR.Text = "UPOT8PROXR USB Potentiometer"
        Me.UPOT8PROXR.UseVisualStyleBackColor = True
        'R8PL_Standard
        Me.R8PL_Standard.Location = New System.Drawing.Point(6, 112)
        Me.R8PL_Standard.Name = "R8PL_Standard"
        Me.R8PL_Standard.Size = New System.Drawing.Size(185, 28)
        Me.R8PL_Standard.TabIndex = 9
        Me.R8PL_Standard.Text = "ProXR Lite Standard 8 Channel"
        Me.R8PL_Standard.UseVisualStyleBackColor = True
        'R124PL_Standard
        Me.R124PL_Standard.Location = New System.Drawing.Point(6, 81)
        Me.R124PL_Standard.Name = "R124PL_Standard"
        Me.R124PL_Standard.Size = New System.Drawing.Size(185, 28)
        Me.R124PL_Standard.TabIndex = 8
        Me.R124PL_Standard.Text = "ProXR Lite Standard AD8 1, 2, 4"
        Me.R124PL_Standard.UseVisualStyleBackColor = True
        'ProXRStandardAD8ZigBee
        Me.ProXRStandardAD8ZigBee.Location = New System.Drawing.Point(6, 50)
        Me.ProXRStandardAD8ZigBee.Name = "ProXRStandardAD8ZigBee"
        Me.ProXRStandardAD8ZigBee.Size = New System.Drawing.Size(185, 28)
        Me.ProXRStandardAD8ZigBee.TabIndex = 7
        Me.ProXRStandardAD8ZigBee.Text = "ProXR Standard AD8 ZigBee"
        Me.ProXRStandardAD8ZigBee.UseVisualStyleBackColor = True
        'ProXRStandardAD8USB
        Me.ProXRStandardAD8USB.Location = New System.Drawing.Point(6, 19)
        Me.ProXRStandardAD8USB.Name = "ProXRStandardAD8USB"
        Me.ProXRStandardAD8USB.Size = New System.Drawing.Size(185, 28)
        Me.ProXRStandardAD8USB.TabIndex = 6
        Me.ProXRStandardAD8USB.Text = "ProXR Standard AD8 USB"
        Me.ProXRStandardAD8USB.UseVisualStyleBackColor = True
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.KFX_endNode)
        Me.GroupBox8.Controls.Add(Me.KFX)
        Me.GroupBox8.Location = New System.Drawing.Point(433, 70)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(140, 80)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "KFX KeyFob Receiver"
        'KFX_endNode
        Me.KFX_endNode.Location = New System.Drawing.Point(7, 46)
        Me.KFX_endNode.Name = "KFX_endNode"
        Me.KFX_endNode.Size = New System.Drawing.Size(127, 28)
        Me.KFX_endNode.TabIndex = 6
        Me.KFX_endNode.Text = "KFX V2 endNode"
        Me.KFX_endNode.UseVisualStyleBackColor = True
        'KFX
        Me.KFX.Location = New System.Drawing.Point(7, 16)
        Me.KFX.Name = "KFX"
        Me.KFX.Size = New System.Drawing.Size(127, 28)
        Me.KFX.TabIndex = 5
        Me.KFX.Text = "KFX V2"
        Me.KFX.UseVisualStyleBackColor = True
        'FusionGroup
        Me.FusionGroup.Controls.Add(Me.FusionMirW)
        Me.FusionGroup.Controls.Add(Me.FusionS3B)
        Me.FusionGroup.Controls.Add(Me.Fusion)
        Me.FusionGroup.Location = New System.Drawing.Point(223, 6)
        Me.FusionGroup.Name = "FusionGroup"
        Me.FusionGroup.Size = New System.Drawing.Size(204, 91)
        Me.FusionGroup.TabIndex = 11
        Me.FusionGroup.TabStop = False
        Me.FusionGroup.Text = "Fusion Series Controllers"
        'FusionMirW
        Me.FusionMirW.Location = New System.Drawing.Point(7, 52)
        Me.FusionMirW.Name = "FusionMirW"
        Me.FusionMirW.Size = New System.Drawing.Size(186, 28)
        Me.FusionMirW.TabIndex = 7
        Me.FusionMirW.Text = "Fusion MirW Receiver"
        Me.FusionMirW.UseVisualStyleBackColor = True
        'FusionS3B
        Me.FusionS3B.Location = New System.Drawing.Point(103, 16)
        Me.FusionS3B.Name = "FusionS3B"
        Me.FusionS3B.Size = New System.Drawing.Size(90, 28)
        Me.FusionS3B.TabIndex = 6
        Me.FusionS3B.Text = "Current Mon"
        Me.FusionS3B.UseVisualStyleBackColor = True
        'Fusion
        Me.Fusion.Location = New System.Drawing.Point(7, 16)
        Me.Fusion.Name = "Fusion"
        Me.Fusion.Size = New System.Drawing.Size(90, 28)
        Me.Fusion.TabIndex = 5
        Me.Fusion.Text = "Fusion 4.0.12"
        Me.Fusion.UseVisualStyleBackColor = True
        'TaralistGroup
        Me.TaralistGroup.Controls.Add(Me.Taralist_ENH)
        Me.TaralistGroup.Location = New System.Drawing.Point(433, 6)
        Me.TaralistGroup.Name = "TaralistGroup"
        Me.TaralistGroup.Size = New System.Drawing.Size(140, 51)
        Me.TaralistGroup.TabIndex = 10
        Me.TaralistGroup.TabStop = False
        Me.TaralistGroup.Text = "Taralist Series Controllers"
        'Taralist_ENH
        Me.Taralist_ENH.Location = New System.Drawing.Point(7, 16)
        Me.Taralist_ENH.Name = "Taralist_ENH"
        Me.Taralist_ENH.Size = New System.Drawing.Size(90, 28)
        Me.Taralist_ENH.TabIndex = 5
        Me.Taralist_ENH.Text = "Taralist ENH"
        Me.Taralist_ENH.UseVisualStyleBackColor = True
        'Reactor_Group
        Me.Reactor_Group.Controls.Add(Me.LRR4x0)
        Me.Reactor_Group.Controls.Add(Me.LRR8x)
        Me.Reactor_Group.Controls.Add(Me.LRR4x)
        Me.Reactor_Group.Controls.Add(Me.LRR2x)
        Me.Reactor_Group.Controls.Add(Me.LRR1x)
        Me.Reactor_Group.Location = New System.Drawing.Point(223, 103)
        Me.Reactor_Group.Name = "Reactor_Group"
        Me.Reactor_Group.Size = New System.Drawing.Size(204, 165)
        Me.Reactor_Group.TabIndex = 9
        Me.Reactor_Group.TabStop = False
        Me.Reactor_Group.Text = "Reactor Series Controllers"
        'LRR4x0
        Me.LRR4x0.Location = New System.Drawing.Point(103, 87)
        Me.LRR4x0.Name = "LRR4x0"
        Me.LRR4x0.Size = New System.Drawing.Size(90, 28)
        Me.LRR4x0.TabIndex = 9
        Me.LRR4x0.Text = "LRR4x0"
        Me.LRR4x0.UseVisualStyleBackColor = True
        'LRR8x
        Me.LRR8x.Location = New System.Drawing.Point(7, 121)
        Me.LRR8x.Name = "LRR8x"
        Me.LRR8x.Size = New System.Drawing.Size(90, 28)
        Me.LRR8x.TabIndex = 8
        Me.LRR8x.Text = "LRR8x"
        Me.LRR8x.UseVisualStyleBackColor = True
        'LRR4x
        Me.LRR4x.Location = New System.Drawing.Point(7, 87)
        Me.LRR4x.Name = "LRR4x"
        Me.LRR4x.Size = New System.Drawing.Size(90, 28)
        Me.LRR4x.TabIndex = 7
        Me.LRR4x.Text = "LRR4x"
        Me.LRR4x.UseVisualStyleBackColor = True
        'LRR2x
        Me.LRR2x.Location = New System.Drawing.Point(7, 53)
        Me.LRR2x.Name = "LRR2x"
        Me.LRR2x.Size = New System.Drawing.Size(90, 28)
        Me.LRR2x.TabIndex = 6
        Me.LRR2x.Text = "LRR2x"
        Me.LRR2x.UseVisualStyleBackColor = True
        'LRR1x
        Me.LRR1x.Location = New System.Drawing.Point(7, 19)
        Me.LRR1x.Name = "LRR1x"
        Me.LRR1x.Size = New System.Drawing.Size(90, 28)
        Me.LRR1x.TabIndex = 5
        Me.LRR1x.Text = "LRR1x"
        Me.LRR1x.UseVisualStyleBackColor = True
        'Legacy_Group
        Me.Legacy_Group.Controls.Add(Me.BeanaVision)
        Me.Legacy_Group.Controls.Add(Me.R1x)
        Me.Legacy_Group.Controls.Add(Me.ZR1x)
        Me.Legacy_Group.Controls.Add(Me.R2x)
        Me.Legacy_Group.Controls.Add(Me.R8xPRO)
        Me.Legacy_Group.Controls.Add(Me.ZR2x)
        Me.Legacy_Group.Controls.Add(Me.R4xPRO)
        Me.Legacy_Group.Location = New System.Drawing.Point(13, 6)
        Me.Legacy_Group.Name = "Legacy_Group"
        Me.Legacy_Group.Size = New System.Drawing.Size(204, 159)
        Me.Legacy_Group.TabIndex = 8
        Me.Legacy_Group.TabStop = False
        Me.Legacy_Group.Text = "Legacy Series Controllers"
        'BeanaVision
        Me.BeanaVision.Location = New System.Drawing.Point(7, 121)
        Me.BeanaVision.Name = "BeanaVision"
        Me.BeanaVision.Size = New System.Drawing.Size(185, 28)
        Me.BeanaVision.TabIndex = 8
        Me.BeanaVision.Text = "BeanaVision"
        Me.BeanaVision.UseVisualStyleBackColor = True
        'R1x
        Me.R1x.Location = New System.Drawing.Point(6, 19)
        Me.R1x.Name = "R1x"
        Me.R1x.Size = New System.Drawing.Size(90, 28)
        Me.R1x.TabIndex = 0
        Me.R1x.Text = "R1x"
        Me.R1x.UseVisualStyleBackColor = True
        'ZR1x
        Me.ZR1x.Location = New System.Drawing.Point(7, 53)
        Me.ZR1x.Name = "ZR1x"
        Me.ZR1x.Size = New System.Drawing.Size(90, 28)
        Me.ZR1x.TabIndex = 1
        Me.ZR1x.Text = "ZR1x"
        Me.ZR1x.UseVisualStyleBackColor = True
        'R2x
        Me.R2x.Location = New System.Drawing.Point(102, 19)
        Me.R2x.Name = "R2x"
        Me.R2x.Size = New System.Drawing.Size(90, 28)
        Me.R2x.TabIndex = 2
        Me.R2x.Text = "R2x"
        Me.R2x.UseVisualStyleBackColor = True
        'R8xPRO
        Me.R8xPRO.Location = New System.Drawing.Point(102, 87)
        Me.R8xPRO.Name = "R8xPRO"
        Me.R8xPRO.Size = New System.Drawing.Size(90, 28)
        Me.R8xPRO.TabIndex = 5
        Me.R8xPRO.Text = "R8xPRO"
        Me.R8xPRO.UseVisualStyleBackColor = True
        'ZR2x
        Me.ZR2x.Location = New System.Drawing.Point(102, 53)
        Me.ZR2x.Name = "ZR2x"
        Me.ZR2x.Size = New System.Drawing.Size(90, 28)
        Me.ZR2x.TabIndex = 3
        Me.ZR2x.Text = "ZR2x"
        Me.ZR2x.UseVisualStyleBackColor = True
        'R4xPRO
        Me.R4xPRO.Location = New System.Drawing.Point(7, 87)
        Me.R4xPRO.Name = "R4xPRO"
        Me.R4xPRO.Size = New System.Drawing.Size(90, 28)
        Me.R4xPRO.TabIndex = 4
        Me.R4xPRO.Text = "R4xPRO"
        Me.R4xPRO.UseVisualStyleBackColor = True
        'Series
        Me.Series.Controls.Add(Me.Legacy)
        Me.Series.Controls.Add(Me.ProXR)
        Me.Series.Controls.Add(Me.Mirror)
        Me.Series.Controls.Add(Me.Sensors)
        Me.Series.Controls.Add(Me.endNode)
        Me.Series.Controls.Add(Me.Testing)
        Me.Series.Controls.Add(Me.Setup)
        Me.Series.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Series.Location = New System.Drawing.Point(12, 12)
        Me.Series.Name = "Series"
        Me.Series.SelectedIndex = 0
        Me.Series.Size = New System.Drawing.Size(1038, 381)
        Me.Series.TabIndex = 0
        'Sensors
        Me.Sensors.Controls.Add(Me.LogWindow)
        Me.Sensors.Controls.Add(Me.ProgNumber)
        Me.Sensors.Controls.Add(Me.Label39)
        Me.Sensors.Controls.Add(Me.ICE)
        Me.Sensors.Controls.Add(Me.GroupBox13)
        Me.Sensors.Controls.Add(Me.AtmelProgram)
        Me.Sensors.Controls.Add(Me.Label37)
        Me.Sensors.Controls.Add(Me.FirmwareList)
        Me.Sensors.Location = New System.Drawing.Point(4, 22)
        Me.Sensors.Name = "Sensors"
        Me.Sensors.Size = New System.Drawing.Size(1030, 355)
        Me.Sensors.TabIndex = 18
        Me.Sensors.Text = "Sensors"
        Me.Sensors.UseVisualStyleBackColor = True
        'LogWindow
        Me.LogWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogWindow.FormattingEnabled = True
        Me.LogWindow.ItemHeight = 20
        Me.LogWindow.Location = New System.Drawing.Point(443, 29)
        Me.LogWindow.Name = "LogWindow"
        Me.LogWindow.Size = New System.Drawing.Size(208, 304)
        Me.LogWindow.TabIndex = 48
        'ProgNumber
        Me.ProgNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 159.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgNumber.Location = New System.Drawing.Point(612, 29)
        Me.ProgNumber.Name = "ProgNumber"
        Me.ProgNumber.Size = New System.Drawing.Size(456, 303)
        Me.ProgNumber.TabIndex = 50
        Me.ProgNumber.Text = "0"
        Me.ProgNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(444, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(107, 15)
        Me.Label39.TabIndex = 49
        Me.Label39.Text = "Programming Log"
        'ICE
        Me.ICE.Location = New System.Drawing.Point(252, 10)
        Me.ICE.Name = "ICE"
        Me.ICE.Size = New System.Drawing.Size(158, 16)
        Me.ICE.TabIndex = 47
        Me.ICE.Text = "-"
        Me.ICE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.TestRelay)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.COMSwitch)
        Me.GroupBox13.Controls.Add(Me.ATMELDevices)
        Me.GroupBox13.Controls.Add(Me.COMSw)
        Me.GroupBox13.Location = New System.Drawing.Point(249, 29)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(171, 262)
        Me.GroupBox13.TabIndex = 43
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Programmer Setup"
        'TestRelay
        Me.TestRelay.Location = New System.Drawing.Point(8, 235)
        Me.TestRelay.Name = "TestRelay"
        Me.TestRelay.Size = New System.Drawing.Size(157, 22)
        Me.TestRelay.TabIndex = 44
        Me.TestRelay.Text = "Test Relay Controller"
        Me.TestRelay.UseVisualStyleBackColor = True
        'Label38
        Me.Label38.Location = New System.Drawing.Point(5, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(158, 16)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "Do Not Check More than One"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'COMSwitch
        Me.COMSwitch.Location = New System.Drawing.Point(7, 198)
        Me.COMSwitch.Name = "COMSwitch"
        Me.COMSwitch.Size = New System.Drawing.Size(105, 34)
        Me.COMSwitch.TabIndex = 45
        Me.COMSwitch.Text = "COM Port for Switching"
        Me.COMSwitch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ATMELDevices
        Me.ATMELDevices.FormattingEnabled = True
        Me.ATMELDevices.Items.AddRange(New Object() {"1800089453", "2700003903", "2700004358", "2700004384", "2700004379", "2700004391", "1800089357", "2700003767"})
        Me.ATMELDevices.Location = New System.Drawing.Point(8, 41)
        Me.ATMELDevices.Name = "ATMELDevices"
        Me.ATMELDevices.Size = New System.Drawing.Size(155, 154)
        Me.ATMELDevices.TabIndex = 44
        'COMSw
        Me.COMSw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMSw.Location = New System.Drawing.Point(118, 201)
        Me.COMSw.Name = "COMSw"
        Me.COMSw.Size = New System.Drawing.Size(45, 26)
        Me.COMSw.TabIndex = 45
        'AtmelProgram
        Me.AtmelProgram.Enabled = False
        Me.AtmelProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtmelProgram.Location = New System.Drawing.Point(249, 292)
        Me.AtmelProgram.Name = "AtmelProgram"
        Me.AtmelProgram.Size = New System.Drawing.Size(171, 40)
        Me.AtmelProgram.TabIndex = 42
        Me.AtmelProgram.Text = "Program"
        Me.AtmelProgram.UseVisualStyleBackColor = True
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(220, 15)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Please Choose a Firmware File to Burn"
        'FirmwareList
        Me.FirmwareList.FormattingEnabled = True
        Me.FirmwareList.Location = New System.Drawing.Point(13, 29)
        Me.FirmwareList.Name = "FirmwareList"
        Me.FirmwareList.Size = New System.Drawing.Size(227, 303)
        Me.FirmwareList.TabIndex = 40
        'endNode
        Me.endNode.Controls.Add(Me.Label42)
        Me.endNode.Controls.Add(Me.PICProgram2)
        Me.endNode.Controls.Add(Me.FirmwareList3)
        Me.endNode.Controls.Add(Me.PICProgram)
        Me.endNode.Controls.Add(Me.Label41)
        Me.endNode.Controls.Add(Me.FirmwareList2)
        Me.endNode.Location = New System.Drawing.Point(4, 22)
        Me.endNode.Name = "endNode"
        Me.endNode.Size = New System.Drawing.Size(1030, 355)
        Me.endNode.TabIndex = 19
        Me.endNode.Text = "endNode"
        Me.endNode.UseVisualStyleBackColor = True
        'PICProgram2
        Me.PICProgram2.Enabled = False
        Me.PICProgram2.Location = New System.Drawing.Point(656, 31)
        Me.PICProgram2.Name = "PICProgram2"
        Me.PICProgram2.Size = New System.Drawing.Size(118, 23)
        Me.PICProgram2.TabIndex = 44
        Me.PICProgram2.Text = "Program"
        Me.PICProgram2.UseVisualStyleBackColor = True
        'FirmwareList3
        Me.FirmwareList3.FormattingEnabled = True
        Me.FirmwareList3.Location = New System.Drawing.Point(423, 31)
        Me.FirmwareList3.Name = "FirmwareList3"
        Me.FirmwareList3.Size = New System.Drawing.Size(227, 303)
        Me.FirmwareList3.TabIndex = 43
        'PICProgram
        Me.PICProgram.Enabled = False
        Me.PICProgram.Location = New System.Drawing.Point(246, 31)
        Me.PICProgram.Name = "PICProgram"
        Me.PICProgram.Size = New System.Drawing.Size(118, 23)
        Me.PICProgram.TabIndex = 42
        Me.PICProgram.Text = "Program"
        Me.PICProgram.UseVisualStyleBackColor = True
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(10, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(220, 15)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "Please Choose a Firmware File to Burn"
        'FirmwareList2
        Me.FirmwareList2.FormattingEnabled = True
        Me.FirmwareList2.Location = New System.Drawing.Point(13, 31)
        Me.FirmwareList2.Name = "FirmwareList2"
        Me.FirmwareList2.Size = New System.Drawing.Size(227, 303)
        Me.FirmwareList2.TabIndex = 40
        'Testing
        Me.Testing.BackColor = System.Drawing.SystemColors.Control
        Me.Testing.Controls.Add(Me.Channels)
        Me.Testing.Controls.Add(Me.TestSelectedDevices)
        Me.Testing.Controls.Add(Me.TestList)
        Me.Testing.Controls.Add(Me.SelectNone)
        Me.Testing.Controls.Add(Me.TestApplication)
        Me.Testing.Controls.Add(Me.SelectAll)
        Me.Testing.Controls.Add(Me.ScanPorts)
        Me.Testing.Location = New System.Drawing.Point(4, 22)
        Me.Testing.Name = "Testing"
        Me.Testing.Size = New System.Drawing.Size(1030, 355)
        Me.Testing.TabIndex = 17
        Me.Testing.Text = "Testing"
        'Channels
        Me.Channels.AllowDrop = True
        Me.Channels.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channels.FormattingEnabled = True
        Me.Channels.Items.AddRange(New Object() {"0", "1", "2", "4", "8", "16", "24", "32", "48", "56", "64"})
        Me.Channels.Location = New System.Drawing.Point(13, 43)
        Me.Channels.Name = "Channels"
        Me.Channels.Size = New System.Drawing.Size(247, 24)
        Me.Channels.TabIndex = 496
        Me.Channels.Text = "0"
        'TestSelectedDevices
        Me.TestSelectedDevices.Location = New System.Drawing.Point(10, 315)
        Me.TestSelectedDevices.Name = "TestSelectedDevices"
        Me.TestSelectedDevices.Size = New System.Drawing.Size(250, 23)
        Me.TestSelectedDevices.TabIndex = 66
        Me.TestSelectedDevices.Text = "Test Selected Devices"
        Me.TestSelectedDevices.UseVisualStyleBackColor = True
        Me.TestSelectedDevices.Visible = False
        'TestList
        Me.TestList.AllowUserToAddRows = False
        Me.TestList.AllowUserToResizeColumns = False
        Me.TestList.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TestList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TestList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TestList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Test, Me.ManualTest, Me.TestResult})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TestList.DefaultCellStyle = DataGridViewCellStyle2
        Me.TestList.Location = New System.Drawing.Point(266, 13)
        Me.TestList.Name = "TestList"
        Me.TestList.RowHeadersVisible = False
        Me.TestList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TestList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TestList.Size = New System.Drawing.Size(329, 325)
        Me.TestList.TabIndex = 495
        'Test
        Me.Test.Frozen = True
        Me.Test.HeaderText = "Auto Testing"
        Me.Test.Name = "Test"
        Me.Test.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Test.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        'ManualTest
        Me.ManualTest.FillWeight = 125.0!
        Me.ManualTest.Frozen = True
        Me.ManualTest.HeaderText = "Manual Testing"
        Me.ManualTest.Name = "ManualTest"
        Me.ManualTest.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ManualTest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ManualTest.Width = 125
        'TestResult
        Me.TestResult.Frozen = True
        Me.TestResult.HeaderText = "Test Result"
        Me.TestResult.Name = "TestResult"
        'SelectNone
        Me.SelectNone.Location = New System.Drawing.Point(138, 286)
        Me.SelectNone.Name = "SelectNone"
        Me.SelectNone.Size = New System.Drawing.Size(122, 23)
        Me.SelectNone.TabIndex = 65
        Me.SelectNone.Text = "Select None"
        Me.SelectNone.UseVisualStyleBackColor = True
        Me.SelectNone.Visible = False
        'TestApplication
        Me.TestApplication.AllowDrop = True
        Me.TestApplication.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestApplication.FormattingEnabled = True
        Me.TestApplication.Items.AddRange(New Object() {"1 or 2-Channel Low Cost Serial", "1 or 2-Channel Low Cost ZigBee", "4 or 8-Channel Pro Series", "Fusion Series", "ProXR Series", "Reactor Series", "Scan Series", "Taralist Series", "AD8 Test", "AD1216 Test", "AD8 Port 2 Test", "Reactor AD8 Test"})
        Me.TestApplication.Location = New System.Drawing.Point(13, 13)
        Me.TestApplication.Name = "TestApplication"
        Me.TestApplication.Size = New System.Drawing.Size(247, 24)
        Me.TestApplication.TabIndex = 494
        Me.TestApplication.Text = "Select Test Application"
        'SelectAll
        Me.SelectAll.Location = New System.Drawing.Point(10, 286)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(122, 23)
        Me.SelectAll.TabIndex = 64
        Me.SelectAll.Text = "Select All"
        Me.SelectAll.UseVisualStyleBackColor = True
        Me.SelectAll.Visible = False
        'ScanPorts
        Me.ScanPorts.Location = New System.Drawing.Point(10, 257)
        Me.ScanPorts.Name = "ScanPorts"
        Me.ScanPorts.Size = New System.Drawing.Size(250, 23)
        Me.ScanPorts.TabIndex = 63
        Me.ScanPorts.Text = "Scan Ports"
        Me.ScanPorts.UseVisualStyleBackColor = True
        'OpenFileDialog1
        Me.OpenFileDialog1.Filter = "Exe files|*.exe|All files|*.*"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.QuickPrintBox)
        Me.GroupBox12.Controls.Add(Me.LabelPrinter)
        Me.GroupBox12.Controls.Add(Me.Print3)
        Me.GroupBox12.Location = New System.Drawing.Point(663, 535)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(329, 95)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Quick Print"
        'QuickPrintBox
        Me.QuickPrintBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuickPrintBox.Location = New System.Drawing.Point(17, 19)
        Me.QuickPrintBox.Multiline = True
        Me.QuickPrintBox.Name = "QuickPrintBox"
        Me.QuickPrintBox.Size = New System.Drawing.Size(150, 57)
        Me.QuickPrintBox.TabIndex = 4
        Me.QuickPrintBox.Text = "0013A200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00000000"
        Me.QuickPrintBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Print3
        Me.Print3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print3.Location = New System.Drawing.Point(174, 19)
        Me.Print3.Name = "Print3"
        Me.Print3.Size = New System.Drawing.Size(149, 34)
        Me.Print3.TabIndex = 5
        Me.Print3.Text = "Quick Print"
        Me.Print3.UseVisualStyleBackColor = True
        'Burn_endNode
        Me.Burn_endNode.Location = New System.Drawing.Point(663, 468)
        Me.Burn_endNode.Name = "Burn_endNode"
        Me.Burn_endNode.Size = New System.Drawing.Size(167, 23)
        Me.Burn_endNode.TabIndex = 8
        Me.Burn_endNode.Text = "endNode (ASM Series)"
        Me.Burn_endNode.UseVisualStyleBackColor = True
        Me.Burn_endNode.Visible = False
        'Burn_Sensors
        Me.Burn_Sensors.Location = New System.Drawing.Point(663, 497)
        Me.Burn_Sensors.Name = "Burn_Sensors"
        Me.Burn_Sensors.Size = New System.Drawing.Size(167, 23)
        Me.Burn_Sensors.TabIndex = 67
        Me.Burn_Sensors.Text = "Sensors (Battery Powered)"
        Me.Burn_Sensors.UseVisualStyleBackColor = True
        Me.Burn_Sensors.Visible = False
        'I2CScanButton
        Me.I2CScanButton.Location = New System.Drawing.Point(663, 439)
        Me.I2CScanButton.Name = "I2CScanButton"
        Me.I2CScanButton.Size = New System.Drawing.Size(167, 23)
        Me.I2CScanButton.TabIndex = 68
        Me.I2CScanButton.Text = "I2C Bus Scanner"
        Me.I2CScanButton.UseVisualStyleBackColor = True
        'ConfigS3BButton
        Me.ConfigS3BButton.Location = New System.Drawing.Point(663, 410)
        Me.ConfigS3BButton.Name = "ConfigS3BButton"
        Me.ConfigS3BButton.Size = New System.Drawing.Size(167, 23)
        Me.ConfigS3BButton.TabIndex = 69
        Me.ConfigS3BButton.Text = "Communication Modules"
        Me.ConfigS3BButton.UseVisualStyleBackColor = True
        'ConfigKFX
        Me.ConfigKFX.Location = New System.Drawing.Point(14, 27)
        Me.ConfigKFX.Name = "ConfigKFX"
        Me.ConfigKFX.Size = New System.Drawing.Size(167, 23)
        Me.ConfigKFX.TabIndex = 70
        Me.ConfigKFX.Text = "Config KFX Modules"
        Me.ConfigKFX.UseVisualStyleBackColor = True
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.ConfigKFX)
        Me.GroupBox11.Location = New System.Drawing.Point(846, 406)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 68)
        Me.GroupBox11.TabIndex = 71
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "In Development"
        Me.GroupBox11.Visible = False
        'NcdController1
        Me.NcdController1.BaudRate = 115200
        Me.NcdController1.IPAddress = "192.168.0.104"
        Me.NcdController1.IsTwoWay = True
        Me.NcdController1.Port = 2101
        Me.NcdController1.PortName = "COM3"
        Me.NcdController1.ReadTimeOut = 100
        Me.NcdController1.RemoteWirelessNode = False
        Me.NcdController1.UsingComPort = True
        Me.NcdController1.WirelessDestHigh = CType(1286656, UInteger)
        Me.NcdController1.WirelessDestLow = CType(1087253810, UInteger)
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(426, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(176, 15)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "PIC18F14K22 Firmware Folder"
        'frmNcdAdmin2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 639)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.I2CScanButton)
        Me.Controls.Add(Me.ConfigS3BButton)
        Me.Controls.Add(Me.Burn_Sensors)
        Me.Controls.Add(Me.Burn_endNode)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Series)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNcdAdmin2"
        Me.Text = "Multi-Programmer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LastProgrammer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstProgrammer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setup.ResumeLayout(False)
        Me.Setup.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.XBCOM32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBCOM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mirror.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.MirCGroup.ResumeLayout(False)
        Me.ProXR.ResumeLayout(False)
        Me.ProXRLite_Group.ResumeLayout(False)
        Me.ProXR_Group.ResumeLayout(False)
        Me.Legacy.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.FusionGroup.ResumeLayout(False)
        Me.TaralistGroup.ResumeLayout(False)
        Me.Reactor_Group.ResumeLayout(False)
        Me.Legacy_Group.ResumeLayout(False)
        Me.Series.ResumeLayout(False)
        Me.Sensors.ResumeLayout(False)
        Me.Sensors.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.COMSw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.endNode.ResumeLayout(False)
        Me.endNode.PerformLayout()
        Me.Testing.ResumeLayout(False)
        CType(Me.TestList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
