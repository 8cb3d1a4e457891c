<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelayTimers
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRelayTimers))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SetTimer = New System.Windows.Forms.NumericUpDown()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OptionsBox = New System.Windows.Forms.GroupBox()
        Me.PauseTimer = New System.Windows.Forms.CheckBox()
        Me.AutoRestart = New System.Windows.Forms.CheckBox()
        Me.AutoStart = New System.Windows.Forms.CheckBox()
        Me.TimeBox = New System.Windows.Forms.GroupBox()
        Me.TotalSeconds = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SetSeconds = New System.Windows.Forms.NumericUpDown()
        Me.SetMinutes = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SetHours = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CommandBuilder = New System.Windows.Forms.Button()
        Me.Byte8 = New System.Windows.Forms.Label()
        Me.Byte7 = New System.Windows.Forms.Label()
        Me.Byte6 = New System.Windows.Forms.Label()
        Me.Byte5 = New System.Windows.Forms.Label()
        Me.Byte4 = New System.Windows.Forms.Label()
        Me.Byte3 = New System.Windows.Forms.Label()
        Me.Command8 = New System.Windows.Forms.NumericUpDown()
        Me.Command7 = New System.Windows.Forms.NumericUpDown()
        Me.Command6 = New System.Windows.Forms.NumericUpDown()
        Me.Command5 = New System.Windows.Forms.NumericUpDown()
        Me.Command4 = New System.Windows.Forms.NumericUpDown()
        Me.Command3 = New System.Windows.Forms.NumericUpDown()
        Me.Byte2 = New System.Windows.Forms.Label()
        Me.Command2 = New System.Windows.Forms.NumericUpDown()
        Me.Byte1 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CommandLength = New System.Windows.Forms.NumericUpDown()
        Me.SaveTimer = New System.Windows.Forms.Button()
        Me.SaveExecute = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ClearSelectedTimer = New System.Windows.Forms.Button()
        Me.LoadRunSelectedTimer = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TimerNumber = New System.Windows.Forms.NumericUpDown()
        Me.ResumeSelectedTimer = New System.Windows.Forms.Button()
        Me.PauseSelectedTimer = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DetailView = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        CType(Me.SetTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsBox.SuspendLayout()
        Me.TimeBox.SuspendLayout()
        CType(Me.SetSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetHours, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TimerNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Timer"
        '
        'SetTimer
        '
        Me.SetTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTimer.Location = New System.Drawing.Point(19, 29)
        Me.SetTimer.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.SetTimer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SetTimer.Name = "SetTimer"
        Me.SetTimer.Size = New System.Drawing.Size(97, 38)
        Me.SetTimer.TabIndex = 39
        Me.SetTimer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(950, 25)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(172, 23)
        Me.Refresh.TabIndex = 37
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(631, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Address"
        '
        'StartAddress
        '
        Me.StartAddress.Enabled = False
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(683, 10)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 35
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(634, 68)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(488, 376)
        Me.DataTable.TabIndex = 34
        '
        'Address
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle1
        Me.Address.FillWeight = 60.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 60
        '
        'HexColumn
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HexColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.HexColumn.FillWeight = 55.0!
        Me.HexColumn.Frozen = True
        Me.HexColumn.HeaderText = "Hex"
        Me.HexColumn.Name = "HexColumn"
        Me.HexColumn.Width = 55
        '
        'Data
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Data.DefaultCellStyle = DataGridViewCellStyle3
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
        'OptionsBox
        '
        Me.OptionsBox.Controls.Add(Me.PauseTimer)
        Me.OptionsBox.Controls.Add(Me.AutoRestart)
        Me.OptionsBox.Controls.Add(Me.AutoStart)
        Me.OptionsBox.Location = New System.Drawing.Point(171, 12)
        Me.OptionsBox.Name = "OptionsBox"
        Me.OptionsBox.Size = New System.Drawing.Size(260, 107)
        Me.OptionsBox.TabIndex = 42
        Me.OptionsBox.TabStop = False
        Me.OptionsBox.Text = "Timer Options"
        '
        'PauseTimer
        '
        Me.PauseTimer.AutoSize = True
        Me.PauseTimer.Location = New System.Drawing.Point(22, 75)
        Me.PauseTimer.Name = "PauseTimer"
        Me.PauseTimer.Size = New System.Drawing.Size(85, 17)
        Me.PauseTimer.TabIndex = 2
        Me.PauseTimer.Text = "Pause Timer"
        Me.PauseTimer.UseVisualStyleBackColor = True
        '
        'AutoRestart
        '
        Me.AutoRestart.AutoSize = True
        Me.AutoRestart.Location = New System.Drawing.Point(22, 52)
        Me.AutoRestart.Name = "AutoRestart"
        Me.AutoRestart.Size = New System.Drawing.Size(212, 17)
        Me.AutoRestart.TabIndex = 1
        Me.AutoRestart.Text = "Auto Re-Start this Timer After Expiration"
        Me.AutoRestart.UseVisualStyleBackColor = True
        '
        'AutoStart
        '
        Me.AutoStart.AutoSize = True
        Me.AutoStart.Location = New System.Drawing.Point(22, 29)
        Me.AutoStart.Name = "AutoStart"
        Me.AutoStart.Size = New System.Drawing.Size(186, 17)
        Me.AutoStart.TabIndex = 0
        Me.AutoStart.Text = "Auto Start this Timer on Power-Up"
        Me.AutoStart.UseVisualStyleBackColor = True
        '
        'TimeBox
        '
        Me.TimeBox.Controls.Add(Me.TotalSeconds)
        Me.TimeBox.Controls.Add(Me.Label5)
        Me.TimeBox.Controls.Add(Me.Label4)
        Me.TimeBox.Controls.Add(Me.SetSeconds)
        Me.TimeBox.Controls.Add(Me.SetMinutes)
        Me.TimeBox.Controls.Add(Me.Label3)
        Me.TimeBox.Controls.Add(Me.SetHours)
        Me.TimeBox.Location = New System.Drawing.Point(12, 125)
        Me.TimeBox.Name = "TimeBox"
        Me.TimeBox.Size = New System.Drawing.Size(612, 96)
        Me.TimeBox.TabIndex = 43
        Me.TimeBox.TabStop = False
        Me.TimeBox.Text = "Time Configuration"
        '
        'TotalSeconds
        '
        Me.TotalSeconds.AutoSize = True
        Me.TotalSeconds.Location = New System.Drawing.Point(392, 50)
        Me.TotalSeconds.Name = "TotalSeconds"
        Me.TotalSeconds.Size = New System.Drawing.Size(49, 13)
        Me.TotalSeconds.TabIndex = 49
        Me.TotalSeconds.Text = "Seconds"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(290, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "1/4 Seconds"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(156, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Minutes"
        '
        'SetSeconds
        '
        Me.SetSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetSeconds.Location = New System.Drawing.Point(288, 28)
        Me.SetSeconds.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.SetSeconds.Name = "SetSeconds"
        Me.SetSeconds.Size = New System.Drawing.Size(97, 38)
        Me.SetSeconds.TabIndex = 46
        '
        'SetMinutes
        '
        Me.SetMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetMinutes.Location = New System.Drawing.Point(154, 28)
        Me.SetMinutes.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.SetMinutes.Name = "SetMinutes"
        Me.SetMinutes.Size = New System.Drawing.Size(97, 38)
        Me.SetMinutes.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Hours"
        '
        'SetHours
        '
        Me.SetHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHours.Location = New System.Drawing.Point(19, 28)
        Me.SetHours.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetHours.Name = "SetHours"
        Me.SetHours.Size = New System.Drawing.Size(97, 38)
        Me.SetHours.TabIndex = 44
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CommandBuilder)
        Me.GroupBox1.Controls.Add(Me.Byte8)
        Me.GroupBox1.Controls.Add(Me.Byte7)
        Me.GroupBox1.Controls.Add(Me.Byte6)
        Me.GroupBox1.Controls.Add(Me.Byte5)
        Me.GroupBox1.Controls.Add(Me.Byte4)
        Me.GroupBox1.Controls.Add(Me.Byte3)
        Me.GroupBox1.Controls.Add(Me.Command8)
        Me.GroupBox1.Controls.Add(Me.Command7)
        Me.GroupBox1.Controls.Add(Me.Command6)
        Me.GroupBox1.Controls.Add(Me.Command5)
        Me.GroupBox1.Controls.Add(Me.Command4)
        Me.GroupBox1.Controls.Add(Me.Command3)
        Me.GroupBox1.Controls.Add(Me.Byte2)
        Me.GroupBox1.Controls.Add(Me.Command2)
        Me.GroupBox1.Controls.Add(Me.Byte1)
        Me.GroupBox1.Controls.Add(Me.Command1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CommandLength)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 227)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(612, 93)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "When Timer Expires, Execute Event Shown Below"
        '
        'CommandBuilder
        '
        Me.CommandBuilder.Location = New System.Drawing.Point(462, 31)
        Me.CommandBuilder.Name = "CommandBuilder"
        Me.CommandBuilder.Size = New System.Drawing.Size(136, 41)
        Me.CommandBuilder.TabIndex = 69
        Me.CommandBuilder.Text = "Command Builder"
        Me.CommandBuilder.UseVisualStyleBackColor = True
        '
        'Byte8
        '
        Me.Byte8.AutoSize = True
        Me.Byte8.Location = New System.Drawing.Point(407, 59)
        Me.Byte8.Name = "Byte8"
        Me.Byte8.Size = New System.Drawing.Size(37, 13)
        Me.Byte8.TabIndex = 61
        Me.Byte8.Text = "Byte 8"
        Me.Byte8.Visible = False
        '
        'Byte7
        '
        Me.Byte7.AutoSize = True
        Me.Byte7.Location = New System.Drawing.Point(358, 59)
        Me.Byte7.Name = "Byte7"
        Me.Byte7.Size = New System.Drawing.Size(37, 13)
        Me.Byte7.TabIndex = 60
        Me.Byte7.Text = "Byte 7"
        Me.Byte7.Visible = False
        '
        'Byte6
        '
        Me.Byte6.AutoSize = True
        Me.Byte6.Location = New System.Drawing.Point(309, 59)
        Me.Byte6.Name = "Byte6"
        Me.Byte6.Size = New System.Drawing.Size(37, 13)
        Me.Byte6.TabIndex = 59
        Me.Byte6.Text = "Byte 6"
        Me.Byte6.Visible = False
        '
        'Byte5
        '
        Me.Byte5.AutoSize = True
        Me.Byte5.Location = New System.Drawing.Point(260, 59)
        Me.Byte5.Name = "Byte5"
        Me.Byte5.Size = New System.Drawing.Size(37, 13)
        Me.Byte5.TabIndex = 58
        Me.Byte5.Text = "Byte 5"
        Me.Byte5.Visible = False
        '
        'Byte4
        '
        Me.Byte4.AutoSize = True
        Me.Byte4.Location = New System.Drawing.Point(211, 59)
        Me.Byte4.Name = "Byte4"
        Me.Byte4.Size = New System.Drawing.Size(37, 13)
        Me.Byte4.TabIndex = 57
        Me.Byte4.Text = "Byte 4"
        Me.Byte4.Visible = False
        '
        'Byte3
        '
        Me.Byte3.AutoSize = True
        Me.Byte3.Location = New System.Drawing.Point(163, 59)
        Me.Byte3.Name = "Byte3"
        Me.Byte3.Size = New System.Drawing.Size(37, 13)
        Me.Byte3.TabIndex = 56
        Me.Byte3.Text = "Byte 3"
        Me.Byte3.Visible = False
        '
        'Command8
        '
        Me.Command8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command8.Hexadecimal = True
        Me.Command8.Location = New System.Drawing.Point(410, 33)
        Me.Command8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command8.Name = "Command8"
        Me.Command8.Size = New System.Drawing.Size(46, 22)
        Me.Command8.TabIndex = 54
        Me.Command8.Visible = False
        '
        'Command7
        '
        Me.Command7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command7.Hexadecimal = True
        Me.Command7.Location = New System.Drawing.Point(361, 32)
        Me.Command7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command7.Name = "Command7"
        Me.Command7.Size = New System.Drawing.Size(46, 22)
        Me.Command7.TabIndex = 53
        Me.Command7.Visible = False
        '
        'Command6
        '
        Me.Command6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command6.Hexadecimal = True
        Me.Command6.Location = New System.Drawing.Point(312, 33)
        Me.Command6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command6.Name = "Command6"
        Me.Command6.Size = New System.Drawing.Size(46, 22)
        Me.Command6.TabIndex = 52
        Me.Command6.Visible = False
        '
        'Command5
        '
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.Hexadecimal = True
        Me.Command5.Location = New System.Drawing.Point(263, 32)
        Me.Command5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(46, 22)
        Me.Command5.TabIndex = 51
        Me.Command5.Visible = False
        '
        'Command4
        '
        Me.Command4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.Hexadecimal = True
        Me.Command4.Location = New System.Drawing.Point(214, 32)
        Me.Command4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(46, 22)
        Me.Command4.TabIndex = 50
        Me.Command4.Visible = False
        '
        'Command3
        '
        Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.Hexadecimal = True
        Me.Command3.Location = New System.Drawing.Point(165, 32)
        Me.Command3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(46, 22)
        Me.Command3.TabIndex = 49
        Me.Command3.Visible = False
        '
        'Byte2
        '
        Me.Byte2.AutoSize = True
        Me.Byte2.Location = New System.Drawing.Point(115, 59)
        Me.Byte2.Name = "Byte2"
        Me.Byte2.Size = New System.Drawing.Size(37, 13)
        Me.Byte2.TabIndex = 48
        Me.Byte2.Text = "Byte 2"
        Me.Byte2.Visible = False
        '
        'Command2
        '
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.Hexadecimal = True
        Me.Command2.Location = New System.Drawing.Point(116, 32)
        Me.Command2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(46, 22)
        Me.Command2.TabIndex = 47
        Me.Command2.Visible = False
        '
        'Byte1
        '
        Me.Byte1.AutoSize = True
        Me.Byte1.Location = New System.Drawing.Point(66, 59)
        Me.Byte1.Name = "Byte1"
        Me.Byte1.Size = New System.Drawing.Size(37, 13)
        Me.Byte1.TabIndex = 46
        Me.Byte1.Text = "Byte 1"
        Me.Byte1.Visible = False
        '
        'Command1
        '
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.Hexadecimal = True
        Me.Command1.Location = New System.Drawing.Point(67, 32)
        Me.Command1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(46, 22)
        Me.Command1.TabIndex = 45
        Me.Command1.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Length"
        '
        'CommandLength
        '
        Me.CommandLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLength.Location = New System.Drawing.Point(22, 33)
        Me.CommandLength.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.CommandLength.Name = "CommandLength"
        Me.CommandLength.Size = New System.Drawing.Size(37, 22)
        Me.CommandLength.TabIndex = 44
        '
        'SaveTimer
        '
        Me.SaveTimer.Location = New System.Drawing.Point(31, 333)
        Me.SaveTimer.Name = "SaveTimer"
        Me.SaveTimer.Size = New System.Drawing.Size(269, 29)
        Me.SaveTimer.TabIndex = 50
        Me.SaveTimer.Text = "Save Timer"
        Me.SaveTimer.UseVisualStyleBackColor = True
        '
        'SaveExecute
        '
        Me.SaveExecute.Location = New System.Drawing.Point(341, 333)
        Me.SaveExecute.Name = "SaveExecute"
        Me.SaveExecute.Size = New System.Drawing.Size(269, 29)
        Me.SaveExecute.TabIndex = 51
        Me.SaveExecute.Text = "Save Timer + Execute"
        Me.SaveExecute.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ClearSelectedTimer)
        Me.GroupBox3.Controls.Add(Me.LoadRunSelectedTimer)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TimerNumber)
        Me.GroupBox3.Controls.Add(Me.ResumeSelectedTimer)
        Me.GroupBox3.Controls.Add(Me.PauseSelectedTimer)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 415)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(612, 100)
        Me.GroupBox3.TabIndex = 51
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Timer Control (Set Timer to 0 to Control All Timers)"
        '
        'ClearSelectedTimer
        '
        Me.ClearSelectedTimer.Location = New System.Drawing.Point(154, 62)
        Me.ClearSelectedTimer.Name = "ClearSelectedTimer"
        Me.ClearSelectedTimer.Size = New System.Drawing.Size(219, 23)
        Me.ClearSelectedTimer.TabIndex = 55
        Me.ClearSelectedTimer.Text = "Clear Selected Timer"
        Me.ClearSelectedTimer.UseVisualStyleBackColor = True
        '
        'LoadRunSelectedTimer
        '
        Me.LoadRunSelectedTimer.Location = New System.Drawing.Point(379, 62)
        Me.LoadRunSelectedTimer.Name = "LoadRunSelectedTimer"
        Me.LoadRunSelectedTimer.Size = New System.Drawing.Size(219, 23)
        Me.LoadRunSelectedTimer.TabIndex = 54
        Me.LoadRunSelectedTimer.Text = "Load Run Selected Timer"
        Me.LoadRunSelectedTimer.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Timer"
        '
        'TimerNumber
        '
        Me.TimerNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerNumber.Location = New System.Drawing.Point(19, 34)
        Me.TimerNumber.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.TimerNumber.Name = "TimerNumber"
        Me.TimerNumber.Size = New System.Drawing.Size(97, 38)
        Me.TimerNumber.TabIndex = 52
        Me.TimerNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ResumeSelectedTimer
        '
        Me.ResumeSelectedTimer.Location = New System.Drawing.Point(379, 34)
        Me.ResumeSelectedTimer.Name = "ResumeSelectedTimer"
        Me.ResumeSelectedTimer.Size = New System.Drawing.Size(219, 23)
        Me.ResumeSelectedTimer.TabIndex = 43
        Me.ResumeSelectedTimer.Text = "Resume Selected Timers"
        Me.ResumeSelectedTimer.UseVisualStyleBackColor = True
        '
        'PauseSelectedTimer
        '
        Me.PauseSelectedTimer.Location = New System.Drawing.Point(154, 34)
        Me.PauseSelectedTimer.Name = "PauseSelectedTimer"
        Me.PauseSelectedTimer.Size = New System.Drawing.Size(219, 23)
        Me.PauseSelectedTimer.TabIndex = 42
        Me.PauseSelectedTimer.Text = "Pause Selected Timer"
        Me.PauseSelectedTimer.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SetTimer)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(152, 107)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select a Timer to Edit"
        '
        'DetailView
        '
        Me.DetailView.AutoSize = True
        Me.DetailView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailView.Location = New System.Drawing.Point(541, 12)
        Me.DetailView.Name = "DetailView"
        Me.DetailView.Size = New System.Drawing.Size(80, 17)
        Me.DetailView.TabIndex = 69
        Me.DetailView.Text = "Show More"
        Me.DetailView.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtRecString)
        Me.GroupBox2.Controls.Add(Me.txtTransmitString)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 521)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(612, 80)
        Me.GroupBox2.TabIndex = 465
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Communications"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 23)
        Me.Label6.TabIndex = 484
        Me.Label6.Text = "Receive:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 23)
        Me.Label9.TabIndex = 482
        Me.Label9.Text = "Send:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRecString
        '
        Me.txtRecString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecString.Location = New System.Drawing.Point(76, 48)
        Me.txtRecString.Multiline = True
        Me.txtRecString.Name = "txtRecString"
        Me.txtRecString.Size = New System.Drawing.Size(522, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(522, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'frmRelayTimers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 609)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SaveExecute)
        Me.Controls.Add(Me.DetailView)
        Me.Controls.Add(Me.SaveTimer)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TimeBox)
        Me.Controls.Add(Me.OptionsBox)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.DataTable)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRelayTimers"
        Me.Text = "Relay Timer Configuration"
        CType(Me.SetTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsBox.ResumeLayout(False)
        Me.OptionsBox.PerformLayout()
        Me.TimeBox.ResumeLayout(False)
        Me.TimeBox.PerformLayout()
        CType(Me.SetSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetHours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TimerNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SetTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Refresh As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StartAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataTable As System.Windows.Forms.DataGridView
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Drivers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OptionsBox As System.Windows.Forms.GroupBox
    Friend WithEvents PauseTimer As System.Windows.Forms.CheckBox
    Friend WithEvents AutoRestart As System.Windows.Forms.CheckBox
    Friend WithEvents AutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents TimeBox As System.Windows.Forms.GroupBox
    Friend WithEvents SaveExecute As System.Windows.Forms.Button
    Friend WithEvents SaveTimer As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SetSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SetHours As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Byte8 As System.Windows.Forms.Label
    Friend WithEvents Byte7 As System.Windows.Forms.Label
    Friend WithEvents Byte6 As System.Windows.Forms.Label
    Friend WithEvents Byte5 As System.Windows.Forms.Label
    Friend WithEvents Byte4 As System.Windows.Forms.Label
    Friend WithEvents Byte3 As System.Windows.Forms.Label
    Friend WithEvents Command8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Command7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Command6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Command5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Command4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Command3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Byte2 As System.Windows.Forms.Label
    Friend WithEvents Command2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Byte1 As System.Windows.Forms.Label
    Friend WithEvents Command1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CommandLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents TotalSeconds As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TimerNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResumeSelectedTimer As System.Windows.Forms.Button
    Friend WithEvents PauseSelectedTimer As System.Windows.Forms.Button
    Friend WithEvents LoadRunSelectedTimer As System.Windows.Forms.Button
    Friend WithEvents ClearSelectedTimer As System.Windows.Forms.Button
    Friend WithEvents CommandBuilder As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DetailView As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRecString As System.Windows.Forms.TextBox
    Friend WithEvents txtTransmitString As System.Windows.Forms.TextBox
End Class
