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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LimiterResolution = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LimiterType = New System.Windows.Forms.ComboBox()
        Me.SetLimiter = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LimiterSettings = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Last = New System.Windows.Forms.TextBox()
        Me.LastLevel = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SensorMaxLabel = New System.Windows.Forms.Label()
        Me.UpperEventLabel = New System.Windows.Forms.Label()
        Me.UpperEvent = New System.Windows.Forms.NumericUpDown()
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
        Me.SuspendLayout()
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(845, 19)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(172, 23)
        Me.Refresh.TabIndex = 41
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(526, 6)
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
        Me.StartAddress.Location = New System.Drawing.Point(578, 4)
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
        Me.DataTable.Location = New System.Drawing.Point(529, 62)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(488, 376)
        Me.DataTable.TabIndex = 38
        '
        'Address
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle3
        Me.Address.FillWeight = 60.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 60
        '
        'HexColumn
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HexColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.HexColumn.FillWeight = 55.0!
        Me.HexColumn.Frozen = True
        Me.HexColumn.HeaderText = "Hex"
        Me.HexColumn.Name = "HexColumn"
        Me.HexColumn.Width = 55
        '
        'Data
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Data.DefaultCellStyle = DataGridViewCellStyle5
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
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.LimiterResolution)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.LimiterType)
        Me.GroupBox4.Controls.Add(Me.SetLimiter)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(372, 107)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select a Limiter to Edit"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(137, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Limiter Resolution"
        '
        'LimiterResolution
        '
        Me.LimiterResolution.FormattingEnabled = True
        Me.LimiterResolution.Items.AddRange(New Object() {"8-Bit Resolution", "10-Bit Resolution", "12-Bit Resolution", "14-Bit Resolution", "16-Bit Resolution"})
        Me.LimiterResolution.Location = New System.Drawing.Point(140, 62)
        Me.LimiterResolution.Name = "LimiterResolution"
        Me.LimiterResolution.Size = New System.Drawing.Size(214, 21)
        Me.LimiterResolution.TabIndex = 85
        Me.LimiterResolution.Text = "8-Bit Resolution"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(137, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Limiter Type"
        '
        'LimiterType
        '
        Me.LimiterType.FormattingEnabled = True
        Me.LimiterType.Items.AddRange(New Object() {"None", "Single Limit Real Time", "Dual Limit Real Time", "Single Limit Progressive", "Dual Limit Progressive"})
        Me.LimiterType.Location = New System.Drawing.Point(140, 19)
        Me.LimiterType.Name = "LimiterType"
        Me.LimiterType.Size = New System.Drawing.Size(214, 21)
        Me.LimiterType.TabIndex = 83
        Me.LimiterType.Text = "None"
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
        Me.LimiterSettings.Controls.Add(Me.Label6)
        Me.LimiterSettings.Controls.Add(Me.Last)
        Me.LimiterSettings.Controls.Add(Me.LastLevel)
        Me.LimiterSettings.Controls.Add(Me.Label5)
        Me.LimiterSettings.Controls.Add(Me.SensorMaxLabel)
        Me.LimiterSettings.Controls.Add(Me.UpperEventLabel)
        Me.LimiterSettings.Controls.Add(Me.UpperEvent)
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
        Me.LimiterSettings.Location = New System.Drawing.Point(12, 125)
        Me.LimiterSettings.Name = "LimiterSettings"
        Me.LimiterSettings.Size = New System.Drawing.Size(500, 284)
        Me.LimiterSettings.TabIndex = 85
        Me.LimiterSettings.TabStop = False
        Me.LimiterSettings.Text = "Select a Limiter to Edit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Last"
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(437, 66)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(53, 22)
        Me.Last.TabIndex = 114
        Me.Last.Text = "65535"
        '
        'LastLevel
        '
        Me.LastLevel.Location = New System.Drawing.Point(51, 66)
        Me.LastLevel.Maximum = 65535
        Me.LastLevel.Name = "LastLevel"
        Me.LastLevel.Size = New System.Drawing.Size(380, 23)
        Me.LastLevel.TabIndex = 113
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Actual"
        '
        'SensorMaxLabel
        '
        Me.SensorMaxLabel.Location = New System.Drawing.Point(8, 16)
        Me.SensorMaxLabel.Name = "SensorMaxLabel"
        Me.SensorMaxLabel.Size = New System.Drawing.Size(482, 19)
        Me.SensorMaxLabel.TabIndex = 111
        Me.SensorMaxLabel.Text = "Sensor Data"
        Me.SensorMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpperEventLabel
        '
        Me.UpperEventLabel.Location = New System.Drawing.Point(410, 207)
        Me.UpperEventLabel.Name = "UpperEventLabel"
        Me.UpperEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.UpperEventLabel.TabIndex = 110
        Me.UpperEventLabel.Text = "Upper Limit Macro Event"
        Me.UpperEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpperEvent
        '
        Me.UpperEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpperEvent.Location = New System.Drawing.Point(410, 175)
        Me.UpperEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.UpperEvent.Name = "UpperEvent"
        Me.UpperEvent.Size = New System.Drawing.Size(61, 29)
        Me.UpperEvent.TabIndex = 109
        '
        'MidEventLabel
        '
        Me.MidEventLabel.Location = New System.Drawing.Point(215, 207)
        Me.MidEventLabel.Name = "MidEventLabel"
        Me.MidEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.MidEventLabel.TabIndex = 108
        Me.MidEventLabel.Text = "Mid Limit Macro Event"
        Me.MidEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MidEvent
        '
        Me.MidEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MidEvent.Location = New System.Drawing.Point(215, 175)
        Me.MidEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.MidEvent.Name = "MidEvent"
        Me.MidEvent.Size = New System.Drawing.Size(61, 29)
        Me.MidEvent.TabIndex = 107
        '
        'LowEventLabel
        '
        Me.LowEventLabel.Location = New System.Drawing.Point(19, 207)
        Me.LowEventLabel.Name = "LowEventLabel"
        Me.LowEventLabel.Size = New System.Drawing.Size(61, 49)
        Me.LowEventLabel.TabIndex = 106
        Me.LowEventLabel.Text = "Lower Limit Macro Event"
        Me.LowEventLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpperLimitLabel
        '
        Me.UpperLimitLabel.AutoSize = True
        Me.UpperLimitLabel.Location = New System.Drawing.Point(312, 146)
        Me.UpperLimitLabel.Name = "UpperLimitLabel"
        Me.UpperLimitLabel.Size = New System.Drawing.Size(60, 13)
        Me.UpperLimitLabel.TabIndex = 105
        Me.UpperLimitLabel.Text = "Upper Limit"
        '
        'LowerLimitLabel
        '
        Me.LowerLimitLabel.AutoSize = True
        Me.LowerLimitLabel.Location = New System.Drawing.Point(124, 149)
        Me.LowerLimitLabel.Name = "LowerLimitLabel"
        Me.LowerLimitLabel.Size = New System.Drawing.Size(60, 13)
        Me.LowerLimitLabel.TabIndex = 87
        Me.LowerLimitLabel.Text = "Lower Limit"
        '
        'LowEvent
        '
        Me.LowEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowEvent.Location = New System.Drawing.Point(19, 175)
        Me.LowEvent.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.LowEvent.Name = "LowEvent"
        Me.LowEvent.Size = New System.Drawing.Size(61, 29)
        Me.LowEvent.TabIndex = 104
        '
        'UpperLimit
        '
        Me.UpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpperLimit.Location = New System.Drawing.Point(283, 105)
        Me.UpperLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpperLimit.Name = "UpperLimit"
        Me.UpperLimit.Size = New System.Drawing.Size(120, 38)
        Me.UpperLimit.TabIndex = 103
        Me.UpperLimit.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LowerLimit
        '
        Me.LowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerLimit.Location = New System.Drawing.Point(97, 105)
        Me.LowerLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LowerLimit.Name = "LowerLimit"
        Me.LowerLimit.Size = New System.Drawing.Size(120, 38)
        Me.LowerLimit.TabIndex = 90
        Me.LowerLimit.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Actual
        '
        Me.Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual.Location = New System.Drawing.Point(437, 38)
        Me.Actual.Name = "Actual"
        Me.Actual.Size = New System.Drawing.Size(53, 22)
        Me.Actual.TabIndex = 102
        Me.Actual.Text = "65535"
        '
        'ActualLevel
        '
        Me.ActualLevel.Location = New System.Drawing.Point(51, 38)
        Me.ActualLevel.Maximum = 65535
        Me.ActualLevel.Name = "ActualLevel"
        Me.ActualLevel.Size = New System.Drawing.Size(380, 23)
        Me.ActualLevel.TabIndex = 0
        '
        'SaveLimiter
        '
        Me.SaveLimiter.Location = New System.Drawing.Point(337, 415)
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
        Me.EditMacros.Location = New System.Drawing.Point(12, 415)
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
        Me.GroupBox1.Location = New System.Drawing.Point(12, 453)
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
        'frmLimiterConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 605)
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
        Me.Text = "Limiter Configuration for Analog Inputs"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Refresh As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As DataGridViewTextBoxColumn
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents DetailView As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SetLimiter As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents LimiterType As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LimiterResolution As ComboBox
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
End Class
