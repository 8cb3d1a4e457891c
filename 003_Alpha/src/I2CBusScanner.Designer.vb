<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class I2CBusScanner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(I2CBusScanner))
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Port = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RelayBank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriverType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Relays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RelayStatusMSB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RelayStatusLSB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GPIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HelpText = New System.Windows.Forms.TextBox()
        Me.RebuildSummary = New System.Windows.Forms.Button()
        Me.ScanBus = New System.Windows.Forms.Button()
        Me.DeepScan = New System.Windows.Forms.Button()
        Me.Status = New System.Windows.Forms.Label()
        Me.Test = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NcdComponent2 = New NCDEnterprise.NCDController(Me.components)
        Me.FRAMEditor = New System.Windows.Forms.Button()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Drivers, Me.Port, Me.Address, Me.Edit, Me.RelayBank, Me.DriverType, Me.Relays, Me.RelayStatusMSB, Me.RelayStatusLSB, Me.Bank, Me.GPIO})
        Me.DataTable.Location = New System.Drawing.Point(6, 34)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(983, 492)
        Me.DataTable.TabIndex = 0
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 50.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Drivers"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 50
        '
        'Port
        '
        Me.Port.FillWeight = 70.0!
        Me.Port.Frozen = True
        Me.Port.HeaderText = "I2C Port"
        Me.Port.Name = "Port"
        Me.Port.Width = 70
        '
        'Address
        '
        Me.Address.FillWeight = 55.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 55
        '
        'Edit
        '
        Me.Edit.FillWeight = 60.0!
        Me.Edit.Frozen = True
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Edit.Width = 60
        '
        'RelayBank
        '
        Me.RelayBank.FillWeight = 200.0!
        Me.RelayBank.Frozen = True
        Me.RelayBank.HeaderText = "Description"
        Me.RelayBank.Name = "RelayBank"
        Me.RelayBank.Width = 200
        '
        'DriverType
        '
        Me.DriverType.FillWeight = 85.0!
        Me.DriverType.HeaderText = "Driver Type"
        Me.DriverType.Name = "DriverType"
        Me.DriverType.Width = 85
        '
        'Relays
        '
        Me.Relays.FillWeight = 50.0!
        Me.Relays.HeaderText = "Relays"
        Me.Relays.Name = "Relays"
        Me.Relays.Width = 50
        '
        'RelayStatusMSB
        '
        Me.RelayStatusMSB.HeaderText = "Relay Status MSB"
        Me.RelayStatusMSB.Name = "RelayStatusMSB"
        Me.RelayStatusMSB.Width = 130
        '
        'RelayStatusLSB
        '
        Me.RelayStatusLSB.HeaderText = "Relay Status LSB"
        Me.RelayStatusLSB.Name = "RelayStatusLSB"
        Me.RelayStatusLSB.Width = 130
        '
        'Bank
        '
        Me.Bank.FillWeight = 50.0!
        Me.Bank.HeaderText = "Bank"
        Me.Bank.Name = "Bank"
        Me.Bank.Width = 50
        '
        'GPIO
        '
        Me.GPIO.HeaderText = "GPIO"
        Me.GPIO.Name = "GPIO"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "I2C Port Scan"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HelpText)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 580)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(983, 86)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Help"
        '
        'HelpText
        '
        Me.HelpText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpText.Location = New System.Drawing.Point(6, 26)
        Me.HelpText.Multiline = True
        Me.HelpText.Name = "HelpText"
        Me.HelpText.Size = New System.Drawing.Size(962, 48)
        Me.HelpText.TabIndex = 0
        Me.HelpText.Text = "Help will be shown in this box."
        '
        'RebuildSummary
        '
        Me.RebuildSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RebuildSummary.Location = New System.Drawing.Point(759, 532)
        Me.RebuildSummary.Name = "RebuildSummary"
        Me.RebuildSummary.Size = New System.Drawing.Size(230, 42)
        Me.RebuildSummary.TabIndex = 6
        Me.RebuildSummary.Text = "Write New Driver Map"
        Me.RebuildSummary.UseVisualStyleBackColor = True
        '
        'ScanBus
        '
        Me.ScanBus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanBus.Location = New System.Drawing.Point(6, 532)
        Me.ScanBus.Name = "ScanBus"
        Me.ScanBus.Size = New System.Drawing.Size(230, 42)
        Me.ScanBus.TabIndex = 7
        Me.ScanBus.Text = "Scan I2C Ports"
        Me.ScanBus.UseVisualStyleBackColor = True
        '
        'DeepScan
        '
        Me.DeepScan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeepScan.Location = New System.Drawing.Point(521, 532)
        Me.DeepScan.Name = "DeepScan"
        Me.DeepScan.Size = New System.Drawing.Size(88, 42)
        Me.DeepScan.TabIndex = 8
        Me.DeepScan.Text = "Deep I2C Scan"
        Me.DeepScan.UseVisualStyleBackColor = True
        Me.DeepScan.Visible = False
        '
        'Status
        '
        Me.Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Location = New System.Drawing.Point(242, 539)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(273, 24)
        Me.Status.TabIndex = 9
        Me.Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Test
        '
        Me.Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test.Location = New System.Drawing.Point(615, 532)
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(49, 42)
        Me.Test.TabIndex = 10
        Me.Test.Text = "Test"
        Me.Test.UseVisualStyleBackColor = True
        Me.Test.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(517, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Hardware Driver"
        '
        'NcdComponent2
        '
        Me.NcdComponent2.BaudRate = 115200
        Me.NcdComponent2.IPAddress = "192.168.0.104"
        Me.NcdComponent2.IsTwoWay = True
        Me.NcdComponent2.Port = 2101
        Me.NcdComponent2.PortName = "COM1"
        Me.NcdComponent2.ReadTimeOut = 100
        Me.NcdComponent2.RemoteWirelessNode = False
        Me.NcdComponent2.UsingComPort = True
        Me.NcdComponent2.WirelessDestHigh = 1286656
        Me.NcdComponent2.WirelessDestLow = 1087253810
        '
        'FRAMEditor
        '
        Me.FRAMEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FRAMEditor.Location = New System.Drawing.Point(523, 532)
        Me.FRAMEditor.Name = "FRAMEditor"
        Me.FRAMEditor.Size = New System.Drawing.Size(230, 42)
        Me.FRAMEditor.TabIndex = 12
        Me.FRAMEditor.Text = "FRAM Memory Editor"
        Me.FRAMEditor.UseVisualStyleBackColor = True
        '
        'I2CBusScanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 582)
        Me.Controls.Add(Me.FRAMEditor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Test)
        Me.Controls.Add(Me.DeepScan)
        Me.Controls.Add(Me.ScanBus)
        Me.Controls.Add(Me.DataTable)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.RebuildSummary)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "I2CBusScanner"
        Me.Text = "I2C Bus Scanner"
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataTable As DataGridView
    Friend WithEvents NcdComponent2 As NCDEnterprise.NCDController
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents HelpText As TextBox
    Friend WithEvents RebuildSummary As Button
    Friend WithEvents ScanBus As Button
    Friend WithEvents DeepScan As Button
    Friend WithEvents Status As Label
    Friend WithEvents Test As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents Port As DataGridViewTextBoxColumn
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents Edit As DataGridViewButtonColumn
    Friend WithEvents RelayBank As DataGridViewTextBoxColumn
    Friend WithEvents DriverType As DataGridViewTextBoxColumn
    Friend WithEvents Relays As DataGridViewTextBoxColumn
    Friend WithEvents RelayStatusMSB As DataGridViewTextBoxColumn
    Friend WithEvents RelayStatusLSB As DataGridViewTextBoxColumn
    Friend WithEvents Bank As DataGridViewTextBoxColumn
    Friend WithEvents GPIO As DataGridViewTextBoxColumn
    Friend WithEvents FRAMEditor As Button
End Class
