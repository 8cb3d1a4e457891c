<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorViewer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSensorViewer))
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.More = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Firmware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Battery = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Counter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SensorType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SensorReadings = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.View = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Setup = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CompletePayloadText = New System.Windows.Forms.TextBox()
        Me.SensorPayloadText = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SensorReadingsText = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DefaultPanID = New System.Windows.Forms.Button()
        Me.EncryptionEnabled = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AD8 = New System.Windows.Forms.NumericUpDown()
        Me.AD7 = New System.Windows.Forms.NumericUpDown()
        Me.AD6 = New System.Windows.Forms.NumericUpDown()
        Me.AD5 = New System.Windows.Forms.NumericUpDown()
        Me.AD4 = New System.Windows.Forms.NumericUpDown()
        Me.AD3 = New System.Windows.Forms.NumericUpDown()
        Me.AD2 = New System.Windows.Forms.NumericUpDown()
        Me.AD1 = New System.Windows.Forms.NumericUpDown()
        Me.SetPreamble = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WriteModem = New System.Windows.Forms.Button()
        Me.SetPanID = New System.Windows.Forms.NumericUpDown()
        Me.ReadModem = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ClearList = New System.Windows.Forms.Button()
        Me.Big = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPreamble, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPanID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.Drivers, Me.More, Me.Firmware, Me.Battery, Me.Counter, Me.SensorType, Me.SensorReadings, Me.View, Me.Setup})
        Me.DataTable.Location = New System.Drawing.Point(12, 12)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(1130, 354)
        Me.DataTable.TabIndex = 119
        '
        'Address
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle1
        Me.Address.FillWeight = 120.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 120
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'More
        '
        Me.More.FillWeight = 60.0!
        Me.More.Frozen = True
        Me.More.HeaderText = "Node ID"
        Me.More.Name = "More"
        Me.More.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.More.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.More.Width = 60
        '
        'Firmware
        '
        Me.Firmware.FillWeight = 60.0!
        Me.Firmware.Frozen = True
        Me.Firmware.HeaderText = "Firmware"
        Me.Firmware.Name = "Firmware"
        Me.Firmware.Width = 60
        '
        'Battery
        '
        Me.Battery.FillWeight = 75.0!
        Me.Battery.Frozen = True
        Me.Battery.HeaderText = "Battery"
        Me.Battery.Name = "Battery"
        Me.Battery.Width = 75
        '
        'Counter
        '
        Me.Counter.FillWeight = 50.0!
        Me.Counter.Frozen = True
        Me.Counter.HeaderText = "Counter"
        Me.Counter.Name = "Counter"
        Me.Counter.Width = 50
        '
        'SensorType
        '
        Me.SensorType.Frozen = True
        Me.SensorType.HeaderText = "Sensor Type"
        Me.SensorType.Name = "SensorType"
        '
        'SensorReadings
        '
        Me.SensorReadings.FillWeight = 240.0!
        Me.SensorReadings.Frozen = True
        Me.SensorReadings.HeaderText = "Sensor Readings"
        Me.SensorReadings.Name = "SensorReadings"
        Me.SensorReadings.Width = 240
        '
        'View
        '
        Me.View.FillWeight = 60.0!
        Me.View.Frozen = True
        Me.View.HeaderText = "View"
        Me.View.Name = "View"
        Me.View.Width = 60
        '
        'Setup
        '
        Me.Setup.FillWeight = 60.0!
        Me.Setup.HeaderText = "Setup"
        Me.Setup.Name = "Setup"
        Me.Setup.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Setup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Setup.Width = 60
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CompletePayloadText
        '
        Me.CompletePayloadText.Location = New System.Drawing.Point(134, 372)
        Me.CompletePayloadText.Multiline = True
        Me.CompletePayloadText.Name = "CompletePayloadText"
        Me.CompletePayloadText.Size = New System.Drawing.Size(1008, 20)
        Me.CompletePayloadText.TabIndex = 120
        '
        'SensorPayloadText
        '
        Me.SensorPayloadText.Location = New System.Drawing.Point(134, 398)
        Me.SensorPayloadText.Multiline = True
        Me.SensorPayloadText.Name = "SensorPayloadText"
        Me.SensorPayloadText.Size = New System.Drawing.Size(1008, 20)
        Me.SensorPayloadText.TabIndex = 121
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 371)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 21)
        Me.Label7.TabIndex = 542
        Me.Label7.Text = "Complete Payload"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 398)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 21)
        Me.Label1.TabIndex = 543
        Me.Label1.Text = "Sensor Payload"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 428)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 21)
        Me.Label2.TabIndex = 544
        Me.Label2.Text = "Sensor Readings"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SensorReadingsText
        '
        Me.SensorReadingsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorReadingsText.Location = New System.Drawing.Point(134, 429)
        Me.SensorReadingsText.Multiline = True
        Me.SensorReadingsText.Name = "SensorReadingsText"
        Me.SensorReadingsText.Size = New System.Drawing.Size(1008, 120)
        Me.SensorReadingsText.TabIndex = 545
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DefaultPanID)
        Me.GroupBox1.Controls.Add(Me.EncryptionEnabled)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.AD8)
        Me.GroupBox1.Controls.Add(Me.AD7)
        Me.GroupBox1.Controls.Add(Me.AD6)
        Me.GroupBox1.Controls.Add(Me.AD5)
        Me.GroupBox1.Controls.Add(Me.AD4)
        Me.GroupBox1.Controls.Add(Me.AD3)
        Me.GroupBox1.Controls.Add(Me.AD2)
        Me.GroupBox1.Controls.Add(Me.AD1)
        Me.GroupBox1.Controls.Add(Me.SetPreamble)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.WriteModem)
        Me.GroupBox1.Controls.Add(Me.SetPanID)
        Me.GroupBox1.Controls.Add(Me.ReadModem)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 555)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(902, 114)
        Me.GroupBox1.TabIndex = 546
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Modem Configuration"
        '
        'DefaultPanID
        '
        Me.DefaultPanID.Location = New System.Drawing.Point(144, 68)
        Me.DefaultPanID.Name = "DefaultPanID"
        Me.DefaultPanID.Size = New System.Drawing.Size(141, 29)
        Me.DefaultPanID.TabIndex = 563
        Me.DefaultPanID.Text = "Use Default Pan ID"
        Me.DefaultPanID.UseVisualStyleBackColor = True
        '
        'EncryptionEnabled
        '
        Me.EncryptionEnabled.AutoSize = True
        Me.EncryptionEnabled.Location = New System.Drawing.Point(401, 40)
        Me.EncryptionEnabled.Name = "EncryptionEnabled"
        Me.EncryptionEnabled.Size = New System.Drawing.Size(118, 17)
        Me.EncryptionEnabled.TabIndex = 562
        Me.EncryptionEnabled.Text = "Encryption Enabled"
        Me.EncryptionEnabled.UseVisualStyleBackColor = True
        Me.EncryptionEnabled.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(155, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 21)
        Me.Label5.TabIndex = 561
        Me.Label5.Text = "Destination Address"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Visible = False
        '
        'AD8
        '
        Me.AD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD8.Hexadecimal = True
        Me.AD8.Location = New System.Drawing.Point(317, 72)
        Me.AD8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(49, 26)
        Me.AD8.TabIndex = 560
        Me.AD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD8.Value = New Decimal(New Integer() {49, 0, 0, 0})
        Me.AD8.Visible = False
        '
        'AD7
        '
        Me.AD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD7.Hexadecimal = True
        Me.AD7.Location = New System.Drawing.Point(264, 72)
        Me.AD7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(49, 26)
        Me.AD7.TabIndex = 559
        Me.AD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD7.Value = New Decimal(New Integer() {45, 0, 0, 0})
        Me.AD7.Visible = False
        '
        'AD6
        '
        Me.AD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD6.Hexadecimal = True
        Me.AD6.Location = New System.Drawing.Point(211, 72)
        Me.AD6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(49, 26)
        Me.AD6.TabIndex = 558
        Me.AD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD6.Value = New Decimal(New Integer() {206, 0, 0, 0})
        Me.AD6.Visible = False
        '
        'AD5
        '
        Me.AD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD5.Hexadecimal = True
        Me.AD5.Location = New System.Drawing.Point(158, 72)
        Me.AD5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(49, 26)
        Me.AD5.TabIndex = 557
        Me.AD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD5.Value = New Decimal(New Integer() {64, 0, 0, 0})
        Me.AD5.Visible = False
        '
        'AD4
        '
        Me.AD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD4.Hexadecimal = True
        Me.AD4.Location = New System.Drawing.Point(317, 38)
        Me.AD4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(49, 26)
        Me.AD4.TabIndex = 556
        Me.AD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD4.Visible = False
        '
        'AD3
        '
        Me.AD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD3.Hexadecimal = True
        Me.AD3.Location = New System.Drawing.Point(264, 38)
        Me.AD3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(49, 26)
        Me.AD3.TabIndex = 555
        Me.AD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD3.Value = New Decimal(New Integer() {162, 0, 0, 0})
        Me.AD3.Visible = False
        '
        'AD2
        '
        Me.AD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD2.Hexadecimal = True
        Me.AD2.Location = New System.Drawing.Point(211, 38)
        Me.AD2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(49, 26)
        Me.AD2.TabIndex = 554
        Me.AD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD2.Value = New Decimal(New Integer() {19, 0, 0, 0})
        Me.AD2.Visible = False
        '
        'AD1
        '
        Me.AD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD1.Hexadecimal = True
        Me.AD1.Location = New System.Drawing.Point(158, 38)
        Me.AD1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(49, 26)
        Me.AD1.TabIndex = 553
        Me.AD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD1.Visible = False
        '
        'SetPreamble
        '
        Me.SetPreamble.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPreamble.Hexadecimal = True
        Me.SetPreamble.Location = New System.Drawing.Point(59, 34)
        Me.SetPreamble.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SetPreamble.Name = "SetPreamble"
        Me.SetPreamble.Size = New System.Drawing.Size(49, 29)
        Me.SetPreamble.TabIndex = 551
        Me.SetPreamble.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 21)
        Me.Label4.TabIndex = 552
        Me.Label4.Text = "Preamble"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'WriteModem
        '
        Me.WriteModem.Location = New System.Drawing.Point(739, 68)
        Me.WriteModem.Name = "WriteModem"
        Me.WriteModem.Size = New System.Drawing.Size(157, 29)
        Me.WriteModem.TabIndex = 550
        Me.WriteModem.Text = "Write Modem Settings"
        Me.WriteModem.UseVisualStyleBackColor = True
        '
        'SetPanID
        '
        Me.SetPanID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPanID.Hexadecimal = True
        Me.SetPanID.Location = New System.Drawing.Point(59, 68)
        Me.SetPanID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.SetPanID.Name = "SetPanID"
        Me.SetPanID.Size = New System.Drawing.Size(79, 29)
        Me.SetPanID.TabIndex = 547
        Me.SetPanID.Value = New Decimal(New Integer() {31693, 0, 0, 0})
        '
        'ReadModem
        '
        Me.ReadModem.Location = New System.Drawing.Point(576, 68)
        Me.ReadModem.Name = "ReadModem"
        Me.ReadModem.Size = New System.Drawing.Size(157, 29)
        Me.ReadModem.TabIndex = 549
        Me.ReadModem.Text = "Read Modem Settings"
        Me.ReadModem.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 21)
        Me.Label3.TabIndex = 547
        Me.Label3.Text = "PanID"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearList
        '
        Me.ClearList.Location = New System.Drawing.Point(6, 70)
        Me.ClearList.Name = "ClearList"
        Me.ClearList.Size = New System.Drawing.Size(104, 25)
        Me.ClearList.TabIndex = 548
        Me.ClearList.Text = "Clear List"
        Me.ClearList.UseVisualStyleBackColor = True
        '
        'Big
        '
        Me.Big.AutoSize = True
        Me.Big.Location = New System.Drawing.Point(133, 75)
        Me.Big.Name = "Big"
        Me.Big.Size = New System.Drawing.Size(83, 17)
        Me.Big.TabIndex = 564
        Me.Big.Text = "Big Window"
        Me.Big.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Big)
        Me.GroupBox2.Controls.Add(Me.ClearList)
        Me.GroupBox2.Location = New System.Drawing.Point(920, 555)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 114)
        Me.GroupBox2.TabIndex = 564
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Console"
        '
        'frmSensorViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1154, 681)
        Me.Controls.Add(Me.DataTable)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SensorReadingsText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SensorPayloadText)
        Me.Controls.Add(Me.CompletePayloadText)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSensorViewer"
        Me.Text = "Sensor Viewer"
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AD8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPreamble, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPanID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CompletePayloadText As TextBox
    Friend WithEvents SensorPayloadText As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents SensorReadingsText As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents SetPanID As NumericUpDown
    Friend WithEvents ClearList As Button
    Friend WithEvents ReadModem As Button
    Friend WithEvents WriteModem As Button
    Friend WithEvents SetPreamble As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents AD8 As NumericUpDown
    Friend WithEvents AD7 As NumericUpDown
    Friend WithEvents AD6 As NumericUpDown
    Friend WithEvents AD5 As NumericUpDown
    Friend WithEvents AD4 As NumericUpDown
    Friend WithEvents AD3 As NumericUpDown
    Friend WithEvents AD2 As NumericUpDown
    Friend WithEvents AD1 As NumericUpDown
    Friend WithEvents EncryptionEnabled As CheckBox
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents More As DataGridViewTextBoxColumn
    Friend WithEvents Firmware As DataGridViewTextBoxColumn
    Friend WithEvents Battery As DataGridViewTextBoxColumn
    Friend WithEvents Counter As DataGridViewTextBoxColumn
    Friend WithEvents SensorType As DataGridViewTextBoxColumn
    Friend WithEvents SensorReadings As DataGridViewTextBoxColumn
    Friend WithEvents View As DataGridViewButtonColumn
    Friend WithEvents Setup As DataGridViewButtonColumn
    Friend WithEvents DefaultPanID As Button
    Friend WithEvents Big As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
End Class
