<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLimiterConfiguration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLimiterConfiguration))
        Me.Refresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailView = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SourceC = New System.Windows.Forms.RadioButton()
        Me.SourceB = New System.Windows.Forms.RadioButton()
        Me.SourceA = New System.Windows.Forms.RadioButton()
        Me.SetLimiter = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LimiterSettings = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Last = New System.Windows.Forms.TextBox()
        Me.LimiterType = New System.Windows.Forms.ComboBox()
        Me.LastLevel = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SensorMaxLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UpperEventLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpperEvent = New System.Windows.Forms.NumericUpDown()
        Me.LimiterResolution = New System.Windows.Forms.ComboBox()
        Me.MidEventLabel = New System.Windows.Forms.Label()
        Me.MidEvent = New System.Windows.Forms.NumericUpDown()
        Me.LowEventLabel = New System.Windows.Forms.Label()
        Me.UpperLimitLabel = New System.Windows.Forms.Label()
        Me.LowerLimitLabel = New System.Windows.Forms.Label()
        Me.LowEvent = New System.Windows.Forms.NumericUpDown()
        Me.UpperLimit = New System.Windows.Forms.NumericUpDown()
        Me.LowerLimit = New System.Windows.Forms.NumericUpDown()
        Me.Actual = New System.Windows.Forms.TextBox()
        Me.ActualLevel = New System.Windows.Forms.ProgressBar()
        Me.SaveLimiter = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EditMacros = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RTLastFeed = New System.Windows.Forms.CheckBox()
        Me.RTActualFeed = New System.Windows.Forms.CheckBox()
        Me.FeedLast = New System.Windows.Forms.Button()
        Me.FeedActual = New System.Windows.Forms.Button()
        Me.TestFeedLast = New System.Windows.Forms.NumericUpDown()
        Me.TestFeedActual = New System.Windows.Forms.NumericUpDown()
        Me.AnalogSources = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.InputI2CPort = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.I2CSources = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.DiscoverI2C = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.WirelessSources = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SetLimiter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LimiterSettings.SuspendLayout()
        CType(Me.UpperEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MidEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpperLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowerLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TestFeedLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestFeedActual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AnalogSources.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputI2CPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2CSources.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WirelessSources.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(1115, 18)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(172, 23)
        Me.Refresh.TabIndex = 41
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(776, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Address"
        '
        'StartAddress
        '
        Me.StartAddress.Enabled = False
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(828, 6)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 39
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(779, 60)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(508, 742)
        Me.DataTable.TabIndex = 38
        '
        'Address
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle4
        Me.Address.FillWeight = 80.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 80
        '
        'HexColumn
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HexColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.HexColumn.FillWeight = 55.0!
        Me.HexColumn.Frozen = True
        Me.HexColumn.HeaderText = "Hex"
        Me.HexColumn.Name = "HexColumn"
        Me.HexColumn.Width = 55
        '
        'Data
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Data.DefaultCellStyle = DataGridViewCellStyle1
        Me.Data.FillWeight = 70.0!
        Me.Data.Frozen = True
        Me.Data.HeaderText = "Data"
        Me.Data.Name = "Data"
        Me.Data.Width = 70
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'DetailView
        '
        Me.DetailView.AutoSize = True
        Me.DetailView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailView.Location = New System.Drawing.Point(422, 6)
        Me.DetailView.Name = "DetailView"
        Me.DetailView.Size = New System.Drawing.Size(80, 17)
        Me.DetailView.TabIndex = 70
        Me.DetailView.Text = "Show More"
        Me.DetailView.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SourceC)
        Me.GroupBox4.Controls.Add(Me.SourceB)
        Me.GroupBox4.Controls.Add(Me.SourceA)
        Me.GroupBox4.Controls.Add(Me.SetLimiter)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(748, 97)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select a Limiter to Edit"
        '
        'SourceC
        '
        Me.SourceC.AutoSize = True
        Me.SourceC.Location = New System.Drawing.Point(152, 65)
        Me.SourceC.Name = "SourceC"
        Me.SourceC.Size = New System.Drawing.Size(319, 17)
        Me.SourceC.TabIndex = 43
        Me.SourceC.Text = "Collect Analog Data from On-Board Analog to Digital Converter"
        Me.SourceC.UseVisualStyleBackColor = True
        '
        'SourceB
        '
        Me.SourceB.AutoSize = True
        Me.SourceB.Location = New System.Drawing.Point(152, 42)
        Me.SourceB.Name = "SourceB"
        Me.SourceB.Size = New System.Drawing.Size(270, 17)
        Me.SourceB.TabIndex = 42
        Me.SourceB.Text = "Collect Analog Data from a Remote Wireless Sensor"
        Me.SourceB.UseVisualStyleBackColor = True
        '
        'SourceA
        '
        Me.SourceA.AutoSize = True
        Me.SourceA.Checked = True
        Me.SourceA.Location = New System.Drawing.Point(152, 19)
        Me.SourceA.Name = "SourceA"
        Me.SourceA.Size = New System.Drawing.Size(207, 17)
        Me.SourceA.TabIndex = 41
        Me.SourceA.TabStop = True
        Me.SourceA.Text = "Collect Analog Data from a I2C Device"
        Me.SourceA.UseVisualStyleBackColor = True
        '
        'SetLimiter
        '
        Me.SetLimiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetLimiter.Location = New System.Drawing.Point(19, 29)
        Me.SetLimiter.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.SetLimiter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SetLimiter.Name = "SetLimiter"
        Me.SetLimiter.Size = New System.Drawing.Size(97, 38)
        Me.SetLimiter.TabIndex = 39
        Me.SetLimiter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Limiter"
        '
        'LimiterSettings
        '
        Me.LimiterSettings.Controls.Add(Me.Label17)
        Me.LimiterSettings.Controls.Add(Me.Label6)
        Me.LimiterSettings.Controls.Add(Me.ComboBox4)
        Me.LimiterSettings.Controls.Add(Me.Last)
        Me.LimiterSettings.Controls.Add(Me.LimiterType)
        Me.LimiterSettings.Controls.Add(Me.LastLevel)
        Me.LimiterSettings.Controls.Add(Me.Label5)
        Me.LimiterSettings.Controls.Add(Me.SensorMaxLabel)
        Me.LimiterSettings.Controls.Add(Me.Label4)
        Me.LimiterSettings.Controls.Add(Me.UpperEventLabel)
        Me.LimiterSettings.Controls.Add(Me.Label3)
        Me.LimiterSettings.Controls.Add(Me.UpperEvent)
        Me.LimiterSettings.Controls.Add(Me.LimiterResolution)
        Me.LimiterSettings.Controls.Add(Me.MidEventLabel)
        Me.LimiterSettings.Controls.Add(Me.MidEvent)
        Me.LimiterSettings.Controls.Add(Me.LowEventLabel)
        Me.LimiterSettings.Controls.Add(Me.UpperLimitLabel)
        Me.LimiterSettings.Controls.Add(Me.LowerLimitLabel)
        Me.LimiterSettings.Controls.Add(Me.LowEvent)
        Me.LimiterSettings.Controls.Add(Me.UpperLimit)
        Me.LimiterSettings.Controls.Add(Me.LowerLimit)
        Me.LimiterSettings.Controls.Add(Me.Actual)
        Me.LimiterSettings.Controls.Add(Me.ActualLevel)
        Me.LimiterSettings.Location = New System.Drawing.Point(12, 674)
        Me.LimiterSettings.Name = "LimiterSettings"
        Me.LimiterSettings.Size = New System.Drawing.Size(748, 284)
        Me.LimiterSettings.TabIndex = 85
        Me.LimiterSettings.TabStop = False
        Me.LimiterSettings.Text = "Configure Limit Settings"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 13)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "Units of Measurement"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(268, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Last"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Voltage", "4-20mA", "Current mA", "Current Amps", "Temperature C", "Temperature F", "Raw Analog Value"})
        Me.ComboBox4.Location = New System.Drawing.Point(19, 122)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox4.TabIndex = 125
        Me.ComboBox4.Text = "Select Units"
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(689, 73)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(53, 22)
        Me.Last.TabIndex = 114
        Me.Last.Text = "65535"
        '
        'LimiterType
        '
        Me.LimiterType.FormattingEnabled = True
        Me.LimiterType.Items.AddRange(New Object() {"None", "Single Limit Real Time", "Dual Limit Real Time", "Single Limit Progressive", "Dual Limit Progressive"})
        Me.LimiterType.Location = New System.Drawing.Point(19, 35)
        Me.LimiterType.Name = "LimiterType"
        Me.LimiterType.Size = New System.Drawing.Size(136, 21)
        Me.LimiterType.TabIndex = 83
        Me.LimiterType.Text = "Single Limit Progressive"
        '
        'LastLevel
        '
        Me.LastLevel.Location = New System.Drawing.Point(303, 73)
        Me.LastLevel.Maximum = 65535
        Me.LastLevel.Name = "LastLevel"
        Me.LastLevel.Size = New System.Drawing.Size(380, 23)
        Me.LastLevel.TabIndex = 113
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(260, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Actual"
        '
        'SensorMaxLabel
        '
        Me.SensorMaxLabel.Location = New System.Drawing.Point(260, 23)
        Me.SensorMaxLabel.Name = "SensorMaxLabel"
        Me.SensorMaxLabel.Size = New System.Drawing.Size(482, 19)
        Me.SensorMaxLabel.TabIndex = 111
        Me.SensorMaxLabel.Text = "Sensor Data"
        Me.SensorMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Limiter Resolution"
        '
        'UpperEventLabel
        '
        Me.UpperEventLabel.Location = New System.Drawing.Point(662, 214)
        Me.UpperEventLabel.Name = "UpperEventLabel"
        Me.UpperEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.UpperEventLabel.TabIndex = 110
        Me.UpperEventLabel.Text = "Upper Limit Macro Event"
        Me.UpperEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Limiter Type"
        '
        'UpperEvent
        '
        Me.UpperEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpperEvent.Location = New System.Drawing.Point(662, 182)
        Me.UpperEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.UpperEvent.Name = "UpperEvent"
        Me.UpperEvent.Size = New System.Drawing.Size(61, 29)
        Me.UpperEvent.TabIndex = 109
        '
        'LimiterResolution
        '
        Me.LimiterResolution.FormattingEnabled = True
        Me.LimiterResolution.Items.AddRange(New Object() {"8-Bit Resolution", "10-Bit Resolution", "12-Bit Resolution", "14-Bit Resolution", "16-Bit Resolution"})
        Me.LimiterResolution.Location = New System.Drawing.Point(19, 78)
        Me.LimiterResolution.Name = "LimiterResolution"
        Me.LimiterResolution.Size = New System.Drawing.Size(136, 21)
        Me.LimiterResolution.TabIndex = 85
        Me.LimiterResolution.Text = "8-Bit Resolution"
        '
        'MidEventLabel
        '
        Me.MidEventLabel.Location = New System.Drawing.Point(467, 214)
        Me.MidEventLabel.Name = "MidEventLabel"
        Me.MidEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.MidEventLabel.TabIndex = 108
        Me.MidEventLabel.Text = "Mid Limit Macro Event"
        Me.MidEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MidEvent
        '
        Me.MidEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MidEvent.Location = New System.Drawing.Point(467, 182)
        Me.MidEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.MidEvent.Name = "MidEvent"
        Me.MidEvent.Size = New System.Drawing.Size(61, 29)
        Me.MidEvent.TabIndex = 107
        '
        'LowEventLabel
        '
        Me.LowEventLabel.Location = New System.Drawing.Point(271, 214)
        Me.LowEventLabel.Name = "LowEventLabel"
        Me.LowEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.LowEventLabel.TabIndex = 106
        Me.LowEventLabel.Text = "Lower Limit Macro Event"
        Me.LowEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpperLimitLabel
        '
        Me.UpperLimitLabel.AutoSize = True
        Me.UpperLimitLabel.Location = New System.Drawing.Point(564, 153)
        Me.UpperLimitLabel.Name = "UpperLimitLabel"
        Me.UpperLimitLabel.Size = New System.Drawing.Size(60, 13)
        Me.UpperLimitLabel.TabIndex = 105
        Me.UpperLimitLabel.Text = "Upper Limit"
        '
        'LowerLimitLabel
        '
        Me.LowerLimitLabel.AutoSize = True
        Me.LowerLimitLabel.Location = New System.Drawing.Point(376, 156)
        Me.LowerLimitLabel.Name = "LowerLimitLabel"
        Me.LowerLimitLabel.Size = New System.Drawing.Size(60, 13)
        Me.LowerLimitLabel.TabIndex = 87
        Me.LowerLimitLabel.Text = "Lower Limit"
        '
        'LowEvent
        '
        Me.LowEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowEvent.Location = New System.Drawing.Point(271, 182)
        Me.LowEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.LowEvent.Name = "LowEvent"
        Me.LowEvent.Size = New System.Drawing.Size(61, 29)
        Me.LowEvent.TabIndex = 104
        '
        'UpperLimit
        '
        Me.UpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpperLimit.Location = New System.Drawing.Point(535, 112)
        Me.UpperLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpperLimit.Name = "UpperLimit"
        Me.UpperLimit.Size = New System.Drawing.Size(120, 38)
        Me.UpperLimit.TabIndex = 103
        Me.UpperLimit.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LowerLimit
        '
        Me.LowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerLimit.Location = New System.Drawing.Point(349, 112)
        Me.LowerLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LowerLimit.Name = "LowerLimit"
        Me.LowerLimit.Size = New System.Drawing.Size(120, 38)
        Me.LowerLimit.TabIndex = 90
        Me.LowerLimit.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Actual
        '
        Me.Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual.Location = New System.Drawing.Point(689, 45)
        Me.Actual.Name = "Actual"
        Me.Actual.Size = New System.Drawing.Size(53, 22)
        Me.Actual.TabIndex = 102
        Me.Actual.Text = "65535"
        '
        'ActualLevel
        '
        Me.ActualLevel.Location = New System.Drawing.Point(303, 45)
        Me.ActualLevel.Maximum = 65535
        Me.ActualLevel.Name = "ActualLevel"
        Me.ActualLevel.Size = New System.Drawing.Size(380, 23)
        Me.ActualLevel.TabIndex = 0
        '
        'SaveLimiter
        '
        Me.SaveLimiter.Location = New System.Drawing.Point(337, 964)
        Me.SaveLimiter.Name = "SaveLimiter"
        Me.SaveLimiter.Size = New System.Drawing.Size(175, 23)
        Me.SaveLimiter.TabIndex = 116
        Me.SaveLimiter.Text = "Save Limiter"
        Me.SaveLimiter.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'EditMacros
        '
        Me.EditMacros.Location = New System.Drawing.Point(12, 964)
        Me.EditMacros.Name = "EditMacros"
        Me.EditMacros.Size = New System.Drawing.Size(175, 23)
        Me.EditMacros.TabIndex = 117
        Me.EditMacros.Text = "Edit Macro Events"
        Me.EditMacros.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RTLastFeed)
        Me.GroupBox1.Controls.Add(Me.RTActualFeed)
        Me.GroupBox1.Controls.Add(Me.FeedLast)
        Me.GroupBox1.Controls.Add(Me.FeedActual)
        Me.GroupBox1.Controls.Add(Me.TestFeedLast)
        Me.GroupBox1.Controls.Add(Me.TestFeedActual)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 1002)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 140)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test Limiters - Feed Sensor Data into Limiters"
        '
        'RTLastFeed
        '
        Me.RTLastFeed.AutoSize = True
        Me.RTLastFeed.Location = New System.Drawing.Point(6, 95)
        Me.RTLastFeed.Name = "RTLastFeed"
        Me.RTLastFeed.Size = New System.Drawing.Size(149, 17)
        Me.RTLastFeed.TabIndex = 121
        Me.RTLastFeed.Text = "Feed as Numbers Change"
        Me.RTLastFeed.UseVisualStyleBackColor = True
        '
        'RTActualFeed
        '
        Me.RTActualFeed.AutoSize = True
        Me.RTActualFeed.Location = New System.Drawing.Point(6, 45)
        Me.RTActualFeed.Name = "RTActualFeed"
        Me.RTActualFeed.Size = New System.Drawing.Size(149, 17)
        Me.RTActualFeed.TabIndex = 120
        Me.RTActualFeed.Text = "Feed as Numbers Change"
        Me.RTActualFeed.UseVisualStyleBackColor = True
        '
        'FeedLast
        '
        Me.FeedLast.Location = New System.Drawing.Point(286, 88)
        Me.FeedLast.Name = "FeedLast"
        Me.FeedLast.Size = New System.Drawing.Size(198, 29)
        Me.FeedLast.TabIndex = 119
        Me.FeedLast.Text = "Feed Value into Last Sensor Data"
        Me.FeedLast.UseVisualStyleBackColor = True
        '
        'FeedActual
        '
        Me.FeedActual.Location = New System.Drawing.Point(286, 36)
        Me.FeedActual.Name = "FeedActual"
        Me.FeedActual.Size = New System.Drawing.Size(198, 29)
        Me.FeedActual.TabIndex = 118
        Me.FeedActual.Text = "Feed Value into Actual Sensor Data"
        Me.FeedActual.UseVisualStyleBackColor = True
        '
        'TestFeedLast
        '
        Me.TestFeedLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestFeedLast.Location = New System.Drawing.Point(166, 88)
        Me.TestFeedLast.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.TestFeedLast.Name = "TestFeedLast"
        Me.TestFeedLast.Size = New System.Drawing.Size(110, 29)
        Me.TestFeedLast.TabIndex = 107
        Me.TestFeedLast.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'TestFeedActual
        '
        Me.TestFeedActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestFeedActual.Location = New System.Drawing.Point(166, 36)
        Me.TestFeedActual.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.TestFeedActual.Name = "TestFeedActual"
        Me.TestFeedActual.Size = New System.Drawing.Size(110, 29)
        Me.TestFeedActual.TabIndex = 104
        Me.TestFeedActual.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'AnalogSources
        '
        Me.AnalogSources.Controls.Add(Me.NumericUpDown4)
        Me.AnalogSources.Controls.Add(Me.Label15)
        Me.AnalogSources.Location = New System.Drawing.Point(12, 504)
        Me.AnalogSources.Name = "AnalogSources"
        Me.AnalogSources.Size = New System.Drawing.Size(748, 164)
        Me.AnalogSources.TabIndex = 117
        Me.AnalogSources.TabStop = False
        Me.AnalogSources.Text = "Collect Data from On-Board Analog Inputs"
        Me.AnalogSources.Visible = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(19, 30)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(68, 29)
        Me.NumericUpDown4.TabIndex = 118
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 13)
        Me.Label15.TabIndex = 117
        Me.Label15.Text = "Analog Input Channel"
        '
        'InputI2CPort
        '
        Me.InputI2CPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputI2CPort.Location = New System.Drawing.Point(19, 30)
        Me.InputI2CPort.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.InputI2CPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InputI2CPort.Name = "InputI2CPort"
        Me.InputI2CPort.Size = New System.Drawing.Size(68, 29)
        Me.InputI2CPort.TabIndex = 116
        Me.InputI2CPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"AS1115 Chipset"})
        Me.ComboBox5.Location = New System.Drawing.Point(135, 30)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(184, 28)
        Me.ComboBox5.TabIndex = 120
        Me.ComboBox5.Text = "AS1115 Chipset"
        '
        'I2CSources
        '
        Me.I2CSources.Controls.Add(Me.Label16)
        Me.I2CSources.Controls.Add(Me.ComboBox8)
        Me.I2CSources.Controls.Add(Me.Label14)
        Me.I2CSources.Controls.Add(Me.ComboBox7)
        Me.I2CSources.Controls.Add(Me.DiscoverI2C)
        Me.I2CSources.Controls.Add(Me.Label11)
        Me.I2CSources.Controls.Add(Me.NumericUpDown1)
        Me.I2CSources.Controls.Add(Me.ComboBox5)
        Me.I2CSources.Controls.Add(Me.Label9)
        Me.I2CSources.Controls.Add(Me.InputI2CPort)
        Me.I2CSources.Controls.Add(Me.Label10)
        Me.I2CSources.Location = New System.Drawing.Point(12, 164)
        Me.I2CSources.Name = "I2CSources"
        Me.I2CSources.Size = New System.Drawing.Size(748, 164)
        Me.I2CSources.TabIndex = 118
        Me.I2CSources.TabStop = False
        Me.I2CSources.Text = "Collect Data from I2C Devices"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(376, 129)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 138
        Me.Label16.Text = "Analog Input"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Battery Voltage", "Temperature", "Humidity", "Current Channel 1", "Current Channel 2", "Current Channel 3"})
        Me.ComboBox8.Location = New System.Drawing.Point(379, 98)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(354, 28)
        Me.ComboBox8.TabIndex = 139
        Me.ComboBox8.Text = "Select Input"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 13)
        Me.Label14.TabIndex = 137
        Me.Label14.Text = "Type of Data to Read"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Battery Voltage", "Temperature", "Humidity", "Current Channel 1", "Current Channel 2", "Current Channel 3"})
        Me.ComboBox7.Location = New System.Drawing.Point(19, 98)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(300, 28)
        Me.ComboBox7.TabIndex = 136
        Me.ComboBox7.Text = "Input Type"
        '
        'DiscoverI2C
        '
        Me.DiscoverI2C.Location = New System.Drawing.Point(535, 32)
        Me.DiscoverI2C.Name = "DiscoverI2C"
        Me.DiscoverI2C.Size = New System.Drawing.Size(198, 29)
        Me.DiscoverI2C.TabIndex = 125
        Me.DiscoverI2C.Text = "Discover I2C Devices"
        Me.DiscoverI2C.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(336, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "I2C Start Address"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Hexadecimal = True
        Me.NumericUpDown1.Location = New System.Drawing.Point(339, 29)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(68, 29)
        Me.NumericUpDown1.TabIndex = 121
        Me.NumericUpDown1.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(132, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 13)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "Input Reference"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "I2C Data Input Port"
        '
        'WirelessSources
        '
        Me.WirelessSources.Controls.Add(Me.Label13)
        Me.WirelessSources.Controls.Add(Me.ComboBox6)
        Me.WirelessSources.Controls.Add(Me.Label8)
        Me.WirelessSources.Controls.Add(Me.ComboBox1)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown11)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown10)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown9)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown8)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown7)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown6)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown2)
        Me.WirelessSources.Controls.Add(Me.Label7)
        Me.WirelessSources.Controls.Add(Me.Button1)
        Me.WirelessSources.Controls.Add(Me.NumericUpDown5)
        Me.WirelessSources.Location = New System.Drawing.Point(12, 334)
        Me.WirelessSources.Name = "WirelessSources"
        Me.WirelessSources.Size = New System.Drawing.Size(748, 164)
        Me.WirelessSources.TabIndex = 118
        Me.WirelessSources.TabStop = False
        Me.WirelessSources.Text = "Collect Data from Wireless Remote Sensors"
        Me.WirelessSources.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 135
        Me.Label13.Text = "Sensor Type"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Battery Voltage", "Temperature", "Humidity", "Current Channel 1", "Current Channel 2", "Current Channel 3"})
        Me.ComboBox6.Location = New System.Drawing.Point(19, 84)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(318, 28)
        Me.ComboBox6.TabIndex = 134
        Me.ComboBox6.Text = "Sensor Type Selection"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(376, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Analog Input"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Battery Voltage", "Temperature", "Humidity", "Current Channel 1", "Current Channel 2", "Current Channel 3"})
        Me.ComboBox1.Location = New System.Drawing.Point(379, 84)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(354, 28)
        Me.ComboBox1.TabIndex = 126
        Me.ComboBox1.Text = "Select Input"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Hexadecimal = True
        Me.NumericUpDown11.Location = New System.Drawing.Point(303, 29)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown11.TabIndex = 133
        Me.NumericUpDown11.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Hexadecimal = True
        Me.NumericUpDown10.Location = New System.Drawing.Point(261, 29)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown10.TabIndex = 132
        Me.NumericUpDown10.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Hexadecimal = True
        Me.NumericUpDown9.Location = New System.Drawing.Point(219, 29)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown9.TabIndex = 131
        Me.NumericUpDown9.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Hexadecimal = True
        Me.NumericUpDown8.Location = New System.Drawing.Point(179, 29)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown8.TabIndex = 130
        Me.NumericUpDown8.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Hexadecimal = True
        Me.NumericUpDown7.Location = New System.Drawing.Point(139, 29)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown7.TabIndex = 129
        Me.NumericUpDown7.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Hexadecimal = True
        Me.NumericUpDown6.Location = New System.Drawing.Point(99, 29)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown6.TabIndex = 128
        Me.NumericUpDown6.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Hexadecimal = True
        Me.NumericUpDown2.Location = New System.Drawing.Point(59, 29)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown2.TabIndex = 127
        Me.NumericUpDown2.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 13)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Sensor Serial Number"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(535, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(198, 29)
        Me.Button1.TabIndex = 126
        Me.Button1.Text = "Discover Wireless Sensors"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Hexadecimal = True
        Me.NumericUpDown5.Location = New System.Drawing.Point(19, 29)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown5.TabIndex = 126
        Me.NumericUpDown5.Value = New Decimal(New Integer() {77, 0, 0, 0})
        '
        'frmLimiterConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 996)
        Me.Controls.Add(Me.WirelessSources)
        Me.Controls.Add(Me.I2CSources)
        Me.Controls.Add(Me.AnalogSources)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EditMacros)
        Me.Controls.Add(Me.SaveLimiter)
        Me.Controls.Add(Me.LimiterSettings)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DetailView)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.DataTable)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLimiterConfiguration"
        Me.Text = "Limiter Configuration for Analog Data Sources"
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SetLimiter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LimiterSettings.ResumeLayout(False)
        Me.LimiterSettings.PerformLayout()
        CType(Me.UpperEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MidEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpperLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowerLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TestFeedLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestFeedActual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AnalogSources.ResumeLayout(False)
        Me.AnalogSources.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputI2CPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2CSources.ResumeLayout(False)
        Me.I2CSources.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WirelessSources.ResumeLayout(False)
        Me.WirelessSources.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Refresh As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents DetailView As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SetLimiter As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents LimiterSettings As GroupBox
    Friend WithEvents ActualLevel As ProgressBar
    Friend WithEvents Actual As TextBox
    Friend WithEvents SensorMaxLabel As Label
    Friend WithEvents UpperEventLabel As Label
    Friend WithEvents UpperEvent As NumericUpDown
    Friend WithEvents MidEventLabel As Label
    Friend WithEvents MidEvent As NumericUpDown
    Friend WithEvents LowEventLabel As Label
    Friend WithEvents UpperLimitLabel As Label
    Friend WithEvents LowerLimitLabel As Label
    Friend WithEvents LowEvent As NumericUpDown
    Friend WithEvents UpperLimit As NumericUpDown
    Friend WithEvents LowerLimit As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Last As TextBox
    Friend WithEvents LastLevel As ProgressBar
    Friend WithEvents Label5 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SaveLimiter As Button
    Friend WithEvents EditMacros As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FeedLast As Button
    Friend WithEvents FeedActual As Button
    Friend WithEvents TestFeedLast As NumericUpDown
    Friend WithEvents TestFeedActual As NumericUpDown
    Friend WithEvents RTLastFeed As CheckBox
    Friend WithEvents RTActualFeed As CheckBox
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As DataGridViewTextBoxColumn
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents SourceC As RadioButton
    Friend WithEvents SourceB As RadioButton
    Friend WithEvents SourceA As RadioButton
    Friend WithEvents AnalogSources As GroupBox
    Friend WithEvents InputI2CPort As NumericUpDown
    Friend WithEvents LimiterType As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LimiterResolution As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents I2CSources As GroupBox
    Friend WithEvents Label16 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents DiscoverI2C As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents WirelessSources As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents NumericUpDown5 As NumericUpDown
End Class
