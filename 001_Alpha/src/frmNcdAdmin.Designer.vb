Partial Class frmNcdAdmin
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNcdAdmin))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.None = New System.Windows.Forms.Button()
    Me.Fourths = New System.Windows.Forms.Button()
    Me.Thirds = New System.Windows.Forms.Button()
    Me.Odd = New System.Windows.Forms.Button()
    Me.Even = New System.Windows.Forms.Button()
    Me.Programmer56 = New System.Windows.Forms.CheckBox()
    Me.Programmer55 = New System.Windows.Forms.CheckBox()
    Me.Programmer54 = New System.Windows.Forms.CheckBox()
    Me.Programmer53 = New System.Windows.Forms.CheckBox()
    Me.Programmer52 = New System.Windows.Forms.CheckBox()
    Me.Programmer51 = New System.Windows.Forms.CheckBox()
    Me.Programmer50 = New System.Windows.Forms.CheckBox()
    Me.Programmer49 = New System.Windows.Forms.CheckBox()
    Me.Programmer48 = New System.Windows.Forms.CheckBox()
    Me.Programmer47 = New System.Windows.Forms.CheckBox()
    Me.Programmer46 = New System.Windows.Forms.CheckBox()
    Me.Programmer45 = New System.Windows.Forms.CheckBox()
    Me.Programmer44 = New System.Windows.Forms.CheckBox()
    Me.Programmer43 = New System.Windows.Forms.CheckBox()
    Me.Programmer42 = New System.Windows.Forms.CheckBox()
    Me.Programmer41 = New System.Windows.Forms.CheckBox()
    Me.Programmer40 = New System.Windows.Forms.CheckBox()
    Me.Programmer39 = New System.Windows.Forms.CheckBox()
    Me.Programmer38 = New System.Windows.Forms.CheckBox()
    Me.Programmer37 = New System.Windows.Forms.CheckBox()
    Me.Programmer36 = New System.Windows.Forms.CheckBox()
    Me.Programmer35 = New System.Windows.Forms.CheckBox()
    Me.Programmer34 = New System.Windows.Forms.CheckBox()
    Me.Programmer33 = New System.Windows.Forms.CheckBox()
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
    Me.Setup = New System.Windows.Forms.TabPage()
    Me.GroupBox15 = New System.Windows.Forms.GroupBox()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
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
    Me.Enterprise = New System.Windows.Forms.TabPage()
    Me.AtmelProgram = New System.Windows.Forms.Button()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.FirmwareList = New System.Windows.Forms.ListBox()
    Me.endNode = New System.Windows.Forms.TabPage()
    Me.ASM18 = New System.Windows.Forms.Button()
    Me.ASM17 = New System.Windows.Forms.Button()
    Me.ASM16 = New System.Windows.Forms.Button()
    Me.ASM15 = New System.Windows.Forms.Button()
    Me.ASM14 = New System.Windows.Forms.Button()
    Me.ASM13 = New System.Windows.Forms.Button()
    Me.ASM12 = New System.Windows.Forms.Button()
    Me.ASM11 = New System.Windows.Forms.Button()
    Me.Push = New System.Windows.Forms.TabPage()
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
    Me.S3BConfig = New System.Windows.Forms.TabPage()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.ConfigS3BSensors = New System.Windows.Forms.Button()
    Me.I2CScan = New System.Windows.Forms.TabPage()
    Me.ClearList = New System.Windows.Forms.Button()
    Me.I2CList = New System.Windows.Forms.ListBox()
    Me.BusScan = New System.Windows.Forms.Button()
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
    Me.Labels = New System.Windows.Forms.TabPage()
    Me.GroupBox14 = New System.Windows.Forms.GroupBox()
    Me.Button5 = New System.Windows.Forms.Button()
    Me.Print5 = New System.Windows.Forms.Button()
    Me.txtLabel = New System.Windows.Forms.TextBox()
    Me.Button18 = New System.Windows.Forms.Button()
    Me.Button17 = New System.Windows.Forms.Button()
    Me.Button19 = New System.Windows.Forms.Button()
    Me.Button16 = New System.Windows.Forms.Button()
    Me.Button20 = New System.Windows.Forms.Button()
    Me.Button11 = New System.Windows.Forms.Button()
    Me.button15 = New System.Windows.Forms.Button()
    Me.Button6 = New System.Windows.Forms.Button()
    Me.button14 = New System.Windows.Forms.Button()
    Me.button7 = New System.Windows.Forms.Button()
    Me.button13 = New System.Windows.Forms.Button()
    Me.button8 = New System.Windows.Forms.Button()
    Me.button12 = New System.Windows.Forms.Button()
    Me.button9 = New System.Windows.Forms.Button()
    Me.button10 = New System.Windows.Forms.Button()
    Me.GroupBox13 = New System.Windows.Forms.GroupBox()
    Me.TextEntry4 = New System.Windows.Forms.TextBox()
    Me.Print4 = New System.Windows.Forms.Button()
    Me.GroupBox12 = New System.Windows.Forms.GroupBox()
    Me.TextEntry3 = New System.Windows.Forms.TextBox()
    Me.Print3 = New System.Windows.Forms.Button()
    Me.GroupBox11 = New System.Windows.Forms.GroupBox()
    Me.Print2 = New System.Windows.Forms.Button()
    Me.TextEntry = New System.Windows.Forms.TextBox()
    Me.Print = New System.Windows.Forms.Button()
    Me.TextEntry2 = New System.Windows.Forms.TextBox()
    Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.NcdController1 = New NCDEnterprise.NCDController(Me.components)
    Me.GroupBox1.SuspendLayout()
    CType(Me.LastProgrammer, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FirstProgrammer, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Setup.SuspendLayout()
    Me.GroupBox15.SuspendLayout()
    CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XBCOM1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Enterprise.SuspendLayout()
    Me.endNode.SuspendLayout()
    Me.Push.SuspendLayout()
    Me.GroupBox7.SuspendLayout()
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
    Me.GroupBox10.SuspendLayout()
    Me.GroupBox9.SuspendLayout()
    Me.GroupBox8.SuspendLayout()
    Me.FusionGroup.SuspendLayout()
    Me.TaralistGroup.SuspendLayout()
    Me.Reactor_Group.SuspendLayout()
    Me.Legacy_Group.SuspendLayout()
    Me.Series.SuspendLayout()
    Me.S3BConfig.SuspendLayout()
    Me.I2CScan.SuspendLayout()
    Me.Testing.SuspendLayout()
    CType(Me.TestList, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Labels.SuspendLayout()
    Me.GroupBox14.SuspendLayout()
    Me.GroupBox13.SuspendLayout()
    Me.GroupBox12.SuspendLayout()
    Me.GroupBox11.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.None)
    Me.GroupBox1.Controls.Add(Me.Fourths)
    Me.GroupBox1.Controls.Add(Me.Thirds)
    Me.GroupBox1.Controls.Add(Me.Odd)
    Me.GroupBox1.Controls.Add(Me.Even)
    Me.GroupBox1.Controls.Add(Me.Programmer56)
    Me.GroupBox1.Controls.Add(Me.Programmer55)
    Me.GroupBox1.Controls.Add(Me.Programmer54)
    Me.GroupBox1.Controls.Add(Me.Programmer53)
    Me.GroupBox1.Controls.Add(Me.Programmer52)
    Me.GroupBox1.Controls.Add(Me.Programmer51)
    Me.GroupBox1.Controls.Add(Me.Programmer50)
    Me.GroupBox1.Controls.Add(Me.Programmer49)
    Me.GroupBox1.Controls.Add(Me.Programmer48)
    Me.GroupBox1.Controls.Add(Me.Programmer47)
    Me.GroupBox1.Controls.Add(Me.Programmer46)
    Me.GroupBox1.Controls.Add(Me.Programmer45)
    Me.GroupBox1.Controls.Add(Me.Programmer44)
    Me.GroupBox1.Controls.Add(Me.Programmer43)
    Me.GroupBox1.Controls.Add(Me.Programmer42)
    Me.GroupBox1.Controls.Add(Me.Programmer41)
    Me.GroupBox1.Controls.Add(Me.Programmer40)
    Me.GroupBox1.Controls.Add(Me.Programmer39)
    Me.GroupBox1.Controls.Add(Me.Programmer38)
    Me.GroupBox1.Controls.Add(Me.Programmer37)
    Me.GroupBox1.Controls.Add(Me.Programmer36)
    Me.GroupBox1.Controls.Add(Me.Programmer35)
    Me.GroupBox1.Controls.Add(Me.Programmer34)
    Me.GroupBox1.Controls.Add(Me.Programmer33)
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
    Me.GroupBox1.Size = New System.Drawing.Size(1034, 220)
    Me.GroupBox1.TabIndex = 2
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "CPU Gang Programming Options"
    '
    'None
    '
    Me.None.Location = New System.Drawing.Point(169, 8)
    Me.None.Name = "None"
    Me.None.Size = New System.Drawing.Size(75, 20)
    Me.None.TabIndex = 64
    Me.None.Text = "None"
    Me.None.UseVisualStyleBackColor = True
    '
    'Fourths
    '
    Me.Fourths.Location = New System.Drawing.Point(493, 8)
    Me.Fourths.Name = "Fourths"
    Me.Fourths.Size = New System.Drawing.Size(75, 20)
    Me.Fourths.TabIndex = 63
    Me.Fourths.Text = "Fourths"
    Me.Fourths.UseVisualStyleBackColor = True
    '
    'Thirds
    '
    Me.Thirds.Location = New System.Drawing.Point(412, 8)
    Me.Thirds.Name = "Thirds"
    Me.Thirds.Size = New System.Drawing.Size(75, 20)
    Me.Thirds.TabIndex = 62
    Me.Thirds.Text = "Thirds"
    Me.Thirds.UseVisualStyleBackColor = True
    '
    'Odd
    '
    Me.Odd.Location = New System.Drawing.Point(331, 8)
    Me.Odd.Name = "Odd"
    Me.Odd.Size = New System.Drawing.Size(75, 20)
    Me.Odd.TabIndex = 61
    Me.Odd.Text = "Odd"
    Me.Odd.UseVisualStyleBackColor = True
    '
    'Even
    '
    Me.Even.Location = New System.Drawing.Point(250, 8)
    Me.Even.Name = "Even"
    Me.Even.Size = New System.Drawing.Size(75, 20)
    Me.Even.TabIndex = 13
    Me.Even.Text = "Even"
    Me.Even.UseVisualStyleBackColor = True
    '
    'Programmer56
    '
    Me.Programmer56.AutoSize = True
    Me.Programmer56.Location = New System.Drawing.Point(695, 193)
    Me.Programmer56.Name = "Programmer56"
    Me.Programmer56.Size = New System.Drawing.Size(97, 17)
    Me.Programmer56.TabIndex = 60
    Me.Programmer56.Text = "Programmer 56"
    Me.Programmer56.UseVisualStyleBackColor = True
    '
    'Programmer55
    '
    Me.Programmer55.AutoSize = True
    Me.Programmer55.Location = New System.Drawing.Point(695, 170)
    Me.Programmer55.Name = "Programmer55"
    Me.Programmer55.Size = New System.Drawing.Size(97, 17)
    Me.Programmer55.TabIndex = 59
    Me.Programmer55.Text = "Programmer 55"
    Me.Programmer55.UseVisualStyleBackColor = True
    '
    'Programmer54
    '
    Me.Programmer54.AutoSize = True
    Me.Programmer54.Location = New System.Drawing.Point(695, 147)
    Me.Programmer54.Name = "Programmer54"
    Me.Programmer54.Size = New System.Drawing.Size(97, 17)
    Me.Programmer54.TabIndex = 58
    Me.Programmer54.Text = "Programmer 54"
    Me.Programmer54.UseVisualStyleBackColor = True
    '
    'Programmer53
    '
    Me.Programmer53.AutoSize = True
    Me.Programmer53.Location = New System.Drawing.Point(695, 124)
    Me.Programmer53.Name = "Programmer53"
    Me.Programmer53.Size = New System.Drawing.Size(97, 17)
    Me.Programmer53.TabIndex = 57
    Me.Programmer53.Text = "Programmer 53"
    Me.Programmer53.UseVisualStyleBackColor = True
    '
    'Programmer52
    '
    Me.Programmer52.AutoSize = True
    Me.Programmer52.Location = New System.Drawing.Point(695, 101)
    Me.Programmer52.Name = "Programmer52"
    Me.Programmer52.Size = New System.Drawing.Size(97, 17)
    Me.Programmer52.TabIndex = 56
    Me.Programmer52.Text = "Programmer 52"
    Me.Programmer52.UseVisualStyleBackColor = True
    '
    'Programmer51
    '
    Me.Programmer51.AutoSize = True
    Me.Programmer51.Location = New System.Drawing.Point(695, 78)
    Me.Programmer51.Name = "Programmer51"
    Me.Programmer51.Size = New System.Drawing.Size(97, 17)
    Me.Programmer51.TabIndex = 55
    Me.Programmer51.Text = "Programmer 51"
    Me.Programmer51.UseVisualStyleBackColor = True
    '
    'Programmer50
    '
    Me.Programmer50.AutoSize = True
    Me.Programmer50.Location = New System.Drawing.Point(695, 55)
    Me.Programmer50.Name = "Programmer50"
    Me.Programmer50.Size = New System.Drawing.Size(97, 17)
    Me.Programmer50.TabIndex = 54
    Me.Programmer50.Text = "Programmer 50"
    Me.Programmer50.UseVisualStyleBackColor = True
    '
    'Programmer49
    '
    Me.Programmer49.AutoSize = True
    Me.Programmer49.Location = New System.Drawing.Point(695, 32)
    Me.Programmer49.Name = "Programmer49"
    Me.Programmer49.Size = New System.Drawing.Size(97, 17)
    Me.Programmer49.TabIndex = 53
    Me.Programmer49.Text = "Programmer 49"
    Me.Programmer49.UseVisualStyleBackColor = True
    '
    'Programmer48
    '
    Me.Programmer48.AutoSize = True
    Me.Programmer48.Location = New System.Drawing.Point(581, 193)
    Me.Programmer48.Name = "Programmer48"
    Me.Programmer48.Size = New System.Drawing.Size(97, 17)
    Me.Programmer48.TabIndex = 52
    Me.Programmer48.Text = "Programmer 48"
    Me.Programmer48.UseVisualStyleBackColor = True
    '
    'Programmer47
    '
    Me.Programmer47.AutoSize = True
    Me.Programmer47.Location = New System.Drawing.Point(581, 170)
    Me.Programmer47.Name = "Programmer47"
    Me.Programmer47.Size = New System.Drawing.Size(97, 17)
    Me.Programmer47.TabIndex = 51
    Me.Programmer47.Text = "Programmer 47"
    Me.Programmer47.UseVisualStyleBackColor = True
    '
    'Programmer46
    '
    Me.Programmer46.AutoSize = True
    Me.Programmer46.Location = New System.Drawing.Point(581, 147)
    Me.Programmer46.Name = "Programmer46"
    Me.Programmer46.Size = New System.Drawing.Size(97, 17)
    Me.Programmer46.TabIndex = 50
    Me.Programmer46.Text = "Programmer 46"
    Me.Programmer46.UseVisualStyleBackColor = True
    '
    'Programmer45
    '
    Me.Programmer45.AutoSize = True
    Me.Programmer45.Location = New System.Drawing.Point(581, 124)
    Me.Programmer45.Name = "Programmer45"
    Me.Programmer45.Size = New System.Drawing.Size(97, 17)
    Me.Programmer45.TabIndex = 49
    Me.Programmer45.Text = "Programmer 45"
    Me.Programmer45.UseVisualStyleBackColor = True
    '
    'Programmer44
    '
    Me.Programmer44.AutoSize = True
    Me.Programmer44.Location = New System.Drawing.Point(581, 101)
    Me.Programmer44.Name = "Programmer44"
    Me.Programmer44.Size = New System.Drawing.Size(97, 17)
    Me.Programmer44.TabIndex = 48
    Me.Programmer44.Text = "Programmer 44"
    Me.Programmer44.UseVisualStyleBackColor = True
    '
    'Programmer43
    '
    Me.Programmer43.AutoSize = True
    Me.Programmer43.Location = New System.Drawing.Point(581, 78)
    Me.Programmer43.Name = "Programmer43"
    Me.Programmer43.Size = New System.Drawing.Size(97, 17)
    Me.Programmer43.TabIndex = 47
    Me.Programmer43.Text = "Programmer 43"
    Me.Programmer43.UseVisualStyleBackColor = True
    '
    'Programmer42
    '
    Me.Programmer42.AutoSize = True
    Me.Programmer42.Location = New System.Drawing.Point(581, 55)
    Me.Programmer42.Name = "Programmer42"
    Me.Programmer42.Size = New System.Drawing.Size(97, 17)
    Me.Programmer42.TabIndex = 46
    Me.Programmer42.Text = "Programmer 42"
    Me.Programmer42.UseVisualStyleBackColor = True
    '
    'Programmer41
    '
    Me.Programmer41.AutoSize = True
    Me.Programmer41.Location = New System.Drawing.Point(581, 32)
    Me.Programmer41.Name = "Programmer41"
    Me.Programmer41.Size = New System.Drawing.Size(97, 17)
    Me.Programmer41.TabIndex = 45
    Me.Programmer41.Text = "Programmer 41"
    Me.Programmer41.UseVisualStyleBackColor = True
    '
    'Programmer40
    '
    Me.Programmer40.AutoSize = True
    Me.Programmer40.Location = New System.Drawing.Point(468, 193)
    Me.Programmer40.Name = "Programmer40"
    Me.Programmer40.Size = New System.Drawing.Size(97, 17)
    Me.Programmer40.TabIndex = 44
    Me.Programmer40.Text = "Programmer 40"
    Me.Programmer40.UseVisualStyleBackColor = True
    '
    'Programmer39
    '
    Me.Programmer39.AutoSize = True
    Me.Programmer39.Location = New System.Drawing.Point(468, 170)
    Me.Programmer39.Name = "Programmer39"
    Me.Programmer39.Size = New System.Drawing.Size(97, 17)
    Me.Programmer39.TabIndex = 43
    Me.Programmer39.Text = "Programmer 39"
    Me.Programmer39.UseVisualStyleBackColor = True
    '
    'Programmer38
    '
    Me.Programmer38.AutoSize = True
    Me.Programmer38.Location = New System.Drawing.Point(468, 147)
    Me.Programmer38.Name = "Programmer38"
    Me.Programmer38.Size = New System.Drawing.Size(97, 17)
    Me.Programmer38.TabIndex = 42
    Me.Programmer38.Text = "Programmer 38"
    Me.Programmer38.UseVisualStyleBackColor = True
    '
    'Programmer37
    '
    Me.Programmer37.AutoSize = True
    Me.Programmer37.Location = New System.Drawing.Point(468, 124)
    Me.Programmer37.Name = "Programmer37"
    Me.Programmer37.Size = New System.Drawing.Size(97, 17)
    Me.Programmer37.TabIndex = 41
    Me.Programmer37.Text = "Programmer 37"
    Me.Programmer37.UseVisualStyleBackColor = True
    '
    'Programmer36
    '
    Me.Programmer36.AutoSize = True
    Me.Programmer36.Location = New System.Drawing.Point(468, 101)
    Me.Programmer36.Name = "Programmer36"
    Me.Programmer36.Size = New System.Drawing.Size(97, 17)
    Me.Programmer36.TabIndex = 40
    Me.Programmer36.Text = "Programmer 36"
    Me.Programmer36.UseVisualStyleBackColor = True
    '
    'Programmer35
    '
    Me.Programmer35.AutoSize = True
    Me.Programmer35.Location = New System.Drawing.Point(468, 78)
    Me.Programmer35.Name = "Programmer35"
    Me.Programmer35.Size = New System.Drawing.Size(97, 17)
    Me.Programmer35.TabIndex = 39
    Me.Programmer35.Text = "Programmer 35"
    Me.Programmer35.UseVisualStyleBackColor = True
    '
    'Programmer34
    '
    Me.Programmer34.AutoSize = True
    Me.Programmer34.Location = New System.Drawing.Point(468, 55)
    Me.Programmer34.Name = "Programmer34"
    Me.Programmer34.Size = New System.Drawing.Size(97, 17)
    Me.Programmer34.TabIndex = 38
    Me.Programmer34.Text = "Programmer 34"
    Me.Programmer34.UseVisualStyleBackColor = True
    '
    'Programmer33
    '
    Me.Programmer33.AutoSize = True
    Me.Programmer33.Location = New System.Drawing.Point(468, 32)
    Me.Programmer33.Name = "Programmer33"
    Me.Programmer33.Size = New System.Drawing.Size(97, 17)
    Me.Programmer33.TabIndex = 37
    Me.Programmer33.Text = "Programmer 33"
    Me.Programmer33.UseVisualStyleBackColor = True
    '
    'AutoProgram
    '
    Me.AutoProgram.AutoSize = True
    Me.AutoProgram.Checked = True
    Me.AutoProgram.CheckState = System.Windows.Forms.CheckState.Checked
    Me.AutoProgram.Location = New System.Drawing.Point(819, 170)
    Me.AutoProgram.Name = "AutoProgram"
    Me.AutoProgram.Size = New System.Drawing.Size(115, 17)
    Me.AutoProgram.TabIndex = 36
    Me.AutoProgram.Text = "Auto Program CPU"
    Me.AutoProgram.UseVisualStyleBackColor = True
    '
    'AutoClose
    '
    Me.AutoClose.AutoSize = True
    Me.AutoClose.Checked = True
    Me.AutoClose.CheckState = System.Windows.Forms.CheckState.Checked
    Me.AutoClose.Location = New System.Drawing.Point(819, 193)
    Me.AutoClose.Name = "AutoClose"
    Me.AutoClose.Size = New System.Drawing.Size(136, 17)
    Me.AutoClose.TabIndex = 35
    Me.AutoClose.Text = "Auto Close Programmer"
    Me.AutoClose.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(886, 107)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(103, 15)
    Me.Label2.TabIndex = 34
    Me.Label2.Text = "Last Programmer"
    '
    'LastProgrammer
    '
    Me.LastProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LastProgrammer.Location = New System.Drawing.Point(819, 101)
    Me.LastProgrammer.Maximum = New Decimal(New Integer() {56, 0, 0, 0})
    Me.LastProgrammer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.LastProgrammer.Name = "LastProgrammer"
    Me.LastProgrammer.Size = New System.Drawing.Size(61, 31)
    Me.LastProgrammer.TabIndex = 33
    Me.LastProgrammer.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(886, 71)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(103, 15)
    Me.Label1.TabIndex = 32
    Me.Label1.Text = "First Programmer"
    '
    'FirstProgrammer
    '
    Me.FirstProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FirstProgrammer.Location = New System.Drawing.Point(819, 64)
    Me.FirstProgrammer.Maximum = New Decimal(New Integer() {56, 0, 0, 0})
    Me.FirstProgrammer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.FirstProgrammer.Name = "FirstProgrammer"
    Me.FirstProgrammer.Size = New System.Drawing.Size(61, 31)
    Me.FirstProgrammer.TabIndex = 3
    Me.FirstProgrammer.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'Programmer32
    '
    Me.Programmer32.AutoSize = True
    Me.Programmer32.Location = New System.Drawing.Point(356, 193)
    Me.Programmer32.Name = "Programmer32"
    Me.Programmer32.Size = New System.Drawing.Size(97, 17)
    Me.Programmer32.TabIndex = 31
    Me.Programmer32.Text = "Programmer 32"
    Me.Programmer32.UseVisualStyleBackColor = True
    '
    'Programmer31
    '
    Me.Programmer31.AutoSize = True
    Me.Programmer31.Location = New System.Drawing.Point(356, 170)
    Me.Programmer31.Name = "Programmer31"
    Me.Programmer31.Size = New System.Drawing.Size(97, 17)
    Me.Programmer31.TabIndex = 30
    Me.Programmer31.Text = "Programmer 31"
    Me.Programmer31.UseVisualStyleBackColor = True
    '
    'Programmer30
    '
    Me.Programmer30.AutoSize = True
    Me.Programmer30.Location = New System.Drawing.Point(356, 147)
    Me.Programmer30.Name = "Programmer30"
    Me.Programmer30.Size = New System.Drawing.Size(97, 17)
    Me.Programmer30.TabIndex = 29
    Me.Programmer30.Text = "Programmer 30"
    Me.Programmer30.UseVisualStyleBackColor = True
    '
    'Programmer29
    '
    Me.Programmer29.AutoSize = True
    Me.Programmer29.Location = New System.Drawing.Point(356, 124)
    Me.Programmer29.Name = "Programmer29"
    Me.Programmer29.Size = New System.Drawing.Size(97, 17)
    Me.Programmer29.TabIndex = 28
    Me.Programmer29.Text = "Programmer 29"
    Me.Programmer29.UseVisualStyleBackColor = True
    '
    'Programmer28
    '
    Me.Programmer28.AutoSize = True
    Me.Programmer28.Location = New System.Drawing.Point(356, 101)
    Me.Programmer28.Name = "Programmer28"
    Me.Programmer28.Size = New System.Drawing.Size(97, 17)
    Me.Programmer28.TabIndex = 27
    Me.Programmer28.Text = "Programmer 28"
    Me.Programmer28.UseVisualStyleBackColor = True
    '
    'Programmer27
    '
    Me.Programmer27.AutoSize = True
    Me.Programmer27.Location = New System.Drawing.Point(356, 78)
    Me.Programmer27.Name = "Programmer27"
    Me.Programmer27.Size = New System.Drawing.Size(97, 17)
    Me.Programmer27.TabIndex = 26
    Me.Programmer27.Text = "Programmer 27"
    Me.Programmer27.UseVisualStyleBackColor = True
    '
    'Programmer26
    '
    Me.Programmer26.AutoSize = True
    Me.Programmer26.Location = New System.Drawing.Point(356, 55)
    Me.Programmer26.Name = "Programmer26"
    Me.Programmer26.Size = New System.Drawing.Size(97, 17)
    Me.Programmer26.TabIndex = 25
    Me.Programmer26.Text = "Programmer 26"
    Me.Programmer26.UseVisualStyleBackColor = True
    '
    'Programmer25
    '
    Me.Programmer25.AutoSize = True
    Me.Programmer25.Location = New System.Drawing.Point(356, 32)
    Me.Programmer25.Name = "Programmer25"
    Me.Programmer25.Size = New System.Drawing.Size(97, 17)
    Me.Programmer25.TabIndex = 24
    Me.Programmer25.Text = "Programmer 25"
    Me.Programmer25.UseVisualStyleBackColor = True
    '
    'Programmer24
    '
    Me.Programmer24.AutoSize = True
    Me.Programmer24.Location = New System.Drawing.Point(245, 193)
    Me.Programmer24.Name = "Programmer24"
    Me.Programmer24.Size = New System.Drawing.Size(97, 17)
    Me.Programmer24.TabIndex = 23
    Me.Programmer24.Text = "Programmer 24"
    Me.Programmer24.UseVisualStyleBackColor = True
    '
    'Programmer23
    '
    Me.Programmer23.AutoSize = True
    Me.Programmer23.Location = New System.Drawing.Point(245, 170)
    Me.Programmer23.Name = "Programmer23"
    Me.Programmer23.Size = New System.Drawing.Size(97, 17)
    Me.Programmer23.TabIndex = 22
    Me.Programmer23.Text = "Programmer 23"
    Me.Programmer23.UseVisualStyleBackColor = True
    '
    'Programmer22
    '
    Me.Programmer22.AutoSize = True
    Me.Programmer22.Location = New System.Drawing.Point(245, 147)
    Me.Programmer22.Name = "Programmer22"
    Me.Programmer22.Size = New System.Drawing.Size(97, 17)
    Me.Programmer22.TabIndex = 21
    Me.Programmer22.Text = "Programmer 22"
    Me.Programmer22.UseVisualStyleBackColor = True
    '
    'Programmer21
    '
    Me.Programmer21.AutoSize = True
    Me.Programmer21.Location = New System.Drawing.Point(245, 124)
    Me.Programmer21.Name = "Programmer21"
    Me.Programmer21.Size = New System.Drawing.Size(97, 17)
    Me.Programmer21.TabIndex = 20
    Me.Programmer21.Text = "Programmer 21"
    Me.Programmer21.UseVisualStyleBackColor = True
    '
    'Programmer20
    '
    Me.Programmer20.AutoSize = True
    Me.Programmer20.Location = New System.Drawing.Point(245, 101)
    Me.Programmer20.Name = "Programmer20"
    Me.Programmer20.Size = New System.Drawing.Size(97, 17)
    Me.Programmer20.TabIndex = 19
    Me.Programmer20.Text = "Programmer 20"
    Me.Programmer20.UseVisualStyleBackColor = True
    '
    'Programmer19
    '
    Me.Programmer19.AutoSize = True
    Me.Programmer19.Location = New System.Drawing.Point(245, 78)
    Me.Programmer19.Name = "Programmer19"
    Me.Programmer19.Size = New System.Drawing.Size(97, 17)
    Me.Programmer19.TabIndex = 18
    Me.Programmer19.Text = "Programmer 19"
    Me.Programmer19.UseVisualStyleBackColor = True
    '
    'Programmer18
    '
    Me.Programmer18.AutoSize = True
    Me.Programmer18.Location = New System.Drawing.Point(245, 55)
    Me.Programmer18.Name = "Programmer18"
    Me.Programmer18.Size = New System.Drawing.Size(97, 17)
    Me.Programmer18.TabIndex = 17
    Me.Programmer18.Text = "Programmer 18"
    Me.Programmer18.UseVisualStyleBackColor = True
    '
    'Programmer17
    '
    Me.Programmer17.AutoSize = True
    Me.Programmer17.Location = New System.Drawing.Point(245, 32)
    Me.Programmer17.Name = "Programmer17"
    Me.Programmer17.Size = New System.Drawing.Size(97, 17)
    Me.Programmer17.TabIndex = 16
    Me.Programmer17.Text = "Programmer 17"
    Me.Programmer17.UseVisualStyleBackColor = True
    '
    'CPU
    '
    Me.CPU.AutoSize = True
    Me.CPU.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CPU.Location = New System.Drawing.Point(816, 32)
    Me.CPU.Name = "CPU"
    Me.CPU.Size = New System.Drawing.Size(43, 18)
    Me.CPU.TabIndex = 9
    Me.CPU.Text = "CPU"
    '
    'Programmer16
    '
    Me.Programmer16.AutoSize = True
    Me.Programmer16.Location = New System.Drawing.Point(130, 193)
    Me.Programmer16.Name = "Programmer16"
    Me.Programmer16.Size = New System.Drawing.Size(97, 17)
    Me.Programmer16.TabIndex = 15
    Me.Programmer16.Text = "Programmer 16"
    Me.Programmer16.UseVisualStyleBackColor = True
    '
    'Programmer15
    '
    Me.Programmer15.AutoSize = True
    Me.Programmer15.Location = New System.Drawing.Point(130, 170)
    Me.Programmer15.Name = "Programmer15"
    Me.Programmer15.Size = New System.Drawing.Size(97, 17)
    Me.Programmer15.TabIndex = 14
    Me.Programmer15.Text = "Programmer 15"
    Me.Programmer15.UseVisualStyleBackColor = True
    '
    'Programmer14
    '
    Me.Programmer14.AutoSize = True
    Me.Programmer14.Location = New System.Drawing.Point(130, 147)
    Me.Programmer14.Name = "Programmer14"
    Me.Programmer14.Size = New System.Drawing.Size(97, 17)
    Me.Programmer14.TabIndex = 13
    Me.Programmer14.Text = "Programmer 14"
    Me.Programmer14.UseVisualStyleBackColor = True
    '
    'Programmer13
    '
    Me.Programmer13.AutoSize = True
    Me.Programmer13.Location = New System.Drawing.Point(130, 124)
    Me.Programmer13.Name = "Programmer13"
    Me.Programmer13.Size = New System.Drawing.Size(97, 17)
    Me.Programmer13.TabIndex = 12
    Me.Programmer13.Text = "Programmer 13"
    Me.Programmer13.UseVisualStyleBackColor = True
    '
    'Programmer12
    '
    Me.Programmer12.AutoSize = True
    Me.Programmer12.Location = New System.Drawing.Point(130, 101)
    Me.Programmer12.Name = "Programmer12"
    Me.Programmer12.Size = New System.Drawing.Size(97, 17)
    Me.Programmer12.TabIndex = 11
    Me.Programmer12.Text = "Programmer 12"
    Me.Programmer12.UseVisualStyleBackColor = True
    '
    'Programmer11
    '
    Me.Programmer11.AutoSize = True
    Me.Programmer11.Location = New System.Drawing.Point(130, 78)
    Me.Programmer11.Name = "Programmer11"
    Me.Programmer11.Size = New System.Drawing.Size(97, 17)
    Me.Programmer11.TabIndex = 10
    Me.Programmer11.Text = "Programmer 11"
    Me.Programmer11.UseVisualStyleBackColor = True
    '
    'Programmer10
    '
    Me.Programmer10.AutoSize = True
    Me.Programmer10.Location = New System.Drawing.Point(130, 55)
    Me.Programmer10.Name = "Programmer10"
    Me.Programmer10.Size = New System.Drawing.Size(97, 17)
    Me.Programmer10.TabIndex = 9
    Me.Programmer10.Text = "Programmer 10"
    Me.Programmer10.UseVisualStyleBackColor = True
    '
    'Programmer9
    '
    Me.Programmer9.AutoSize = True
    Me.Programmer9.Location = New System.Drawing.Point(130, 32)
    Me.Programmer9.Name = "Programmer9"
    Me.Programmer9.Size = New System.Drawing.Size(91, 17)
    Me.Programmer9.TabIndex = 8
    Me.Programmer9.Text = "Programmer 9"
    Me.Programmer9.UseVisualStyleBackColor = True
    '
    'Programmer8
    '
    Me.Programmer8.AutoSize = True
    Me.Programmer8.Location = New System.Drawing.Point(17, 193)
    Me.Programmer8.Name = "Programmer8"
    Me.Programmer8.Size = New System.Drawing.Size(91, 17)
    Me.Programmer8.TabIndex = 7
    Me.Programmer8.Text = "Programmer 8"
    Me.Programmer8.UseVisualStyleBackColor = True
    '
    'Programmer7
    '
    Me.Programmer7.AutoSize = True
    Me.Programmer7.Location = New System.Drawing.Point(17, 170)
    Me.Programmer7.Name = "Programmer7"
    Me.Programmer7.Size = New System.Drawing.Size(91, 17)
    Me.Programmer7.TabIndex = 6
    Me.Programmer7.Text = "Programmer 7"
    Me.Programmer7.UseVisualStyleBackColor = True
    '
    'Programmer6
    '
    Me.Programmer6.AutoSize = True
    Me.Programmer6.Location = New System.Drawing.Point(17, 147)
    Me.Programmer6.Name = "Programmer6"
    Me.Programmer6.Size = New System.Drawing.Size(91, 17)
    Me.Programmer6.TabIndex = 5
    Me.Programmer6.Text = "Programmer 6"
    Me.Programmer6.UseVisualStyleBackColor = True
    '
    'Programmer5
    '
    Me.Programmer5.AutoSize = True
    Me.Programmer5.Location = New System.Drawing.Point(17, 124)
    Me.Programmer5.Name = "Programmer5"
    Me.Programmer5.Size = New System.Drawing.Size(91, 17)
    Me.Programmer5.TabIndex = 4
    Me.Programmer5.Text = "Programmer 5"
    Me.Programmer5.UseVisualStyleBackColor = True
    '
    'Programmer4
    '
    Me.Programmer4.AutoSize = True
    Me.Programmer4.Location = New System.Drawing.Point(17, 101)
    Me.Programmer4.Name = "Programmer4"
    Me.Programmer4.Size = New System.Drawing.Size(91, 17)
    Me.Programmer4.TabIndex = 3
    Me.Programmer4.Text = "Programmer 4"
    Me.Programmer4.UseVisualStyleBackColor = True
    '
    'Programmer3
    '
    Me.Programmer3.AutoSize = True
    Me.Programmer3.Location = New System.Drawing.Point(17, 78)
    Me.Programmer3.Name = "Programmer3"
    Me.Programmer3.Size = New System.Drawing.Size(91, 17)
    Me.Programmer3.TabIndex = 2
    Me.Programmer3.Text = "Programmer 3"
    Me.Programmer3.UseVisualStyleBackColor = True
    '
    'Programmer2
    '
    Me.Programmer2.AutoSize = True
    Me.Programmer2.Location = New System.Drawing.Point(17, 55)
    Me.Programmer2.Name = "Programmer2"
    Me.Programmer2.Size = New System.Drawing.Size(91, 17)
    Me.Programmer2.TabIndex = 1
    Me.Programmer2.Text = "Programmer 2"
    Me.Programmer2.UseVisualStyleBackColor = True
    '
    'Programmer1
    '
    Me.Programmer1.AutoSize = True
    Me.Programmer1.Checked = True
    Me.Programmer1.CheckState = System.Windows.Forms.CheckState.Checked
    Me.Programmer1.Location = New System.Drawing.Point(17, 32)
    Me.Programmer1.Name = "Programmer1"
    Me.Programmer1.Size = New System.Drawing.Size(91, 17)
    Me.Programmer1.TabIndex = 0
    Me.Programmer1.Text = "Programmer 1"
    Me.Programmer1.UseVisualStyleBackColor = True
    '
    'Setup
    '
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
    '
    'GroupBox15
    '
    Me.GroupBox15.Controls.Add(Me.Label14)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown8)
    Me.GroupBox15.Controls.Add(Me.Label15)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown9)
    Me.GroupBox15.Controls.Add(Me.Label16)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown10)
    Me.GroupBox15.Controls.Add(Me.Label17)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown11)
    Me.GroupBox15.Controls.Add(Me.Label18)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown12)
    Me.GroupBox15.Controls.Add(Me.Label19)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown13)
    Me.GroupBox15.Controls.Add(Me.Label20)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown14)
    Me.GroupBox15.Controls.Add(Me.Label21)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown15)
    Me.GroupBox15.Controls.Add(Me.Label13)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown7)
    Me.GroupBox15.Controls.Add(Me.Label12)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown6)
    Me.GroupBox15.Controls.Add(Me.Label11)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown5)
    Me.GroupBox15.Controls.Add(Me.Label10)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown4)
    Me.GroupBox15.Controls.Add(Me.Label9)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown3)
    Me.GroupBox15.Controls.Add(Me.Label8)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown2)
    Me.GroupBox15.Controls.Add(Me.Label7)
    Me.GroupBox15.Controls.Add(Me.NumericUpDown1)
    Me.GroupBox15.Controls.Add(Me.Label6)
    Me.GroupBox15.Controls.Add(Me.XBCOM1)
    Me.GroupBox15.Location = New System.Drawing.Point(9, 82)
    Me.GroupBox15.Name = "GroupBox15"
    Me.GroupBox15.Size = New System.Drawing.Size(214, 229)
    Me.GroupBox15.TabIndex = 29
    Me.GroupBox15.TabStop = False
    Me.GroupBox15.Text = "XBee COM Ports in Sequence (0=N/A)"
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Location = New System.Drawing.Point(120, 203)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(19, 13)
    Me.Label14.TabIndex = 96
    Me.Label14.Text = "16"
    '
    'NumericUpDown8
    '
    Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown8.Location = New System.Drawing.Point(139, 201)
    Me.NumericUpDown8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown8.Name = "NumericUpDown8"
    Me.NumericUpDown8.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown8.TabIndex = 95
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Location = New System.Drawing.Point(120, 177)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(19, 13)
    Me.Label15.TabIndex = 94
    Me.Label15.Text = "15"
    '
    'NumericUpDown9
    '
    Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown9.Location = New System.Drawing.Point(139, 175)
    Me.NumericUpDown9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown9.Name = "NumericUpDown9"
    Me.NumericUpDown9.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown9.TabIndex = 93
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Location = New System.Drawing.Point(120, 151)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(19, 13)
    Me.Label16.TabIndex = 92
    Me.Label16.Text = "14"
    '
    'NumericUpDown10
    '
    Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown10.Location = New System.Drawing.Point(139, 149)
    Me.NumericUpDown10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown10.Name = "NumericUpDown10"
    Me.NumericUpDown10.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown10.TabIndex = 91
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.Location = New System.Drawing.Point(120, 125)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(19, 13)
    Me.Label17.TabIndex = 90
    Me.Label17.Text = "13"
    '
    'NumericUpDown11
    '
    Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown11.Location = New System.Drawing.Point(139, 123)
    Me.NumericUpDown11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown11.Name = "NumericUpDown11"
    Me.NumericUpDown11.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown11.TabIndex = 89
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.Location = New System.Drawing.Point(120, 99)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(19, 13)
    Me.Label18.TabIndex = 88
    Me.Label18.Text = "12"
    '
    'NumericUpDown12
    '
    Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown12.Location = New System.Drawing.Point(139, 97)
    Me.NumericUpDown12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown12.Name = "NumericUpDown12"
    Me.NumericUpDown12.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown12.TabIndex = 87
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.Location = New System.Drawing.Point(120, 73)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(19, 13)
    Me.Label19.TabIndex = 86
    Me.Label19.Text = "11"
    '
    'NumericUpDown13
    '
    Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown13.Location = New System.Drawing.Point(139, 71)
    Me.NumericUpDown13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown13.Name = "NumericUpDown13"
    Me.NumericUpDown13.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown13.TabIndex = 85
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.Location = New System.Drawing.Point(120, 47)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(19, 13)
    Me.Label20.TabIndex = 84
    Me.Label20.Text = "10"
    '
    'NumericUpDown14
    '
    Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown14.Location = New System.Drawing.Point(139, 45)
    Me.NumericUpDown14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown14.Name = "NumericUpDown14"
    Me.NumericUpDown14.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown14.TabIndex = 83
    '
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.Location = New System.Drawing.Point(120, 21)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(13, 13)
    Me.Label21.TabIndex = 82
    Me.Label21.Text = "9"
    '
    'NumericUpDown15
    '
    Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown15.Location = New System.Drawing.Point(139, 19)
    Me.NumericUpDown15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown15.Name = "NumericUpDown15"
    Me.NumericUpDown15.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown15.TabIndex = 81
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Location = New System.Drawing.Point(16, 203)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(13, 13)
    Me.Label13.TabIndex = 80
    Me.Label13.Text = "8"
    '
    'NumericUpDown7
    '
    Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown7.Location = New System.Drawing.Point(35, 201)
    Me.NumericUpDown7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown7.Name = "NumericUpDown7"
    Me.NumericUpDown7.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown7.TabIndex = 79
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.Location = New System.Drawing.Point(16, 177)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(13, 13)
    Me.Label12.TabIndex = 78
    Me.Label12.Text = "7"
    '
    'NumericUpDown6
    '
    Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown6.Location = New System.Drawing.Point(35, 175)
    Me.NumericUpDown6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown6.Name = "NumericUpDown6"
    Me.NumericUpDown6.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown6.TabIndex = 77
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Location = New System.Drawing.Point(16, 151)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(13, 13)
    Me.Label11.TabIndex = 76
    Me.Label11.Text = "6"
    '
    'NumericUpDown5
    '
    Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown5.Location = New System.Drawing.Point(35, 149)
    Me.NumericUpDown5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown5.Name = "NumericUpDown5"
    Me.NumericUpDown5.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown5.TabIndex = 75
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Location = New System.Drawing.Point(16, 125)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(13, 13)
    Me.Label10.TabIndex = 74
    Me.Label10.Text = "5"
    '
    'NumericUpDown4
    '
    Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown4.Location = New System.Drawing.Point(35, 123)
    Me.NumericUpDown4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown4.Name = "NumericUpDown4"
    Me.NumericUpDown4.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown4.TabIndex = 73
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(16, 99)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(13, 13)
    Me.Label9.TabIndex = 72
    Me.Label9.Text = "4"
    '
    'NumericUpDown3
    '
    Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown3.Location = New System.Drawing.Point(35, 97)
    Me.NumericUpDown3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown3.Name = "NumericUpDown3"
    Me.NumericUpDown3.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown3.TabIndex = 71
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(16, 73)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(13, 13)
    Me.Label8.TabIndex = 70
    Me.Label8.Text = "3"
    '
    'NumericUpDown2
    '
    Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown2.Location = New System.Drawing.Point(35, 71)
    Me.NumericUpDown2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown2.Name = "NumericUpDown2"
    Me.NumericUpDown2.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown2.TabIndex = 69
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(16, 47)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(13, 13)
    Me.Label7.TabIndex = 68
    Me.Label7.Text = "2"
    '
    'NumericUpDown1
    '
    Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDown1.Location = New System.Drawing.Point(35, 45)
    Me.NumericUpDown1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NumericUpDown1.Name = "NumericUpDown1"
    Me.NumericUpDown1.Size = New System.Drawing.Size(51, 20)
    Me.NumericUpDown1.TabIndex = 67
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(16, 21)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(13, 13)
    Me.Label6.TabIndex = 66
    Me.Label6.Text = "1"
    '
    'XBCOM1
    '
    Me.XBCOM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XBCOM1.Location = New System.Drawing.Point(35, 19)
    Me.XBCOM1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.XBCOM1.Name = "XBCOM1"
    Me.XBCOM1.Size = New System.Drawing.Size(51, 20)
    Me.XBCOM1.TabIndex = 65
    Me.XBCOM1.Value = New Decimal(New Integer() {182, 0, 0, 0})
    '
    'txtProgrammer
    '
    Me.txtProgrammer.Location = New System.Drawing.Point(138, 47)
    Me.txtProgrammer.Name = "txtProgrammer"
    Me.txtProgrammer.Size = New System.Drawing.Size(435, 20)
    Me.txtProgrammer.TabIndex = 28
    '
    'txtFirmware
    '
    Me.txtFirmware.Location = New System.Drawing.Point(138, 15)
    Me.txtFirmware.Name = "txtFirmware"
    Me.txtFirmware.Size = New System.Drawing.Size(435, 20)
    Me.txtFirmware.TabIndex = 27
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(870, 20)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(141, 13)
    Me.Label3.TabIndex = 26
    Me.Label3.Text = "Setup ATMEL Programmers:"
    '
    'chkDeleteAtmel
    '
    Me.chkDeleteAtmel.Location = New System.Drawing.Point(872, 317)
    Me.chkDeleteAtmel.Name = "chkDeleteAtmel"
    Me.chkDeleteAtmel.Size = New System.Drawing.Size(149, 23)
    Me.chkDeleteAtmel.TabIndex = 24
    Me.chkDeleteAtmel.Text = "Delete Atmel ICE Programmer"
    Me.chkDeleteAtmel.UseVisualStyleBackColor = True
    '
    'btnAddAtmel
    '
    Me.btnAddAtmel.Location = New System.Drawing.Point(872, 294)
    Me.btnAddAtmel.Name = "btnAddAtmel"
    Me.btnAddAtmel.Size = New System.Drawing.Size(149, 23)
    Me.btnAddAtmel.TabIndex = 25
    Me.btnAddAtmel.Text = "Add Atmel ICE Programmer"
    Me.btnAddAtmel.UseVisualStyleBackColor = True
    '
    'AtmelICESerialNumbers
    '
    Me.AtmelICESerialNumbers.FormattingEnabled = True
    Me.AtmelICESerialNumbers.Location = New System.Drawing.Point(873, 37)
    Me.AtmelICESerialNumbers.Name = "AtmelICESerialNumbers"
    Me.AtmelICESerialNumbers.Size = New System.Drawing.Size(148, 251)
    Me.AtmelICESerialNumbers.TabIndex = 23
    '
    'btnSave
    '
    Me.btnSave.Location = New System.Drawing.Point(9, 317)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.Size = New System.Drawing.Size(250, 23)
    Me.btnSave.TabIndex = 21
    Me.btnSave.Text = "Save"
    Me.btnSave.UseVisualStyleBackColor = True
    '
    'ExcludeScanPorts
    '
    Me.ExcludeScanPorts.Location = New System.Drawing.Point(601, 317)
    Me.ExcludeScanPorts.Name = "ExcludeScanPorts"
    Me.ExcludeScanPorts.Size = New System.Drawing.Size(250, 23)
    Me.ExcludeScanPorts.TabIndex = 22
    Me.ExcludeScanPorts.Text = "Scan Ports"
    Me.ExcludeScanPorts.UseVisualStyleBackColor = True
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(598, 19)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(228, 13)
    Me.Label5.TabIndex = 20
    Me.Label5.Text = "Exclude the Following COM Ports from Testing:"
    '
    'ExcludedUSBPorts
    '
    Me.ExcludedUSBPorts.FormattingEnabled = True
    Me.ExcludedUSBPorts.Location = New System.Drawing.Point(601, 37)
    Me.ExcludedUSBPorts.Name = "ExcludedUSBPorts"
    Me.ExcludedUSBPorts.Size = New System.Drawing.Size(250, 274)
    Me.ExcludedUSBPorts.TabIndex = 19
    '
    'SetProgrammerPath
    '
    Me.SetProgrammerPath.Location = New System.Drawing.Point(9, 44)
    Me.SetProgrammerPath.Name = "SetProgrammerPath"
    Me.SetProgrammerPath.Size = New System.Drawing.Size(123, 23)
    Me.SetProgrammerPath.TabIndex = 18
    Me.SetProgrammerPath.Text = "Set Programmer Path"
    Me.SetProgrammerPath.UseVisualStyleBackColor = True
    '
    'SetFirmwarePath
    '
    Me.SetFirmwarePath.Location = New System.Drawing.Point(9, 15)
    Me.SetFirmwarePath.Name = "SetFirmwarePath"
    Me.SetFirmwarePath.Size = New System.Drawing.Size(123, 23)
    Me.SetFirmwarePath.TabIndex = 17
    Me.SetFirmwarePath.Text = "Set Firmware Path"
    Me.SetFirmwarePath.UseVisualStyleBackColor = True
    '
    'Enterprise
    '
    Me.Enterprise.BackColor = System.Drawing.SystemColors.Control
    Me.Enterprise.Controls.Add(Me.AtmelProgram)
    Me.Enterprise.Controls.Add(Me.Label4)
    Me.Enterprise.Controls.Add(Me.FirmwareList)
    Me.Enterprise.Location = New System.Drawing.Point(4, 22)
    Me.Enterprise.Name = "Enterprise"
    Me.Enterprise.Size = New System.Drawing.Size(1030, 355)
    Me.Enterprise.TabIndex = 11
    Me.Enterprise.Text = "Enterprise"
    '
    'AtmelProgram
    '
    Me.AtmelProgram.Enabled = False
    Me.AtmelProgram.Location = New System.Drawing.Point(246, 28)
    Me.AtmelProgram.Name = "AtmelProgram"
    Me.AtmelProgram.Size = New System.Drawing.Size(118, 23)
    Me.AtmelProgram.TabIndex = 36
    Me.AtmelProgram.Text = "Program"
    Me.AtmelProgram.UseVisualStyleBackColor = True
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(10, 10)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(220, 15)
    Me.Label4.TabIndex = 35
    Me.Label4.Text = "Please Choose a Firmware File to Burn"
    '
    'FirmwareList
    '
    Me.FirmwareList.FormattingEnabled = True
    Me.FirmwareList.Location = New System.Drawing.Point(13, 28)
    Me.FirmwareList.Name = "FirmwareList"
    Me.FirmwareList.Size = New System.Drawing.Size(227, 303)
    Me.FirmwareList.TabIndex = 0
    '
    'endNode
    '
    Me.endNode.BackColor = System.Drawing.SystemColors.Control
    Me.endNode.Controls.Add(Me.ASM18)
    Me.endNode.Controls.Add(Me.ASM17)
    Me.endNode.Controls.Add(Me.ASM16)
    Me.endNode.Controls.Add(Me.ASM15)
    Me.endNode.Controls.Add(Me.ASM14)
    Me.endNode.Controls.Add(Me.ASM13)
    Me.endNode.Controls.Add(Me.ASM12)
    Me.endNode.Controls.Add(Me.ASM11)
    Me.endNode.Location = New System.Drawing.Point(4, 22)
    Me.endNode.Name = "endNode"
    Me.endNode.Size = New System.Drawing.Size(1030, 355)
    Me.endNode.TabIndex = 10
    Me.endNode.Text = "endNode"
    '
    'ASM18
    '
    Me.ASM18.Location = New System.Drawing.Point(13, 219)
    Me.ASM18.Name = "ASM18"
    Me.ASM18.Size = New System.Drawing.Size(75, 23)
    Me.ASM18.TabIndex = 7
    Me.ASM18.Text = "ASM1-8"
    Me.ASM18.UseVisualStyleBackColor = True
    '
    'ASM17
    '
    Me.ASM17.Location = New System.Drawing.Point(13, 190)
    Me.ASM17.Name = "ASM17"
    Me.ASM17.Size = New System.Drawing.Size(75, 23)
    Me.ASM17.TabIndex = 6
    Me.ASM17.Text = "ASM1-7"
    Me.ASM17.UseVisualStyleBackColor = True
    '
    'ASM16
    '
    Me.ASM16.Location = New System.Drawing.Point(13, 161)
    Me.ASM16.Name = "ASM16"
    Me.ASM16.Size = New System.Drawing.Size(75, 23)
    Me.ASM16.TabIndex = 5
    Me.ASM16.Text = "ASM1-6"
    Me.ASM16.UseVisualStyleBackColor = True
    '
    'ASM15
    '
    Me.ASM15.Location = New System.Drawing.Point(13, 132)
    Me.ASM15.Name = "ASM15"
    Me.ASM15.Size = New System.Drawing.Size(75, 23)
    Me.ASM15.TabIndex = 4
    Me.ASM15.Text = "ASM1-5"
    Me.ASM15.UseVisualStyleBackColor = True
    '
    'ASM14
    '
    Me.ASM14.Location = New System.Drawing.Point(13, 103)
    Me.ASM14.Name = "ASM14"
    Me.ASM14.Size = New System.Drawing.Size(75, 23)
    Me.ASM14.TabIndex = 3
    Me.ASM14.Text = "ASM1-4"
    Me.ASM14.UseVisualStyleBackColor = True
    '
    'ASM13
    '
    Me.ASM13.Location = New System.Drawing.Point(13, 74)
    Me.ASM13.Name = "ASM13"
    Me.ASM13.Size = New System.Drawing.Size(75, 23)
    Me.ASM13.TabIndex = 2
    Me.ASM13.Text = "ASM1-3"
    Me.ASM13.UseVisualStyleBackColor = True
    '
    'ASM12
    '
    Me.ASM12.Location = New System.Drawing.Point(13, 45)
    Me.ASM12.Name = "ASM12"
    Me.ASM12.Size = New System.Drawing.Size(75, 23)
    Me.ASM12.TabIndex = 1
    Me.ASM12.Text = "ASM1-2"
    Me.ASM12.UseVisualStyleBackColor = True
    '
    'ASM11
    '
    Me.ASM11.Location = New System.Drawing.Point(13, 16)
    Me.ASM11.Name = "ASM11"
    Me.ASM11.Size = New System.Drawing.Size(75, 23)
    Me.ASM11.TabIndex = 0
    Me.ASM11.Text = "ASM1-1"
    Me.ASM11.UseVisualStyleBackColor = True
    '
    'Push
    '
    Me.Push.BackColor = System.Drawing.SystemColors.Control
    Me.Push.Controls.Add(Me.GroupBox7)
    Me.Push.Location = New System.Drawing.Point(4, 22)
    Me.Push.Name = "Push"
    Me.Push.Size = New System.Drawing.Size(1030, 355)
    Me.Push.TabIndex = 12
    Me.Push.Text = "Push"
    '
    'GroupBox7
    '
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
    Me.GroupBox7.Location = New System.Drawing.Point(13, 14)
    Me.GroupBox7.Name = "GroupBox7"
    Me.GroupBox7.Size = New System.Drawing.Size(507, 156)
    Me.GroupBox7.TabIndex = 12
    Me.GroupBox7.TabStop = False
    Me.GroupBox7.Text = "Push Notification Series Controllers"
    '
    'MirCC8x_Ethernet_Push
    '
    Me.MirCC8x_Ethernet_Push.Location = New System.Drawing.Point(391, 117)
    Me.MirCC8x_Ethernet_Push.Name = "MirCC8x_Ethernet_Push"
    Me.MirCC8x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
    Me.MirCC8x_Ethernet_Push.TabIndex = 24
    Me.MirCC8x_Ethernet_Push.Text = "MIRCC8x Ethernet"
    Me.MirCC8x_Ethernet_Push.UseVisualStyleBackColor = True
    '
    'MirCC4x_Ethernet_Push
    '
    Me.MirCC4x_Ethernet_Push.Location = New System.Drawing.Point(391, 84)
    Me.MirCC4x_Ethernet_Push.Name = "MirCC4x_Ethernet_Push"
    Me.MirCC4x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
    Me.MirCC4x_Ethernet_Push.TabIndex = 23
    Me.MirCC4x_Ethernet_Push.Text = "MIRCC4x Ethernet"
    Me.MirCC4x_Ethernet_Push.UseVisualStyleBackColor = True
    '
    'MirCC2x_Ethernet_Push
    '
    Me.MirCC2x_Ethernet_Push.Location = New System.Drawing.Point(391, 50)
    Me.MirCC2x_Ethernet_Push.Name = "MirCC2x_Ethernet_Push"
    Me.MirCC2x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
    Me.MirCC2x_Ethernet_Push.TabIndex = 22
    Me.MirCC2x_Ethernet_Push.Text = "MIRCC2x Ethernet"
    Me.MirCC2x_Ethernet_Push.UseVisualStyleBackColor = True
    '
    'MirCC1x_Ethernet_Push
    '
    Me.MirCC1x_Ethernet_Push.Location = New System.Drawing.Point(391, 16)
    Me.MirCC1x_Ethernet_Push.Name = "MirCC1x_Ethernet_Push"
    Me.MirCC1x_Ethernet_Push.Size = New System.Drawing.Size(105, 28)
    Me.MirCC1x_Ethernet_Push.TabIndex = 21
    Me.MirCC1x_Ethernet_Push.Text = "MIRCC1x Ethernet"
    Me.MirCC1x_Ethernet_Push.UseVisualStyleBackColor = True
    '
    'MirCC8x_WiFi_Push
    '
    Me.MirCC8x_WiFi_Push.Location = New System.Drawing.Point(295, 117)
    Me.MirCC8x_WiFi_Push.Name = "MirCC8x_WiFi_Push"
    Me.MirCC8x_WiFi_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC8x_WiFi_Push.TabIndex = 20
    Me.MirCC8x_WiFi_Push.Text = "MIRCC8x WiFi"
    Me.MirCC8x_WiFi_Push.UseVisualStyleBackColor = True
    '
    'MirCC4x_WiFi_Push
    '
    Me.MirCC4x_WiFi_Push.Location = New System.Drawing.Point(295, 84)
    Me.MirCC4x_WiFi_Push.Name = "MirCC4x_WiFi_Push"
    Me.MirCC4x_WiFi_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC4x_WiFi_Push.TabIndex = 19
    Me.MirCC4x_WiFi_Push.Text = "MIRCC4x WiFi"
    Me.MirCC4x_WiFi_Push.UseVisualStyleBackColor = True
    '
    'MirCC2x_WiFi_Push
    '
    Me.MirCC2x_WiFi_Push.Location = New System.Drawing.Point(295, 50)
    Me.MirCC2x_WiFi_Push.Name = "MirCC2x_WiFi_Push"
    Me.MirCC2x_WiFi_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC2x_WiFi_Push.TabIndex = 18
    Me.MirCC2x_WiFi_Push.Text = "MIRCC2x WiFi"
    Me.MirCC2x_WiFi_Push.UseVisualStyleBackColor = True
    '
    'MirCC1x_WiFi_Push
    '
    Me.MirCC1x_WiFi_Push.Location = New System.Drawing.Point(295, 16)
    Me.MirCC1x_WiFi_Push.Name = "MirCC1x_WiFi_Push"
    Me.MirCC1x_WiFi_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC1x_WiFi_Push.TabIndex = 17
    Me.MirCC1x_WiFi_Push.Text = "MIRCC1x WiFi"
    Me.MirCC1x_WiFi_Push.UseVisualStyleBackColor = True
    '
    'MirCC8x_USB_Push
    '
    Me.MirCC8x_USB_Push.Location = New System.Drawing.Point(199, 117)
    Me.MirCC8x_USB_Push.Name = "MirCC8x_USB_Push"
    Me.MirCC8x_USB_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC8x_USB_Push.TabIndex = 16
    Me.MirCC8x_USB_Push.Text = "MIRCC8x USB"
    Me.MirCC8x_USB_Push.UseVisualStyleBackColor = True
    '
    'MirCC4x_USB_Push
    '
    Me.MirCC4x_USB_Push.Location = New System.Drawing.Point(199, 84)
    Me.MirCC4x_USB_Push.Name = "MirCC4x_USB_Push"
    Me.MirCC4x_USB_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC4x_USB_Push.TabIndex = 15
    Me.MirCC4x_USB_Push.Text = "MIRCC4x USB"
    Me.MirCC4x_USB_Push.UseVisualStyleBackColor = True
    '
    'MirCC2x_USB_Push
    '
    Me.MirCC2x_USB_Push.Location = New System.Drawing.Point(199, 50)
    Me.MirCC2x_USB_Push.Name = "MirCC2x_USB_Push"
    Me.MirCC2x_USB_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC2x_USB_Push.TabIndex = 14
    Me.MirCC2x_USB_Push.Text = "MIRCC2x USB"
    Me.MirCC2x_USB_Push.UseVisualStyleBackColor = True
    '
    'MirCC1x_USB_Push
    '
    Me.MirCC1x_USB_Push.Location = New System.Drawing.Point(199, 16)
    Me.MirCC1x_USB_Push.Name = "MirCC1x_USB_Push"
    Me.MirCC1x_USB_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC1x_USB_Push.TabIndex = 13
    Me.MirCC1x_USB_Push.Text = "MIRCC1x USB"
    Me.MirCC1x_USB_Push.UseVisualStyleBackColor = True
    '
    'MirCC8x_Serial_Push
    '
    Me.MirCC8x_Serial_Push.Location = New System.Drawing.Point(103, 117)
    Me.MirCC8x_Serial_Push.Name = "MirCC8x_Serial_Push"
    Me.MirCC8x_Serial_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC8x_Serial_Push.TabIndex = 12
    Me.MirCC8x_Serial_Push.Text = "MIRCC8x Serial"
    Me.MirCC8x_Serial_Push.UseVisualStyleBackColor = True
    '
    'MirCC4x_Serial_Push
    '
    Me.MirCC4x_Serial_Push.Location = New System.Drawing.Point(103, 84)
    Me.MirCC4x_Serial_Push.Name = "MirCC4x_Serial_Push"
    Me.MirCC4x_Serial_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC4x_Serial_Push.TabIndex = 11
    Me.MirCC4x_Serial_Push.Text = "MIRCC4x Serial"
    Me.MirCC4x_Serial_Push.UseVisualStyleBackColor = True
    '
    'MirCC2x_Serial_Push
    '
    Me.MirCC2x_Serial_Push.Location = New System.Drawing.Point(103, 50)
    Me.MirCC2x_Serial_Push.Name = "MirCC2x_Serial_Push"
    Me.MirCC2x_Serial_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC2x_Serial_Push.TabIndex = 10
    Me.MirCC2x_Serial_Push.Text = "MIRCC2x Serial"
    Me.MirCC2x_Serial_Push.UseVisualStyleBackColor = True
    '
    'MirCC1x_Serial_Push
    '
    Me.MirCC1x_Serial_Push.Location = New System.Drawing.Point(103, 16)
    Me.MirCC1x_Serial_Push.Name = "MirCC1x_Serial_Push"
    Me.MirCC1x_Serial_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC1x_Serial_Push.TabIndex = 9
    Me.MirCC1x_Serial_Push.Text = "MIRCC1x Serial"
    Me.MirCC1x_Serial_Push.UseVisualStyleBackColor = True
    '
    'MirCC8x_S3B_Push
    '
    Me.MirCC8x_S3B_Push.Location = New System.Drawing.Point(7, 117)
    Me.MirCC8x_S3B_Push.Name = "MirCC8x_S3B_Push"
    Me.MirCC8x_S3B_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC8x_S3B_Push.TabIndex = 8
    Me.MirCC8x_S3B_Push.Text = "MIRCC8x S3B"
    Me.MirCC8x_S3B_Push.UseVisualStyleBackColor = True
    '
    'MirCC4x_S3B_Push
    '
    Me.MirCC4x_S3B_Push.Location = New System.Drawing.Point(7, 84)
    Me.MirCC4x_S3B_Push.Name = "MirCC4x_S3B_Push"
    Me.MirCC4x_S3B_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC4x_S3B_Push.TabIndex = 7
    Me.MirCC4x_S3B_Push.Text = "MIRCC4x S3B"
    Me.MirCC4x_S3B_Push.UseVisualStyleBackColor = True
    '
    'MirCC2x_S3B_Push
    '
    Me.MirCC2x_S3B_Push.Location = New System.Drawing.Point(7, 50)
    Me.MirCC2x_S3B_Push.Name = "MirCC2x_S3B_Push"
    Me.MirCC2x_S3B_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC2x_S3B_Push.TabIndex = 6
    Me.MirCC2x_S3B_Push.Text = "MIRCC2x S3B"
    Me.MirCC2x_S3B_Push.UseVisualStyleBackColor = True
    '
    'MirCC1x_S3B_Push
    '
    Me.MirCC1x_S3B_Push.Location = New System.Drawing.Point(7, 16)
    Me.MirCC1x_S3B_Push.Name = "MirCC1x_S3B_Push"
    Me.MirCC1x_S3B_Push.Size = New System.Drawing.Size(90, 28)
    Me.MirCC1x_S3B_Push.TabIndex = 5
    Me.MirCC1x_S3B_Push.Text = "MIRCC1x S3B"
    Me.MirCC1x_S3B_Push.UseVisualStyleBackColor = True
    '
    'Mirror
    '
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
    '
    'GroupBox6
    '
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
    '
    'Fusion_S3B_MirW_Receiver
    '
    Me.Fusion_S3B_MirW_Receiver.Location = New System.Drawing.Point(165, 121)
    Me.Fusion_S3B_MirW_Receiver.Name = "Fusion_S3B_MirW_Receiver"
    Me.Fusion_S3B_MirW_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.Fusion_S3B_MirW_Receiver.TabIndex = 9
    Me.Fusion_S3B_MirW_Receiver.Text = "MirW Receiver S3B"
    Me.Fusion_S3B_MirW_Receiver.UseVisualStyleBackColor = True
    '
    'MIRCC8x_S3B_MirW
    '
    Me.MIRCC8x_S3B_MirW.Location = New System.Drawing.Point(7, 121)
    Me.MIRCC8x_S3B_MirW.Name = "MIRCC8x_S3B_MirW"
    Me.MIRCC8x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC8x_S3B_MirW.TabIndex = 8
    Me.MIRCC8x_S3B_MirW.Text = "MIRCC8x S3B"
    Me.MIRCC8x_S3B_MirW.UseVisualStyleBackColor = True
    '
    'MIRCC2x_S3B_MirW
    '
    Me.MIRCC2x_S3B_MirW.Location = New System.Drawing.Point(7, 54)
    Me.MIRCC2x_S3B_MirW.Name = "MIRCC2x_S3B_MirW"
    Me.MIRCC2x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC2x_S3B_MirW.TabIndex = 7
    Me.MIRCC2x_S3B_MirW.Text = "MIRCC2x S3B"
    Me.MIRCC2x_S3B_MirW.UseVisualStyleBackColor = True
    '
    'MIRCC4x_S3B_MirW
    '
    Me.MIRCC4x_S3B_MirW.Location = New System.Drawing.Point(7, 87)
    Me.MIRCC4x_S3B_MirW.Name = "MIRCC4x_S3B_MirW"
    Me.MIRCC4x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC4x_S3B_MirW.TabIndex = 6
    Me.MIRCC4x_S3B_MirW.Text = "MIRCC4x S3B"
    Me.MIRCC4x_S3B_MirW.UseVisualStyleBackColor = True
    '
    'MIRCC1x_S3B_MirW
    '
    Me.MIRCC1x_S3B_MirW.Location = New System.Drawing.Point(7, 19)
    Me.MIRCC1x_S3B_MirW.Name = "MIRCC1x_S3B_MirW"
    Me.MIRCC1x_S3B_MirW.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC1x_S3B_MirW.TabIndex = 5
    Me.MIRCC1x_S3B_MirW.Text = "MIRCC1x S3B"
    Me.MIRCC1x_S3B_MirW.UseVisualStyleBackColor = True
    '
    'GroupBox5
    '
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
    '
    'MirM_Inputs
    '
    Me.MirM_Inputs.Location = New System.Drawing.Point(165, 121)
    Me.MirM_Inputs.Name = "MirM_Inputs"
    Me.MirM_Inputs.Size = New System.Drawing.Size(152, 28)
    Me.MirM_Inputs.TabIndex = 9
    Me.MirM_Inputs.Text = "MIRM Inputs 802154"
    Me.MirM_Inputs.UseVisualStyleBackColor = True
    '
    'MirCCR8x_802154
    '
    Me.MirCCR8x_802154.Location = New System.Drawing.Point(7, 121)
    Me.MirCCR8x_802154.Name = "MirCCR8x_802154"
    Me.MirCCR8x_802154.Size = New System.Drawing.Size(152, 28)
    Me.MirCCR8x_802154.TabIndex = 8
    Me.MirCCR8x_802154.Text = "MIRCR8x 802154"
    Me.MirCCR8x_802154.UseVisualStyleBackColor = True
    '
    'MirCCR2x_802154
    '
    Me.MirCCR2x_802154.Location = New System.Drawing.Point(7, 53)
    Me.MirCCR2x_802154.Name = "MirCCR2x_802154"
    Me.MirCCR2x_802154.Size = New System.Drawing.Size(152, 28)
    Me.MirCCR2x_802154.TabIndex = 7
    Me.MirCCR2x_802154.Text = "MIRCR2x 802154"
    Me.MirCCR2x_802154.UseVisualStyleBackColor = True
    '
    'MirCCR4x_802154
    '
    Me.MirCCR4x_802154.Location = New System.Drawing.Point(7, 87)
    Me.MirCCR4x_802154.Name = "MirCCR4x_802154"
    Me.MirCCR4x_802154.Size = New System.Drawing.Size(152, 28)
    Me.MirCCR4x_802154.TabIndex = 6
    Me.MirCCR4x_802154.Text = "MIRCR4x 802154"
    Me.MirCCR4x_802154.UseVisualStyleBackColor = True
    '
    'MirCCR1x_802154
    '
    Me.MirCCR1x_802154.Location = New System.Drawing.Point(7, 19)
    Me.MirCCR1x_802154.Name = "MirCCR1x_802154"
    Me.MirCCR1x_802154.Size = New System.Drawing.Size(152, 28)
    Me.MirCCR1x_802154.TabIndex = 5
    Me.MirCCR1x_802154.Text = "MIRCR1x 802154"
    Me.MirCCR1x_802154.UseVisualStyleBackColor = True
    '
    'GroupBox2
    '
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
    '
    'MirXR8x_Wired
    '
    Me.MirXR8x_Wired.Location = New System.Drawing.Point(225, 121)
    Me.MirXR8x_Wired.Name = "MirXR8x_Wired"
    Me.MirXR8x_Wired.Size = New System.Drawing.Size(95, 28)
    Me.MirXR8x_Wired.TabIndex = 16
    Me.MirXR8x_Wired.Text = "MIRXR8x Wired"
    Me.MirXR8x_Wired.UseVisualStyleBackColor = True
    '
    'MirXR2x_Wired
    '
    Me.MirXR2x_Wired.Location = New System.Drawing.Point(225, 53)
    Me.MirXR2x_Wired.Name = "MirXR2x_Wired"
    Me.MirXR2x_Wired.Size = New System.Drawing.Size(95, 28)
    Me.MirXR2x_Wired.TabIndex = 15
    Me.MirXR2x_Wired.Text = "MIRXR2x Wired"
    Me.MirXR2x_Wired.UseVisualStyleBackColor = True
    '
    'MirXR4x_Wired
    '
    Me.MirXR4x_Wired.Location = New System.Drawing.Point(225, 87)
    Me.MirXR4x_Wired.Name = "MirXR4x_Wired"
    Me.MirXR4x_Wired.Size = New System.Drawing.Size(95, 28)
    Me.MirXR4x_Wired.TabIndex = 14
    Me.MirXR4x_Wired.Text = "MIRXR4x Wired"
    Me.MirXR4x_Wired.UseVisualStyleBackColor = True
    '
    'MirXR1x_Wired
    '
    Me.MirXR1x_Wired.Location = New System.Drawing.Point(225, 19)
    Me.MirXR1x_Wired.Name = "MirXR1x_Wired"
    Me.MirXR1x_Wired.Size = New System.Drawing.Size(95, 28)
    Me.MirXR1x_Wired.TabIndex = 13
    Me.MirXR1x_Wired.Text = "MIRXR1x Wired"
    Me.MirXR1x_Wired.UseVisualStyleBackColor = True
    '
    'MirXR8x_Ethernet
    '
    Me.MirXR8x_Ethernet.Location = New System.Drawing.Point(110, 120)
    Me.MirXR8x_Ethernet.Name = "MirXR8x_Ethernet"
    Me.MirXR8x_Ethernet.Size = New System.Drawing.Size(108, 28)
    Me.MirXR8x_Ethernet.TabIndex = 12
    Me.MirXR8x_Ethernet.Text = "MIRXR8x Ethernet"
    Me.MirXR8x_Ethernet.UseVisualStyleBackColor = True
    '
    'MirXR2x_Ethernet
    '
    Me.MirXR2x_Ethernet.Location = New System.Drawing.Point(110, 52)
    Me.MirXR2x_Ethernet.Name = "MirXR2x_Ethernet"
    Me.MirXR2x_Ethernet.Size = New System.Drawing.Size(108, 28)
    Me.MirXR2x_Ethernet.TabIndex = 11
    Me.MirXR2x_Ethernet.Text = "MIRXR2x Ethernet"
    Me.MirXR2x_Ethernet.UseVisualStyleBackColor = True
    '
    'MirXR4x_Ethernet
    '
    Me.MirXR4x_Ethernet.Location = New System.Drawing.Point(110, 86)
    Me.MirXR4x_Ethernet.Name = "MirXR4x_Ethernet"
    Me.MirXR4x_Ethernet.Size = New System.Drawing.Size(108, 28)
    Me.MirXR4x_Ethernet.TabIndex = 10
    Me.MirXR4x_Ethernet.Text = "MIRXR4x Ethernet"
    Me.MirXR4x_Ethernet.UseVisualStyleBackColor = True
    '
    'MirXR1x_Ethernet
    '
    Me.MirXR1x_Ethernet.Location = New System.Drawing.Point(110, 18)
    Me.MirXR1x_Ethernet.Name = "MirXR1x_Ethernet"
    Me.MirXR1x_Ethernet.Size = New System.Drawing.Size(108, 28)
    Me.MirXR1x_Ethernet.TabIndex = 9
    Me.MirXR1x_Ethernet.Text = "MIRXR1x Ethernet"
    Me.MirXR1x_Ethernet.UseVisualStyleBackColor = True
    '
    'MirXR8x_S3B
    '
    Me.MirXR8x_S3B.Location = New System.Drawing.Point(7, 121)
    Me.MirXR8x_S3B.Name = "MirXR8x_S3B"
    Me.MirXR8x_S3B.Size = New System.Drawing.Size(95, 28)
    Me.MirXR8x_S3B.TabIndex = 8
    Me.MirXR8x_S3B.Text = "MIRXR8x S3B"
    Me.MirXR8x_S3B.UseVisualStyleBackColor = True
    '
    'MirXR2x_S3B
    '
    Me.MirXR2x_S3B.Location = New System.Drawing.Point(7, 53)
    Me.MirXR2x_S3B.Name = "MirXR2x_S3B"
    Me.MirXR2x_S3B.Size = New System.Drawing.Size(95, 28)
    Me.MirXR2x_S3B.TabIndex = 7
    Me.MirXR2x_S3B.Text = "MIRXR2x S3B"
    Me.MirXR2x_S3B.UseVisualStyleBackColor = True
    '
    'MirXR4x_S3B
    '
    Me.MirXR4x_S3B.Location = New System.Drawing.Point(7, 87)
    Me.MirXR4x_S3B.Name = "MirXR4x_S3B"
    Me.MirXR4x_S3B.Size = New System.Drawing.Size(95, 28)
    Me.MirXR4x_S3B.TabIndex = 6
    Me.MirXR4x_S3B.Text = "MIRXR4x S3B"
    Me.MirXR4x_S3B.UseVisualStyleBackColor = True
    '
    'MirXR1x_S3B
    '
    Me.MirXR1x_S3B.Location = New System.Drawing.Point(7, 19)
    Me.MirXR1x_S3B.Name = "MirXR1x_S3B"
    Me.MirXR1x_S3B.Size = New System.Drawing.Size(95, 28)
    Me.MirXR1x_S3B.TabIndex = 5
    Me.MirXR1x_S3B.Text = "MIRXR1x S3B"
    Me.MirXR1x_S3B.UseVisualStyleBackColor = True
    '
    'GroupBox4
    '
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
    '
    'MirCR8x_Wired_Receiver
    '
    Me.MirCR8x_Wired_Receiver.Location = New System.Drawing.Point(165, 121)
    Me.MirCR8x_Wired_Receiver.Name = "MirCR8x_Wired_Receiver"
    Me.MirCR8x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR8x_Wired_Receiver.TabIndex = 12
    Me.MirCR8x_Wired_Receiver.Text = "MIRCR8x Wired Receiver"
    Me.MirCR8x_Wired_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR2x_Wired_Receiver
    '
    Me.MirCR2x_Wired_Receiver.Location = New System.Drawing.Point(165, 53)
    Me.MirCR2x_Wired_Receiver.Name = "MirCR2x_Wired_Receiver"
    Me.MirCR2x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR2x_Wired_Receiver.TabIndex = 11
    Me.MirCR2x_Wired_Receiver.Text = "MIRCR2x Wired Receiver"
    Me.MirCR2x_Wired_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR4x_Wired_Receiver
    '
    Me.MirCR4x_Wired_Receiver.Location = New System.Drawing.Point(165, 87)
    Me.MirCR4x_Wired_Receiver.Name = "MirCR4x_Wired_Receiver"
    Me.MirCR4x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR4x_Wired_Receiver.TabIndex = 10
    Me.MirCR4x_Wired_Receiver.Text = "MIRCR4x Wired Receiver"
    Me.MirCR4x_Wired_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR1x_Wired_Receiver
    '
    Me.MirCR1x_Wired_Receiver.Location = New System.Drawing.Point(165, 19)
    Me.MirCR1x_Wired_Receiver.Name = "MirCR1x_Wired_Receiver"
    Me.MirCR1x_Wired_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR1x_Wired_Receiver.TabIndex = 9
    Me.MirCR1x_Wired_Receiver.Text = "MIRCR1x Wired Receiver"
    Me.MirCR1x_Wired_Receiver.UseVisualStyleBackColor = True
    '
    'MirCC8x_Wired_Sender
    '
    Me.MirCC8x_Wired_Sender.Location = New System.Drawing.Point(7, 121)
    Me.MirCC8x_Wired_Sender.Name = "MirCC8x_Wired_Sender"
    Me.MirCC8x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC8x_Wired_Sender.TabIndex = 8
    Me.MirCC8x_Wired_Sender.Text = "MIRCC8x Wired Sender"
    Me.MirCC8x_Wired_Sender.UseVisualStyleBackColor = True
    '
    'MirCC2x_Wired_Sender
    '
    Me.MirCC2x_Wired_Sender.Location = New System.Drawing.Point(7, 53)
    Me.MirCC2x_Wired_Sender.Name = "MirCC2x_Wired_Sender"
    Me.MirCC2x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC2x_Wired_Sender.TabIndex = 7
    Me.MirCC2x_Wired_Sender.Text = "MIRCC2x Wired Sender"
    Me.MirCC2x_Wired_Sender.UseVisualStyleBackColor = True
    '
    'MirCC4x_Wired_Sender
    '
    Me.MirCC4x_Wired_Sender.Location = New System.Drawing.Point(7, 87)
    Me.MirCC4x_Wired_Sender.Name = "MirCC4x_Wired_Sender"
    Me.MirCC4x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC4x_Wired_Sender.TabIndex = 6
    Me.MirCC4x_Wired_Sender.Text = "MIRCC4x Wired Sender"
    Me.MirCC4x_Wired_Sender.UseVisualStyleBackColor = True
    '
    'MirCC1x_Wired_Sender
    '
    Me.MirCC1x_Wired_Sender.Location = New System.Drawing.Point(7, 19)
    Me.MirCC1x_Wired_Sender.Name = "MirCC1x_Wired_Sender"
    Me.MirCC1x_Wired_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC1x_Wired_Sender.TabIndex = 5
    Me.MirCC1x_Wired_Sender.Text = "MIRCC1x Wired Sender"
    Me.MirCC1x_Wired_Sender.UseVisualStyleBackColor = True
    '
    'GroupBox3
    '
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
    '
    'MirCR8x_Ethernet_Receiver
    '
    Me.MirCR8x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 121)
    Me.MirCR8x_Ethernet_Receiver.Name = "MirCR8x_Ethernet_Receiver"
    Me.MirCR8x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR8x_Ethernet_Receiver.TabIndex = 12
    Me.MirCR8x_Ethernet_Receiver.Text = "MIRCR8x Ethernet Receiver"
    Me.MirCR8x_Ethernet_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR2x_Ethernet_Receiver
    '
    Me.MirCR2x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 53)
    Me.MirCR2x_Ethernet_Receiver.Name = "MirCR2x_Ethernet_Receiver"
    Me.MirCR2x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR2x_Ethernet_Receiver.TabIndex = 11
    Me.MirCR2x_Ethernet_Receiver.Text = "MIRCR2x Ethernet Receiver"
    Me.MirCR2x_Ethernet_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR1x_Ethernet_Receiver
    '
    Me.MirCR1x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 19)
    Me.MirCR1x_Ethernet_Receiver.Name = "MirCR1x_Ethernet_Receiver"
    Me.MirCR1x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR1x_Ethernet_Receiver.TabIndex = 9
    Me.MirCR1x_Ethernet_Receiver.Text = "MIRCR1x Ethernet Receiver"
    Me.MirCR1x_Ethernet_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR4x_Ethernet_Receiver
    '
    Me.MirCR4x_Ethernet_Receiver.Location = New System.Drawing.Point(165, 87)
    Me.MirCR4x_Ethernet_Receiver.Name = "MirCR4x_Ethernet_Receiver"
    Me.MirCR4x_Ethernet_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR4x_Ethernet_Receiver.TabIndex = 10
    Me.MirCR4x_Ethernet_Receiver.Text = "MIRCR4x Ethernet Receiver"
    Me.MirCR4x_Ethernet_Receiver.UseVisualStyleBackColor = True
    '
    'MirCC8x_Etherent_Sender
    '
    Me.MirCC8x_Etherent_Sender.Location = New System.Drawing.Point(7, 121)
    Me.MirCC8x_Etherent_Sender.Name = "MirCC8x_Etherent_Sender"
    Me.MirCC8x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC8x_Etherent_Sender.TabIndex = 8
    Me.MirCC8x_Etherent_Sender.Text = "MIRCC8x Ethernet Sender"
    Me.MirCC8x_Etherent_Sender.UseVisualStyleBackColor = True
    '
    'MirCC2x_Etherent_Sender
    '
    Me.MirCC2x_Etherent_Sender.Location = New System.Drawing.Point(7, 53)
    Me.MirCC2x_Etherent_Sender.Name = "MirCC2x_Etherent_Sender"
    Me.MirCC2x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC2x_Etherent_Sender.TabIndex = 7
    Me.MirCC2x_Etherent_Sender.Text = "MIRCC2x Ethernet Sender"
    Me.MirCC2x_Etherent_Sender.UseVisualStyleBackColor = True
    '
    'MirCC4x_Etherent_Sender
    '
    Me.MirCC4x_Etherent_Sender.Location = New System.Drawing.Point(7, 87)
    Me.MirCC4x_Etherent_Sender.Name = "MirCC4x_Etherent_Sender"
    Me.MirCC4x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC4x_Etherent_Sender.TabIndex = 6
    Me.MirCC4x_Etherent_Sender.Text = "MIRCC4x Ethernet Sender"
    Me.MirCC4x_Etherent_Sender.UseVisualStyleBackColor = True
    '
    'MirCC1x_Etherent_Sender
    '
    Me.MirCC1x_Etherent_Sender.Location = New System.Drawing.Point(7, 19)
    Me.MirCC1x_Etherent_Sender.Name = "MirCC1x_Etherent_Sender"
    Me.MirCC1x_Etherent_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MirCC1x_Etherent_Sender.TabIndex = 5
    Me.MirCC1x_Etherent_Sender.Text = "MIRCC1x Ethernet Sender"
    Me.MirCC1x_Etherent_Sender.UseVisualStyleBackColor = True
    '
    'MirCGroup
    '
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
    '
    'MirCR8x_S3B_Receiver
    '
    Me.MirCR8x_S3B_Receiver.Location = New System.Drawing.Point(165, 121)
    Me.MirCR8x_S3B_Receiver.Name = "MirCR8x_S3B_Receiver"
    Me.MirCR8x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR8x_S3B_Receiver.TabIndex = 12
    Me.MirCR8x_S3B_Receiver.Text = "MIRCR8x S3B Receiver"
    Me.MirCR8x_S3B_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR2x_S3B_Receiver
    '
    Me.MirCR2x_S3B_Receiver.Location = New System.Drawing.Point(165, 53)
    Me.MirCR2x_S3B_Receiver.Name = "MirCR2x_S3B_Receiver"
    Me.MirCR2x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR2x_S3B_Receiver.TabIndex = 11
    Me.MirCR2x_S3B_Receiver.Text = "MIRCR2x S3B Receiver"
    Me.MirCR2x_S3B_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR4x_S3B_Receiver
    '
    Me.MirCR4x_S3B_Receiver.Location = New System.Drawing.Point(165, 87)
    Me.MirCR4x_S3B_Receiver.Name = "MirCR4x_S3B_Receiver"
    Me.MirCR4x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR4x_S3B_Receiver.TabIndex = 10
    Me.MirCR4x_S3B_Receiver.Text = "MIRCR4x S3B Receiver"
    Me.MirCR4x_S3B_Receiver.UseVisualStyleBackColor = True
    '
    'MirCR1x_S3B_Receiver
    '
    Me.MirCR1x_S3B_Receiver.Location = New System.Drawing.Point(165, 19)
    Me.MirCR1x_S3B_Receiver.Name = "MirCR1x_S3B_Receiver"
    Me.MirCR1x_S3B_Receiver.Size = New System.Drawing.Size(152, 28)
    Me.MirCR1x_S3B_Receiver.TabIndex = 9
    Me.MirCR1x_S3B_Receiver.Text = "MIRCR1x S3B Receiver"
    Me.MirCR1x_S3B_Receiver.UseVisualStyleBackColor = True
    '
    'MIRCC8x_S3B_Sender
    '
    Me.MIRCC8x_S3B_Sender.Location = New System.Drawing.Point(7, 121)
    Me.MIRCC8x_S3B_Sender.Name = "MIRCC8x_S3B_Sender"
    Me.MIRCC8x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC8x_S3B_Sender.TabIndex = 8
    Me.MIRCC8x_S3B_Sender.Text = "MIRCC8x S3B Sender"
    Me.MIRCC8x_S3B_Sender.UseVisualStyleBackColor = True
    '
    'MIRCC2x_S3B_Sender
    '
    Me.MIRCC2x_S3B_Sender.Location = New System.Drawing.Point(7, 53)
    Me.MIRCC2x_S3B_Sender.Name = "MIRCC2x_S3B_Sender"
    Me.MIRCC2x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC2x_S3B_Sender.TabIndex = 7
    Me.MIRCC2x_S3B_Sender.Text = "MIRCC2x S3B Sender"
    Me.MIRCC2x_S3B_Sender.UseVisualStyleBackColor = True
    '
    'MIRCC4x_S3B_Sender
    '
    Me.MIRCC4x_S3B_Sender.Location = New System.Drawing.Point(7, 87)
    Me.MIRCC4x_S3B_Sender.Name = "MIRCC4x_S3B_Sender"
    Me.MIRCC4x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC4x_S3B_Sender.TabIndex = 6
    Me.MIRCC4x_S3B_Sender.Text = "MIRCC4x S3B Sender"
    Me.MIRCC4x_S3B_Sender.UseVisualStyleBackColor = True
    '
    'MIRCC1x_S3B_Sender
    '
    Me.MIRCC1x_S3B_Sender.Location = New System.Drawing.Point(7, 19)
    Me.MIRCC1x_S3B_Sender.Name = "MIRCC1x_S3B_Sender"
    Me.MIRCC1x_S3B_Sender.Size = New System.Drawing.Size(152, 28)
    Me.MIRCC1x_S3B_Sender.TabIndex = 5
    Me.MIRCC1x_S3B_Sender.Text = "MIRCC1x S3B Sender"
    Me.MIRCC1x_S3B_Sender.UseVisualStyleBackColor = True
    '
    'ProXR
    '
    Me.ProXR.BackColor = System.Drawing.SystemColors.Control
    Me.ProXR.Controls.Add(Me.ProXRLite_Group)
    Me.ProXR.Controls.Add(Me.ProXR_Group)
    Me.ProXR.Location = New System.Drawing.Point(4, 22)
    Me.ProXR.Name = "ProXR"
    Me.ProXR.Size = New System.Drawing.Size(1030, 355)
    Me.ProXR.TabIndex = 13
    Me.ProXR.Text = "ProXR"
    '
    'ProXRLite_Group
    '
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
    '
    'R8xPL_ZigBee
    '
    Me.R8xPL_ZigBee.Location = New System.Drawing.Point(439, 267)
    Me.R8xPL_ZigBee.Name = "R8xPL_ZigBee"
    Me.R8xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_ZigBee.TabIndex = 40
    Me.R8xPL_ZigBee.Text = "R8xPL_ZigBee"
    Me.R8xPL_ZigBee.UseVisualStyleBackColor = True
    '
    'R4xPL_ZigBee
    '
    Me.R4xPL_ZigBee.Location = New System.Drawing.Point(295, 267)
    Me.R4xPL_ZigBee.Name = "R4xPL_ZigBee"
    Me.R4xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_ZigBee.TabIndex = 39
    Me.R4xPL_ZigBee.Text = "R4xPL ZigBee"
    Me.R4xPL_ZigBee.UseVisualStyleBackColor = True
    '
    'R2xPL_ZigBee
    '
    Me.R2xPL_ZigBee.Location = New System.Drawing.Point(151, 267)
    Me.R2xPL_ZigBee.Name = "R2xPL_ZigBee"
    Me.R2xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_ZigBee.TabIndex = 38
    Me.R2xPL_ZigBee.Text = "R2xPL ZigBee"
    Me.R2xPL_ZigBee.UseVisualStyleBackColor = True
    '
    'R1xPL_ZigBee
    '
    Me.R1xPL_ZigBee.Location = New System.Drawing.Point(7, 267)
    Me.R1xPL_ZigBee.Name = "R1xPL_ZigBee"
    Me.R1xPL_ZigBee.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_ZigBee.TabIndex = 37
    Me.R1xPL_ZigBee.Text = "R1xPL ZigBee"
    Me.R1xPL_ZigBee.UseVisualStyleBackColor = True
    '
    'R8xPL_WiFi
    '
    Me.R8xPL_WiFi.Location = New System.Drawing.Point(439, 236)
    Me.R8xPL_WiFi.Name = "R8xPL_WiFi"
    Me.R8xPL_WiFi.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_WiFi.TabIndex = 36
    Me.R8xPL_WiFi.Text = "R8xPL_WiFi"
    Me.R8xPL_WiFi.UseVisualStyleBackColor = True
    '
    'R4xPL_WiFi
    '
    Me.R4xPL_WiFi.Location = New System.Drawing.Point(295, 236)
    Me.R4xPL_WiFi.Name = "R4xPL_WiFi"
    Me.R4xPL_WiFi.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_WiFi.TabIndex = 35
    Me.R4xPL_WiFi.Text = "R4xPL WiFi"
    Me.R4xPL_WiFi.UseVisualStyleBackColor = True
    '
    'R2xPL_WiFi
    '
    Me.R2xPL_WiFi.Location = New System.Drawing.Point(151, 236)
    Me.R2xPL_WiFi.Name = "R2xPL_WiFi"
    Me.R2xPL_WiFi.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_WiFi.TabIndex = 34
    Me.R2xPL_WiFi.Text = "R2xPL_WiFi"
    Me.R2xPL_WiFi.UseVisualStyleBackColor = True
    '
    'R1xPL_WiFi
    '
    Me.R1xPL_WiFi.Location = New System.Drawing.Point(7, 236)
    Me.R1xPL_WiFi.Name = "R1xPL_WiFi"
    Me.R1xPL_WiFi.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_WiFi.TabIndex = 33
    Me.R1xPL_WiFi.Text = "R1xPL WiFi"
    Me.R1xPL_WiFi.UseVisualStyleBackColor = True
    '
    'R8xPL_WebI
    '
    Me.R8xPL_WebI.Location = New System.Drawing.Point(439, 205)
    Me.R8xPL_WebI.Name = "R8xPL_WebI"
    Me.R8xPL_WebI.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_WebI.TabIndex = 32
    Me.R8xPL_WebI.Text = "R8xPL_WebI"
    Me.R8xPL_WebI.UseVisualStyleBackColor = True
    '
    'R4xPL_WebI
    '
    Me.R4xPL_WebI.Location = New System.Drawing.Point(295, 205)
    Me.R4xPL_WebI.Name = "R4xPL_WebI"
    Me.R4xPL_WebI.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_WebI.TabIndex = 31
    Me.R4xPL_WebI.Text = "R4xPL WebI"
    Me.R4xPL_WebI.UseVisualStyleBackColor = True
    '
    'R2xPL_WebI
    '
    Me.R2xPL_WebI.Location = New System.Drawing.Point(151, 205)
    Me.R2xPL_WebI.Name = "R2xPL_WebI"
    Me.R2xPL_WebI.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_WebI.TabIndex = 30
    Me.R2xPL_WebI.Text = "R2xPL_WebI"
    Me.R2xPL_WebI.UseVisualStyleBackColor = True
    '
    'R1xPL_WebI
    '
    Me.R1xPL_WebI.Location = New System.Drawing.Point(7, 205)
    Me.R1xPL_WebI.Name = "R1xPL_WebI"
    Me.R1xPL_WebI.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_WebI.TabIndex = 29
    Me.R1xPL_WebI.Text = "R1xPL WebI"
    Me.R1xPL_WebI.UseVisualStyleBackColor = True
    '
    'R8xPL_RS485
    '
    Me.R8xPL_RS485.Location = New System.Drawing.Point(439, 174)
    Me.R8xPL_RS485.Name = "R8xPL_RS485"
    Me.R8xPL_RS485.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_RS485.TabIndex = 28
    Me.R8xPL_RS485.Text = "R8xPL RS485"
    Me.R8xPL_RS485.UseVisualStyleBackColor = True
    '
    'R4xPL_RS485
    '
    Me.R4xPL_RS485.Location = New System.Drawing.Point(295, 174)
    Me.R4xPL_RS485.Name = "R4xPL_RS485"
    Me.R4xPL_RS485.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_RS485.TabIndex = 27
    Me.R4xPL_RS485.Text = "R4xPL RS485"
    Me.R4xPL_RS485.UseVisualStyleBackColor = True
    '
    'R2xPL_RS485
    '
    Me.R2xPL_RS485.Location = New System.Drawing.Point(151, 174)
    Me.R2xPL_RS485.Name = "R2xPL_RS485"
    Me.R2xPL_RS485.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_RS485.TabIndex = 26
    Me.R2xPL_RS485.Text = "R2xPL RS485"
    Me.R2xPL_RS485.UseVisualStyleBackColor = True
    '
    'R1xPL_RS485
    '
    Me.R1xPL_RS485.Location = New System.Drawing.Point(7, 174)
    Me.R1xPL_RS485.Name = "R1xPL_RS485"
    Me.R1xPL_RS485.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_RS485.TabIndex = 25
    Me.R1xPL_RS485.Text = "R1xPL RS485"
    Me.R1xPL_RS485.UseVisualStyleBackColor = True
    '
    'R8xPL_RS232
    '
    Me.R8xPL_RS232.Location = New System.Drawing.Point(439, 143)
    Me.R8xPL_RS232.Name = "R8xPL_RS232"
    Me.R8xPL_RS232.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_RS232.TabIndex = 24
    Me.R8xPL_RS232.Text = "R8xPL RS232"
    Me.R8xPL_RS232.UseVisualStyleBackColor = True
    '
    'R4xPL_RS232
    '
    Me.R4xPL_RS232.Location = New System.Drawing.Point(295, 143)
    Me.R4xPL_RS232.Name = "R4xPL_RS232"
    Me.R4xPL_RS232.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_RS232.TabIndex = 23
    Me.R4xPL_RS232.Text = "R4xPL RS232"
    Me.R4xPL_RS232.UseVisualStyleBackColor = True
    '
    'R2xPL_RS232
    '
    Me.R2xPL_RS232.Location = New System.Drawing.Point(151, 143)
    Me.R2xPL_RS232.Name = "R2xPL_RS232"
    Me.R2xPL_RS232.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_RS232.TabIndex = 22
    Me.R2xPL_RS232.Text = "R2xPL RS232"
    Me.R2xPL_RS232.UseVisualStyleBackColor = True
    '
    'R1xPL_RS232
    '
    Me.R1xPL_RS232.Location = New System.Drawing.Point(7, 143)
    Me.R1xPL_RS232.Name = "R1xPL_RS232"
    Me.R1xPL_RS232.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_RS232.TabIndex = 21
    Me.R1xPL_RS232.Text = "R1xPL RS232"
    Me.R1xPL_RS232.UseVisualStyleBackColor = True
    '
    'R8xPL_Ethernet
    '
    Me.R8xPL_Ethernet.Location = New System.Drawing.Point(439, 112)
    Me.R8xPL_Ethernet.Name = "R8xPL_Ethernet"
    Me.R8xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_Ethernet.TabIndex = 20
    Me.R8xPL_Ethernet.Text = "R8xPL Ethernet"
    Me.R8xPL_Ethernet.UseVisualStyleBackColor = True
    '
    'R4xPL_Ethernet
    '
    Me.R4xPL_Ethernet.Location = New System.Drawing.Point(295, 112)
    Me.R4xPL_Ethernet.Name = "R4xPL_Ethernet"
    Me.R4xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_Ethernet.TabIndex = 19
    Me.R4xPL_Ethernet.Text = "R4xPL Ethernet"
    Me.R4xPL_Ethernet.UseVisualStyleBackColor = True
    '
    'R2xPL_Ethernet
    '
    Me.R2xPL_Ethernet.Location = New System.Drawing.Point(151, 112)
    Me.R2xPL_Ethernet.Name = "R2xPL_Ethernet"
    Me.R2xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_Ethernet.TabIndex = 18
    Me.R2xPL_Ethernet.Text = "R2xPL Ethernet"
    Me.R2xPL_Ethernet.UseVisualStyleBackColor = True
    '
    'R1xPL_Ethernet
    '
    Me.R1xPL_Ethernet.Location = New System.Drawing.Point(7, 112)
    Me.R1xPL_Ethernet.Name = "R1xPL_Ethernet"
    Me.R1xPL_Ethernet.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_Ethernet.TabIndex = 17
    Me.R1xPL_Ethernet.Text = "R1xPL Ethernet"
    Me.R1xPL_Ethernet.UseVisualStyleBackColor = True
    '
    'R8xPL_802154
    '
    Me.R8xPL_802154.Location = New System.Drawing.Point(439, 81)
    Me.R8xPL_802154.Name = "R8xPL_802154"
    Me.R8xPL_802154.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_802154.TabIndex = 16
    Me.R8xPL_802154.Text = "R8xPL 802.15.4"
    Me.R8xPL_802154.UseVisualStyleBackColor = True
    '
    'R4xPL_802154
    '
    Me.R4xPL_802154.Location = New System.Drawing.Point(295, 81)
    Me.R4xPL_802154.Name = "R4xPL_802154"
    Me.R4xPL_802154.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_802154.TabIndex = 15
    Me.R4xPL_802154.Text = "R4xPL 802.15.4"
    Me.R4xPL_802154.UseVisualStyleBackColor = True
    '
    'R2xPL_802154
    '
    Me.R2xPL_802154.Location = New System.Drawing.Point(151, 81)
    Me.R2xPL_802154.Name = "R2xPL_802154"
    Me.R2xPL_802154.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_802154.TabIndex = 14
    Me.R2xPL_802154.Text = "R2xPL 802.15.4"
    Me.R2xPL_802154.UseVisualStyleBackColor = True
    '
    'R1xPL_802154
    '
    Me.R1xPL_802154.Location = New System.Drawing.Point(7, 81)
    Me.R1xPL_802154.Name = "R1xPL_802154"
    Me.R1xPL_802154.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_802154.TabIndex = 13
    Me.R1xPL_802154.Text = "R1xPL 802.15.4"
    Me.R1xPL_802154.UseVisualStyleBackColor = True
    '
    'R8xPL_Bluetooth
    '
    Me.R8xPL_Bluetooth.Location = New System.Drawing.Point(439, 50)
    Me.R8xPL_Bluetooth.Name = "R8xPL_Bluetooth"
    Me.R8xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_Bluetooth.TabIndex = 12
    Me.R8xPL_Bluetooth.Text = "R8xPL Bluetooth"
    Me.R8xPL_Bluetooth.UseVisualStyleBackColor = True
    '
    'R4xPL_Bluetooth
    '
    Me.R4xPL_Bluetooth.Location = New System.Drawing.Point(295, 50)
    Me.R4xPL_Bluetooth.Name = "R4xPL_Bluetooth"
    Me.R4xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_Bluetooth.TabIndex = 11
    Me.R4xPL_Bluetooth.Text = "R4xPL Bluetooth"
    Me.R4xPL_Bluetooth.UseVisualStyleBackColor = True
    '
    'R2xPL_Bluetooth
    '
    Me.R2xPL_Bluetooth.Location = New System.Drawing.Point(151, 50)
    Me.R2xPL_Bluetooth.Name = "R2xPL_Bluetooth"
    Me.R2xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_Bluetooth.TabIndex = 10
    Me.R2xPL_Bluetooth.Text = "R2xPL Bluetooth"
    Me.R2xPL_Bluetooth.UseVisualStyleBackColor = True
    '
    'R1xPL_Bluetooth
    '
    Me.R1xPL_Bluetooth.Location = New System.Drawing.Point(7, 50)
    Me.R1xPL_Bluetooth.Name = "R1xPL_Bluetooth"
    Me.R1xPL_Bluetooth.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_Bluetooth.TabIndex = 9
    Me.R1xPL_Bluetooth.Text = "R1xPL Bluetooth"
    Me.R1xPL_Bluetooth.UseVisualStyleBackColor = True
    '
    'R8xPL_USB
    '
    Me.R8xPL_USB.Location = New System.Drawing.Point(439, 19)
    Me.R8xPL_USB.Name = "R8xPL_USB"
    Me.R8xPL_USB.Size = New System.Drawing.Size(138, 28)
    Me.R8xPL_USB.TabIndex = 8
    Me.R8xPL_USB.Text = "R8xPL USB"
    Me.R8xPL_USB.UseVisualStyleBackColor = True
    '
    'R4xPL_USB
    '
    Me.R4xPL_USB.Location = New System.Drawing.Point(295, 19)
    Me.R4xPL_USB.Name = "R4xPL_USB"
    Me.R4xPL_USB.Size = New System.Drawing.Size(138, 28)
    Me.R4xPL_USB.TabIndex = 7
    Me.R4xPL_USB.Text = "R4xPL USB"
    Me.R4xPL_USB.UseVisualStyleBackColor = True
    '
    'R2xPL_USB
    '
    Me.R2xPL_USB.Location = New System.Drawing.Point(151, 19)
    Me.R2xPL_USB.Name = "R2xPL_USB"
    Me.R2xPL_USB.Size = New System.Drawing.Size(138, 28)
    Me.R2xPL_USB.TabIndex = 6
    Me.R2xPL_USB.Text = "R2xPL USB"
    Me.R2xPL_USB.UseVisualStyleBackColor = True
    '
    'R1xPL_USB
    '
    Me.R1xPL_USB.Location = New System.Drawing.Point(7, 19)
    Me.R1xPL_USB.Name = "R1xPL_USB"
    Me.R1xPL_USB.Size = New System.Drawing.Size(138, 28)
    Me.R1xPL_USB.TabIndex = 5
    Me.R1xPL_USB.Text = "R1xPL USB"
    Me.R1xPL_USB.UseVisualStyleBackColor = True
    '
    'ProXR_Group
    '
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
    '
    'ProXRUXP_ZigBee
    '
    Me.ProXRUXP_ZigBee.Location = New System.Drawing.Point(147, 267)
    Me.ProXRUXP_ZigBee.Name = "ProXRUXP_ZigBee"
    Me.ProXRUXP_ZigBee.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_ZigBee.TabIndex = 25
    Me.ProXRUXP_ZigBee.Text = "ProXR UXP ZigBee"
    Me.ProXRUXP_ZigBee.UseVisualStyleBackColor = True
    '
    'ProXRAD8_ZigBee
    '
    Me.ProXRAD8_ZigBee.Location = New System.Drawing.Point(7, 267)
    Me.ProXRAD8_ZigBee.Name = "ProXRAD8_ZigBee"
    Me.ProXRAD8_ZigBee.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_ZigBee.TabIndex = 24
    Me.ProXRAD8_ZigBee.Text = "ProXR AD8 ZigBee"
    Me.ProXRAD8_ZigBee.UseVisualStyleBackColor = True
    '
    'ProXR_AD8_Ethernet
    '
    Me.ProXR_AD8_Ethernet.Location = New System.Drawing.Point(7, 112)
    Me.ProXR_AD8_Ethernet.Name = "ProXR_AD8_Ethernet"
    Me.ProXR_AD8_Ethernet.Size = New System.Drawing.Size(135, 28)
    Me.ProXR_AD8_Ethernet.TabIndex = 12
    Me.ProXR_AD8_Ethernet.Text = "ProXR AD8 Ethernet"
    Me.ProXR_AD8_Ethernet.UseVisualStyleBackColor = True
    '
    'ProXRUXP_WiFi
    '
    Me.ProXRUXP_WiFi.Location = New System.Drawing.Point(147, 236)
    Me.ProXRUXP_WiFi.Name = "ProXRUXP_WiFi"
    Me.ProXRUXP_WiFi.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_WiFi.TabIndex = 23
    Me.ProXRUXP_WiFi.Text = "ProXR UXP WiFi"
    Me.ProXRUXP_WiFi.UseVisualStyleBackColor = True
    '
    'ProXRAD8_WiFi
    '
    Me.ProXRAD8_WiFi.Location = New System.Drawing.Point(7, 236)
    Me.ProXRAD8_WiFi.Name = "ProXRAD8_WiFi"
    Me.ProXRAD8_WiFi.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_WiFi.TabIndex = 22
    Me.ProXRAD8_WiFi.Text = "ProXR AD8 WiFi"
    Me.ProXRAD8_WiFi.UseVisualStyleBackColor = True
    '
    'ProXRUXP_WebI
    '
    Me.ProXRUXP_WebI.Location = New System.Drawing.Point(147, 205)
    Me.ProXRUXP_WebI.Name = "ProXRUXP_WebI"
    Me.ProXRUXP_WebI.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_WebI.TabIndex = 21
    Me.ProXRUXP_WebI.Text = "ProXR UXP WebI"
    Me.ProXRUXP_WebI.UseVisualStyleBackColor = True
    '
    'ProXRAD8_WebI
    '
    Me.ProXRAD8_WebI.Location = New System.Drawing.Point(7, 205)
    Me.ProXRAD8_WebI.Name = "ProXRAD8_WebI"
    Me.ProXRAD8_WebI.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_WebI.TabIndex = 20
    Me.ProXRAD8_WebI.Text = "ProXR AD8 WebI"
    Me.ProXRAD8_WebI.UseVisualStyleBackColor = True
    '
    'ProXRUXP_RS485
    '
    Me.ProXRUXP_RS485.Location = New System.Drawing.Point(147, 174)
    Me.ProXRUXP_RS485.Name = "ProXRUXP_RS485"
    Me.ProXRUXP_RS485.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_RS485.TabIndex = 19
    Me.ProXRUXP_RS485.Text = "ProXR UXP RS485"
    Me.ProXRUXP_RS485.UseVisualStyleBackColor = True
    '
    'ProXRAD8_RS485
    '
    Me.ProXRAD8_RS485.Location = New System.Drawing.Point(7, 174)
    Me.ProXRAD8_RS485.Name = "ProXRAD8_RS485"
    Me.ProXRAD8_RS485.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_RS485.TabIndex = 18
    Me.ProXRAD8_RS485.Text = "ProXR AD8 RS485"
    Me.ProXRAD8_RS485.UseVisualStyleBackColor = True
    '
    'ProXRUXP_RS232
    '
    Me.ProXRUXP_RS232.Location = New System.Drawing.Point(147, 143)
    Me.ProXRUXP_RS232.Name = "ProXRUXP_RS232"
    Me.ProXRUXP_RS232.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_RS232.TabIndex = 17
    Me.ProXRUXP_RS232.Text = "ProXR UXP RS232"
    Me.ProXRUXP_RS232.UseVisualStyleBackColor = True
    '
    'ProXRAD8_RS232
    '
    Me.ProXRAD8_RS232.Location = New System.Drawing.Point(7, 143)
    Me.ProXRAD8_RS232.Name = "ProXRAD8_RS232"
    Me.ProXRAD8_RS232.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_RS232.TabIndex = 16
    Me.ProXRAD8_RS232.Text = "ProXR AD8 RS232"
    Me.ProXRAD8_RS232.UseVisualStyleBackColor = True
    '
    'ProXRUXP_Ethernet
    '
    Me.ProXRUXP_Ethernet.Location = New System.Drawing.Point(147, 112)
    Me.ProXRUXP_Ethernet.Name = "ProXRUXP_Ethernet"
    Me.ProXRUXP_Ethernet.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_Ethernet.TabIndex = 15
    Me.ProXRUXP_Ethernet.Text = "ProXR UXP Ethernet"
    Me.ProXRUXP_Ethernet.UseVisualStyleBackColor = True
    '
    'ProXR_AD8_802154
    '
    Me.ProXR_AD8_802154.Location = New System.Drawing.Point(7, 81)
    Me.ProXR_AD8_802154.Name = "ProXR_AD8_802154"
    Me.ProXR_AD8_802154.Size = New System.Drawing.Size(135, 28)
    Me.ProXR_AD8_802154.TabIndex = 14
    Me.ProXR_AD8_802154.Text = "ProXR AD8 802.15.4"
    Me.ProXR_AD8_802154.UseVisualStyleBackColor = True
    '
    'ProXRUXP_802154
    '
    Me.ProXRUXP_802154.Location = New System.Drawing.Point(147, 81)
    Me.ProXRUXP_802154.Name = "ProXRUXP_802154"
    Me.ProXRUXP_802154.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_802154.TabIndex = 13
    Me.ProXRUXP_802154.Text = "ProXR UXP 802.15.4"
    Me.ProXRUXP_802154.UseVisualStyleBackColor = True
    '
    'ProXRUXP_Bluetooth
    '
    Me.ProXRUXP_Bluetooth.Location = New System.Drawing.Point(147, 50)
    Me.ProXRUXP_Bluetooth.Name = "ProXRUXP_Bluetooth"
    Me.ProXRUXP_Bluetooth.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_Bluetooth.TabIndex = 11
    Me.ProXRUXP_Bluetooth.Text = "ProXR UXP Bluetooth"
    Me.ProXRUXP_Bluetooth.UseVisualStyleBackColor = True
    '
    'ProXR_AD8_Bluetooth
    '
    Me.ProXR_AD8_Bluetooth.Location = New System.Drawing.Point(7, 50)
    Me.ProXR_AD8_Bluetooth.Name = "ProXR_AD8_Bluetooth"
    Me.ProXR_AD8_Bluetooth.Size = New System.Drawing.Size(135, 28)
    Me.ProXR_AD8_Bluetooth.TabIndex = 10
    Me.ProXR_AD8_Bluetooth.Text = "ProXR AD8 Bluetooth"
    Me.ProXR_AD8_Bluetooth.UseVisualStyleBackColor = True
    '
    'ProXRAD1216
    '
    Me.ProXRAD1216.Location = New System.Drawing.Point(7, 298)
    Me.ProXRAD1216.Name = "ProXRAD1216"
    Me.ProXRAD1216.Size = New System.Drawing.Size(275, 28)
    Me.ProXRAD1216.TabIndex = 9
    Me.ProXRAD1216.Text = "ProXR AD1216"
    Me.ProXRAD1216.UseVisualStyleBackColor = True
    '
    'ProXRUXP_USB
    '
    Me.ProXRUXP_USB.Location = New System.Drawing.Point(147, 19)
    Me.ProXRUXP_USB.Name = "ProXRUXP_USB"
    Me.ProXRUXP_USB.Size = New System.Drawing.Size(135, 28)
    Me.ProXRUXP_USB.TabIndex = 8
    Me.ProXRUXP_USB.Text = "ProXR UXP USB"
    Me.ProXRUXP_USB.UseVisualStyleBackColor = True
    '
    'ProXRAD8_USB
    '
    Me.ProXRAD8_USB.Location = New System.Drawing.Point(7, 19)
    Me.ProXRAD8_USB.Name = "ProXRAD8_USB"
    Me.ProXRAD8_USB.Size = New System.Drawing.Size(135, 28)
    Me.ProXRAD8_USB.TabIndex = 7
    Me.ProXRAD8_USB.Text = "ProXR AD8 USB"
    Me.ProXRAD8_USB.UseVisualStyleBackColor = True
    '
    'Legacy
    '
    Me.Legacy.BackColor = System.Drawing.SystemColors.Control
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
    '
    'GroupBox10
    '
    Me.GroupBox10.Controls.Add(Me.PR3318)
    Me.GroupBox10.Controls.Add(Me.PR3317)
    Me.GroupBox10.Location = New System.Drawing.Point(433, 217)
    Me.GroupBox10.Name = "GroupBox10"
    Me.GroupBox10.Size = New System.Drawing.Size(204, 51)
    Me.GroupBox10.TabIndex = 12
    Me.GroupBox10.TabStop = False
    Me.GroupBox10.Text = "USB to I2C"
    '
    'PR3318
    '
    Me.PR3318.Location = New System.Drawing.Point(103, 16)
    Me.PR3318.Name = "PR3318"
    Me.PR3318.Size = New System.Drawing.Size(90, 28)
    Me.PR3318.TabIndex = 6
    Me.PR3318.Text = "PR33-18"
    Me.PR3318.UseVisualStyleBackColor = True
    '
    'PR3317
    '
    Me.PR3317.Location = New System.Drawing.Point(7, 16)
    Me.PR3317.Name = "PR3317"
    Me.PR3317.Size = New System.Drawing.Size(90, 28)
    Me.PR3317.TabIndex = 5
    Me.PR3317.Text = "PR33-17"
    Me.PR3317.UseVisualStyleBackColor = True
    '
    'GroupBox9
    '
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
    '
    'UPOT8PROXR
    '
    Me.UPOT8PROXR.Location = New System.Drawing.Point(6, 143)
    Me.UPOT8PROXR.Name = "UPOT8PROXR"
    Me.UPOT8PROXR.Size = New System.Drawing.Size(185, 28)
    Me.UPOT8PROXR.TabIndex = 10
    Me.UPOT8PROXR.Text = "UPOT8PROXR USB Potentiometer"
    Me.UPOT8PROXR.UseVisualStyleBackColor = True
    '
    'R8PL_Standard
    '
    Me.R8PL_Standard.Location = New System.Drawing.Point(6, 112)
    Me.R8PL_Standard.Name = "R8PL_Standard"
    Me.R8PL_Standard.Size = New System.Drawing.Size(185, 28)
    Me.R8PL_Standard.TabIndex = 9
    Me.R8PL_Standard.Text = "ProXR Lite Standard 8 Channel"
    Me.R8PL_Standard.UseVisualStyleBackColor = True
    '
    'R124PL_Standard
    '
    Me.R124PL_Standard.Location = New System.Drawing.Point(6, 81)
    Me.R124PL_Standard.Name = "R124PL_Standard"
    Me.R124PL_Standard.Size = New System.Drawing.Size(185, 28)
    Me.R124PL_Standard.TabIndex = 8
    Me.R124PL_Standard.Text = "ProXR Lite Standard AD8 1, 2, 4"
    Me.R124PL_Standard.UseVisualStyleBackColor = True
    '
    'ProXRStandardAD8ZigBee
    '
    Me.ProXRStandardAD8ZigBee.Location = New System.Drawing.Point(6, 50)
    Me.ProXRStandardAD8ZigBee.Name = "ProXRStandardAD8ZigBee"
    Me.ProXRStandardAD8ZigBee.Size = New System.Drawing.Size(185, 28)
    Me.ProXRStandardAD8ZigBee.TabIndex = 7
    Me.ProXRStandardAD8ZigBee.Text = "ProXR Standard AD8 ZigBee"
    Me.ProXRStandardAD8ZigBee.UseVisualStyleBackColor = True
    '
    'ProXRStandardAD8USB
    '
    Me.ProXRStandardAD8USB.Location = New System.Drawing.Point(6, 19)
    Me.ProXRStandardAD8USB.Name = "ProXRStandardAD8USB"
    Me.ProXRStandardAD8USB.Size = New System.Drawing.Size(185, 28)
    Me.ProXRStandardAD8USB.TabIndex = 6
    Me.ProXRStandardAD8USB.Text = "ProXR Standard AD8 USB"
    Me.ProXRStandardAD8USB.UseVisualStyleBackColor = True
    '
    'GroupBox8
    '
    Me.GroupBox8.Controls.Add(Me.KFX)
    Me.GroupBox8.Location = New System.Drawing.Point(433, 103)
    Me.GroupBox8.Name = "GroupBox8"
    Me.GroupBox8.Size = New System.Drawing.Size(204, 51)
    Me.GroupBox8.TabIndex = 11
    Me.GroupBox8.TabStop = False
    Me.GroupBox8.Text = "KFX KeyFob Receiver"
    '
    'KFX
    '
    Me.KFX.Location = New System.Drawing.Point(7, 16)
    Me.KFX.Name = "KFX"
    Me.KFX.Size = New System.Drawing.Size(90, 28)
    Me.KFX.TabIndex = 5
    Me.KFX.Text = "KFX V2"
    Me.KFX.UseVisualStyleBackColor = True
    '
    'FusionGroup
    '
    Me.FusionGroup.Controls.Add(Me.FusionMirW)
    Me.FusionGroup.Controls.Add(Me.FusionS3B)
    Me.FusionGroup.Controls.Add(Me.Fusion)
    Me.FusionGroup.Location = New System.Drawing.Point(223, 6)
    Me.FusionGroup.Name = "FusionGroup"
    Me.FusionGroup.Size = New System.Drawing.Size(204, 91)
    Me.FusionGroup.TabIndex = 11
    Me.FusionGroup.TabStop = False
    Me.FusionGroup.Text = "Fusion Series Controllers"
    '
    'FusionMirW
    '
    Me.FusionMirW.Location = New System.Drawing.Point(7, 52)
    Me.FusionMirW.Name = "FusionMirW"
    Me.FusionMirW.Size = New System.Drawing.Size(186, 28)
    Me.FusionMirW.TabIndex = 7
    Me.FusionMirW.Text = "Fusion MirW Receiver"
    Me.FusionMirW.UseVisualStyleBackColor = True
    '
    'FusionS3B
    '
    Me.FusionS3B.Location = New System.Drawing.Point(103, 16)
    Me.FusionS3B.Name = "FusionS3B"
    Me.FusionS3B.Size = New System.Drawing.Size(90, 28)
    Me.FusionS3B.TabIndex = 6
    Me.FusionS3B.Text = "Current Mon"
    Me.FusionS3B.UseVisualStyleBackColor = True
    '
    'Fusion
    '
    Me.Fusion.Location = New System.Drawing.Point(7, 16)
    Me.Fusion.Name = "Fusion"
    Me.Fusion.Size = New System.Drawing.Size(90, 28)
    Me.Fusion.TabIndex = 5
    Me.Fusion.Text = "Fusion"
    Me.Fusion.UseVisualStyleBackColor = True
    '
    'TaralistGroup
    '
    Me.TaralistGroup.Controls.Add(Me.Taralist_ENH)
    Me.TaralistGroup.Location = New System.Drawing.Point(433, 6)
    Me.TaralistGroup.Name = "TaralistGroup"
    Me.TaralistGroup.Size = New System.Drawing.Size(204, 51)
    Me.TaralistGroup.TabIndex = 10
    Me.TaralistGroup.TabStop = False
    Me.TaralistGroup.Text = "Taralist Series Controllers"
    '
    'Taralist_ENH
    '
    Me.Taralist_ENH.Location = New System.Drawing.Point(7, 16)
    Me.Taralist_ENH.Name = "Taralist_ENH"
    Me.Taralist_ENH.Size = New System.Drawing.Size(90, 28)
    Me.Taralist_ENH.TabIndex = 5
    Me.Taralist_ENH.Text = "Taralist ENH"
    Me.Taralist_ENH.UseVisualStyleBackColor = True
    '
    'Reactor_Group
    '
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
    '
    'LRR4x0
    '
    Me.LRR4x0.Location = New System.Drawing.Point(103, 87)
    Me.LRR4x0.Name = "LRR4x0"
    Me.LRR4x0.Size = New System.Drawing.Size(90, 28)
    Me.LRR4x0.TabIndex = 9
    Me.LRR4x0.Text = "LRR4x0"
    Me.LRR4x0.UseVisualStyleBackColor = True
    '
    'LRR8x
    '
    Me.LRR8x.Location = New System.Drawing.Point(7, 121)
    Me.LRR8x.Name = "LRR8x"
    Me.LRR8x.Size = New System.Drawing.Size(90, 28)
    Me.LRR8x.TabIndex = 8
    Me.LRR8x.Text = "LRR8x"
    Me.LRR8x.UseVisualStyleBackColor = True
    '
    'LRR4x
    '
    Me.LRR4x.Location = New System.Drawing.Point(7, 87)
    Me.LRR4x.Name = "LRR4x"
    Me.LRR4x.Size = New System.Drawing.Size(90, 28)
    Me.LRR4x.TabIndex = 7
    Me.LRR4x.Text = "LRR4x"
    Me.LRR4x.UseVisualStyleBackColor = True
    '
    'LRR2x
    '
    Me.LRR2x.Location = New System.Drawing.Point(7, 53)
    Me.LRR2x.Name = "LRR2x"
    Me.LRR2x.Size = New System.Drawing.Size(90, 28)
    Me.LRR2x.TabIndex = 6
    Me.LRR2x.Text = "LRR2x"
    Me.LRR2x.UseVisualStyleBackColor = True
    '
    'LRR1x
    '
    Me.LRR1x.Location = New System.Drawing.Point(7, 19)
    Me.LRR1x.Name = "LRR1x"
    Me.LRR1x.Size = New System.Drawing.Size(90, 28)
    Me.LRR1x.TabIndex = 5
    Me.LRR1x.Text = "LRR1x"
    Me.LRR1x.UseVisualStyleBackColor = True
    '
    'Legacy_Group
    '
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
    '
    'BeanaVision
    '
    Me.BeanaVision.Location = New System.Drawing.Point(7, 121)
    Me.BeanaVision.Name = "BeanaVision"
    Me.BeanaVision.Size = New System.Drawing.Size(185, 28)
    Me.BeanaVision.TabIndex = 8
    Me.BeanaVision.Text = "BeanaVision"
    Me.BeanaVision.UseVisualStyleBackColor = True
    '
    'R1x
    '
    Me.R1x.Location = New System.Drawing.Point(6, 19)
    Me.R1x.Name = "R1x"
    Me.R1x.Size = New System.Drawing.Size(90, 28)
    Me.R1x.TabIndex = 0
    Me.R1x.Text = "R1x"
    Me.R1x.UseVisualStyleBackColor = True
    '
    'ZR1x
    '
    Me.ZR1x.Location = New System.Drawing.Point(7, 53)
    Me.ZR1x.Name = "ZR1x"
    Me.ZR1x.Size = New System.Drawing.Size(90, 28)
    Me.ZR1x.TabIndex = 1
    Me.ZR1x.Text = "ZR1x"
    Me.ZR1x.UseVisualStyleBackColor = True
    '
    'R2x
    '
    Me.R2x.Location = New System.Drawing.Point(102, 19)
    Me.R2x.Name = "R2x"
    Me.R2x.Size = New System.Drawing.Size(90, 28)
    Me.R2x.TabIndex = 2
    Me.R2x.Text = "R2x"
    Me.R2x.UseVisualStyleBackColor = True
    '
    'R8xPRO
    '
    Me.R8xPRO.Location = New System.Drawing.Point(102, 87)
    Me.R8xPRO.Name = "R8xPRO"
    Me.R8xPRO.Size = New System.Drawing.Size(90, 28)
    Me.R8xPRO.TabIndex = 5
    Me.R8xPRO.Text = "R8xPRO"
    Me.R8xPRO.UseVisualStyleBackColor = True
    '
    'ZR2x
    '
    Me.ZR2x.Location = New System.Drawing.Point(102, 53)
    Me.ZR2x.Name = "ZR2x"
    Me.ZR2x.Size = New System.Drawing.Size(90, 28)
    Me.ZR2x.TabIndex = 3
    Me.ZR2x.Text = "ZR2x"
    Me.ZR2x.UseVisualStyleBackColor = True
    '
    'R4xPRO
    '
    Me.R4xPRO.Location = New System.Drawing.Point(7, 87)
    Me.R4xPRO.Name = "R4xPRO"
    Me.R4xPRO.Size = New System.Drawing.Size(90, 28)
    Me.R4xPRO.TabIndex = 4
    Me.R4xPRO.Text = "R4xPRO"
    Me.R4xPRO.UseVisualStyleBackColor = True
    '
    'Series
    '
    Me.Series.Controls.Add(Me.Legacy)
    Me.Series.Controls.Add(Me.ProXR)
    Me.Series.Controls.Add(Me.Mirror)
    Me.Series.Controls.Add(Me.Push)
    Me.Series.Controls.Add(Me.endNode)
    Me.Series.Controls.Add(Me.Enterprise)
    Me.Series.Controls.Add(Me.S3BConfig)
    Me.Series.Controls.Add(Me.I2CScan)
    Me.Series.Controls.Add(Me.Testing)
    Me.Series.Controls.Add(Me.Labels)
    Me.Series.Controls.Add(Me.Setup)
    Me.Series.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Series.Location = New System.Drawing.Point(12, 12)
    Me.Series.Name = "Series"
    Me.Series.SelectedIndex = 0
    Me.Series.Size = New System.Drawing.Size(1038, 381)
    Me.Series.TabIndex = 0
    '
    'S3BConfig
    '
    Me.S3BConfig.BackColor = System.Drawing.SystemColors.Control
    Me.S3BConfig.Controls.Add(Me.Button4)
    Me.S3BConfig.Controls.Add(Me.Button3)
    Me.S3BConfig.Controls.Add(Me.Button2)
    Me.S3BConfig.Controls.Add(Me.ConfigS3BSensors)
    Me.S3BConfig.Location = New System.Drawing.Point(4, 22)
    Me.S3BConfig.Name = "S3BConfig"
    Me.S3BConfig.Size = New System.Drawing.Size(1030, 355)
    Me.S3BConfig.TabIndex = 15
    Me.S3BConfig.Text = "S3B Config"
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(29, 109)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(263, 23)
    Me.Button4.TabIndex = 3
    Me.Button4.Text = "Pair S3B Modules"
    Me.Button4.UseVisualStyleBackColor = True
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(29, 80)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(263, 23)
    Me.Button3.TabIndex = 2
    Me.Button3.Text = "Configure S3B Module for Computers (API Mode)"
    Me.Button3.UseVisualStyleBackColor = True
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(29, 51)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(263, 23)
    Me.Button2.TabIndex = 1
    Me.Button2.Text = "Configure S3B Module for Computers (AT Mode)"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'ConfigS3BSensors
    '
    Me.ConfigS3BSensors.Location = New System.Drawing.Point(29, 22)
    Me.ConfigS3BSensors.Name = "ConfigS3BSensors"
    Me.ConfigS3BSensors.Size = New System.Drawing.Size(263, 23)
    Me.ConfigS3BSensors.TabIndex = 0
    Me.ConfigS3BSensors.Text = "Configure S3B Module for Sensors"
    Me.ConfigS3BSensors.UseVisualStyleBackColor = True
    '
    'I2CScan
    '
    Me.I2CScan.BackColor = System.Drawing.SystemColors.Control
    Me.I2CScan.Controls.Add(Me.ClearList)
    Me.I2CScan.Controls.Add(Me.I2CList)
    Me.I2CScan.Controls.Add(Me.BusScan)
    Me.I2CScan.Location = New System.Drawing.Point(4, 22)
    Me.I2CScan.Name = "I2CScan"
    Me.I2CScan.Size = New System.Drawing.Size(1030, 355)
    Me.I2CScan.TabIndex = 16
    Me.I2CScan.Text = "I2C Scan"
    '
    'ClearList
    '
    Me.ClearList.Location = New System.Drawing.Point(87, 11)
    Me.ClearList.Name = "ClearList"
    Me.ClearList.Size = New System.Drawing.Size(68, 23)
    Me.ClearList.TabIndex = 1100
    Me.ClearList.Text = "Clear"
    Me.ClearList.UseVisualStyleBackColor = True
    '
    'I2CList
    '
    Me.I2CList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.I2CList.FormattingEnabled = True
    Me.I2CList.ItemHeight = 20
    Me.I2CList.Location = New System.Drawing.Point(13, 40)
    Me.I2CList.Name = "I2CList"
    Me.I2CList.Size = New System.Drawing.Size(142, 304)
    Me.I2CList.TabIndex = 1099
    '
    'BusScan
    '
    Me.BusScan.Location = New System.Drawing.Point(13, 11)
    Me.BusScan.Name = "BusScan"
    Me.BusScan.Size = New System.Drawing.Size(68, 23)
    Me.BusScan.TabIndex = 1098
    Me.BusScan.Text = "Scan"
    Me.BusScan.UseVisualStyleBackColor = True
    '
    'Testing
    '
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
    '
    'Channels
    '
    Me.Channels.AllowDrop = True
    Me.Channels.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Channels.FormattingEnabled = True
    Me.Channels.Items.AddRange(New Object() {"0", "1", "2", "4", "8", "16", "24", "32", "48", "56", "64"})
    Me.Channels.Location = New System.Drawing.Point(13, 43)
    Me.Channels.Name = "Channels"
    Me.Channels.Size = New System.Drawing.Size(247, 24)
    Me.Channels.TabIndex = 496
    Me.Channels.Text = "0"
    '
    'TestSelectedDevices
    '
    Me.TestSelectedDevices.Location = New System.Drawing.Point(10, 315)
    Me.TestSelectedDevices.Name = "TestSelectedDevices"
    Me.TestSelectedDevices.Size = New System.Drawing.Size(250, 23)
    Me.TestSelectedDevices.TabIndex = 66
    Me.TestSelectedDevices.Text = "Test Selected Devices"
    Me.TestSelectedDevices.UseVisualStyleBackColor = True
    Me.TestSelectedDevices.Visible = False
    '
    'TestList
    '
    Me.TestList.AllowUserToAddRows = False
    Me.TestList.AllowUserToResizeColumns = False
    Me.TestList.AllowUserToResizeRows = False
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.TestList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.TestList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.TestList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Test, Me.ManualTest, Me.TestResult})
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.TestList.DefaultCellStyle = DataGridViewCellStyle4
    Me.TestList.Location = New System.Drawing.Point(266, 13)
    Me.TestList.Name = "TestList"
    Me.TestList.RowHeadersVisible = False
    Me.TestList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.TestList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.TestList.Size = New System.Drawing.Size(329, 325)
    Me.TestList.TabIndex = 495
    '
    'Test
    '
    Me.Test.Frozen = True
    Me.Test.HeaderText = "Auto Testing"
    Me.Test.Name = "Test"
    Me.Test.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.Test.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    '
    'ManualTest
    '
    Me.ManualTest.FillWeight = 125.0!
    Me.ManualTest.Frozen = True
    Me.ManualTest.HeaderText = "Manual Testing"
    Me.ManualTest.Name = "ManualTest"
    Me.ManualTest.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ManualTest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.ManualTest.Width = 125
    '
    'TestResult
    '
    Me.TestResult.Frozen = True
    Me.TestResult.HeaderText = "Test Result"
    Me.TestResult.Name = "TestResult"
    '
    'SelectNone
    '
    Me.SelectNone.Location = New System.Drawing.Point(138, 286)
    Me.SelectNone.Name = "SelectNone"
    Me.SelectNone.Size = New System.Drawing.Size(122, 23)
    Me.SelectNone.TabIndex = 65
    Me.SelectNone.Text = "Select None"
    Me.SelectNone.UseVisualStyleBackColor = True
    Me.SelectNone.Visible = False
    '
    'TestApplication
    '
    Me.TestApplication.AllowDrop = True
    Me.TestApplication.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TestApplication.FormattingEnabled = True
    Me.TestApplication.Items.AddRange(New Object() {"1 or 2-Channel Low Cost Serial", "1 or 2-Channel Low Cost ZigBee", "4 or 8-Channel Pro Series", "Fusion Series", "ProXR Series", "Reactor Series", "Scan Series", "Taralist Series", "AD8 Test", "AD1216 Test", "AD8 Port 2 Test", "Reactor AD8 Test"})
    Me.TestApplication.Location = New System.Drawing.Point(13, 13)
    Me.TestApplication.Name = "TestApplication"
    Me.TestApplication.Size = New System.Drawing.Size(247, 24)
    Me.TestApplication.TabIndex = 494
    Me.TestApplication.Text = "Select Test Application"
    '
    'SelectAll
    '
    Me.SelectAll.Location = New System.Drawing.Point(10, 286)
    Me.SelectAll.Name = "SelectAll"
    Me.SelectAll.Size = New System.Drawing.Size(122, 23)
    Me.SelectAll.TabIndex = 64
    Me.SelectAll.Text = "Select All"
    Me.SelectAll.UseVisualStyleBackColor = True
    Me.SelectAll.Visible = False
    '
    'ScanPorts
    '
    Me.ScanPorts.Location = New System.Drawing.Point(10, 257)
    Me.ScanPorts.Name = "ScanPorts"
    Me.ScanPorts.Size = New System.Drawing.Size(250, 23)
    Me.ScanPorts.TabIndex = 63
    Me.ScanPorts.Text = "Scan Ports"
    Me.ScanPorts.UseVisualStyleBackColor = True
    '
    'Labels
    '
    Me.Labels.BackColor = System.Drawing.SystemColors.Control
    Me.Labels.Controls.Add(Me.GroupBox14)
    Me.Labels.Controls.Add(Me.GroupBox13)
    Me.Labels.Controls.Add(Me.GroupBox12)
    Me.Labels.Controls.Add(Me.GroupBox11)
    Me.Labels.Location = New System.Drawing.Point(4, 22)
    Me.Labels.Name = "Labels"
    Me.Labels.Size = New System.Drawing.Size(1030, 355)
    Me.Labels.TabIndex = 18
    Me.Labels.Text = "Labels"
    '
    'GroupBox14
    '
    Me.GroupBox14.Controls.Add(Me.Button5)
    Me.GroupBox14.Controls.Add(Me.Print5)
    Me.GroupBox14.Controls.Add(Me.txtLabel)
    Me.GroupBox14.Controls.Add(Me.Button18)
    Me.GroupBox14.Controls.Add(Me.Button17)
    Me.GroupBox14.Controls.Add(Me.Button19)
    Me.GroupBox14.Controls.Add(Me.Button16)
    Me.GroupBox14.Controls.Add(Me.Button20)
    Me.GroupBox14.Controls.Add(Me.Button11)
    Me.GroupBox14.Controls.Add(Me.button15)
    Me.GroupBox14.Controls.Add(Me.Button6)
    Me.GroupBox14.Controls.Add(Me.button14)
    Me.GroupBox14.Controls.Add(Me.button7)
    Me.GroupBox14.Controls.Add(Me.button13)
    Me.GroupBox14.Controls.Add(Me.button8)
    Me.GroupBox14.Controls.Add(Me.button12)
    Me.GroupBox14.Controls.Add(Me.button9)
    Me.GroupBox14.Controls.Add(Me.button10)
    Me.GroupBox14.Location = New System.Drawing.Point(327, 4)
    Me.GroupBox14.Name = "GroupBox14"
    Me.GroupBox14.Size = New System.Drawing.Size(428, 274)
    Me.GroupBox14.TabIndex = 27
    Me.GroupBox14.TabStop = False
    Me.GroupBox14.Text = "Print AMS Sensor Labels"
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(16, 29)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(75, 51)
    Me.Button5.TabIndex = 9
    Me.Button5.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0150-D-B"
    Me.Button5.UseVisualStyleBackColor = True
    '
    'Print5
    '
    Me.Print5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Print5.Location = New System.Drawing.Point(258, 204)
    Me.Print5.Name = "Print5"
    Me.Print5.Size = New System.Drawing.Size(156, 47)
    Me.Print5.TabIndex = 26
    Me.Print5.Text = "Print"
    Me.Print5.UseVisualStyleBackColor = True
    '
    'txtLabel
    '
    Me.txtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtLabel.Location = New System.Drawing.Point(102, 204)
    Me.txtLabel.Multiline = True
    Me.txtLabel.Name = "txtLabel"
    Me.txtLabel.Size = New System.Drawing.Size(150, 57)
    Me.txtLabel.TabIndex = 10
    Me.txtLabel.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0150-A"
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(15, 200)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(75, 51)
    Me.Button18.TabIndex = 23
    Me.Button18.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0000-D"
    Me.Button18.UseVisualStyleBackColor = True
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(96, 29)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(75, 51)
    Me.Button17.TabIndex = 22
    Me.Button17.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0050-D-B"
    Me.Button17.UseVisualStyleBackColor = True
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(15, 143)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(75, 51)
    Me.Button19.TabIndex = 24
    Me.Button19.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0008-D-B"
    Me.Button19.UseVisualStyleBackColor = True
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(177, 29)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(75, 51)
    Me.Button16.TabIndex = 21
    Me.Button16.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0030-D-B"
    Me.Button16.UseVisualStyleBackColor = True
    '
    'Button20
    '
    Me.Button20.Location = New System.Drawing.Point(15, 86)
    Me.Button20.Name = "Button20"
    Me.Button20.Size = New System.Drawing.Size(75, 51)
    Me.Button20.TabIndex = 25
    Me.Button20.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0015-D"
    Me.Button20.UseVisualStyleBackColor = True
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(258, 29)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(75, 51)
    Me.Button11.TabIndex = 20
    Me.Button11.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  0050-D"
    Me.Button11.UseVisualStyleBackColor = True
    '
    'button15
    '
    Me.button15.Location = New System.Drawing.Point(339, 143)
    Me.button15.Name = "button15"
    Me.button15.Size = New System.Drawing.Size(75, 51)
    Me.button15.TabIndex = 11
    Me.button15.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0000-D-B"
    Me.button15.UseVisualStyleBackColor = True
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(339, 29)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(75, 51)
    Me.Button6.TabIndex = 19
    Me.Button6.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0030-D"
    Me.Button6.UseVisualStyleBackColor = True
    '
    'button14
    '
    Me.button14.Location = New System.Drawing.Point(258, 143)
    Me.button14.Name = "button14"
    Me.button14.Size = New System.Drawing.Size(75, 51)
    Me.button14.TabIndex = 12
    Me.button14.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0150-A"
    Me.button14.UseVisualStyleBackColor = True
    '
    'button7
    '
    Me.button7.Location = New System.Drawing.Point(96, 86)
    Me.button7.Name = "button7"
    Me.button7.Size = New System.Drawing.Size(75, 51)
    Me.button7.TabIndex = 18
    Me.button7.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0008-D"
    Me.button7.UseVisualStyleBackColor = True
    '
    'button13
    '
    Me.button13.Location = New System.Drawing.Point(177, 143)
    Me.button13.Name = "button13"
    Me.button13.Size = New System.Drawing.Size(75, 51)
    Me.button13.TabIndex = 13
    Me.button13.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0001-D-B"
    Me.button13.UseVisualStyleBackColor = True
    '
    'button8
    '
    Me.button8.Location = New System.Drawing.Point(177, 86)
    Me.button8.Name = "button8"
    Me.button8.Size = New System.Drawing.Size(75, 51)
    Me.button8.TabIndex = 17
    Me.button8.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0003-D"
    Me.button8.UseVisualStyleBackColor = True
    '
    'button12
    '
    Me.button12.Location = New System.Drawing.Point(96, 143)
    Me.button12.Name = "button12"
    Me.button12.Size = New System.Drawing.Size(75, 51)
    Me.button12.TabIndex = 14
    Me.button12.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0003-D-B"
    Me.button12.UseVisualStyleBackColor = True
    '
    'button9
    '
    Me.button9.Location = New System.Drawing.Point(258, 86)
    Me.button9.Name = "button9"
    Me.button9.Size = New System.Drawing.Size(75, 51)
    Me.button9.TabIndex = 16
    Me.button9.Text = "AMS 5812 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0001-D"
    Me.button9.UseVisualStyleBackColor = True
    '
    'button10
    '
    Me.button10.Location = New System.Drawing.Point(339, 86)
    Me.button10.Name = "button10"
    Me.button10.Size = New System.Drawing.Size(75, 51)
    Me.button10.TabIndex = 15
    Me.button10.Text = "AMS 5812" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0015-D-B"
    Me.button10.UseVisualStyleBackColor = True
    '
    'GroupBox13
    '
    Me.GroupBox13.Controls.Add(Me.TextEntry4)
    Me.GroupBox13.Controls.Add(Me.Print4)
    Me.GroupBox13.Location = New System.Drawing.Point(5, 255)
    Me.GroupBox13.Name = "GroupBox13"
    Me.GroupBox13.Size = New System.Drawing.Size(313, 91)
    Me.GroupBox13.TabIndex = 1
    Me.GroupBox13.TabStop = False
    Me.GroupBox13.Text = "Print MAC Addresses"
    '
    'TextEntry4
    '
    Me.TextEntry4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEntry4.Location = New System.Drawing.Point(18, 21)
    Me.TextEntry4.Multiline = True
    Me.TextEntry4.Name = "TextEntry4"
    Me.TextEntry4.Size = New System.Drawing.Size(150, 57)
    Me.TextEntry4.TabIndex = 6
    Me.TextEntry4.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00:20:4A:E1:35:FB"
    Me.TextEntry4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Print4
    '
    Me.Print4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Print4.Location = New System.Drawing.Point(174, 21)
    Me.Print4.Name = "Print4"
    Me.Print4.Size = New System.Drawing.Size(125, 57)
    Me.Print4.TabIndex = 7
    Me.Print4.Text = "Print"
    Me.Print4.UseVisualStyleBackColor = True
    '
    'GroupBox12
    '
    Me.GroupBox12.Controls.Add(Me.TextEntry3)
    Me.GroupBox12.Controls.Add(Me.Print3)
    Me.GroupBox12.Location = New System.Drawing.Point(5, 161)
    Me.GroupBox12.Name = "GroupBox12"
    Me.GroupBox12.Size = New System.Drawing.Size(313, 88)
    Me.GroupBox12.TabIndex = 0
    Me.GroupBox12.TabStop = False
    Me.GroupBox12.Text = "Print S3B Addresses"
    '
    'TextEntry3
    '
    Me.TextEntry3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEntry3.Location = New System.Drawing.Point(17, 19)
    Me.TextEntry3.Multiline = True
    Me.TextEntry3.Name = "TextEntry3"
    Me.TextEntry3.Size = New System.Drawing.Size(150, 57)
    Me.TextEntry3.TabIndex = 4
    Me.TextEntry3.Text = "0013A200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "418C31A8"
    Me.TextEntry3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Print3
    '
    Me.Print3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Print3.Location = New System.Drawing.Point(174, 19)
    Me.Print3.Name = "Print3"
    Me.Print3.Size = New System.Drawing.Size(125, 57)
    Me.Print3.TabIndex = 5
    Me.Print3.Text = "Print"
    Me.Print3.UseVisualStyleBackColor = True
    '
    'GroupBox11
    '
    Me.GroupBox11.Controls.Add(Me.Print2)
    Me.GroupBox11.Controls.Add(Me.TextEntry)
    Me.GroupBox11.Controls.Add(Me.Print)
    Me.GroupBox11.Controls.Add(Me.TextEntry2)
    Me.GroupBox11.Location = New System.Drawing.Point(5, 4)
    Me.GroupBox11.Name = "GroupBox11"
    Me.GroupBox11.Size = New System.Drawing.Size(313, 151)
    Me.GroupBox11.TabIndex = 8
    Me.GroupBox11.TabStop = False
    Me.GroupBox11.Text = "Print Notes and Messages"
    '
    'Print2
    '
    Me.Print2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Print2.Location = New System.Drawing.Point(174, 86)
    Me.Print2.Name = "Print2"
    Me.Print2.Size = New System.Drawing.Size(125, 57)
    Me.Print2.TabIndex = 3
    Me.Print2.Text = "Print"
    Me.Print2.UseVisualStyleBackColor = True
    '
    'TextEntry
    '
    Me.TextEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEntry.Location = New System.Drawing.Point(18, 23)
    Me.TextEntry.Multiline = True
    Me.TextEntry.Name = "TextEntry"
    Me.TextEntry.Size = New System.Drawing.Size(150, 57)
    Me.TextEntry.TabIndex = 0
    Me.TextEntry.Text = "Line 1,1234567890AB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 3"
    '
    'Print
    '
    Me.Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Print.Location = New System.Drawing.Point(174, 23)
    Me.Print.Name = "Print"
    Me.Print.Size = New System.Drawing.Size(125, 57)
    Me.Print.TabIndex = 1
    Me.Print.Text = "Print"
    Me.Print.UseVisualStyleBackColor = True
    '
    'TextEntry2
    '
    Me.TextEntry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEntry2.Location = New System.Drawing.Point(17, 86)
    Me.TextEntry2.Multiline = True
    Me.TextEntry2.Name = "TextEntry2"
    Me.TextEntry2.Size = New System.Drawing.Size(150, 57)
    Me.TextEntry2.TabIndex = 2
    Me.TextEntry2.Text = "Line 1,1234567" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 2,1234567"
    Me.TextEntry2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.Filter = "Exe files|*.exe|All files|*.*"
    '
    'NcdController1
    '
    Me.NcdController1.BaudRate = 115200
    Me.NcdController1.IPAddress = "192.168.0.104"
    Me.NcdController1.IsTwoWay = True
    Me.NcdController1.Port = 2101
    Me.NcdController1.PortName = "COM3"
    Me.NcdController1.ReadTimeOut = 100
    Me.NcdController1.RemoteWirelessNode = False
    Me.NcdController1.UsingComPort = True
    Me.NcdController1.WirelessDestHigh = CType(1286656UI, Long)
    Me.NcdController1.WirelessDestLow = CType(1087253810UI, Long)
    '
    'frmNcdAdmin
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1060, 630)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.Series)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmNcdAdmin"
    Me.Text = "Multi-Programmer"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.LastProgrammer, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FirstProgrammer, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Setup.ResumeLayout(False)
    Me.Setup.PerformLayout()
    Me.GroupBox15.ResumeLayout(False)
    Me.GroupBox15.PerformLayout()
    CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XBCOM1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Enterprise.ResumeLayout(False)
    Me.Enterprise.PerformLayout()
    Me.endNode.ResumeLayout(False)
    Me.Push.ResumeLayout(False)
    Me.GroupBox7.ResumeLayout(False)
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
    Me.GroupBox10.ResumeLayout(False)
    Me.GroupBox9.ResumeLayout(False)
    Me.GroupBox8.ResumeLayout(False)
    Me.FusionGroup.ResumeLayout(False)
    Me.TaralistGroup.ResumeLayout(False)
    Me.Reactor_Group.ResumeLayout(False)
    Me.Legacy_Group.ResumeLayout(False)
    Me.Series.ResumeLayout(False)
    Me.S3BConfig.ResumeLayout(False)
    Me.I2CScan.ResumeLayout(False)
    Me.Testing.ResumeLayout(False)
    CType(Me.TestList, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Labels.ResumeLayout(False)
    Me.GroupBox14.ResumeLayout(False)
    Me.GroupBox14.PerformLayout()
    Me.GroupBox13.ResumeLayout(False)
    Me.GroupBox13.PerformLayout()
    Me.GroupBox12.ResumeLayout(False)
    Me.GroupBox12.PerformLayout()
    Me.GroupBox11.ResumeLayout(False)
    Me.GroupBox11.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
End Class
