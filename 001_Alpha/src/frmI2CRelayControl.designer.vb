Partial Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmI2CRelayControl))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Driver = New System.Windows.Forms.Label()
        Me.Relay32 = New System.Windows.Forms.RadioButton()
        Me.Relay24 = New System.Windows.Forms.RadioButton()
        Me.Relay16 = New System.Windows.Forms.RadioButton()
        Me.Relay8 = New System.Windows.Forms.RadioButton()
        Me.Relay4 = New System.Windows.Forms.RadioButton()
        Me.Relay2 = New System.Windows.Forms.RadioButton()
        Me.Relay1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.GPIOConfiguration = New System.Windows.Forms.GroupBox()
        Me.GPIODValue = New System.Windows.Forms.Label()
        Me.GPIOD7Tag = New System.Windows.Forms.Label()
        Me.GPIOD6Tag = New System.Windows.Forms.Label()
        Me.GPIOD5Tag = New System.Windows.Forms.Label()
        Me.GPIOD4Tag = New System.Windows.Forms.Label()
        Me.GPIOD3Tag = New System.Windows.Forms.Label()
        Me.GPIOD2Tag = New System.Windows.Forms.Label()
        Me.GPIOD1Tag = New System.Windows.Forms.Label()
        Me.GPIOD7 = New System.Windows.Forms.Button()
        Me.GPIOD6 = New System.Windows.Forms.Button()
        Me.GPIOD5 = New System.Windows.Forms.Button()
        Me.GPIOD4 = New System.Windows.Forms.Button()
        Me.GPIOD3 = New System.Windows.Forms.Button()
        Me.GPIOD0Tag = New System.Windows.Forms.Label()
        Me.GPIOD2 = New System.Windows.Forms.Button()
        Me.GPIOD1 = New System.Windows.Forms.Button()
        Me.GPIOD0 = New System.Windows.Forms.Button()
        Me.GPIOCValue = New System.Windows.Forms.Label()
        Me.GPIOC7Tag = New System.Windows.Forms.Label()
        Me.GPIOC6Tag = New System.Windows.Forms.Label()
        Me.GPIOC5Tag = New System.Windows.Forms.Label()
        Me.GPIOC4Tag = New System.Windows.Forms.Label()
        Me.GPIOC3Tag = New System.Windows.Forms.Label()
        Me.GPIOC2Tag = New System.Windows.Forms.Label()
        Me.GPIOC1Tag = New System.Windows.Forms.Label()
        Me.GPIOC7 = New System.Windows.Forms.Button()
        Me.GPIOC6 = New System.Windows.Forms.Button()
        Me.GPIOC5 = New System.Windows.Forms.Button()
        Me.GPIOC4 = New System.Windows.Forms.Button()
        Me.GPIOC3 = New System.Windows.Forms.Button()
        Me.GPIOC0Tag = New System.Windows.Forms.Label()
        Me.GPIOC2 = New System.Windows.Forms.Button()
        Me.GPIOC1 = New System.Windows.Forms.Button()
        Me.GPIOC0 = New System.Windows.Forms.Button()
        Me.GPIOBValue = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Address2 = New System.Windows.Forms.NumericUpDown()
        Me.GPIOB7Tag = New System.Windows.Forms.Label()
        Me.GPIOB6Tag = New System.Windows.Forms.Label()
        Me.GPIOB5Tag = New System.Windows.Forms.Label()
        Me.GPIOB4Tag = New System.Windows.Forms.Label()
        Me.GPIOB3Tag = New System.Windows.Forms.Label()
        Me.GPIOB2Tag = New System.Windows.Forms.Label()
        Me.GPIOB1Tag = New System.Windows.Forms.Label()
        Me.GPIOB7 = New System.Windows.Forms.Button()
        Me.GPIOB6 = New System.Windows.Forms.Button()
        Me.GPIOB5 = New System.Windows.Forms.Button()
        Me.GPIOB4 = New System.Windows.Forms.Button()
        Me.GPIOB3 = New System.Windows.Forms.Button()
        Me.GPIOB0Tag = New System.Windows.Forms.Label()
        Me.GPIOB2 = New System.Windows.Forms.Button()
        Me.GPIOB1 = New System.Windows.Forms.Button()
        Me.GPIOB0 = New System.Windows.Forms.Button()
        Me.GPIOAValue = New System.Windows.Forms.Label()
        Me.GPIOA7Tag = New System.Windows.Forms.Label()
        Me.GPIOA6Tag = New System.Windows.Forms.Label()
        Me.GPIOA5Tag = New System.Windows.Forms.Label()
        Me.GPIOA4Tag = New System.Windows.Forms.Label()
        Me.GPIOA3Tag = New System.Windows.Forms.Label()
        Me.GPIOA2Tag = New System.Windows.Forms.Label()
        Me.GPIOA1Tag = New System.Windows.Forms.Label()
        Me.GPIOA7 = New System.Windows.Forms.Button()
        Me.GPIOA6 = New System.Windows.Forms.Button()
        Me.GPIOA5 = New System.Windows.Forms.Button()
        Me.GPIOA4 = New System.Windows.Forms.Button()
        Me.GPIOA3 = New System.Windows.Forms.Button()
        Me.GPIOA0Tag = New System.Windows.Forms.Label()
        Me.GPIOA2 = New System.Windows.Forms.Button()
        Me.GPIOA1 = New System.Windows.Forms.Button()
        Me.GPIOA0 = New System.Windows.Forms.Button()
        Me.RelayControl = New System.Windows.Forms.GroupBox()
        Me.ReadGPIOD = New System.Windows.Forms.Button()
        Me.ReadGPIOA = New System.Windows.Forms.Button()
        Me.PortDLabel = New System.Windows.Forms.Label()
        Me.RelayStatus1 = New System.Windows.Forms.Button()
        Me.RelayTag25 = New System.Windows.Forms.Label()
        Me.RelayStatus20 = New System.Windows.Forms.Button()
        Me.RelayStatus19 = New System.Windows.Forms.Button()
        Me.RelayTag26 = New System.Windows.Forms.Label()
        Me.RelayStatus21 = New System.Windows.Forms.Button()
        Me.RelayStatus18 = New System.Windows.Forms.Button()
        Me.RelayStatus8 = New System.Windows.Forms.Button()
        Me.RelayTag24 = New System.Windows.Forms.Label()
        Me.RelayStatus17 = New System.Windows.Forms.Button()
        Me.RelayStatus7 = New System.Windows.Forms.Button()
        Me.RelayStatus22 = New System.Windows.Forms.Button()
        Me.RelayTag8 = New System.Windows.Forms.Label()
        Me.RelayTag23 = New System.Windows.Forms.Label()
        Me.RelayTag27 = New System.Windows.Forms.Label()
        Me.RelayStatus23 = New System.Windows.Forms.Button()
        Me.RelayTag7 = New System.Windows.Forms.Label()
        Me.RelayTag22 = New System.Windows.Forms.Label()
        Me.RelayStatus6 = New System.Windows.Forms.Button()
        Me.RelayStatus24 = New System.Windows.Forms.Button()
        Me.RelayTag6 = New System.Windows.Forms.Label()
        Me.RelayTag21 = New System.Windows.Forms.Label()
        Me.RelayTag28 = New System.Windows.Forms.Label()
        Me.PortBLabel = New System.Windows.Forms.Label()
        Me.RelayTag5 = New System.Windows.Forms.Label()
        Me.RelayTag20 = New System.Windows.Forms.Label()
        Me.RelayStatus5 = New System.Windows.Forms.Button()
        Me.RelayTag9 = New System.Windows.Forms.Label()
        Me.RelayTag4 = New System.Windows.Forms.Label()
        Me.RelayTag19 = New System.Windows.Forms.Label()
        Me.RelayTag29 = New System.Windows.Forms.Label()
        Me.RelayTag10 = New System.Windows.Forms.Label()
        Me.RelayTag3 = New System.Windows.Forms.Label()
        Me.RelayTag18 = New System.Windows.Forms.Label()
        Me.RelayStatus4 = New System.Windows.Forms.Button()
        Me.RelayTag11 = New System.Windows.Forms.Label()
        Me.RelayTag2 = New System.Windows.Forms.Label()
        Me.RelayTag17 = New System.Windows.Forms.Label()
        Me.RelayTag30 = New System.Windows.Forms.Label()
        Me.RelayTag12 = New System.Windows.Forms.Label()
        Me.RelayTag1 = New System.Windows.Forms.Label()
        Me.PortCLabel = New System.Windows.Forms.Label()
        Me.RelayStatus3 = New System.Windows.Forms.Button()
        Me.RelayTag13 = New System.Windows.Forms.Label()
        Me.PortALabel = New System.Windows.Forms.Label()
        Me.RelayStatus32 = New System.Windows.Forms.Button()
        Me.RelayTag31 = New System.Windows.Forms.Label()
        Me.RelayTag14 = New System.Windows.Forms.Label()
        Me.RelayStatus16 = New System.Windows.Forms.Button()
        Me.RelayStatus31 = New System.Windows.Forms.Button()
        Me.RelayStatus2 = New System.Windows.Forms.Button()
        Me.RelayTag15 = New System.Windows.Forms.Label()
        Me.RelayStatus15 = New System.Windows.Forms.Button()
        Me.RelayStatus30 = New System.Windows.Forms.Button()
        Me.RelayStatus25 = New System.Windows.Forms.Button()
        Me.RelayStatus9 = New System.Windows.Forms.Button()
        Me.RelayStatus14 = New System.Windows.Forms.Button()
        Me.RelayTag32 = New System.Windows.Forms.Label()
        Me.RelayStatus10 = New System.Windows.Forms.Button()
        Me.RelayTag16 = New System.Windows.Forms.Label()
        Me.RelayStatus29 = New System.Windows.Forms.Button()
        Me.RelayStatus26 = New System.Windows.Forms.Button()
        Me.RelayStatus11 = New System.Windows.Forms.Button()
        Me.RelayStatus13 = New System.Windows.Forms.Button()
        Me.RelayStatus28 = New System.Windows.Forms.Button()
        Me.RelayStatus27 = New System.Windows.Forms.Button()
        Me.RelayStatus12 = New System.Windows.Forms.Button()
        Me.InputStatus8 = New System.Windows.Forms.Label()
        Me.InputStatus7 = New System.Windows.Forms.Label()
        Me.InputStatus6 = New System.Windows.Forms.Label()
        Me.InputStatus5 = New System.Windows.Forms.Label()
        Me.InputStatus4 = New System.Windows.Forms.Label()
        Me.InputStatus3 = New System.Windows.Forms.Label()
        Me.InputStatus2 = New System.Windows.Forms.Label()
        Me.InputStatus1 = New System.Windows.Forms.Label()
        Me.InputStatus25 = New System.Windows.Forms.Label()
        Me.InputStatus26 = New System.Windows.Forms.Label()
        Me.InputStatus27 = New System.Windows.Forms.Label()
        Me.InputStatus28 = New System.Windows.Forms.Label()
        Me.InputStatus29 = New System.Windows.Forms.Label()
        Me.InputStatus30 = New System.Windows.Forms.Label()
        Me.InputStatus31 = New System.Windows.Forms.Label()
        Me.InputStatus32 = New System.Windows.Forms.Label()
        Me.AutoTest = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPIOConfiguration.SuspendLayout()
        CType(Me.Address2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RelayControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Driver)
        Me.GroupBox1.Controls.Add(Me.Relay32)
        Me.GroupBox1.Controls.Add(Me.Relay24)
        Me.GroupBox1.Controls.Add(Me.Relay16)
        Me.GroupBox1.Controls.Add(Me.Relay8)
        Me.GroupBox1.Controls.Add(Me.Relay4)
        Me.GroupBox1.Controls.Add(Me.Relay2)
        Me.GroupBox1.Controls.Add(Me.Relay1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(189, 236)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Setup Interface"
        '
        'Driver
        '
        Me.Driver.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Driver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Driver.Location = New System.Drawing.Point(6, 21)
        Me.Driver.Name = "Driver"
        Me.Driver.Size = New System.Drawing.Size(170, 21)
        Me.Driver.TabIndex = 26
        Me.Driver.Text = "MCP23008 Driver"
        Me.Driver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay32
        '
        Me.Relay32.AutoSize = True
        Me.Relay32.Location = New System.Drawing.Point(38, 197)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(114, 17)
        Me.Relay32.TabIndex = 8
        Me.Relay32.Text = "32-Relay Controller"
        Me.Relay32.UseVisualStyleBackColor = True
        '
        'Relay24
        '
        Me.Relay24.AutoSize = True
        Me.Relay24.Location = New System.Drawing.Point(38, 174)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(114, 17)
        Me.Relay24.TabIndex = 7
        Me.Relay24.Text = "24-Relay Controller"
        Me.Relay24.UseVisualStyleBackColor = True
        '
        'Relay16
        '
        Me.Relay16.AutoSize = True
        Me.Relay16.Location = New System.Drawing.Point(38, 151)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(114, 17)
        Me.Relay16.TabIndex = 6
        Me.Relay16.Text = "16-Relay Controller"
        Me.Relay16.UseVisualStyleBackColor = True
        '
        'Relay8
        '
        Me.Relay8.AutoSize = True
        Me.Relay8.Checked = True
        Me.Relay8.Location = New System.Drawing.Point(38, 128)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(108, 17)
        Me.Relay8.TabIndex = 5
        Me.Relay8.TabStop = True
        Me.Relay8.Text = "8-Relay Controller"
        Me.Relay8.UseVisualStyleBackColor = True
        '
        'Relay4
        '
        Me.Relay4.AutoSize = True
        Me.Relay4.Location = New System.Drawing.Point(38, 105)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(108, 17)
        Me.Relay4.TabIndex = 4
        Me.Relay4.Text = "4-Relay Controller"
        Me.Relay4.UseVisualStyleBackColor = True
        '
        'Relay2
        '
        Me.Relay2.AutoSize = True
        Me.Relay2.Location = New System.Drawing.Point(38, 82)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(108, 17)
        Me.Relay2.TabIndex = 3
        Me.Relay2.Text = "2-Relay Controller"
        Me.Relay2.UseVisualStyleBackColor = True
        '
        'Relay1
        '
        Me.Relay1.AutoSize = True
        Me.Relay1.Location = New System.Drawing.Point(38, 59)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(108, 17)
        Me.Relay1.TabIndex = 2
        Me.Relay1.Text = "1-Relay Controller"
        Me.Relay1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Device Address (Hex)"
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Hexadecimal = True
        Me.Address.Location = New System.Drawing.Point(128, 25)
        Me.Address.Maximum = New Decimal(New Integer() {39, 0, 0, 0})
        Me.Address.Minimum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(55, 26)
        Me.Address.TabIndex = 0
        Me.Address.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'GPIOConfiguration
        '
        Me.GPIOConfiguration.Controls.Add(Me.AutoTest)
        Me.GPIOConfiguration.Controls.Add(Me.GPIODValue)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD7Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD6Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD5Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD4Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD3Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD2Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD1Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD7)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD6)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD5)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD4)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD3)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD0Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOD0)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOCValue)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC7Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC6Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC5Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC4Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC3Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC2Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC1Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC7)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC6)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC5)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC4)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC3)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC0Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOC0)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOBValue)
        Me.GPIOConfiguration.Controls.Add(Me.Label2)
        Me.GPIOConfiguration.Controls.Add(Me.Address2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB7Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB6Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB5Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB4Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB3Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB2Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB1Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB7)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB6)
        Me.GPIOConfiguration.Controls.Add(Me.Label1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB5)
        Me.GPIOConfiguration.Controls.Add(Me.Address)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB4)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB3)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB0Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOB0)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOAValue)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA7Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA6Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA5Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA4Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA3Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA2Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA1Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA7)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA6)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA5)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA4)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA3)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA0Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIOA0)
        Me.GPIOConfiguration.Location = New System.Drawing.Point(218, 12)
        Me.GPIOConfiguration.Name = "GPIOConfiguration"
        Me.GPIOConfiguration.Size = New System.Drawing.Size(780, 99)
        Me.GPIOConfiguration.TabIndex = 9
        Me.GPIOConfiguration.TabStop = False
        Me.GPIOConfiguration.Text = "GPIO Configuration"
        '
        'GPIODValue
        '
        Me.GPIODValue.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GPIODValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIODValue.Location = New System.Drawing.Point(686, 176)
        Me.GPIODValue.Name = "GPIODValue"
        Me.GPIODValue.Size = New System.Drawing.Size(85, 21)
        Me.GPIODValue.TabIndex = 76
        Me.GPIODValue.Text = "00000000"
        Me.GPIODValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIODValue.Visible = False
        '
        'GPIOD7Tag
        '
        Me.GPIOD7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD7Tag.Location = New System.Drawing.Point(198, 200)
        Me.GPIOD7Tag.Name = "GPIOD7Tag"
        Me.GPIOD7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD7Tag.TabIndex = 75
        Me.GPIOD7Tag.Text = "GPIOD.7"
        Me.GPIOD7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD7Tag.Visible = False
        '
        'GPIOD6Tag
        '
        Me.GPIOD6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD6Tag.Location = New System.Drawing.Point(259, 200)
        Me.GPIOD6Tag.Name = "GPIOD6Tag"
        Me.GPIOD6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD6Tag.TabIndex = 74
        Me.GPIOD6Tag.Text = "GPIOD.6"
        Me.GPIOD6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD6Tag.Visible = False
        '
        'GPIOD5Tag
        '
        Me.GPIOD5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD5Tag.Location = New System.Drawing.Point(320, 200)
        Me.GPIOD5Tag.Name = "GPIOD5Tag"
        Me.GPIOD5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD5Tag.TabIndex = 73
        Me.GPIOD5Tag.Text = "GPIOD.5"
        Me.GPIOD5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD5Tag.Visible = False
        '
        'GPIOD4Tag
        '
        Me.GPIOD4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD4Tag.Location = New System.Drawing.Point(381, 200)
        Me.GPIOD4Tag.Name = "GPIOD4Tag"
        Me.GPIOD4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD4Tag.TabIndex = 72
        Me.GPIOD4Tag.Text = "GPIOD.4"
        Me.GPIOD4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD4Tag.Visible = False
        '
        'GPIOD3Tag
        '
        Me.GPIOD3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD3Tag.Location = New System.Drawing.Point(442, 200)
        Me.GPIOD3Tag.Name = "GPIOD3Tag"
        Me.GPIOD3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD3Tag.TabIndex = 71
        Me.GPIOD3Tag.Text = "GPIOD.3"
        Me.GPIOD3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD3Tag.Visible = False
        '
        'GPIOD2Tag
        '
        Me.GPIOD2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD2Tag.Location = New System.Drawing.Point(503, 200)
        Me.GPIOD2Tag.Name = "GPIOD2Tag"
        Me.GPIOD2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD2Tag.TabIndex = 70
        Me.GPIOD2Tag.Text = "GPIOD.2"
        Me.GPIOD2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD2Tag.Visible = False
        '
        'GPIOD1Tag
        '
        Me.GPIOD1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD1Tag.Location = New System.Drawing.Point(564, 200)
        Me.GPIOD1Tag.Name = "GPIOD1Tag"
        Me.GPIOD1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD1Tag.TabIndex = 69
        Me.GPIOD1Tag.Text = "GPIOD.1"
        Me.GPIOD1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD1Tag.Visible = False
        '
        'GPIOD7
        '
        Me.GPIOD7.Location = New System.Drawing.Point(198, 174)
        Me.GPIOD7.Name = "GPIOD7"
        Me.GPIOD7.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD7.TabIndex = 68
        Me.GPIOD7.Text = "Output"
        Me.GPIOD7.UseVisualStyleBackColor = True
        Me.GPIOD7.Visible = False
        '
        'GPIOD6
        '
        Me.GPIOD6.Location = New System.Drawing.Point(259, 174)
        Me.GPIOD6.Name = "GPIOD6"
        Me.GPIOD6.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD6.TabIndex = 67
        Me.GPIOD6.Text = "Output"
        Me.GPIOD6.UseVisualStyleBackColor = True
        Me.GPIOD6.Visible = False
        '
        'GPIOD5
        '
        Me.GPIOD5.Location = New System.Drawing.Point(320, 174)
        Me.GPIOD5.Name = "GPIOD5"
        Me.GPIOD5.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD5.TabIndex = 66
        Me.GPIOD5.Text = "Output"
        Me.GPIOD5.UseVisualStyleBackColor = True
        Me.GPIOD5.Visible = False
        '
        'GPIOD4
        '
        Me.GPIOD4.Location = New System.Drawing.Point(381, 174)
        Me.GPIOD4.Name = "GPIOD4"
        Me.GPIOD4.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD4.TabIndex = 65
        Me.GPIOD4.Text = "Output"
        Me.GPIOD4.UseVisualStyleBackColor = True
        Me.GPIOD4.Visible = False
        '
        'GPIOD3
        '
        Me.GPIOD3.Location = New System.Drawing.Point(442, 174)
        Me.GPIOD3.Name = "GPIOD3"
        Me.GPIOD3.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD3.TabIndex = 64
        Me.GPIOD3.Text = "Output"
        Me.GPIOD3.UseVisualStyleBackColor = True
        Me.GPIOD3.Visible = False
        '
        'GPIOD0Tag
        '
        Me.GPIOD0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOD0Tag.Location = New System.Drawing.Point(625, 200)
        Me.GPIOD0Tag.Name = "GPIOD0Tag"
        Me.GPIOD0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOD0Tag.TabIndex = 61
        Me.GPIOD0Tag.Text = "GPIOD.0"
        Me.GPIOD0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOD0Tag.Visible = False
        '
        'GPIOD2
        '
        Me.GPIOD2.Location = New System.Drawing.Point(503, 174)
        Me.GPIOD2.Name = "GPIOD2"
        Me.GPIOD2.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD2.TabIndex = 63
        Me.GPIOD2.Text = "Output"
        Me.GPIOD2.UseVisualStyleBackColor = True
        Me.GPIOD2.Visible = False
        '
        'GPIOD1
        '
        Me.GPIOD1.Location = New System.Drawing.Point(564, 174)
        Me.GPIOD1.Name = "GPIOD1"
        Me.GPIOD1.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD1.TabIndex = 62
        Me.GPIOD1.Text = "Output"
        Me.GPIOD1.UseVisualStyleBackColor = True
        Me.GPIOD1.Visible = False
        '
        'GPIOD0
        '
        Me.GPIOD0.Location = New System.Drawing.Point(625, 174)
        Me.GPIOD0.Name = "GPIOD0"
        Me.GPIOD0.Size = New System.Drawing.Size(55, 23)
        Me.GPIOD0.TabIndex = 60
        Me.GPIOD0.Text = "Output"
        Me.GPIOD0.UseVisualStyleBackColor = True
        Me.GPIOD0.Visible = False
        '
        'GPIOCValue
        '
        Me.GPIOCValue.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GPIOCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOCValue.Location = New System.Drawing.Point(686, 126)
        Me.GPIOCValue.Name = "GPIOCValue"
        Me.GPIOCValue.Size = New System.Drawing.Size(85, 21)
        Me.GPIOCValue.TabIndex = 59
        Me.GPIOCValue.Text = "00000000"
        Me.GPIOCValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOCValue.Visible = False
        '
        'GPIOC7Tag
        '
        Me.GPIOC7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC7Tag.Location = New System.Drawing.Point(198, 150)
        Me.GPIOC7Tag.Name = "GPIOC7Tag"
        Me.GPIOC7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC7Tag.TabIndex = 58
        Me.GPIOC7Tag.Text = "GPIOC.7"
        Me.GPIOC7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC6Tag
        '
        Me.GPIOC6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC6Tag.Location = New System.Drawing.Point(259, 150)
        Me.GPIOC6Tag.Name = "GPIOC6Tag"
        Me.GPIOC6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC6Tag.TabIndex = 57
        Me.GPIOC6Tag.Text = "GPIOC.6"
        Me.GPIOC6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC5Tag
        '
        Me.GPIOC5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC5Tag.Location = New System.Drawing.Point(320, 150)
        Me.GPIOC5Tag.Name = "GPIOC5Tag"
        Me.GPIOC5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC5Tag.TabIndex = 56
        Me.GPIOC5Tag.Text = "GPIOC.5"
        Me.GPIOC5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC4Tag
        '
        Me.GPIOC4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC4Tag.Location = New System.Drawing.Point(381, 150)
        Me.GPIOC4Tag.Name = "GPIOC4Tag"
        Me.GPIOC4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC4Tag.TabIndex = 55
        Me.GPIOC4Tag.Text = "GPIOC.4"
        Me.GPIOC4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC3Tag
        '
        Me.GPIOC3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC3Tag.Location = New System.Drawing.Point(442, 150)
        Me.GPIOC3Tag.Name = "GPIOC3Tag"
        Me.GPIOC3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC3Tag.TabIndex = 54
        Me.GPIOC3Tag.Text = "GPIOC.3"
        Me.GPIOC3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC2Tag
        '
        Me.GPIOC2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC2Tag.Location = New System.Drawing.Point(503, 150)
        Me.GPIOC2Tag.Name = "GPIOC2Tag"
        Me.GPIOC2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC2Tag.TabIndex = 53
        Me.GPIOC2Tag.Text = "GPIOC.2"
        Me.GPIOC2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC1Tag
        '
        Me.GPIOC1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC1Tag.Location = New System.Drawing.Point(564, 150)
        Me.GPIOC1Tag.Name = "GPIOC1Tag"
        Me.GPIOC1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC1Tag.TabIndex = 52
        Me.GPIOC1Tag.Text = "GPIOC.1"
        Me.GPIOC1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC7
        '
        Me.GPIOC7.Enabled = False
        Me.GPIOC7.Location = New System.Drawing.Point(198, 124)
        Me.GPIOC7.Name = "GPIOC7"
        Me.GPIOC7.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC7.TabIndex = 51
        Me.GPIOC7.Text = "Output"
        Me.GPIOC7.UseVisualStyleBackColor = True
        '
        'GPIOC6
        '
        Me.GPIOC6.Enabled = False
        Me.GPIOC6.Location = New System.Drawing.Point(259, 124)
        Me.GPIOC6.Name = "GPIOC6"
        Me.GPIOC6.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC6.TabIndex = 50
        Me.GPIOC6.Text = "Output"
        Me.GPIOC6.UseVisualStyleBackColor = True
        '
        'GPIOC5
        '
        Me.GPIOC5.Enabled = False
        Me.GPIOC5.Location = New System.Drawing.Point(320, 124)
        Me.GPIOC5.Name = "GPIOC5"
        Me.GPIOC5.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC5.TabIndex = 49
        Me.GPIOC5.Text = "Output"
        Me.GPIOC5.UseVisualStyleBackColor = True
        '
        'GPIOC4
        '
        Me.GPIOC4.Enabled = False
        Me.GPIOC4.Location = New System.Drawing.Point(381, 124)
        Me.GPIOC4.Name = "GPIOC4"
        Me.GPIOC4.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC4.TabIndex = 48
        Me.GPIOC4.Text = "Output"
        Me.GPIOC4.UseVisualStyleBackColor = True
        '
        'GPIOC3
        '
        Me.GPIOC3.Enabled = False
        Me.GPIOC3.Location = New System.Drawing.Point(442, 124)
        Me.GPIOC3.Name = "GPIOC3"
        Me.GPIOC3.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC3.TabIndex = 47
        Me.GPIOC3.Text = "Output"
        Me.GPIOC3.UseVisualStyleBackColor = True
        '
        'GPIOC0Tag
        '
        Me.GPIOC0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOC0Tag.Location = New System.Drawing.Point(625, 150)
        Me.GPIOC0Tag.Name = "GPIOC0Tag"
        Me.GPIOC0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOC0Tag.TabIndex = 44
        Me.GPIOC0Tag.Text = "GPIOC.0"
        Me.GPIOC0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOC2
        '
        Me.GPIOC2.Enabled = False
        Me.GPIOC2.Location = New System.Drawing.Point(503, 124)
        Me.GPIOC2.Name = "GPIOC2"
        Me.GPIOC2.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC2.TabIndex = 46
        Me.GPIOC2.Text = "Output"
        Me.GPIOC2.UseVisualStyleBackColor = True
        '
        'GPIOC1
        '
        Me.GPIOC1.Enabled = False
        Me.GPIOC1.Location = New System.Drawing.Point(564, 124)
        Me.GPIOC1.Name = "GPIOC1"
        Me.GPIOC1.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC1.TabIndex = 45
        Me.GPIOC1.Text = "Output"
        Me.GPIOC1.UseVisualStyleBackColor = True
        '
        'GPIOC0
        '
        Me.GPIOC0.Enabled = False
        Me.GPIOC0.Location = New System.Drawing.Point(625, 124)
        Me.GPIOC0.Name = "GPIOC0"
        Me.GPIOC0.Size = New System.Drawing.Size(55, 23)
        Me.GPIOC0.TabIndex = 43
        Me.GPIOC0.Text = "Output"
        Me.GPIOC0.UseVisualStyleBackColor = True
        '
        'GPIOBValue
        '
        Me.GPIOBValue.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GPIOBValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOBValue.Location = New System.Drawing.Point(686, 75)
        Me.GPIOBValue.Name = "GPIOBValue"
        Me.GPIOBValue.Size = New System.Drawing.Size(85, 21)
        Me.GPIOBValue.TabIndex = 42
        Me.GPIOBValue.Text = "00000000"
        Me.GPIOBValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOBValue.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(12, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Device Address (Hex)"
        Me.Label2.Visible = False
        '
        'Address2
        '
        Me.Address2.Enabled = False
        Me.Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2.Hexadecimal = True
        Me.Address2.Location = New System.Drawing.Point(128, 124)
        Me.Address2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Address2.Minimum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(55, 26)
        Me.Address2.TabIndex = 9
        Me.Address2.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Address2.Visible = False
        '
        'GPIOB7Tag
        '
        Me.GPIOB7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB7Tag.Location = New System.Drawing.Point(198, 99)
        Me.GPIOB7Tag.Name = "GPIOB7Tag"
        Me.GPIOB7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB7Tag.TabIndex = 41
        Me.GPIOB7Tag.Text = "GPIOB.7"
        Me.GPIOB7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB7Tag.Visible = False
        '
        'GPIOB6Tag
        '
        Me.GPIOB6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB6Tag.Location = New System.Drawing.Point(259, 99)
        Me.GPIOB6Tag.Name = "GPIOB6Tag"
        Me.GPIOB6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB6Tag.TabIndex = 40
        Me.GPIOB6Tag.Text = "GPIOB.6"
        Me.GPIOB6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB6Tag.Visible = False
        '
        'GPIOB5Tag
        '
        Me.GPIOB5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB5Tag.Location = New System.Drawing.Point(320, 99)
        Me.GPIOB5Tag.Name = "GPIOB5Tag"
        Me.GPIOB5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB5Tag.TabIndex = 39
        Me.GPIOB5Tag.Text = "GPIOB.5"
        Me.GPIOB5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB5Tag.Visible = False
        '
        'GPIOB4Tag
        '
        Me.GPIOB4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB4Tag.Location = New System.Drawing.Point(381, 99)
        Me.GPIOB4Tag.Name = "GPIOB4Tag"
        Me.GPIOB4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB4Tag.TabIndex = 38
        Me.GPIOB4Tag.Text = "GPIOB.4"
        Me.GPIOB4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB4Tag.Visible = False
        '
        'GPIOB3Tag
        '
        Me.GPIOB3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB3Tag.Location = New System.Drawing.Point(442, 99)
        Me.GPIOB3Tag.Name = "GPIOB3Tag"
        Me.GPIOB3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB3Tag.TabIndex = 37
        Me.GPIOB3Tag.Text = "GPIOB.3"
        Me.GPIOB3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB3Tag.Visible = False
        '
        'GPIOB2Tag
        '
        Me.GPIOB2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB2Tag.Location = New System.Drawing.Point(503, 99)
        Me.GPIOB2Tag.Name = "GPIOB2Tag"
        Me.GPIOB2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB2Tag.TabIndex = 36
        Me.GPIOB2Tag.Text = "GPIOB.2"
        Me.GPIOB2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB2Tag.Visible = False
        '
        'GPIOB1Tag
        '
        Me.GPIOB1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB1Tag.Location = New System.Drawing.Point(564, 99)
        Me.GPIOB1Tag.Name = "GPIOB1Tag"
        Me.GPIOB1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB1Tag.TabIndex = 35
        Me.GPIOB1Tag.Text = "GPIOB.1"
        Me.GPIOB1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB1Tag.Visible = False
        '
        'GPIOB7
        '
        Me.GPIOB7.Location = New System.Drawing.Point(198, 73)
        Me.GPIOB7.Name = "GPIOB7"
        Me.GPIOB7.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB7.TabIndex = 34
        Me.GPIOB7.Text = "Input"
        Me.GPIOB7.UseVisualStyleBackColor = True
        Me.GPIOB7.Visible = False
        '
        'GPIOB6
        '
        Me.GPIOB6.Location = New System.Drawing.Point(259, 73)
        Me.GPIOB6.Name = "GPIOB6"
        Me.GPIOB6.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB6.TabIndex = 33
        Me.GPIOB6.Text = "Input"
        Me.GPIOB6.UseVisualStyleBackColor = True
        Me.GPIOB6.Visible = False
        '
        'GPIOB5
        '
        Me.GPIOB5.Location = New System.Drawing.Point(320, 73)
        Me.GPIOB5.Name = "GPIOB5"
        Me.GPIOB5.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB5.TabIndex = 32
        Me.GPIOB5.Text = "Input"
        Me.GPIOB5.UseVisualStyleBackColor = True
        Me.GPIOB5.Visible = False
        '
        'GPIOB4
        '
        Me.GPIOB4.Location = New System.Drawing.Point(381, 73)
        Me.GPIOB4.Name = "GPIOB4"
        Me.GPIOB4.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB4.TabIndex = 31
        Me.GPIOB4.Text = "Input"
        Me.GPIOB4.UseVisualStyleBackColor = True
        Me.GPIOB4.Visible = False
        '
        'GPIOB3
        '
        Me.GPIOB3.Location = New System.Drawing.Point(442, 73)
        Me.GPIOB3.Name = "GPIOB3"
        Me.GPIOB3.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB3.TabIndex = 30
        Me.GPIOB3.Text = "Input"
        Me.GPIOB3.UseVisualStyleBackColor = True
        Me.GPIOB3.Visible = False
        '
        'GPIOB0Tag
        '
        Me.GPIOB0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOB0Tag.Location = New System.Drawing.Point(625, 99)
        Me.GPIOB0Tag.Name = "GPIOB0Tag"
        Me.GPIOB0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOB0Tag.TabIndex = 27
        Me.GPIOB0Tag.Text = "GPIOB.0"
        Me.GPIOB0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPIOB0Tag.Visible = False
        '
        'GPIOB2
        '
        Me.GPIOB2.Location = New System.Drawing.Point(503, 73)
        Me.GPIOB2.Name = "GPIOB2"
        Me.GPIOB2.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB2.TabIndex = 29
        Me.GPIOB2.Text = "Input"
        Me.GPIOB2.UseVisualStyleBackColor = True
        Me.GPIOB2.Visible = False
        '
        'GPIOB1
        '
        Me.GPIOB1.Location = New System.Drawing.Point(564, 73)
        Me.GPIOB1.Name = "GPIOB1"
        Me.GPIOB1.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB1.TabIndex = 28
        Me.GPIOB1.Text = "Input"
        Me.GPIOB1.UseVisualStyleBackColor = True
        Me.GPIOB1.Visible = False
        '
        'GPIOB0
        '
        Me.GPIOB0.Location = New System.Drawing.Point(625, 73)
        Me.GPIOB0.Name = "GPIOB0"
        Me.GPIOB0.Size = New System.Drawing.Size(55, 23)
        Me.GPIOB0.TabIndex = 26
        Me.GPIOB0.Text = "Input"
        Me.GPIOB0.UseVisualStyleBackColor = True
        Me.GPIOB0.Visible = False
        '
        'GPIOAValue
        '
        Me.GPIOAValue.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GPIOAValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOAValue.Location = New System.Drawing.Point(686, 25)
        Me.GPIOAValue.Name = "GPIOAValue"
        Me.GPIOAValue.Size = New System.Drawing.Size(85, 21)
        Me.GPIOAValue.TabIndex = 25
        Me.GPIOAValue.Text = "00000000"
        Me.GPIOAValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA7Tag
        '
        Me.GPIOA7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA7Tag.Location = New System.Drawing.Point(198, 49)
        Me.GPIOA7Tag.Name = "GPIOA7Tag"
        Me.GPIOA7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA7Tag.TabIndex = 23
        Me.GPIOA7Tag.Text = "GPIO.7"
        Me.GPIOA7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA6Tag
        '
        Me.GPIOA6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA6Tag.Location = New System.Drawing.Point(259, 49)
        Me.GPIOA6Tag.Name = "GPIOA6Tag"
        Me.GPIOA6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA6Tag.TabIndex = 22
        Me.GPIOA6Tag.Text = "GPIO.6"
        Me.GPIOA6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA5Tag
        '
        Me.GPIOA5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA5Tag.Location = New System.Drawing.Point(320, 49)
        Me.GPIOA5Tag.Name = "GPIOA5Tag"
        Me.GPIOA5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA5Tag.TabIndex = 21
        Me.GPIOA5Tag.Text = "GPIO.5"
        Me.GPIOA5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA4Tag
        '
        Me.GPIOA4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA4Tag.Location = New System.Drawing.Point(381, 49)
        Me.GPIOA4Tag.Name = "GPIOA4Tag"
        Me.GPIOA4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA4Tag.TabIndex = 20
        Me.GPIOA4Tag.Text = "GPIO.4"
        Me.GPIOA4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA3Tag
        '
        Me.GPIOA3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA3Tag.Location = New System.Drawing.Point(442, 49)
        Me.GPIOA3Tag.Name = "GPIOA3Tag"
        Me.GPIOA3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA3Tag.TabIndex = 19
        Me.GPIOA3Tag.Text = "GPIO.3"
        Me.GPIOA3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA2Tag
        '
        Me.GPIOA2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA2Tag.Location = New System.Drawing.Point(503, 49)
        Me.GPIOA2Tag.Name = "GPIOA2Tag"
        Me.GPIOA2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA2Tag.TabIndex = 18
        Me.GPIOA2Tag.Text = "GPIO.2"
        Me.GPIOA2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA1Tag
        '
        Me.GPIOA1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA1Tag.Location = New System.Drawing.Point(564, 49)
        Me.GPIOA1Tag.Name = "GPIOA1Tag"
        Me.GPIOA1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA1Tag.TabIndex = 17
        Me.GPIOA1Tag.Text = "GPIO.1"
        Me.GPIOA1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA7
        '
        Me.GPIOA7.Enabled = False
        Me.GPIOA7.Location = New System.Drawing.Point(198, 23)
        Me.GPIOA7.Name = "GPIOA7"
        Me.GPIOA7.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA7.TabIndex = 16
        Me.GPIOA7.Text = "Output"
        Me.GPIOA7.UseVisualStyleBackColor = True
        '
        'GPIOA6
        '
        Me.GPIOA6.Enabled = False
        Me.GPIOA6.Location = New System.Drawing.Point(259, 23)
        Me.GPIOA6.Name = "GPIOA6"
        Me.GPIOA6.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA6.TabIndex = 15
        Me.GPIOA6.Text = "Output"
        Me.GPIOA6.UseVisualStyleBackColor = True
        '
        'GPIOA5
        '
        Me.GPIOA5.Enabled = False
        Me.GPIOA5.Location = New System.Drawing.Point(320, 23)
        Me.GPIOA5.Name = "GPIOA5"
        Me.GPIOA5.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA5.TabIndex = 14
        Me.GPIOA5.Text = "Output"
        Me.GPIOA5.UseVisualStyleBackColor = True
        '
        'GPIOA4
        '
        Me.GPIOA4.Enabled = False
        Me.GPIOA4.Location = New System.Drawing.Point(381, 23)
        Me.GPIOA4.Name = "GPIOA4"
        Me.GPIOA4.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA4.TabIndex = 13
        Me.GPIOA4.Text = "Output"
        Me.GPIOA4.UseVisualStyleBackColor = True
        '
        'GPIOA3
        '
        Me.GPIOA3.Enabled = False
        Me.GPIOA3.Location = New System.Drawing.Point(442, 23)
        Me.GPIOA3.Name = "GPIOA3"
        Me.GPIOA3.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA3.TabIndex = 12
        Me.GPIOA3.Text = "Output"
        Me.GPIOA3.UseVisualStyleBackColor = True
        '
        'GPIOA0Tag
        '
        Me.GPIOA0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOA0Tag.Location = New System.Drawing.Point(625, 49)
        Me.GPIOA0Tag.Name = "GPIOA0Tag"
        Me.GPIOA0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIOA0Tag.TabIndex = 9
        Me.GPIOA0Tag.Text = "GPIO.0"
        Me.GPIOA0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIOA2
        '
        Me.GPIOA2.Enabled = False
        Me.GPIOA2.Location = New System.Drawing.Point(503, 23)
        Me.GPIOA2.Name = "GPIOA2"
        Me.GPIOA2.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA2.TabIndex = 11
        Me.GPIOA2.Text = "Output"
        Me.GPIOA2.UseVisualStyleBackColor = True
        '
        'GPIOA1
        '
        Me.GPIOA1.Enabled = False
        Me.GPIOA1.Location = New System.Drawing.Point(564, 23)
        Me.GPIOA1.Name = "GPIOA1"
        Me.GPIOA1.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA1.TabIndex = 10
        Me.GPIOA1.Text = "Output"
        Me.GPIOA1.UseVisualStyleBackColor = True
        '
        'GPIOA0
        '
        Me.GPIOA0.Enabled = False
        Me.GPIOA0.Location = New System.Drawing.Point(625, 23)
        Me.GPIOA0.Name = "GPIOA0"
        Me.GPIOA0.Size = New System.Drawing.Size(55, 23)
        Me.GPIOA0.TabIndex = 0
        Me.GPIOA0.Text = "Output"
        Me.GPIOA0.UseVisualStyleBackColor = True
        '
        'RelayControl
        '
        Me.RelayControl.Controls.Add(Me.ReadGPIOD)
        Me.RelayControl.Controls.Add(Me.ReadGPIOA)
        Me.RelayControl.Controls.Add(Me.PortDLabel)
        Me.RelayControl.Controls.Add(Me.RelayStatus1)
        Me.RelayControl.Controls.Add(Me.RelayTag25)
        Me.RelayControl.Controls.Add(Me.RelayStatus20)
        Me.RelayControl.Controls.Add(Me.RelayStatus19)
        Me.RelayControl.Controls.Add(Me.RelayTag26)
        Me.RelayControl.Controls.Add(Me.RelayStatus21)
        Me.RelayControl.Controls.Add(Me.RelayStatus18)
        Me.RelayControl.Controls.Add(Me.RelayStatus8)
        Me.RelayControl.Controls.Add(Me.RelayTag24)
        Me.RelayControl.Controls.Add(Me.RelayStatus17)
        Me.RelayControl.Controls.Add(Me.RelayStatus7)
        Me.RelayControl.Controls.Add(Me.RelayStatus22)
        Me.RelayControl.Controls.Add(Me.RelayTag8)
        Me.RelayControl.Controls.Add(Me.RelayTag23)
        Me.RelayControl.Controls.Add(Me.RelayTag27)
        Me.RelayControl.Controls.Add(Me.RelayStatus23)
        Me.RelayControl.Controls.Add(Me.RelayTag7)
        Me.RelayControl.Controls.Add(Me.RelayTag22)
        Me.RelayControl.Controls.Add(Me.RelayStatus6)
        Me.RelayControl.Controls.Add(Me.RelayStatus24)
        Me.RelayControl.Controls.Add(Me.RelayTag6)
        Me.RelayControl.Controls.Add(Me.RelayTag21)
        Me.RelayControl.Controls.Add(Me.RelayTag28)
        Me.RelayControl.Controls.Add(Me.PortBLabel)
        Me.RelayControl.Controls.Add(Me.RelayTag5)
        Me.RelayControl.Controls.Add(Me.RelayTag20)
        Me.RelayControl.Controls.Add(Me.RelayStatus5)
        Me.RelayControl.Controls.Add(Me.RelayTag9)
        Me.RelayControl.Controls.Add(Me.RelayTag4)
        Me.RelayControl.Controls.Add(Me.RelayTag19)
        Me.RelayControl.Controls.Add(Me.RelayTag29)
        Me.RelayControl.Controls.Add(Me.RelayTag10)
        Me.RelayControl.Controls.Add(Me.RelayTag3)
        Me.RelayControl.Controls.Add(Me.RelayTag18)
        Me.RelayControl.Controls.Add(Me.RelayStatus4)
        Me.RelayControl.Controls.Add(Me.RelayTag11)
        Me.RelayControl.Controls.Add(Me.RelayTag2)
        Me.RelayControl.Controls.Add(Me.RelayTag17)
        Me.RelayControl.Controls.Add(Me.RelayTag30)
        Me.RelayControl.Controls.Add(Me.RelayTag12)
        Me.RelayControl.Controls.Add(Me.RelayTag1)
        Me.RelayControl.Controls.Add(Me.PortCLabel)
        Me.RelayControl.Controls.Add(Me.RelayStatus3)
        Me.RelayControl.Controls.Add(Me.RelayTag13)
        Me.RelayControl.Controls.Add(Me.PortALabel)
        Me.RelayControl.Controls.Add(Me.RelayStatus32)
        Me.RelayControl.Controls.Add(Me.RelayTag31)
        Me.RelayControl.Controls.Add(Me.RelayTag14)
        Me.RelayControl.Controls.Add(Me.RelayStatus16)
        Me.RelayControl.Controls.Add(Me.RelayStatus31)
        Me.RelayControl.Controls.Add(Me.RelayStatus2)
        Me.RelayControl.Controls.Add(Me.RelayTag15)
        Me.RelayControl.Controls.Add(Me.RelayStatus15)
        Me.RelayControl.Controls.Add(Me.RelayStatus30)
        Me.RelayControl.Controls.Add(Me.RelayStatus25)
        Me.RelayControl.Controls.Add(Me.RelayStatus9)
        Me.RelayControl.Controls.Add(Me.RelayStatus14)
        Me.RelayControl.Controls.Add(Me.RelayTag32)
        Me.RelayControl.Controls.Add(Me.RelayStatus10)
        Me.RelayControl.Controls.Add(Me.RelayTag16)
        Me.RelayControl.Controls.Add(Me.RelayStatus29)
        Me.RelayControl.Controls.Add(Me.RelayStatus26)
        Me.RelayControl.Controls.Add(Me.RelayStatus11)
        Me.RelayControl.Controls.Add(Me.RelayStatus13)
        Me.RelayControl.Controls.Add(Me.RelayStatus28)
        Me.RelayControl.Controls.Add(Me.RelayStatus27)
        Me.RelayControl.Controls.Add(Me.RelayStatus12)
        Me.RelayControl.Controls.Add(Me.InputStatus8)
        Me.RelayControl.Controls.Add(Me.InputStatus7)
        Me.RelayControl.Controls.Add(Me.InputStatus6)
        Me.RelayControl.Controls.Add(Me.InputStatus5)
        Me.RelayControl.Controls.Add(Me.InputStatus4)
        Me.RelayControl.Controls.Add(Me.InputStatus3)
        Me.RelayControl.Controls.Add(Me.InputStatus2)
        Me.RelayControl.Controls.Add(Me.InputStatus1)
        Me.RelayControl.Controls.Add(Me.InputStatus25)
        Me.RelayControl.Controls.Add(Me.InputStatus26)
        Me.RelayControl.Controls.Add(Me.InputStatus27)
        Me.RelayControl.Controls.Add(Me.InputStatus28)
        Me.RelayControl.Controls.Add(Me.InputStatus29)
        Me.RelayControl.Controls.Add(Me.InputStatus30)
        Me.RelayControl.Controls.Add(Me.InputStatus31)
        Me.RelayControl.Controls.Add(Me.InputStatus32)
        Me.RelayControl.Location = New System.Drawing.Point(218, 117)
        Me.RelayControl.Name = "RelayControl"
        Me.RelayControl.Size = New System.Drawing.Size(780, 238)
        Me.RelayControl.TabIndex = 10
        Me.RelayControl.TabStop = False
        Me.RelayControl.Text = "Relay Control"
        '
        'ReadGPIOD
        '
        Me.ReadGPIOD.Location = New System.Drawing.Point(664, 198)
        Me.ReadGPIOD.Name = "ReadGPIOD"
        Me.ReadGPIOD.Size = New System.Drawing.Size(105, 23)
        Me.ReadGPIOD.TabIndex = 78
        Me.ReadGPIOD.Text = "Read GPIO"
        Me.ReadGPIOD.UseVisualStyleBackColor = True
        Me.ReadGPIOD.Visible = False
        '
        'ReadGPIOA
        '
        Me.ReadGPIOA.Location = New System.Drawing.Point(664, 48)
        Me.ReadGPIOA.Name = "ReadGPIOA"
        Me.ReadGPIOA.Size = New System.Drawing.Size(105, 23)
        Me.ReadGPIOA.TabIndex = 77
        Me.ReadGPIOA.Text = "Read GPIO"
        Me.ReadGPIOA.UseVisualStyleBackColor = True
        Me.ReadGPIOA.Visible = False
        '
        'PortDLabel
        '
        Me.PortDLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PortDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortDLabel.Location = New System.Drawing.Point(663, 174)
        Me.PortDLabel.Name = "PortDLabel"
        Me.PortDLabel.Size = New System.Drawing.Size(109, 21)
        Me.PortDLabel.TabIndex = 76
        Me.PortDLabel.Text = "00000000"
        Me.PortDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortDLabel.Visible = False
        '
        'RelayStatus1
        '
        Me.RelayStatus1.Enabled = False
        Me.RelayStatus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus1.Location = New System.Drawing.Point(15, 23)
        Me.RelayStatus1.Name = "RelayStatus1"
        Me.RelayStatus1.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus1.TabIndex = 16
        Me.RelayStatus1.Text = "Off"
        Me.RelayStatus1.UseVisualStyleBackColor = True
        '
        'RelayTag25
        '
        Me.RelayTag25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag25.Location = New System.Drawing.Point(15, 198)
        Me.RelayTag25.Name = "RelayTag25"
        Me.RelayTag25.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag25.TabIndex = 75
        Me.RelayTag25.Text = "Relay 25"
        Me.RelayTag25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus20
        '
        Me.RelayStatus20.Enabled = False
        Me.RelayStatus20.Location = New System.Drawing.Point(255, 123)
        Me.RelayStatus20.Name = "RelayStatus20"
        Me.RelayStatus20.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus20.TabIndex = 48
        Me.RelayStatus20.Text = "Off"
        Me.RelayStatus20.UseVisualStyleBackColor = True
        '
        'RelayStatus19
        '
        Me.RelayStatus19.Enabled = False
        Me.RelayStatus19.Location = New System.Drawing.Point(175, 123)
        Me.RelayStatus19.Name = "RelayStatus19"
        Me.RelayStatus19.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus19.TabIndex = 49
        Me.RelayStatus19.Text = "Off"
        Me.RelayStatus19.UseVisualStyleBackColor = True
        '
        'RelayTag26
        '
        Me.RelayTag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag26.Location = New System.Drawing.Point(95, 198)
        Me.RelayTag26.Name = "RelayTag26"
        Me.RelayTag26.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag26.TabIndex = 74
        Me.RelayTag26.Text = "Relay 26"
        Me.RelayTag26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus21
        '
        Me.RelayStatus21.Enabled = False
        Me.RelayStatus21.Location = New System.Drawing.Point(335, 123)
        Me.RelayStatus21.Name = "RelayStatus21"
        Me.RelayStatus21.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus21.TabIndex = 47
        Me.RelayStatus21.Text = "Off"
        Me.RelayStatus21.UseVisualStyleBackColor = True
        '
        'RelayStatus18
        '
        Me.RelayStatus18.Enabled = False
        Me.RelayStatus18.Location = New System.Drawing.Point(95, 123)
        Me.RelayStatus18.Name = "RelayStatus18"
        Me.RelayStatus18.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus18.TabIndex = 50
        Me.RelayStatus18.Text = "Off"
        Me.RelayStatus18.UseVisualStyleBackColor = True
        '
        'RelayStatus8
        '
        Me.RelayStatus8.Enabled = False
        Me.RelayStatus8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus8.Location = New System.Drawing.Point(575, 23)
        Me.RelayStatus8.Name = "RelayStatus8"
        Me.RelayStatus8.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus8.TabIndex = 0
        Me.RelayStatus8.Text = "Off"
        Me.RelayStatus8.UseVisualStyleBackColor = True
        '
        'RelayTag24
        '
        Me.RelayTag24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag24.Location = New System.Drawing.Point(575, 148)
        Me.RelayTag24.Name = "RelayTag24"
        Me.RelayTag24.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag24.TabIndex = 44
        Me.RelayTag24.Text = "Relay 24"
        Me.RelayTag24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus17
        '
        Me.RelayStatus17.Enabled = False
        Me.RelayStatus17.Location = New System.Drawing.Point(15, 123)
        Me.RelayStatus17.Name = "RelayStatus17"
        Me.RelayStatus17.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus17.TabIndex = 51
        Me.RelayStatus17.Text = "Off"
        Me.RelayStatus17.UseVisualStyleBackColor = True
        '
        'RelayStatus7
        '
        Me.RelayStatus7.Enabled = False
        Me.RelayStatus7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus7.Location = New System.Drawing.Point(495, 23)
        Me.RelayStatus7.Name = "RelayStatus7"
        Me.RelayStatus7.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus7.TabIndex = 10
        Me.RelayStatus7.Text = "Off"
        Me.RelayStatus7.UseVisualStyleBackColor = True
        '
        'RelayStatus22
        '
        Me.RelayStatus22.Enabled = False
        Me.RelayStatus22.Location = New System.Drawing.Point(415, 123)
        Me.RelayStatus22.Name = "RelayStatus22"
        Me.RelayStatus22.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus22.TabIndex = 46
        Me.RelayStatus22.Text = "Off"
        Me.RelayStatus22.UseVisualStyleBackColor = True
        '
        'RelayTag8
        '
        Me.RelayTag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag8.Location = New System.Drawing.Point(575, 48)
        Me.RelayTag8.Name = "RelayTag8"
        Me.RelayTag8.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag8.TabIndex = 9
        Me.RelayTag8.Text = "Relay 8"
        Me.RelayTag8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag23
        '
        Me.RelayTag23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag23.Location = New System.Drawing.Point(495, 148)
        Me.RelayTag23.Name = "RelayTag23"
        Me.RelayTag23.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag23.TabIndex = 52
        Me.RelayTag23.Text = "Relay 23"
        Me.RelayTag23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag27
        '
        Me.RelayTag27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag27.Location = New System.Drawing.Point(175, 198)
        Me.RelayTag27.Name = "RelayTag27"
        Me.RelayTag27.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag27.TabIndex = 73
        Me.RelayTag27.Text = "Relay 27"
        Me.RelayTag27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus23
        '
        Me.RelayStatus23.Enabled = False
        Me.RelayStatus23.Location = New System.Drawing.Point(495, 123)
        Me.RelayStatus23.Name = "RelayStatus23"
        Me.RelayStatus23.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus23.TabIndex = 45
        Me.RelayStatus23.Text = "Off"
        Me.RelayStatus23.UseVisualStyleBackColor = True
        '
        'RelayTag7
        '
        Me.RelayTag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag7.Location = New System.Drawing.Point(495, 48)
        Me.RelayTag7.Name = "RelayTag7"
        Me.RelayTag7.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag7.TabIndex = 17
        Me.RelayTag7.Text = "Relay 7"
        Me.RelayTag7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag22
        '
        Me.RelayTag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag22.Location = New System.Drawing.Point(415, 148)
        Me.RelayTag22.Name = "RelayTag22"
        Me.RelayTag22.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag22.TabIndex = 53
        Me.RelayTag22.Text = "Relay 22"
        Me.RelayTag22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus6
        '
        Me.RelayStatus6.Enabled = False
        Me.RelayStatus6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus6.Location = New System.Drawing.Point(415, 23)
        Me.RelayStatus6.Name = "RelayStatus6"
        Me.RelayStatus6.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus6.TabIndex = 11
        Me.RelayStatus6.Text = "Off"
        Me.RelayStatus6.UseVisualStyleBackColor = True
        '
        'RelayStatus24
        '
        Me.RelayStatus24.Enabled = False
        Me.RelayStatus24.Location = New System.Drawing.Point(575, 123)
        Me.RelayStatus24.Name = "RelayStatus24"
        Me.RelayStatus24.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus24.TabIndex = 43
        Me.RelayStatus24.Text = "Off"
        Me.RelayStatus24.UseVisualStyleBackColor = True
        '
        'RelayTag6
        '
        Me.RelayTag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag6.Location = New System.Drawing.Point(415, 48)
        Me.RelayTag6.Name = "RelayTag6"
        Me.RelayTag6.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag6.TabIndex = 18
        Me.RelayTag6.Text = "Relay 6"
        Me.RelayTag6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag21
        '
        Me.RelayTag21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag21.Location = New System.Drawing.Point(335, 148)
        Me.RelayTag21.Name = "RelayTag21"
        Me.RelayTag21.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag21.TabIndex = 54
        Me.RelayTag21.Text = "Relay 21"
        Me.RelayTag21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag28
        '
        Me.RelayTag28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag28.Location = New System.Drawing.Point(255, 198)
        Me.RelayTag28.Name = "RelayTag28"
        Me.RelayTag28.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag28.TabIndex = 72
        Me.RelayTag28.Text = "Relay 28"
        Me.RelayTag28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortBLabel
        '
        Me.PortBLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PortBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortBLabel.Location = New System.Drawing.Point(663, 74)
        Me.PortBLabel.Name = "PortBLabel"
        Me.PortBLabel.Size = New System.Drawing.Size(109, 21)
        Me.PortBLabel.TabIndex = 42
        Me.PortBLabel.Text = "00000000"
        Me.PortBLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortBLabel.Visible = False
        '
        'RelayTag5
        '
        Me.RelayTag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag5.Location = New System.Drawing.Point(335, 48)
        Me.RelayTag5.Name = "RelayTag5"
        Me.RelayTag5.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag5.TabIndex = 19
        Me.RelayTag5.Text = "Relay 5"
        Me.RelayTag5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag20
        '
        Me.RelayTag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag20.Location = New System.Drawing.Point(255, 148)
        Me.RelayTag20.Name = "RelayTag20"
        Me.RelayTag20.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag20.TabIndex = 55
        Me.RelayTag20.Text = "Relay 20"
        Me.RelayTag20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus5
        '
        Me.RelayStatus5.Enabled = False
        Me.RelayStatus5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus5.Location = New System.Drawing.Point(335, 23)
        Me.RelayStatus5.Name = "RelayStatus5"
        Me.RelayStatus5.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus5.TabIndex = 12
        Me.RelayStatus5.Text = "Off"
        Me.RelayStatus5.UseVisualStyleBackColor = True
        '
        'RelayTag9
        '
        Me.RelayTag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag9.Location = New System.Drawing.Point(15, 98)
        Me.RelayTag9.Name = "RelayTag9"
        Me.RelayTag9.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag9.TabIndex = 41
        Me.RelayTag9.Text = "Relay 9"
        Me.RelayTag9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag4
        '
        Me.RelayTag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag4.Location = New System.Drawing.Point(255, 48)
        Me.RelayTag4.Name = "RelayTag4"
        Me.RelayTag4.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag4.TabIndex = 20
        Me.RelayTag4.Text = "Relay 4"
        Me.RelayTag4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag19
        '
        Me.RelayTag19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag19.Location = New System.Drawing.Point(175, 148)
        Me.RelayTag19.Name = "RelayTag19"
        Me.RelayTag19.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag19.TabIndex = 56
        Me.RelayTag19.Text = "Relay 19"
        Me.RelayTag19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag29
        '
        Me.RelayTag29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag29.Location = New System.Drawing.Point(335, 198)
        Me.RelayTag29.Name = "RelayTag29"
        Me.RelayTag29.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag29.TabIndex = 71
        Me.RelayTag29.Text = "Relay 29"
        Me.RelayTag29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag10
        '
        Me.RelayTag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag10.Location = New System.Drawing.Point(95, 98)
        Me.RelayTag10.Name = "RelayTag10"
        Me.RelayTag10.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag10.TabIndex = 40
        Me.RelayTag10.Text = "Relay 10"
        Me.RelayTag10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag3
        '
        Me.RelayTag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag3.Location = New System.Drawing.Point(175, 48)
        Me.RelayTag3.Name = "RelayTag3"
        Me.RelayTag3.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag3.TabIndex = 21
        Me.RelayTag3.Text = "Relay 3"
        Me.RelayTag3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag18
        '
        Me.RelayTag18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag18.Location = New System.Drawing.Point(95, 148)
        Me.RelayTag18.Name = "RelayTag18"
        Me.RelayTag18.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag18.TabIndex = 57
        Me.RelayTag18.Text = "Relay 18"
        Me.RelayTag18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus4
        '
        Me.RelayStatus4.Enabled = False
        Me.RelayStatus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus4.Location = New System.Drawing.Point(255, 23)
        Me.RelayStatus4.Name = "RelayStatus4"
        Me.RelayStatus4.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus4.TabIndex = 13
        Me.RelayStatus4.Text = "Off"
        Me.RelayStatus4.UseVisualStyleBackColor = True
        '
        'RelayTag11
        '
        Me.RelayTag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag11.Location = New System.Drawing.Point(175, 98)
        Me.RelayTag11.Name = "RelayTag11"
        Me.RelayTag11.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag11.TabIndex = 39
        Me.RelayTag11.Text = "Relay 11"
        Me.RelayTag11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag2
        '
        Me.RelayTag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag2.Location = New System.Drawing.Point(95, 48)
        Me.RelayTag2.Name = "RelayTag2"
        Me.RelayTag2.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag2.TabIndex = 22
        Me.RelayTag2.Text = "Relay 2"
        Me.RelayTag2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag17
        '
        Me.RelayTag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag17.Location = New System.Drawing.Point(15, 148)
        Me.RelayTag17.Name = "RelayTag17"
        Me.RelayTag17.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag17.TabIndex = 58
        Me.RelayTag17.Text = "Relay 17"
        Me.RelayTag17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag30
        '
        Me.RelayTag30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag30.Location = New System.Drawing.Point(415, 198)
        Me.RelayTag30.Name = "RelayTag30"
        Me.RelayTag30.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag30.TabIndex = 70
        Me.RelayTag30.Text = "Relay 30"
        Me.RelayTag30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag12
        '
        Me.RelayTag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag12.Location = New System.Drawing.Point(255, 98)
        Me.RelayTag12.Name = "RelayTag12"
        Me.RelayTag12.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag12.TabIndex = 38
        Me.RelayTag12.Text = "Relay 12"
        Me.RelayTag12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag1
        '
        Me.RelayTag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag1.Location = New System.Drawing.Point(15, 48)
        Me.RelayTag1.Name = "RelayTag1"
        Me.RelayTag1.Size = New System.Drawing.Size(74, 21)
        Me.RelayTag1.TabIndex = 23
        Me.RelayTag1.Text = "Relay 1"
        Me.RelayTag1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortCLabel
        '
        Me.PortCLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PortCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortCLabel.Location = New System.Drawing.Point(663, 124)
        Me.PortCLabel.Name = "PortCLabel"
        Me.PortCLabel.Size = New System.Drawing.Size(109, 21)
        Me.PortCLabel.TabIndex = 59
        Me.PortCLabel.Text = "00000000"
        Me.PortCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortCLabel.Visible = False
        '
        'RelayStatus3
        '
        Me.RelayStatus3.Enabled = False
        Me.RelayStatus3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus3.Location = New System.Drawing.Point(175, 23)
        Me.RelayStatus3.Name = "RelayStatus3"
        Me.RelayStatus3.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus3.TabIndex = 14
        Me.RelayStatus3.Text = "Off"
        Me.RelayStatus3.UseVisualStyleBackColor = True
        '
        'RelayTag13
        '
        Me.RelayTag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag13.Location = New System.Drawing.Point(335, 98)
        Me.RelayTag13.Name = "RelayTag13"
        Me.RelayTag13.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag13.TabIndex = 37
        Me.RelayTag13.Text = "Relay 13"
        Me.RelayTag13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortALabel
        '
        Me.PortALabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PortALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortALabel.Location = New System.Drawing.Point(663, 25)
        Me.PortALabel.Name = "PortALabel"
        Me.PortALabel.Size = New System.Drawing.Size(109, 21)
        Me.PortALabel.TabIndex = 25
        Me.PortALabel.Text = "00000000"
        Me.PortALabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus32
        '
        Me.RelayStatus32.Location = New System.Drawing.Point(575, 173)
        Me.RelayStatus32.Name = "RelayStatus32"
        Me.RelayStatus32.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus32.TabIndex = 60
        Me.RelayStatus32.Text = "Off"
        Me.RelayStatus32.UseVisualStyleBackColor = True
        '
        'RelayTag31
        '
        Me.RelayTag31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag31.Location = New System.Drawing.Point(495, 198)
        Me.RelayTag31.Name = "RelayTag31"
        Me.RelayTag31.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag31.TabIndex = 69
        Me.RelayTag31.Text = "Relay 31"
        Me.RelayTag31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayTag14
        '
        Me.RelayTag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag14.Location = New System.Drawing.Point(415, 98)
        Me.RelayTag14.Name = "RelayTag14"
        Me.RelayTag14.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag14.TabIndex = 36
        Me.RelayTag14.Text = "Relay 14"
        Me.RelayTag14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus16
        '
        Me.RelayStatus16.Location = New System.Drawing.Point(575, 73)
        Me.RelayStatus16.Name = "RelayStatus16"
        Me.RelayStatus16.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus16.TabIndex = 26
        Me.RelayStatus16.Text = "Off"
        Me.RelayStatus16.UseVisualStyleBackColor = True
        '
        'RelayStatus31
        '
        Me.RelayStatus31.Location = New System.Drawing.Point(495, 174)
        Me.RelayStatus31.Name = "RelayStatus31"
        Me.RelayStatus31.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus31.TabIndex = 62
        Me.RelayStatus31.Text = "Off"
        Me.RelayStatus31.UseVisualStyleBackColor = True
        '
        'RelayStatus2
        '
        Me.RelayStatus2.Enabled = False
        Me.RelayStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayStatus2.Location = New System.Drawing.Point(95, 23)
        Me.RelayStatus2.Name = "RelayStatus2"
        Me.RelayStatus2.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus2.TabIndex = 15
        Me.RelayStatus2.Text = "Off"
        Me.RelayStatus2.UseVisualStyleBackColor = True
        '
        'RelayTag15
        '
        Me.RelayTag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag15.Location = New System.Drawing.Point(495, 98)
        Me.RelayTag15.Name = "RelayTag15"
        Me.RelayTag15.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag15.TabIndex = 35
        Me.RelayTag15.Text = "Relay 15"
        Me.RelayTag15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus15
        '
        Me.RelayStatus15.Location = New System.Drawing.Point(495, 73)
        Me.RelayStatus15.Name = "RelayStatus15"
        Me.RelayStatus15.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus15.TabIndex = 28
        Me.RelayStatus15.Text = "Off"
        Me.RelayStatus15.UseVisualStyleBackColor = True
        '
        'RelayStatus30
        '
        Me.RelayStatus30.Location = New System.Drawing.Point(415, 173)
        Me.RelayStatus30.Name = "RelayStatus30"
        Me.RelayStatus30.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus30.TabIndex = 63
        Me.RelayStatus30.Text = "Off"
        Me.RelayStatus30.UseVisualStyleBackColor = True
        '
        'RelayStatus25
        '
        Me.RelayStatus25.Location = New System.Drawing.Point(15, 173)
        Me.RelayStatus25.Name = "RelayStatus25"
        Me.RelayStatus25.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus25.TabIndex = 68
        Me.RelayStatus25.Text = "Off"
        Me.RelayStatus25.UseVisualStyleBackColor = True
        '
        'RelayStatus9
        '
        Me.RelayStatus9.Location = New System.Drawing.Point(15, 73)
        Me.RelayStatus9.Name = "RelayStatus9"
        Me.RelayStatus9.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus9.TabIndex = 34
        Me.RelayStatus9.Text = "Off"
        Me.RelayStatus9.UseVisualStyleBackColor = True
        '
        'RelayStatus14
        '
        Me.RelayStatus14.Location = New System.Drawing.Point(415, 73)
        Me.RelayStatus14.Name = "RelayStatus14"
        Me.RelayStatus14.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus14.TabIndex = 29
        Me.RelayStatus14.Text = "Off"
        Me.RelayStatus14.UseVisualStyleBackColor = True
        '
        'RelayTag32
        '
        Me.RelayTag32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag32.Location = New System.Drawing.Point(575, 198)
        Me.RelayTag32.Name = "RelayTag32"
        Me.RelayTag32.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag32.TabIndex = 61
        Me.RelayTag32.Text = "Relay 32"
        Me.RelayTag32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus10
        '
        Me.RelayStatus10.Location = New System.Drawing.Point(95, 73)
        Me.RelayStatus10.Name = "RelayStatus10"
        Me.RelayStatus10.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus10.TabIndex = 33
        Me.RelayStatus10.Text = "Off"
        Me.RelayStatus10.UseVisualStyleBackColor = True
        '
        'RelayTag16
        '
        Me.RelayTag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayTag16.Location = New System.Drawing.Point(575, 98)
        Me.RelayTag16.Name = "RelayTag16"
        Me.RelayTag16.Size = New System.Drawing.Size(75, 21)
        Me.RelayTag16.TabIndex = 27
        Me.RelayTag16.Text = "Relay 16"
        Me.RelayTag16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RelayStatus29
        '
        Me.RelayStatus29.Location = New System.Drawing.Point(335, 173)
        Me.RelayStatus29.Name = "RelayStatus29"
        Me.RelayStatus29.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus29.TabIndex = 64
        Me.RelayStatus29.Text = "Off"
        Me.RelayStatus29.UseVisualStyleBackColor = True
        '
        'RelayStatus26
        '
        Me.RelayStatus26.Location = New System.Drawing.Point(95, 173)
        Me.RelayStatus26.Name = "RelayStatus26"
        Me.RelayStatus26.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus26.TabIndex = 67
        Me.RelayStatus26.Text = "Off"
        Me.RelayStatus26.UseVisualStyleBackColor = True
        '
        'RelayStatus11
        '
        Me.RelayStatus11.Location = New System.Drawing.Point(175, 73)
        Me.RelayStatus11.Name = "RelayStatus11"
        Me.RelayStatus11.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus11.TabIndex = 32
        Me.RelayStatus11.Text = "Off"
        Me.RelayStatus11.UseVisualStyleBackColor = True
        '
        'RelayStatus13
        '
        Me.RelayStatus13.Location = New System.Drawing.Point(335, 73)
        Me.RelayStatus13.Name = "RelayStatus13"
        Me.RelayStatus13.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus13.TabIndex = 30
        Me.RelayStatus13.Text = "Off"
        Me.RelayStatus13.UseVisualStyleBackColor = True
        '
        'RelayStatus28
        '
        Me.RelayStatus28.Location = New System.Drawing.Point(255, 173)
        Me.RelayStatus28.Name = "RelayStatus28"
        Me.RelayStatus28.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus28.TabIndex = 65
        Me.RelayStatus28.Text = "Off"
        Me.RelayStatus28.UseVisualStyleBackColor = True
        '
        'RelayStatus27
        '
        Me.RelayStatus27.Location = New System.Drawing.Point(175, 173)
        Me.RelayStatus27.Name = "RelayStatus27"
        Me.RelayStatus27.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus27.TabIndex = 66
        Me.RelayStatus27.Text = "Off"
        Me.RelayStatus27.UseVisualStyleBackColor = True
        '
        'RelayStatus12
        '
        Me.RelayStatus12.Location = New System.Drawing.Point(255, 73)
        Me.RelayStatus12.Name = "RelayStatus12"
        Me.RelayStatus12.Size = New System.Drawing.Size(75, 23)
        Me.RelayStatus12.TabIndex = 31
        Me.RelayStatus12.Text = "Off"
        Me.RelayStatus12.UseVisualStyleBackColor = True
        '
        'InputStatus8
        '
        Me.InputStatus8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus8.Location = New System.Drawing.Point(575, 24)
        Me.InputStatus8.Name = "InputStatus8"
        Me.InputStatus8.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus8.TabIndex = 24
        Me.InputStatus8.Text = "Off"
        Me.InputStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus7
        '
        Me.InputStatus7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus7.Location = New System.Drawing.Point(495, 24)
        Me.InputStatus7.Name = "InputStatus7"
        Me.InputStatus7.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus7.TabIndex = 25
        Me.InputStatus7.Text = "Off"
        Me.InputStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus6
        '
        Me.InputStatus6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus6.Location = New System.Drawing.Point(415, 24)
        Me.InputStatus6.Name = "InputStatus6"
        Me.InputStatus6.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus6.TabIndex = 26
        Me.InputStatus6.Text = "Off"
        Me.InputStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus5
        '
        Me.InputStatus5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus5.Location = New System.Drawing.Point(335, 24)
        Me.InputStatus5.Name = "InputStatus5"
        Me.InputStatus5.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus5.TabIndex = 27
        Me.InputStatus5.Text = "Off"
        Me.InputStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus4
        '
        Me.InputStatus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus4.Location = New System.Drawing.Point(255, 24)
        Me.InputStatus4.Name = "InputStatus4"
        Me.InputStatus4.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus4.TabIndex = 28
        Me.InputStatus4.Text = "Off"
        Me.InputStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus3
        '
        Me.InputStatus3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus3.Location = New System.Drawing.Point(175, 24)
        Me.InputStatus3.Name = "InputStatus3"
        Me.InputStatus3.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus3.TabIndex = 29
        Me.InputStatus3.Text = "Off"
        Me.InputStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus2
        '
        Me.InputStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus2.Location = New System.Drawing.Point(95, 24)
        Me.InputStatus2.Name = "InputStatus2"
        Me.InputStatus2.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus2.TabIndex = 30
        Me.InputStatus2.Text = "Off"
        Me.InputStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus1
        '
        Me.InputStatus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus1.Location = New System.Drawing.Point(15, 24)
        Me.InputStatus1.Name = "InputStatus1"
        Me.InputStatus1.Size = New System.Drawing.Size(74, 21)
        Me.InputStatus1.TabIndex = 31
        Me.InputStatus1.Text = "Off"
        Me.InputStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus25
        '
        Me.InputStatus25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus25.Location = New System.Drawing.Point(16, 174)
        Me.InputStatus25.Name = "InputStatus25"
        Me.InputStatus25.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus25.TabIndex = 83
        Me.InputStatus25.Text = "Off"
        Me.InputStatus25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus26
        '
        Me.InputStatus26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus26.Location = New System.Drawing.Point(96, 174)
        Me.InputStatus26.Name = "InputStatus26"
        Me.InputStatus26.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus26.TabIndex = 82
        Me.InputStatus26.Text = "Off"
        Me.InputStatus26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus27
        '
        Me.InputStatus27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus27.Location = New System.Drawing.Point(176, 174)
        Me.InputStatus27.Name = "InputStatus27"
        Me.InputStatus27.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus27.TabIndex = 81
        Me.InputStatus27.Text = "Off"
        Me.InputStatus27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus28
        '
        Me.InputStatus28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus28.Location = New System.Drawing.Point(256, 174)
        Me.InputStatus28.Name = "InputStatus28"
        Me.InputStatus28.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus28.TabIndex = 80
        Me.InputStatus28.Text = "Off"
        Me.InputStatus28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus29
        '
        Me.InputStatus29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus29.Location = New System.Drawing.Point(336, 174)
        Me.InputStatus29.Name = "InputStatus29"
        Me.InputStatus29.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus29.TabIndex = 79
        Me.InputStatus29.Text = "Off"
        Me.InputStatus29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus30
        '
        Me.InputStatus30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus30.Location = New System.Drawing.Point(416, 174)
        Me.InputStatus30.Name = "InputStatus30"
        Me.InputStatus30.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus30.TabIndex = 78
        Me.InputStatus30.Text = "Off"
        Me.InputStatus30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus31
        '
        Me.InputStatus31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus31.Location = New System.Drawing.Point(496, 174)
        Me.InputStatus31.Name = "InputStatus31"
        Me.InputStatus31.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus31.TabIndex = 77
        Me.InputStatus31.Text = "Off"
        Me.InputStatus31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputStatus32
        '
        Me.InputStatus32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus32.Location = New System.Drawing.Point(576, 174)
        Me.InputStatus32.Name = "InputStatus32"
        Me.InputStatus32.Size = New System.Drawing.Size(75, 21)
        Me.InputStatus32.TabIndex = 76
        Me.InputStatus32.Text = "Off"
        Me.InputStatus32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoTest
        '
        Me.AutoTest.AutoSize = True
        Me.AutoTest.Location = New System.Drawing.Point(15, 56)
        Me.AutoTest.Name = "AutoTest"
        Me.AutoTest.Size = New System.Drawing.Size(141, 17)
        Me.AutoTest.TabIndex = 11
        Me.AutoTest.Text = "Automatic Relay Testing"
        Me.AutoTest.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'frmI2CRelayControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 364)
        Me.Controls.Add(Me.GPIOConfiguration)
        Me.Controls.Add(Me.RelayControl)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmI2CRelayControl"
        Me.Text = "I2C Relay Control Panel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPIOConfiguration.ResumeLayout(False)
        Me.GPIOConfiguration.PerformLayout()
        CType(Me.Address2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RelayControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
