<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNumberCounters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNumberCounters))
        Me.DetailView = New System.Windows.Forms.CheckBox()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Count1 = New System.Windows.Forms.NumericUpDown()
        Me.SetCount1 = New System.Windows.Forms.Button()
        Me.ReadCounter1 = New System.Windows.Forms.Button()
        Me.ResetCounter1 = New System.Windows.Forms.Button()
        Me.DecreaseCount1 = New System.Windows.Forms.Button()
        Me.IncreaseCount1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Count2 = New System.Windows.Forms.NumericUpDown()
        Me.SetCount2 = New System.Windows.Forms.Button()
        Me.ReadCounter2 = New System.Windows.Forms.Button()
        Me.ResetCounter2 = New System.Windows.Forms.Button()
        Me.DecreaseCount2 = New System.Windows.Forms.Button()
        Me.IncreaseCount2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Count3 = New System.Windows.Forms.NumericUpDown()
        Me.SetCount3 = New System.Windows.Forms.Button()
        Me.ReadCounter3 = New System.Windows.Forms.Button()
        Me.ResetCounter3 = New System.Windows.Forms.Button()
        Me.DecreaseCount3 = New System.Windows.Forms.Button()
        Me.IncreaseCount3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Count4 = New System.Windows.Forms.NumericUpDown()
        Me.SetCount4 = New System.Windows.Forms.Button()
        Me.ReadCounter4 = New System.Windows.Forms.Button()
        Me.ResetCounter4 = New System.Windows.Forms.Button()
        Me.DecreaseCount4 = New System.Windows.Forms.Button()
        Me.IncreaseCount4 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Count1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Count2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Count3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Count4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DetailView
        '
        Me.DetailView.AutoSize = True
        Me.DetailView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailView.Location = New System.Drawing.Point(283, 12)
        Me.DetailView.Name = "DetailView"
        Me.DetailView.Size = New System.Drawing.Size(80, 17)
        Me.DetailView.TabIndex = 137
        Me.DetailView.Text = "Show More"
        Me.DetailView.UseVisualStyleBackColor = True
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(381, 67)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(488, 376)
        Me.DataTable.TabIndex = 125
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
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(697, 24)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(172, 23)
        Me.Refresh.TabIndex = 128
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(378, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Address"
        '
        'StartAddress
        '
        Me.StartAddress.Enabled = False
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(430, 9)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 126
        Me.StartAddress.Value = New Decimal(New Integer() {5776, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Count1)
        Me.GroupBox6.Controls.Add(Me.SetCount1)
        Me.GroupBox6.Controls.Add(Me.ReadCounter1)
        Me.GroupBox6.Controls.Add(Me.ResetCounter1)
        Me.GroupBox6.Controls.Add(Me.DecreaseCount1)
        Me.GroupBox6.Controls.Add(Me.IncreaseCount1)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(351, 84)
        Me.GroupBox6.TabIndex = 138
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Number Counter 1"
        '
        'Count1
        '
        Me.Count1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count1.Location = New System.Drawing.Point(113, 19)
        Me.Count1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Count1.Name = "Count1"
        Me.Count1.Size = New System.Drawing.Size(124, 26)
        Me.Count1.TabIndex = 105
        Me.Count1.Value = New Decimal(New Integer() {-1, 0, 0, 0})
        '
        'SetCount1
        '
        Me.SetCount1.Location = New System.Drawing.Point(113, 51)
        Me.SetCount1.Name = "SetCount1"
        Me.SetCount1.Size = New System.Drawing.Size(124, 23)
        Me.SetCount1.TabIndex = 104
        Me.SetCount1.Text = "Set Counter Value"
        Me.SetCount1.UseVisualStyleBackColor = True
        '
        'ReadCounter1
        '
        Me.ReadCounter1.Location = New System.Drawing.Point(243, 51)
        Me.ReadCounter1.Name = "ReadCounter1"
        Me.ReadCounter1.Size = New System.Drawing.Size(96, 23)
        Me.ReadCounter1.TabIndex = 103
        Me.ReadCounter1.Text = "Read Counter"
        Me.ReadCounter1.UseVisualStyleBackColor = True
        '
        'ResetCounter1
        '
        Me.ResetCounter1.Location = New System.Drawing.Point(243, 22)
        Me.ResetCounter1.Name = "ResetCounter1"
        Me.ResetCounter1.Size = New System.Drawing.Size(96, 23)
        Me.ResetCounter1.TabIndex = 102
        Me.ResetCounter1.Text = "Reset Counter"
        Me.ResetCounter1.UseVisualStyleBackColor = True
        '
        'DecreaseCount1
        '
        Me.DecreaseCount1.Location = New System.Drawing.Point(11, 51)
        Me.DecreaseCount1.Name = "DecreaseCount1"
        Me.DecreaseCount1.Size = New System.Drawing.Size(96, 23)
        Me.DecreaseCount1.TabIndex = 92
        Me.DecreaseCount1.Text = "Decrease Count"
        Me.DecreaseCount1.UseVisualStyleBackColor = True
        '
        'IncreaseCount1
        '
        Me.IncreaseCount1.Location = New System.Drawing.Point(11, 22)
        Me.IncreaseCount1.Name = "IncreaseCount1"
        Me.IncreaseCount1.Size = New System.Drawing.Size(96, 23)
        Me.IncreaseCount1.TabIndex = 91
        Me.IncreaseCount1.Text = "Increase Count"
        Me.IncreaseCount1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Count2)
        Me.GroupBox1.Controls.Add(Me.SetCount2)
        Me.GroupBox1.Controls.Add(Me.ReadCounter2)
        Me.GroupBox1.Controls.Add(Me.ResetCounter2)
        Me.GroupBox1.Controls.Add(Me.DecreaseCount2)
        Me.GroupBox1.Controls.Add(Me.IncreaseCount2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 125)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 84)
        Me.GroupBox1.TabIndex = 139
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Number Counter 2"
        '
        'Count2
        '
        Me.Count2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count2.Location = New System.Drawing.Point(113, 19)
        Me.Count2.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Count2.Name = "Count2"
        Me.Count2.Size = New System.Drawing.Size(124, 26)
        Me.Count2.TabIndex = 106
        Me.Count2.Value = New Decimal(New Integer() {-1, 0, 0, 0})
        '
        'SetCount2
        '
        Me.SetCount2.Location = New System.Drawing.Point(113, 51)
        Me.SetCount2.Name = "SetCount2"
        Me.SetCount2.Size = New System.Drawing.Size(124, 23)
        Me.SetCount2.TabIndex = 104
        Me.SetCount2.Text = "Set Counter Value"
        Me.SetCount2.UseVisualStyleBackColor = True
        '
        'ReadCounter2
        '
        Me.ReadCounter2.Location = New System.Drawing.Point(243, 51)
        Me.ReadCounter2.Name = "ReadCounter2"
        Me.ReadCounter2.Size = New System.Drawing.Size(96, 23)
        Me.ReadCounter2.TabIndex = 103
        Me.ReadCounter2.Text = "Read Counter"
        Me.ReadCounter2.UseVisualStyleBackColor = True
        '
        'ResetCounter2
        '
        Me.ResetCounter2.Location = New System.Drawing.Point(243, 22)
        Me.ResetCounter2.Name = "ResetCounter2"
        Me.ResetCounter2.Size = New System.Drawing.Size(96, 23)
        Me.ResetCounter2.TabIndex = 102
        Me.ResetCounter2.Text = "Reset Counter"
        Me.ResetCounter2.UseVisualStyleBackColor = True
        '
        'DecreaseCount2
        '
        Me.DecreaseCount2.Location = New System.Drawing.Point(11, 51)
        Me.DecreaseCount2.Name = "DecreaseCount2"
        Me.DecreaseCount2.Size = New System.Drawing.Size(96, 23)
        Me.DecreaseCount2.TabIndex = 92
        Me.DecreaseCount2.Text = "Decrease Count"
        Me.DecreaseCount2.UseVisualStyleBackColor = True
        '
        'IncreaseCount2
        '
        Me.IncreaseCount2.Location = New System.Drawing.Point(11, 22)
        Me.IncreaseCount2.Name = "IncreaseCount2"
        Me.IncreaseCount2.Size = New System.Drawing.Size(96, 23)
        Me.IncreaseCount2.TabIndex = 91
        Me.IncreaseCount2.Text = "Increase Count"
        Me.IncreaseCount2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Count3)
        Me.GroupBox2.Controls.Add(Me.SetCount3)
        Me.GroupBox2.Controls.Add(Me.ReadCounter3)
        Me.GroupBox2.Controls.Add(Me.ResetCounter3)
        Me.GroupBox2.Controls.Add(Me.DecreaseCount3)
        Me.GroupBox2.Controls.Add(Me.IncreaseCount3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 84)
        Me.GroupBox2.TabIndex = 140
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Number Counter 3"
        '
        'Count3
        '
        Me.Count3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count3.Location = New System.Drawing.Point(113, 19)
        Me.Count3.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Count3.Name = "Count3"
        Me.Count3.Size = New System.Drawing.Size(124, 26)
        Me.Count3.TabIndex = 106
        Me.Count3.Value = New Decimal(New Integer() {-1, 0, 0, 0})
        '
        'SetCount3
        '
        Me.SetCount3.Location = New System.Drawing.Point(113, 51)
        Me.SetCount3.Name = "SetCount3"
        Me.SetCount3.Size = New System.Drawing.Size(124, 23)
        Me.SetCount3.TabIndex = 104
        Me.SetCount3.Text = "Set Counter Value"
        Me.SetCount3.UseVisualStyleBackColor = True
        '
        'ReadCounter3
        '
        Me.ReadCounter3.Location = New System.Drawing.Point(243, 51)
        Me.ReadCounter3.Name = "ReadCounter3"
        Me.ReadCounter3.Size = New System.Drawing.Size(96, 23)
        Me.ReadCounter3.TabIndex = 103
        Me.ReadCounter3.Text = "Read Counter"
        Me.ReadCounter3.UseVisualStyleBackColor = True
        '
        'ResetCounter3
        '
        Me.ResetCounter3.Location = New System.Drawing.Point(243, 22)
        Me.ResetCounter3.Name = "ResetCounter3"
        Me.ResetCounter3.Size = New System.Drawing.Size(96, 23)
        Me.ResetCounter3.TabIndex = 102
        Me.ResetCounter3.Text = "Reset Counter"
        Me.ResetCounter3.UseVisualStyleBackColor = True
        '
        'DecreaseCount3
        '
        Me.DecreaseCount3.Location = New System.Drawing.Point(11, 51)
        Me.DecreaseCount3.Name = "DecreaseCount3"
        Me.DecreaseCount3.Size = New System.Drawing.Size(96, 23)
        Me.DecreaseCount3.TabIndex = 92
        Me.DecreaseCount3.Text = "Decrease Count"
        Me.DecreaseCount3.UseVisualStyleBackColor = True
        '
        'IncreaseCount3
        '
        Me.IncreaseCount3.Location = New System.Drawing.Point(11, 22)
        Me.IncreaseCount3.Name = "IncreaseCount3"
        Me.IncreaseCount3.Size = New System.Drawing.Size(96, 23)
        Me.IncreaseCount3.TabIndex = 91
        Me.IncreaseCount3.Text = "Increase Count"
        Me.IncreaseCount3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Count4)
        Me.GroupBox3.Controls.Add(Me.SetCount4)
        Me.GroupBox3.Controls.Add(Me.ReadCounter4)
        Me.GroupBox3.Controls.Add(Me.ResetCounter4)
        Me.GroupBox3.Controls.Add(Me.DecreaseCount4)
        Me.GroupBox3.Controls.Add(Me.IncreaseCount4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 305)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(351, 84)
        Me.GroupBox3.TabIndex = 141
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Number Counter 4"
        '
        'Count4
        '
        Me.Count4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count4.Location = New System.Drawing.Point(113, 19)
        Me.Count4.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Count4.Name = "Count4"
        Me.Count4.Size = New System.Drawing.Size(124, 26)
        Me.Count4.TabIndex = 106
        Me.Count4.Value = New Decimal(New Integer() {-1, 0, 0, 0})
        '
        'SetCount4
        '
        Me.SetCount4.Location = New System.Drawing.Point(113, 51)
        Me.SetCount4.Name = "SetCount4"
        Me.SetCount4.Size = New System.Drawing.Size(124, 23)
        Me.SetCount4.TabIndex = 104
        Me.SetCount4.Text = "Set Counter Value"
        Me.SetCount4.UseVisualStyleBackColor = True
        '
        'ReadCounter4
        '
        Me.ReadCounter4.Location = New System.Drawing.Point(243, 51)
        Me.ReadCounter4.Name = "ReadCounter4"
        Me.ReadCounter4.Size = New System.Drawing.Size(96, 23)
        Me.ReadCounter4.TabIndex = 103
        Me.ReadCounter4.Text = "Read Counter"
        Me.ReadCounter4.UseVisualStyleBackColor = True
        '
        'ResetCounter4
        '
        Me.ResetCounter4.Location = New System.Drawing.Point(243, 22)
        Me.ResetCounter4.Name = "ResetCounter4"
        Me.ResetCounter4.Size = New System.Drawing.Size(96, 23)
        Me.ResetCounter4.TabIndex = 102
        Me.ResetCounter4.Text = "Reset Counter"
        Me.ResetCounter4.UseVisualStyleBackColor = True
        '
        'DecreaseCount4
        '
        Me.DecreaseCount4.Location = New System.Drawing.Point(11, 51)
        Me.DecreaseCount4.Name = "DecreaseCount4"
        Me.DecreaseCount4.Size = New System.Drawing.Size(96, 23)
        Me.DecreaseCount4.TabIndex = 92
        Me.DecreaseCount4.Text = "Decrease Count"
        Me.DecreaseCount4.UseVisualStyleBackColor = True
        '
        'IncreaseCount4
        '
        Me.IncreaseCount4.Location = New System.Drawing.Point(11, 22)
        Me.IncreaseCount4.Name = "IncreaseCount4"
        Me.IncreaseCount4.Size = New System.Drawing.Size(96, 23)
        Me.IncreaseCount4.TabIndex = 91
        Me.IncreaseCount4.Text = "Increase Count"
        Me.IncreaseCount4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtRecString)
        Me.GroupBox4.Controls.Add(Me.txtTransmitString)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 395)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(350, 80)
        Me.GroupBox4.TabIndex = 466
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Communications"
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
        Me.txtRecString.Size = New System.Drawing.Size(263, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(263, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'frmNumberCounters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 480)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.DetailView)
        Me.Controls.Add(Me.DataTable)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartAddress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNumberCounters"
        Me.Text = "32-Bit Number Counters"
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Count1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Count2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Count3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Count4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DetailView As CheckBox
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As DataGridViewTextBoxColumn
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents Refresh As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents ReadCounter1 As Button
    Friend WithEvents ResetCounter1 As Button
    Friend WithEvents DecreaseCount1 As Button
    Friend WithEvents IncreaseCount1 As Button
    Friend WithEvents SetCount1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SetCount2 As Button
    Friend WithEvents ReadCounter2 As Button
    Friend WithEvents ResetCounter2 As Button
    Friend WithEvents DecreaseCount2 As Button
    Friend WithEvents IncreaseCount2 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents SetCount3 As Button
    Friend WithEvents ReadCounter3 As Button
    Friend WithEvents ResetCounter3 As Button
    Friend WithEvents DecreaseCount3 As Button
    Friend WithEvents IncreaseCount3 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents SetCount4 As Button
    Friend WithEvents ReadCounter4 As Button
    Friend WithEvents ResetCounter4 As Button
    Friend WithEvents DecreaseCount4 As Button
    Friend WithEvents IncreaseCount4 As Button
    Friend WithEvents Count1 As NumericUpDown
    Friend WithEvents Count2 As NumericUpDown
    Friend WithEvents Count3 As NumericUpDown
    Friend WithEvents Count4 As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
End Class
