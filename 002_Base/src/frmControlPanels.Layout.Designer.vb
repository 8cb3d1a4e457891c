Partial Class frmControlPanels
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PingGroup = New System.Windows.Forms.GroupBox()
        Me.PingStatus = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PingInterval = New System.Windows.Forms.NumericUpDown()
        Me.Display = New System.Windows.Forms.Button()
        Me.RebootHard = New System.Windows.Forms.Button()
        Me.RebootSoft = New System.Windows.Forms.Button()
        Me.I2C = New System.Windows.Forms.GroupBox()
        Me.PortsAvailable = New System.Windows.Forms.Label()
        Me.LPortB8 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B8 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB8_Label = New System.Windows.Forms.Label()
        Me.LPortB7 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B7 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB7_Label = New System.Windows.Forms.Label()
        Me.LPortB6 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B6 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB6_Label = New System.Windows.Forms.Label()
        Me.LPortB5 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B5 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB5_Label = New System.Windows.Forms.Label()
        Me.LPortB4 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B4 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB4_Label = New System.Windows.Forms.Label()
        Me.LPortB3 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B3 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB3_Label = New System.Windows.Forms.Label()
        Me.LPortB2 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B2 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB2_Label = New System.Windows.Forms.Label()
        Me.LPortA8 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A8 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA8_Label = New System.Windows.Forms.Label()
        Me.LPortA7 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A7 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA7_Label = New System.Windows.Forms.Label()
        Me.LPortA6 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A6 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA6_Label = New System.Windows.Forms.Label()
        Me.LPortA5 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A5 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA5_Label = New System.Windows.Forms.Label()
        Me.LPortA4 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A4 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA4_Label = New System.Windows.Forms.Label()
        Me.LPortA3 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A3 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA3_Label = New System.Windows.Forms.Label()
        Me.LPortA2 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A2 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA2_Label = New System.Windows.Forms.Label()
        Me.LPortB1 = New System.Windows.Forms.Label()
        Me.LPortA1 = New System.Windows.Forms.Label()
        Me.MuxB = New System.Windows.Forms.ComboBox()
        Me.MuxA = New System.Windows.Forms.ComboBox()
        Me.I2C_Speed_B1 = New System.Windows.Forms.NumericUpDown()
        Me.I2C_Speed_A1 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB1_Label = New System.Windows.Forms.Label()
        Me.I2CA1_Label = New System.Windows.Forms.Label()
        Me.Destination = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SN_1 = New System.Windows.Forms.NumericUpDown()
        Me.WirelessTarget = New System.Windows.Forms.ComboBox()
        Me.SN_8 = New System.Windows.Forms.NumericUpDown()
        Me.SN_2 = New System.Windows.Forms.NumericUpDown()
        Me.SN_7 = New System.Windows.Forms.NumericUpDown()
        Me.SN_3 = New System.Windows.Forms.NumericUpDown()
        Me.SN_6 = New System.Windows.Forms.NumericUpDown()
        Me.SN_4 = New System.Windows.Forms.NumericUpDown()
        Me.SN_5 = New System.Windows.Forms.NumericUpDown()
        Me.ErrorCode = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PCA9685 = New System.Windows.Forms.ComboBox()
        Me.Read = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RelayOutputSetup = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Identifier = New System.Windows.Forms.TextBox()
        Me.E3C_Group = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.E3C = New System.Windows.Forms.NumericUpDown()
        Me.WirelessOptions = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Preamble = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NetID = New System.Windows.Forms.NumericUpDown()
        Me.EncryptionLabel = New System.Windows.Forms.Label()
        Me.Encryption = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EncryptionKey = New System.Windows.Forms.TextBox()
        Me.NodeID = New System.Windows.Forms.NumericUpDown()
        Me.Port2_Settings = New System.Windows.Forms.GroupBox()
        Me.Port2Baud = New System.Windows.Forms.ComboBox()
        Me.Com2 = New System.Windows.Forms.CheckBox()
        Me.Modbus = New System.Windows.Forms.CheckBox()
        Me.Port2Interface = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Port1Baud = New System.Windows.Forms.ComboBox()
        Me.Store = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ProXREnabled = New System.Windows.Forms.ComboBox()
        Me.RelayRefreshing = New System.Windows.Forms.ComboBox()
        Me.RelayMode = New System.Windows.Forms.ComboBox()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.PingGroup.SuspendLayout()
        CType(Me.PingInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2C.SuspendLayout()
        CType(Me.I2C_Speed_B8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Destination.SuspendLayout()
        CType(Me.SN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.E3C_Group.SuspendLayout()
        CType(Me.E3C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WirelessOptions.SuspendLayout()
        CType(Me.Preamble, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NodeID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Port2_Settings.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PingGroup
        '
        Me.PingGroup.Controls.Add(Me.PingStatus)
        Me.PingGroup.Controls.Add(Me.Label8)
        Me.PingGroup.Controls.Add(Me.PingInterval)
        Me.PingGroup.Location = New System.Drawing.Point(18, 850)
        Me.PingGroup.Name = "PingGroup"
        Me.PingGroup.Size = New System.Drawing.Size(415, 62)
        Me.PingGroup.TabIndex = 563
        Me.PingGroup.TabStop = False
        Me.PingGroup.Text = "Broadcast Identification Data on Powerup"
        '
        'PingStatus
        '
        Me.PingStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PingStatus.Location = New System.Drawing.Point(10, 23)
        Me.PingStatus.Name = "PingStatus"
        Me.PingStatus.Size = New System.Drawing.Size(139, 29)
        Me.PingStatus.TabIndex = 542
        Me.PingStatus.Text = "Ping Enabled"
        Me.PingStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(224, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 29)
        Me.Label8.TabIndex = 541
        Me.Label8.Text = "Broadcast Interval in Seconds Minimum Broadcast Interval is 10 Seconds"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PingInterval
        '
        Me.PingInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PingInterval.ForeColor = System.Drawing.Color.Blue
        Me.PingInterval.Location = New System.Drawing.Point(155, 23)
        Me.PingInterval.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PingInterval.Name = "PingInterval"
        Me.PingInterval.Size = New System.Drawing.Size(63, 29)
        Me.PingInterval.TabIndex = 527
        Me.PingInterval.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Display
        '
        Me.Display.Location = New System.Drawing.Point(630, 644)
        Me.Display.Name = "Display"
        Me.Display.Size = New System.Drawing.Size(173, 23)
        Me.Display.TabIndex = 562
        Me.Display.Text = "Port Configuration"
        Me.Display.UseVisualStyleBackColor = True
        '
        'RebootHard
        '
        Me.RebootHard.Location = New System.Drawing.Point(901, 644)
        Me.RebootHard.Name = "RebootHard"
        Me.RebootHard.Size = New System.Drawing.Size(85, 23)
        Me.RebootHard.TabIndex = 561
        Me.RebootHard.Text = "Reboot Hard"
        Me.RebootHard.UseVisualStyleBackColor = True
        '
        'RebootSoft
        '
        Me.RebootSoft.Location = New System.Drawing.Point(810, 644)
        Me.RebootSoft.Name = "RebootSoft"
        Me.RebootSoft.Size = New System.Drawing.Size(85, 23)
        Me.RebootSoft.TabIndex = 560
        Me.RebootSoft.Text = "Reboot Soft"
        Me.RebootSoft.UseVisualStyleBackColor = True
        '
        'I2C
        '
        Me.I2C.Controls.Add(Me.PortsAvailable)
        Me.I2C.Controls.Add(Me.LPortB8)
        Me.I2C.Controls.Add(Me.I2C_Speed_B8)
        Me.I2C.Controls.Add(Me.I2CB8_Label)
        Me.I2C.Controls.Add(Me.LPortB7)
        Me.I2C.Controls.Add(Me.I2C_Speed_B7)
        Me.I2C.Controls.Add(Me.I2CB7_Label)
        Me.I2C.Controls.Add(Me.LPortB6)
        Me.I2C.Controls.Add(Me.I2C_Speed_B6)
        Me.I2C.Controls.Add(Me.I2CB6_Label)
        Me.I2C.Controls.Add(Me.LPortB5)
        Me.I2C.Controls.Add(Me.I2C_Speed_B5)
        Me.I2C.Controls.Add(Me.I2CB5_Label)
        Me.I2C.Controls.Add(Me.LPortB4)
        Me.I2C.Controls.Add(Me.I2C_Speed_B4)
        Me.I2C.Controls.Add(Me.I2CB4_Label)
        Me.I2C.Controls.Add(Me.LPortB3)
        Me.I2C.Controls.Add(Me.I2C_Speed_B3)
        Me.I2C.Controls.Add(Me.I2CB3_Label)
        Me.I2C.Controls.Add(Me.LPortB2)
        Me.I2C.Controls.Add(Me.I2C_Speed_B2)
        Me.I2C.Controls.Add(Me.I2CB2_Label)
        Me.I2C.Controls.Add(Me.LPortA8)
        Me.I2C.Controls.Add(Me.I2C_Speed_A8)
        Me.I2C.Controls.Add(Me.I2CA8_Label)
        Me.I2C.Controls.Add(Me.LPortA7)
        Me.I2C.Controls.Add(Me.I2C_Speed_A7)
        Me.I2C.Controls.Add(Me.I2CA7_Label)
        Me.I2C.Controls.Add(Me.LPortA6)
        Me.I2C.Controls.Add(Me.I2C_Speed_A6)
        Me.I2C.Controls.Add(Me.I2CA6_Label)
        Me.I2C.Controls.Add(Me.LPortA5)
        Me.I2C.Controls.Add(Me.I2C_Speed_A5)
        Me.I2C.Controls.Add(Me.I2CA5_Label)
        Me.I2C.Controls.Add(Me.LPortA4)
        Me.I2C.Controls.Add(Me.I2C_Speed_A4)
        Me.I2C.Controls.Add(Me.I2CA4_Label)
        Me.I2C.Controls.Add(Me.LPortA3)
        Me.I2C.Controls.Add(Me.I2C_Speed_A3)
        Me.I2C.Controls.Add(Me.I2CA3_Label)
        Me.I2C.Controls.Add(Me.LPortA2)
        Me.I2C.Controls.Add(Me.I2C_Speed_A2)
        Me.I2C.Controls.Add(Me.I2CA2_Label)
        Me.I2C.Controls.Add(Me.LPortB1)
        Me.I2C.Controls.Add(Me.LPortA1)
        Me.I2C.Controls.Add(Me.MuxB)
        Me.I2C.Controls.Add(Me.MuxA)
        Me.I2C.Controls.Add(Me.I2C_Speed_B1)
        Me.I2C.Controls.Add(Me.I2C_Speed_A1)
        Me.I2C.Controls.Add(Me.I2CB1_Label)
        Me.I2C.Controls.Add(Me.I2CA1_Label)
        Me.I2C.Location = New System.Drawing.Point(630, 11)
        Me.I2C.Name = "I2C"
        Me.I2C.Size = New System.Drawing.Size(366, 616)
        Me.I2C.TabIndex = 559
        Me.I2C.TabStop = False
        Me.I2C.Text = "I²C Power-up Default Settings"
        '
        'PortsAvailable
        '
        Me.PortsAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortsAvailable.Location = New System.Drawing.Point(6, 591)
        Me.PortsAvailable.Name = "PortsAvailable"
        Me.PortsAvailable.Size = New System.Drawing.Size(287, 19)
        Me.PortsAvailable.TabIndex = 592
        Me.PortsAvailable.Text = "Available I2C Ports: --"
        Me.PortsAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LPortB8
        '
        Me.LPortB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB8.Location = New System.Drawing.Point(261, 513)
        Me.LPortB8.Name = "LPortB8"
        Me.LPortB8.Size = New System.Drawing.Size(91, 29)
        Me.LPortB8.TabIndex = 591
        Me.LPortB8.Text = "Port 16"
        Me.LPortB8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB8.Visible = False
        '
        'I2C_Speed_B8
        '
        Me.I2C_Speed_B8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B8.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B8.Location = New System.Drawing.Point(189, 513)
        Me.I2C_Speed_B8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B8.Name = "I2C_Speed_B8"
        Me.I2C_Speed_B8.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B8.TabIndex = 590
        Me.I2C_Speed_B8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B8.Visible = False
        '
        'I2CB8_Label
        '
        Me.I2CB8_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB8_Label.Location = New System.Drawing.Point(189, 550)
        Me.I2CB8_Label.Name = "I2CB8_Label"
        Me.I2CB8_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB8_Label.TabIndex = 589
        Me.I2CB8_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB8_Label.Visible = False
        '
        'LPortB7
        '
        Me.LPortB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB7.Location = New System.Drawing.Point(261, 447)
        Me.LPortB7.Name = "LPortB7"
        Me.LPortB7.Size = New System.Drawing.Size(91, 29)
        Me.LPortB7.TabIndex = 588
        Me.LPortB7.Text = "Port 15"
        Me.LPortB7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB7.Visible = False
        '
        'I2C_Speed_B7
        '
        Me.I2C_Speed_B7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B7.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B7.Location = New System.Drawing.Point(189, 447)
        Me.I2C_Speed_B7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B7.Name = "I2C_Speed_B7"
        Me.I2C_Speed_B7.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B7.TabIndex = 587
        Me.I2C_Speed_B7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B7.Visible = False
        '
        'I2CB7_Label
        '
        Me.I2CB7_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB7_Label.Location = New System.Drawing.Point(189, 484)
        Me.I2CB7_Label.Name = "I2CB7_Label"
        Me.I2CB7_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB7_Label.TabIndex = 586
        Me.I2CB7_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB7_Label.Visible = False
        '
        'LPortB6
        '
        Me.LPortB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB6.Location = New System.Drawing.Point(261, 381)
        Me.LPortB6.Name = "LPortB6"
        Me.LPortB6.Size = New System.Drawing.Size(91, 29)
        Me.LPortB6.TabIndex = 585
        Me.LPortB6.Text = "Port 14"
        Me.LPortB6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB6.Visible = False
        '
        'I2C_Speed_B6
        '
        Me.I2C_Speed_B6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B6.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B6.Location = New System.Drawing.Point(189, 381)
        Me.I2C_Speed_B6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B6.Name = "I2C_Speed_B6"
        Me.I2C_Speed_B6.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B6.TabIndex = 584
        Me.I2C_Speed_B6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B6.Visible = False
        '
        'I2CB6_Label
        '
        Me.I2CB6_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB6_Label.Location = New System.Drawing.Point(189, 418)
        Me.I2CB6_Label.Name = "I2CB6_Label"
        Me.I2CB6_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB6_Label.TabIndex = 583
        Me.I2CB6_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB6_Label.Visible = False
        '
        'LPortB5
        '
        Me.LPortB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB5.Location = New System.Drawing.Point(261, 315)
        Me.LPortB5.Name = "LPortB5"
        Me.LPortB5.Size = New System.Drawing.Size(91, 29)
        Me.LPortB5.TabIndex = 582
        Me.LPortB5.Text = "Port 13"
        Me.LPortB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB5.Visible = False
        '
        'I2C_Speed_B5
        '
        Me.I2C_Speed_B5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B5.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B5.Location = New System.Drawing.Point(189, 315)
        Me.I2C_Speed_B5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B5.Name = "I2C_Speed_B5"
        Me.I2C_Speed_B5.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B5.TabIndex = 581
        Me.I2C_Speed_B5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B5.Visible = False
        '
        'I2CB5_Label
        '
        Me.I2CB5_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB5_Label.Location = New System.Drawing.Point(189, 352)
        Me.I2CB5_Label.Name = "I2CB5_Label"
        Me.I2CB5_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB5_Label.TabIndex = 580
        Me.I2CB5_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB5_Label.Visible = False
        '
        'LPortB4
        '
        Me.LPortB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB4.Location = New System.Drawing.Point(261, 249)
        Me.LPortB4.Name = "LPortB4"
        Me.LPortB4.Size = New System.Drawing.Size(91, 29)
        Me.LPortB4.TabIndex = 579
        Me.LPortB4.Text = "Port 12"
        Me.LPortB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB4.Visible = False
        '
        'I2C_Speed_B4
        '
        Me.I2C_Speed_B4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B4.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B4.Location = New System.Drawing.Point(189, 249)
        Me.I2C_Speed_B4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B4.Name = "I2C_Speed_B4"
        Me.I2C_Speed_B4.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B4.TabIndex = 578
        Me.I2C_Speed_B4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B4.Visible = False
        '
        'I2CB4_Label
        '
        Me.I2CB4_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB4_Label.Location = New System.Drawing.Point(189, 286)
        Me.I2CB4_Label.Name = "I2CB4_Label"
        Me.I2CB4_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB4_Label.TabIndex = 577
        Me.I2CB4_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB4_Label.Visible = False
        '
        'LPortB3
        '
        Me.LPortB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB3.Location = New System.Drawing.Point(261, 183)
        Me.LPortB3.Name = "LPortB3"
        Me.LPortB3.Size = New System.Drawing.Size(91, 29)
        Me.LPortB3.TabIndex = 576
        Me.LPortB3.Text = "Port 11"
        Me.LPortB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB3.Visible = False
        '
        'I2C_Speed_B3
        '
        Me.I2C_Speed_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B3.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B3.Location = New System.Drawing.Point(189, 183)
        Me.I2C_Speed_B3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B3.Name = "I2C_Speed_B3"
        Me.I2C_Speed_B3.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B3.TabIndex = 575
        Me.I2C_Speed_B3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B3.Visible = False
        '
        'I2CB3_Label
        '
        Me.I2CB3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB3_Label.Location = New System.Drawing.Point(189, 220)
        Me.I2CB3_Label.Name = "I2CB3_Label"
        Me.I2CB3_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB3_Label.TabIndex = 574
        Me.I2CB3_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB3_Label.Visible = False
        '
        'LPortB2
        '
        Me.LPortB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB2.Location = New System.Drawing.Point(261, 117)
        Me.LPortB2.Name = "LPortB2"
        Me.LPortB2.Size = New System.Drawing.Size(91, 29)
        Me.LPortB2.TabIndex = 573
        Me.LPortB2.Text = "Port 10"
        Me.LPortB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB2.Visible = False
        '
        'I2C_Speed_B2
        '
        Me.I2C_Speed_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B2.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B2.Location = New System.Drawing.Point(189, 117)
        Me.I2C_Speed_B2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B2.Name = "I2C_Speed_B2"
        Me.I2C_Speed_B2.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B2.TabIndex = 572
        Me.I2C_Speed_B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B2.Visible = False
        '
        'I2CB2_Label
        '
        Me.I2CB2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB2_Label.Location = New System.Drawing.Point(189, 154)
        Me.I2CB2_Label.Name = "I2CB2_Label"
        Me.I2CB2_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB2_Label.TabIndex = 571
        Me.I2CB2_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB2_Label.Visible = False
        '
        'LPortA8
        '
        Me.LPortA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA8.Location = New System.Drawing.Point(78, 513)
        Me.LPortA8.Name = "LPortA8"
        Me.LPortA8.Size = New System.Drawing.Size(91, 29)
        Me.LPortA8.TabIndex = 570
        Me.LPortA8.Text = "Port 8"
        Me.LPortA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA8.Visible = False
        '
        'I2C_Speed_A8
        '
        Me.I2C_Speed_A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A8.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A8.Location = New System.Drawing.Point(6, 513)
        Me.I2C_Speed_A8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A8.Name = "I2C_Speed_A8"
        Me.I2C_Speed_A8.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A8.TabIndex = 569
        Me.I2C_Speed_A8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A8.Visible = False
        '
        'I2CA8_Label
        '
        Me.I2CA8_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA8_Label.Location = New System.Drawing.Point(6, 550)
        Me.I2CA8_Label.Name = "I2CA8_Label"
        Me.I2CA8_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA8_Label.TabIndex = 568
        Me.I2CA8_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA8_Label.Visible = False
        '
        'LPortA7
        '
        Me.LPortA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA7.Location = New System.Drawing.Point(78, 447)
        Me.LPortA7.Name = "LPortA7"
        Me.LPortA7.Size = New System.Drawing.Size(91, 29)
        Me.LPortA7.TabIndex = 567
        Me.LPortA7.Text = "Port 7"
        Me.LPortA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA7.Visible = False
        '
        'I2C_Speed_A7
        '
        Me.I2C_Speed_A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A7.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A7.Location = New System.Drawing.Point(6, 447)
        Me.I2C_Speed_A7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A7.Name = "I2C_Speed_A7"
        Me.I2C_Speed_A7.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A7.TabIndex = 566
        Me.I2C_Speed_A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A7.Visible = False
        '
        'I2CA7_Label
        '
        Me.I2CA7_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA7_Label.Location = New System.Drawing.Point(6, 484)
        Me.I2CA7_Label.Name = "I2CA7_Label"
        Me.I2CA7_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA7_Label.TabIndex = 565
        Me.I2CA7_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA7_Label.Visible = False
        '
        'LPortA6
        '
        Me.LPortA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA6.Location = New System.Drawing.Point(78, 381)
        Me.LPortA6.Name = "LPortA6"
        Me.LPortA6.Size = New System.Drawing.Size(91, 29)
        Me.LPortA6.TabIndex = 564
        Me.LPortA6.Text = "Port 6"
        Me.LPortA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA6.Visible = False
        '
        'I2C_Speed_A6
        '
        Me.I2C_Speed_A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A6.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A6.Location = New System.Drawing.Point(6, 381)
        Me.I2C_Speed_A6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A6.Name = "I2C_Speed_A6"
        Me.I2C_Speed_A6.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A6.TabIndex = 563
        Me.I2C_Speed_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A6.Visible = False
        '
        'I2CA6_Label
        '
        Me.I2CA6_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA6_Label.Location = New System.Drawing.Point(6, 418)
        Me.I2CA6_Label.Name = "I2CA6_Label"
        Me.I2CA6_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA6_Label.TabIndex = 562
        Me.I2CA6_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA6_Label.Visible = False
        '
        'LPortA5
        '
        Me.LPortA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA5.Location = New System.Drawing.Point(78, 315)
        Me.LPortA5.Name = "LPortA5"
        Me.LPortA5.Size = New System.Drawing.Size(91, 29)
        Me.LPortA5.TabIndex = 561
        Me.LPortA5.Text = "Port 5"
        Me.LPortA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA5.Visible = False
        '
        'I2C_Speed_A5
        '
        Me.I2C_Speed_A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A5.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A5.Location = New System.Drawing.Point(6, 315)
        Me.I2C_Speed_A5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A5.Name = "I2C_Speed_A5"
        Me.I2C_Speed_A5.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A5.TabIndex = 560
        Me.I2C_Speed_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A5.Visible = False
        '
        'I2CA5_Label
        '
        Me.I2CA5_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA5_Label.Location = New System.Drawing.Point(6, 352)
        Me.I2CA5_Label.Name = "I2CA5_Label"
        Me.I2CA5_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA5_Label.TabIndex = 559
        Me.I2CA5_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA5_Label.Visible = False
        '
        'LPortA4
        '
        Me.LPortA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA4.Location = New System.Drawing.Point(78, 249)
        Me.LPortA4.Name = "LPortA4"
        Me.LPortA4.Size = New System.Drawing.Size(91, 29)
        Me.LPortA4.TabIndex = 558
        Me.LPortA4.Text = "Port 4"
        Me.LPortA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA4.Visible = False
        '
        'I2C_Speed_A4
        '
        Me.I2C_Speed_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A4.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A4.Location = New System.Drawing.Point(6, 249)
        Me.I2C_Speed_A4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A4.Name = "I2C_Speed_A4"
        Me.I2C_Speed_A4.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A4.TabIndex = 557
        Me.I2C_Speed_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A4.Visible = False
        '
        'I2CA4_Label
        '
        Me.I2CA4_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA4_Label.Location = New System.Drawing.Point(6, 286)
        Me.I2CA4_Label.Name = "I2CA4_Label"
        Me.I2CA4_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA4_Label.TabIndex = 556
        Me.I2CA4_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA4_Label.Visible = False
        '
        'LPortA3
        '
        Me.LPortA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA3.Location = New System.Drawing.Point(78, 183)
        Me.LPortA3.Name = "LPortA3"
        Me.LPortA3.Size = New System.Drawing.Size(91, 29)
        Me.LPortA3.TabIndex = 555
        Me.LPortA3.Text = "Port 3"
        Me.LPortA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA3.Visible = False
        '
        'I2C_Speed_A3
        '
        Me.I2C_Speed_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A3.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A3.Location = New System.Drawing.Point(6, 183)
        Me.I2C_Speed_A3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A3.Name = "I2C_Speed_A3"
        Me.I2C_Speed_A3.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A3.TabIndex = 554
        Me.I2C_Speed_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A3.Visible = False
        '
        'I2CA3_Label
        '
        Me.I2CA3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA3_Label.Location = New System.Drawing.Point(6, 220)
        Me.I2CA3_Label.Name = "I2CA3_Label"
        Me.I2CA3_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA3_Label.TabIndex = 553
        Me.I2CA3_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA3_Label.Visible = False
        '
        'LPortA2
        '
        Me.LPortA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA2.Location = New System.Drawing.Point(78, 117)
        Me.LPortA2.Name = "LPortA2"
        Me.LPortA2.Size = New System.Drawing.Size(91, 29)
        Me.LPortA2.TabIndex = 552
        Me.LPortA2.Text = "Port 2"
        Me.LPortA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA2.Visible = False
        '
        'I2C_Speed_A2
        '
        Me.I2C_Speed_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A2.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A2.Location = New System.Drawing.Point(6, 117)
        Me.I2C_Speed_A2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A2.Name = "I2C_Speed_A2"
        Me.I2C_Speed_A2.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A2.TabIndex = 551
        Me.I2C_Speed_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A2.Visible = False
        '
        'I2CA2_Label
        '
        Me.I2CA2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA2_Label.Location = New System.Drawing.Point(6, 154)
        Me.I2CA2_Label.Name = "I2CA2_Label"
        Me.I2CA2_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA2_Label.TabIndex = 550
        Me.I2CA2_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA2_Label.Visible = False
        '
        'LPortB1
        '
        Me.LPortB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB1.Location = New System.Drawing.Point(261, 51)
        Me.LPortB1.Name = "LPortB1"
        Me.LPortB1.Size = New System.Drawing.Size(91, 29)
        Me.LPortB1.TabIndex = 548
        Me.LPortB1.Text = "Port 9"
        Me.LPortB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LPortA1
        '
        Me.LPortA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA1.Location = New System.Drawing.Point(78, 51)
        Me.LPortA1.Name = "LPortA1"
        Me.LPortA1.Size = New System.Drawing.Size(91, 29)
        Me.LPortA1.TabIndex = 547
        Me.LPortA1.Text = "Port 1"
        Me.LPortA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MuxB
        '
        Me.MuxB.Enabled = False
        Me.MuxB.FormattingEnabled = True
        Me.MuxB.Items.AddRange(New Object() {"0-Port Not Available", "1-Port - No Port 2 Mux", "4-Channel Multiplexer", "8-Channel Multiplexer"})
        Me.MuxB.Location = New System.Drawing.Point(189, 24)
        Me.MuxB.Name = "MuxB"
        Me.MuxB.Size = New System.Drawing.Size(163, 21)
        Me.MuxB.TabIndex = 526
        Me.MuxB.Text = "No Port 2 Multiplexer"
        '
        'MuxA
        '
        Me.MuxA.Enabled = False
        Me.MuxA.FormattingEnabled = True
        Me.MuxA.Items.AddRange(New Object() {"No Port 1 Multiplexer", "4-Channel Multiplexer", "8-Channel Multiplexer"})
        Me.MuxA.Location = New System.Drawing.Point(6, 24)
        Me.MuxA.Name = "MuxA"
        Me.MuxA.Size = New System.Drawing.Size(163, 21)
        Me.MuxA.TabIndex = 526
        Me.MuxA.Text = "No Port 1 Multiplexer"
        '
        'I2C_Speed_B1
        '
        Me.I2C_Speed_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B1.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B1.Location = New System.Drawing.Point(189, 51)
        Me.I2C_Speed_B1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B1.Name = "I2C_Speed_B1"
        Me.I2C_Speed_B1.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B1.TabIndex = 546
        Me.I2C_Speed_B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'I2C_Speed_A1
        '
        Me.I2C_Speed_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A1.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A1.Location = New System.Drawing.Point(6, 51)
        Me.I2C_Speed_A1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A1.Name = "I2C_Speed_A1"
        Me.I2C_Speed_A1.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A1.TabIndex = 545
        Me.I2C_Speed_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'I2CB1_Label
        '
        Me.I2CB1_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB1_Label.Location = New System.Drawing.Point(188, 88)
        Me.I2CB1_Label.Name = "I2CB1_Label"
        Me.I2CB1_Label.Size = New System.Drawing.Size(164, 26)
        Me.I2CB1_Label.TabIndex = 543
        Me.I2CB1_Label.Text = "I²C Port 2 Default Speed"
        '
        'I2CA1_Label
        '
        Me.I2CA1_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA1_Label.Location = New System.Drawing.Point(6, 88)
        Me.I2CA1_Label.Name = "I2CA1_Label"
        Me.I2CA1_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA1_Label.TabIndex = 541
        Me.I2CA1_Label.Text = "I²C Port 1 Default Speed"
        '
        'Destination
        '
        Me.Destination.Controls.Add(Me.Label6)
        Me.Destination.Controls.Add(Me.SN_1)
        Me.Destination.Controls.Add(Me.WirelessTarget)
        Me.Destination.Controls.Add(Me.SN_8)
        Me.Destination.Controls.Add(Me.SN_2)
        Me.Destination.Controls.Add(Me.SN_7)
        Me.Destination.Controls.Add(Me.SN_3)
        Me.Destination.Controls.Add(Me.SN_6)
        Me.Destination.Controls.Add(Me.SN_4)
        Me.Destination.Controls.Add(Me.SN_5)
        Me.Destination.Location = New System.Drawing.Point(8, 337)
        Me.Destination.Name = "Destination"
        Me.Destination.Size = New System.Drawing.Size(607, 96)
        Me.Destination.TabIndex = 558
        Me.Destination.TabStop = False
        Me.Destination.Text = "Destination of Wireless Data"
        Me.Destination.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(421, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(172, 56)
        Me.Label6.TabIndex = 541
        Me.Label6.Text = "When this device sends a wireless transmission, choose the device(s) that receive" &
    " wireless data."
        '
        'SN_1
        '
        Me.SN_1.Enabled = False
        Me.SN_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_1.ForeColor = System.Drawing.Color.Blue
        Me.SN_1.Hexadecimal = True
        Me.SN_1.Location = New System.Drawing.Point(13, 50)
        Me.SN_1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_1.Name = "SN_1"
        Me.SN_1.Size = New System.Drawing.Size(45, 29)
        Me.SN_1.TabIndex = 527
        Me.SN_1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_1.Visible = False
        '
        'WirelessTarget
        '
        Me.WirelessTarget.FormattingEnabled = True
        Me.WirelessTarget.Items.AddRange(New Object() {"Reflect Wireless Data Back to the Origin Device (Default)", "Broadcast Responses to All Devices in the Local Area", "Direct All Wireless Communications to a Specific Device"})
        Me.WirelessTarget.Location = New System.Drawing.Point(13, 23)
        Me.WirelessTarget.Name = "WirelessTarget"
        Me.WirelessTarget.Size = New System.Drawing.Size(402, 21)
        Me.WirelessTarget.TabIndex = 524
        Me.WirelessTarget.Text = "Reflect Wireless Data Back to the Origin Device (Default)"
        '
        'SN_8
        '
        Me.SN_8.Enabled = False
        Me.SN_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_8.ForeColor = System.Drawing.Color.Blue
        Me.SN_8.Hexadecimal = True
        Me.SN_8.Location = New System.Drawing.Point(370, 50)
        Me.SN_8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_8.Name = "SN_8"
        Me.SN_8.Size = New System.Drawing.Size(45, 29)
        Me.SN_8.TabIndex = 536
        Me.SN_8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_8.Visible = False
        '
        'SN_2
        '
        Me.SN_2.Enabled = False
        Me.SN_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_2.ForeColor = System.Drawing.Color.Blue
        Me.SN_2.Hexadecimal = True
        Me.SN_2.Location = New System.Drawing.Point(64, 50)
        Me.SN_2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_2.Name = "SN_2"
        Me.SN_2.Size = New System.Drawing.Size(45, 29)
        Me.SN_2.TabIndex = 530
        Me.SN_2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_2.Visible = False
        '
        'SN_7
        '
        Me.SN_7.Enabled = False
        Me.SN_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_7.ForeColor = System.Drawing.Color.Blue
        Me.SN_7.Hexadecimal = True
        Me.SN_7.Location = New System.Drawing.Point(319, 50)
        Me.SN_7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_7.Name = "SN_7"
        Me.SN_7.Size = New System.Drawing.Size(45, 29)
        Me.SN_7.TabIndex = 535
        Me.SN_7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_7.Visible = False
        '
        'SN_3
        '
        Me.SN_3.Enabled = False
        Me.SN_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_3.ForeColor = System.Drawing.Color.Blue
        Me.SN_3.Hexadecimal = True
        Me.SN_3.Location = New System.Drawing.Point(115, 50)
        Me.SN_3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_3.Name = "SN_3"
        Me.SN_3.Size = New System.Drawing.Size(45, 29)
        Me.SN_3.TabIndex = 531
        Me.SN_3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_3.Visible = False
        '
        'SN_6
        '
        Me.SN_6.Enabled = False
        Me.SN_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_6.ForeColor = System.Drawing.Color.Blue
        Me.SN_6.Hexadecimal = True
        Me.SN_6.Location = New System.Drawing.Point(268, 50)
        Me.SN_6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_6.Name = "SN_6"
        Me.SN_6.Size = New System.Drawing.Size(45, 29)
        Me.SN_6.TabIndex = 534
        Me.SN_6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_6.Visible = False
        '
        'SN_4
        '
        Me.SN_4.Enabled = False
        Me.SN_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_4.ForeColor = System.Drawing.Color.Blue
        Me.SN_4.Hexadecimal = True
        Me.SN_4.Location = New System.Drawing.Point(166, 50)
        Me.SN_4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_4.Name = "SN_4"
        Me.SN_4.Size = New System.Drawing.Size(45, 29)
        Me.SN_4.TabIndex = 532
        Me.SN_4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_4.Visible = False
        '
        'SN_5
        '
        Me.SN_5.Enabled = False
        Me.SN_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN_5.ForeColor = System.Drawing.Color.Blue
        Me.SN_5.Hexadecimal = True
        Me.SN_5.Location = New System.Drawing.Point(217, 50)
        Me.SN_5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_5.Name = "SN_5"
        Me.SN_5.Size = New System.Drawing.Size(45, 29)
        Me.SN_5.TabIndex = 533
        Me.SN_5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SN_5.Visible = False
        '
        'ErrorCode
        '
        Me.ErrorCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorCode.ForeColor = System.Drawing.Color.Red
        Me.ErrorCode.Location = New System.Drawing.Point(336, 439)
        Me.ErrorCode.Name = "ErrorCode"
        Me.ErrorCode.Size = New System.Drawing.Size(279, 54)
        Me.ErrorCode.TabIndex = 557
        Me.ErrorCode.Text = "Store Disabled: Out of Range Error"
        Me.ErrorCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorCode.Visible = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PCA9685)
        Me.GroupBox9.Location = New System.Drawing.Point(18, 918)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(291, 57)
        Me.GroupBox9.TabIndex = 556
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "PWM Control Profile"
        Me.GroupBox9.Visible = False
        '
        'PCA9685
        '
        Me.PCA9685.FormattingEnabled = True
        Me.PCA9685.Items.AddRange(New Object() {"None (Default)", "16-Channel Relay Controller (1xPCA9685)", "32-Channel Relay Controller (2xPCA9685)", "48-Channel Relay Controller (3xPCA9685)", "64-Channel Relay Controller (4xPCA9685)"})
        Me.PCA9685.Location = New System.Drawing.Point(6, 22)
        Me.PCA9685.Name = "PCA9685"
        Me.PCA9685.Size = New System.Drawing.Size(271, 21)
        Me.PCA9685.TabIndex = 526
        Me.PCA9685.Text = "None (Default)"
        '
        'Read
        '
        Me.Read.Location = New System.Drawing.Point(432, 644)
        Me.Read.Name = "Read"
        Me.Read.Size = New System.Drawing.Size(85, 23)
        Me.Read.TabIndex = 555
        Me.Read.Text = "Read"
        Me.Read.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RelayOutputSetup)
        Me.GroupBox7.Location = New System.Drawing.Point(18, 981)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(291, 57)
        Me.GroupBox7.TabIndex = 553
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Relay Output Control Profile"
        Me.GroupBox7.Visible = False
        '
        'RelayOutputSetup
        '
        Me.RelayOutputSetup.FormattingEnabled = True
        Me.RelayOutputSetup.Items.AddRange(New Object() {"None (Default)", "1-Channel Relay Controller (MCP9306) + 3 GPIO", "2-Channel Relay Controller (MCP9306) + 2 GPIO", "4-Channel Relay Controller (MCP9306)", "1-Channel Relay Controller (MCP23008) + 7 GPIO", "2-Channel Relay Controller (MCP23008) + 6 GPIO", "4-Channel Relay Controller (MCP23008) + 4 GPIO", "8-Channel Relay Controller (MCP23008)", "16-Channel Relay Controller (MCP23017)", "24-Channel Relay Controller (2xMCP23017) + 8 GPIO", "32-Channel Relay Controller (2xMCP23017)", "48-Channel Relay Controller (3xMCP23017)", "64-Channel Relay Controller (4xMCP23017)", "80-Channel Relay Controller (5xMCP23017)", "96-Channel Relay Controller (6xMCP23017)", "112-Channel Relay Controller (7xMCP23017)", "128-Channel Relay Controller (8xMCP23017)"})
        Me.RelayOutputSetup.Location = New System.Drawing.Point(6, 22)
        Me.RelayOutputSetup.Name = "RelayOutputSetup"
        Me.RelayOutputSetup.Size = New System.Drawing.Size(271, 21)
        Me.RelayOutputSetup.TabIndex = 526
        Me.RelayOutputSetup.Text = "None (Default)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Identifier)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(607, 54)
        Me.GroupBox6.TabIndex = 552
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Identifier"
        '
        'Identifier
        '
        Me.Identifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identifier.ForeColor = System.Drawing.Color.Blue
        Me.Identifier.Location = New System.Drawing.Point(14, 19)
        Me.Identifier.Multiline = True
        Me.Identifier.Name = "Identifier"
        Me.Identifier.Size = New System.Drawing.Size(579, 26)
        Me.Identifier.TabIndex = 527
        Me.Identifier.Text = "Device ID and Firmware Version will be Displayed Here"
        '
        'E3C_Group
        '
        Me.E3C_Group.Controls.Add(Me.Label3)
        Me.E3C_Group.Controls.Add(Me.Label4)
        Me.E3C_Group.Controls.Add(Me.Label2)
        Me.E3C_Group.Controls.Add(Me.E3C)
        Me.E3C_Group.Location = New System.Drawing.Point(8, 439)
        Me.E3C_Group.Name = "E3C_Group"
        Me.E3C_Group.Size = New System.Drawing.Size(322, 54)
        Me.E3C_Group.TabIndex = 551
        Me.E3C_Group.TabStop = False
        Me.E3C_Group.Text = "E3C Device Number"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(155, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 32)
        Me.Label3.TabIndex = 530
        Me.Label3.Text = "Used by Modbus and RS-485 as a Device Number"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 21)
        Me.Label4.TabIndex = 540
        Me.Label4.Text = "E3C:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 24)
        Me.Label2.TabIndex = 526
        '
        'E3C
        '
        Me.E3C.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3C.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.E3C.Location = New System.Drawing.Point(91, 16)
        Me.E3C.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.E3C.Name = "E3C"
        Me.E3C.Size = New System.Drawing.Size(58, 29)
        Me.E3C.TabIndex = 526
        '
        'WirelessOptions
        '
        Me.WirelessOptions.Controls.Add(Me.Label13)
        Me.WirelessOptions.Controls.Add(Me.Label12)
        Me.WirelessOptions.Controls.Add(Me.Label11)
        Me.WirelessOptions.Controls.Add(Me.Label10)
        Me.WirelessOptions.Controls.Add(Me.Preamble)
        Me.WirelessOptions.Controls.Add(Me.Label5)
        Me.WirelessOptions.Controls.Add(Me.NetID)
        Me.WirelessOptions.Controls.Add(Me.EncryptionLabel)
        Me.WirelessOptions.Controls.Add(Me.Encryption)
        Me.WirelessOptions.Controls.Add(Me.Label1)
        Me.WirelessOptions.Controls.Add(Me.EncryptionKey)
        Me.WirelessOptions.Controls.Add(Me.NodeID)
        Me.WirelessOptions.Location = New System.Drawing.Point(8, 214)
        Me.WirelessOptions.Name = "WirelessOptions"
        Me.WirelessOptions.Size = New System.Drawing.Size(607, 117)
        Me.WirelessOptions.TabIndex = 550
        Me.WirelessOptions.TabStop = False
        Me.WirelessOptions.Text = "Wireless Options"
        Me.WirelessOptions.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(197, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 23)
        Me.Label13.TabIndex = 543
        Me.Label13.Text = "Device"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(197, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 23)
        Me.Label12.TabIndex = 542
        Me.Label12.Text = "Zone"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(194, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 23)
        Me.Label11.TabIndex = 541
        Me.Label11.Text = "Building"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(3, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 23)
        Me.Label10.TabIndex = 540
        Me.Label10.Text = "Preamble:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Preamble
        '
        Me.Preamble.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preamble.ForeColor = System.Drawing.Color.Blue
        Me.Preamble.Location = New System.Drawing.Point(108, 17)
        Me.Preamble.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.Preamble.Name = "Preamble"
        Me.Preamble.Size = New System.Drawing.Size(83, 29)
        Me.Preamble.TabIndex = 539
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(3, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 24)
        Me.Label5.TabIndex = 538
        Me.Label5.Text = "Network ID:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetID
        '
        Me.NetID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetID.ForeColor = System.Drawing.Color.Blue
        Me.NetID.Hexadecimal = True
        Me.NetID.Location = New System.Drawing.Point(108, 48)
        Me.NetID.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NetID.Name = "NetID"
        Me.NetID.Size = New System.Drawing.Size(83, 29)
        Me.NetID.TabIndex = 537
        Me.NetID.Value = New Decimal(New Integer() {32767, 0, 0, 0})
        '
        'EncryptionLabel
        '
        Me.EncryptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionLabel.Location = New System.Drawing.Point(279, 83)
        Me.EncryptionLabel.Name = "EncryptionLabel"
        Me.EncryptionLabel.Size = New System.Drawing.Size(320, 28)
        Me.EncryptionLabel.TabIndex = 529
        Me.EncryptionLabel.Text = "Enter 32 HEX Characters ONLY.  Encryption Key is Write ONLY.  Device Key will Only" &
    " be Altered if a New Key is Entered Above."
        Me.EncryptionLabel.Visible = False
        '
        'Encryption
        '
        Me.Encryption.AutoSize = True
        Me.Encryption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Encryption.Location = New System.Drawing.Point(282, 28)
        Me.Encryption.Name = "Encryption"
        Me.Encryption.Size = New System.Drawing.Size(303, 20)
        Me.Encryption.TabIndex = 527
        Me.Encryption.Text = "Enable 128-Bit AES Wireless Encryption"
        Me.Encryption.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 24)
        Me.Label1.TabIndex = 526
        Me.Label1.Text = "Node ID:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EncryptionKey
        '
        Me.EncryptionKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionKey.ForeColor = System.Drawing.Color.Blue
        Me.EncryptionKey.Location = New System.Drawing.Point(282, 54)
        Me.EncryptionKey.Multiline = True
        Me.EncryptionKey.Name = "EncryptionKey"
        Me.EncryptionKey.Size = New System.Drawing.Size(311, 25)
        Me.EncryptionKey.TabIndex = 525
        Me.EncryptionKey.Visible = False
        '
        'NodeID
        '
        Me.NodeID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeID.ForeColor = System.Drawing.Color.Blue
        Me.NodeID.Location = New System.Drawing.Point(108, 79)
        Me.NodeID.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NodeID.Name = "NodeID"
        Me.NodeID.Size = New System.Drawing.Size(83, 29)
        Me.NodeID.TabIndex = 526
        '
        'Port2_Settings
        '
        Me.Port2_Settings.Controls.Add(Me.Port2Baud)
        Me.Port2_Settings.Controls.Add(Me.Com2)
        Me.Port2_Settings.Controls.Add(Me.Modbus)
        Me.Port2_Settings.Controls.Add(Me.Port2Interface)
        Me.Port2_Settings.Location = New System.Drawing.Point(8, 131)
        Me.Port2_Settings.Name = "Port2_Settings"
        Me.Port2_Settings.Size = New System.Drawing.Size(607, 77)
        Me.Port2_Settings.TabIndex = 549
        Me.Port2_Settings.TabStop = False
        Me.Port2_Settings.Text = "Port 2 Interface Settings"
        '
        'Port2Baud
        '
        Me.Port2Baud.FormattingEnabled = True
        Me.Port2Baud.Items.AddRange(New Object() {"9600 Baud     -0.08% Timing Error", "19.2K Baud   +0.16% Timing Error", "38.4K Baud   +0.16% Timing Error", "57.6K Baud    -0.79% Timing Error", "115.2K Baud  -0.79% Timing Error (Default)", "230.4K Baud +2.12% Timing Error", "250,000 Baud   0.00% Timing Error (USB Only)", "266,660 Baud   0.00% Timing Error (USB Only)", "285,710 Baud   0.00% Timing Error (USB Only)", "307,700 Baud   0.00% Timing Error (USB Only)", "333,330 Baud   0.00% Timing Error (USB Only)", "363,620 Baud   0.00% Timing Error (USB Only)", "400,000 Baud   0.00% Timing Error (USB Only)", "500,000 Baud   0.00% Timing Error (USB Only)", "571,410 Baud   0.00% Timing Error (USB Only)", "666,660 Baud   0.00% Timing Error (USB Only)", "800,000 Baud   0.00% Timing Error (USB Only)", "1,000,000 Baud   0.00% Timing Error (USB Only)"})
        Me.Port2Baud.Location = New System.Drawing.Point(282, 46)
        Me.Port2Baud.Name = "Port2Baud"
        Me.Port2Baud.Size = New System.Drawing.Size(311, 21)
        Me.Port2Baud.TabIndex = 525
        Me.Port2Baud.Text = "115.2K Baud  -0.79% Timing Error (Default)"
        '
        'Com2
        '
        Me.Com2.AutoSize = True
        Me.Com2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Com2.Location = New System.Drawing.Point(10, 19)
        Me.Com2.Name = "Com2"
        Me.Com2.Size = New System.Drawing.Size(127, 20)
        Me.Com2.TabIndex = 533
        Me.Com2.Text = "Port 2 Authorized"
        Me.Com2.UseVisualStyleBackColor = True
        Me.Com2.Visible = False
        '
        'Modbus
        '
        Me.Modbus.AutoSize = True
        Me.Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Modbus.Location = New System.Drawing.Point(319, 46)
        Me.Modbus.Name = "Modbus"
        Me.Modbus.Size = New System.Drawing.Size(161, 20)
        Me.Modbus.TabIndex = 528
        Me.Modbus.Text = "Modbus RTU Protocol"
        Me.Modbus.UseVisualStyleBackColor = True
        Me.Modbus.Visible = False
        '
        'Port2Interface
        '
        Me.Port2Interface.FormattingEnabled = True
        Me.Port2Interface.Items.AddRange(New Object() {"Bluetooth VCP (Locked Baud)", "Ethernet TCP/IP (Locked Baud)", "RS-232", "RS-485", "USB" & Global.Microsoft.VisualBasic.ChrW(9), "Wireless 900HP-S3B (Locked Baud)"})
        Me.Port2Interface.Location = New System.Drawing.Point(282, 19)
        Me.Port2Interface.Name = "Port2Interface"
        Me.Port2Interface.Size = New System.Drawing.Size(311, 21)
        Me.Port2Interface.TabIndex = 524
        Me.Port2Interface.Text = "Wireless 900HP-S3B (Locked Baud)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Port1Baud)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 54)
        Me.GroupBox1.TabIndex = 548
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "USB Interface Baud Rate"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(269, 21)
        Me.Label7.TabIndex = 541
        Me.Label7.Text = "USB Uses Virtual COM Port Communications (VCP)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Port1Baud
        '
        Me.Port1Baud.FormattingEnabled = True
        Me.Port1Baud.Items.AddRange(New Object() {"9600 Baud     -0.08% Timing Error", "19.2K Baud   +0.16% Timing Error", "38.4K Baud   +0.16% Timing Error", "57.6K Baud    -0.79% Timing Error", "115.2K Baud  -0.79% Timing Error (Default)", "230.4K Baud +2.12% Timing Error", "250,000 Baud   0.00% Timing Error (USB Only)", "266,660 Baud   0.00% Timing Error (USB Only)", "285,710 Baud   0.00% Timing Error (USB Only)", "307,700 Baud   0.00% Timing Error (USB Only)", "333,330 Baud   0.00% Timing Error (USB Only)", "363,620 Baud   0.00% Timing Error (USB Only)", "400,000 Baud   0.00% Timing Error (USB Only)", "500,000 Baud   0.00% Timing Error (USB Only)", "571,410 Baud   0.00% Timing Error (USB Only)", "666,660 Baud   0.00% Timing Error (USB Only)", "800,000 Baud   0.00% Timing Error (USB Only)", "1,000,000 Baud   0.00% Timing Error (USB Only)"})
        Me.Port1Baud.Location = New System.Drawing.Point(282, 19)
        Me.Port1Baud.Name = "Port1Baud"
        Me.Port1Baud.Size = New System.Drawing.Size(311, 21)
        Me.Port1Baud.TabIndex = 523
        Me.Port1Baud.Text = "115.2K Baud  -0.79% Timing Error (Default)"
        '
        'Store
        '
        Me.Store.Location = New System.Drawing.Point(530, 644)
        Me.Store.Name = "Store"
        Me.Store.Size = New System.Drawing.Size(85, 23)
        Me.Store.TabIndex = 554
        Me.Store.Text = "Store"
        Me.Store.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ProXREnabled)
        Me.GroupBox2.Controls.Add(Me.RelayRefreshing)
        Me.GroupBox2.Controls.Add(Me.RelayMode)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 499)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 122)
        Me.GroupBox2.TabIndex = 564
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ProXR Relay Control Options"
        '
        'ProXREnabled
        '
        Me.ProXREnabled.FormattingEnabled = True
        Me.ProXREnabled.Items.AddRange(New Object() {"ProXR Relay Driver is Disabled", "ProXR Relay Driver is Enabled"})
        Me.ProXREnabled.Location = New System.Drawing.Point(16, 32)
        Me.ProXREnabled.Name = "ProXREnabled"
        Me.ProXREnabled.Size = New System.Drawing.Size(293, 21)
        Me.ProXREnabled.TabIndex = 544
        Me.ProXREnabled.Text = "ProXR Relay Driver is Enabled"
        '
        'RelayRefreshing
        '
        Me.RelayRefreshing.FormattingEnabled = True
        Me.RelayRefreshing.Items.AddRange(New Object() {"Automatic Relay Refreshing", "Manual Relay Refreshing"})
        Me.RelayRefreshing.Location = New System.Drawing.Point(16, 86)
        Me.RelayRefreshing.Name = "RelayRefreshing"
        Me.RelayRefreshing.Size = New System.Drawing.Size(293, 21)
        Me.RelayRefreshing.TabIndex = 543
        Me.RelayRefreshing.Text = "Automatic Relay Refreshing"
        '
        'RelayMode
        '
        Me.RelayMode.FormattingEnabled = True
        Me.RelayMode.Items.AddRange(New Object() {"Recover Last Known State of Relays on Power-Up", "Set Relays to a Preferred Power-Up Default State", "Turn All Relays Off on Power-Up"})
        Me.RelayMode.Location = New System.Drawing.Point(16, 59)
        Me.RelayMode.Name = "RelayMode"
        Me.RelayMode.Size = New System.Drawing.Size(293, 21)
        Me.RelayMode.TabIndex = 542
        Me.RelayMode.Text = "Recover Last Known State of Relays on Power-Up"
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(8, 627)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(228, 46)
        Me.btnChangeMode.TabIndex = 565
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'frmControlPanels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 682)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PingGroup)
        Me.Controls.Add(Me.Display)
        Me.Controls.Add(Me.RebootHard)
        Me.Controls.Add(Me.RebootSoft)
        Me.Controls.Add(Me.I2C)
        Me.Controls.Add(Me.Destination)
        Me.Controls.Add(Me.ErrorCode)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Read)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.E3C_Group)
        Me.Controls.Add(Me.WirelessOptions)
        Me.Controls.Add(Me.Port2_Settings)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Store)
        Me.Name = "frmControlPanels"
        Me.Text = "Device Control Panels"
        Me.PingGroup.ResumeLayout(False)
        CType(Me.PingInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2C.ResumeLayout(False)
        CType(Me.I2C_Speed_B8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Destination.ResumeLayout(False)
        CType(Me.SN_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SN_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.E3C_Group.ResumeLayout(False)
        Me.E3C_Group.PerformLayout()
        CType(Me.E3C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WirelessOptions.ResumeLayout(False)
        Me.WirelessOptions.PerformLayout()
        CType(Me.Preamble, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NodeID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Port2_Settings.ResumeLayout(False)
        Me.Port2_Settings.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
