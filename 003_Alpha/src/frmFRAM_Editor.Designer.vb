<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFRAM_Editor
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFRAM_Editor))
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Random = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RelayRequest = New System.Windows.Forms.Button()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.RelayActual = New System.Windows.Forms.Button()
        Me.RelayRecord = New System.Windows.Forms.Button()
        Me.RelayAddress = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RelayAddress2 = New System.Windows.Forms.Button()
        Me.RelayRecord2 = New System.Windows.Forms.Button()
        Me.RelayActual2 = New System.Windows.Forms.Button()
        Me.StartAddress2 = New System.Windows.Forms.NumericUpDown()
        Me.RelayRequest2 = New System.Windows.Forms.Button()
        Me.DataTable2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.FillRandom = New System.Windows.Forms.Button()
        Me.ErrorFlags = New System.Windows.Forms.Button()
        Me.ErrorFlags2 = New System.Windows.Forms.Button()
        Me.ClearErrors = New System.Windows.Forms.Button()
        Me.Refill = New System.Windows.Forms.CheckBox()
        Me.ClearSector = New System.Windows.Forms.Button()
        Me.RelayPowerUpStatus = New System.Windows.Forms.Button()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Binary, Me.Edit, Me.Drivers, Me.Random})
        Me.DataTable.Location = New System.Drawing.Point(12, 67)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(664, 376)
        Me.DataTable.TabIndex = 1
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
        'Binary
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Binary.DefaultCellStyle = DataGridViewCellStyle8
        Me.Binary.FillWeight = 70.0!
        Me.Binary.Frozen = True
        Me.Binary.HeaderText = "Binary"
        Me.Binary.Name = "Binary"
        Me.Binary.Width = 70
        '
        'Edit
        '
        Me.Edit.FillWeight = 55.0!
        Me.Edit.Frozen = True
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Edit.Text = "Edit"
        Me.Edit.UseColumnTextForButtonValue = True
        Me.Edit.Width = 55
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'Random
        '
        Me.Random.FillWeight = 55.0!
        Me.Random.Frozen = True
        Me.Random.HeaderText = "Random"
        Me.Random.Name = "Random"
        Me.Random.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Random.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Random.Text = "Random"
        Me.Random.UseColumnTextForButtonValue = True
        Me.Random.Width = 55
        '
        'RelayRequest
        '
        Me.RelayRequest.Location = New System.Drawing.Point(115, 9)
        Me.RelayRequest.Name = "RelayRequest"
        Me.RelayRequest.Size = New System.Drawing.Size(120, 23)
        Me.RelayRequest.TabIndex = 2
        Me.RelayRequest.Text = "Relay Request"
        Me.RelayRequest.UseVisualStyleBackColor = True
        '
        'StartAddress
        '
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(12, 23)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 3
        '
        'RelayActual
        '
        Me.RelayActual.Location = New System.Drawing.Point(115, 38)
        Me.RelayActual.Name = "RelayActual"
        Me.RelayActual.Size = New System.Drawing.Size(120, 23)
        Me.RelayActual.TabIndex = 4
        Me.RelayActual.Text = "Relay Actual"
        Me.RelayActual.UseVisualStyleBackColor = True
        '
        'RelayRecord
        '
        Me.RelayRecord.Location = New System.Drawing.Point(241, 9)
        Me.RelayRecord.Name = "RelayRecord"
        Me.RelayRecord.Size = New System.Drawing.Size(120, 23)
        Me.RelayRecord.TabIndex = 5
        Me.RelayRecord.Text = "Relay Record"
        Me.RelayRecord.UseVisualStyleBackColor = True
        '
        'RelayAddress
        '
        Me.RelayAddress.Location = New System.Drawing.Point(241, 38)
        Me.RelayAddress.Name = "RelayAddress"
        Me.RelayAddress.Size = New System.Drawing.Size(120, 23)
        Me.RelayAddress.TabIndex = 6
        Me.RelayAddress.Text = "Relay Address"
        Me.RelayAddress.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(556, 35)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(120, 23)
        Me.Save.TabIndex = 7
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Address:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(692, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Address:"
        '
        'RelayAddress2
        '
        Me.RelayAddress2.Location = New System.Drawing.Point(921, 38)
        Me.RelayAddress2.Name = "RelayAddress2"
        Me.RelayAddress2.Size = New System.Drawing.Size(120, 23)
        Me.RelayAddress2.TabIndex = 14
        Me.RelayAddress2.Text = "Relay Address"
        Me.RelayAddress2.UseVisualStyleBackColor = True
        '
        'RelayRecord2
        '
        Me.RelayRecord2.Location = New System.Drawing.Point(921, 9)
        Me.RelayRecord2.Name = "RelayRecord2"
        Me.RelayRecord2.Size = New System.Drawing.Size(120, 23)
        Me.RelayRecord2.TabIndex = 13
        Me.RelayRecord2.Text = "Relay Record"
        Me.RelayRecord2.UseVisualStyleBackColor = True
        '
        'RelayActual2
        '
        Me.RelayActual2.Location = New System.Drawing.Point(795, 38)
        Me.RelayActual2.Name = "RelayActual2"
        Me.RelayActual2.Size = New System.Drawing.Size(120, 23)
        Me.RelayActual2.TabIndex = 12
        Me.RelayActual2.Text = "Relay Actual"
        Me.RelayActual2.UseVisualStyleBackColor = True
        '
        'StartAddress2
        '
        Me.StartAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress2.Location = New System.Drawing.Point(692, 23)
        Me.StartAddress2.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress2.Name = "StartAddress2"
        Me.StartAddress2.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress2.TabIndex = 11
        Me.StartAddress2.Value = New Decimal(New Integer() {768, 0, 0, 0})
        '
        'RelayRequest2
        '
        Me.RelayRequest2.Location = New System.Drawing.Point(795, 9)
        Me.RelayRequest2.Name = "RelayRequest2"
        Me.RelayRequest2.Size = New System.Drawing.Size(120, 23)
        Me.RelayRequest2.TabIndex = 10
        Me.RelayRequest2.Text = "Relay Request"
        Me.RelayRequest2.UseVisualStyleBackColor = True
        '
        'DataTable2
        '
        Me.DataTable2.AllowUserToAddRows = False
        Me.DataTable2.AllowUserToResizeColumns = False
        Me.DataTable2.AllowUserToResizeRows = False
        Me.DataTable2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataTable2.Location = New System.Drawing.Point(692, 67)
        Me.DataTable2.Name = "DataTable2"
        Me.DataTable2.RowHeadersVisible = False
        Me.DataTable2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable2.Size = New System.Drawing.Size(559, 376)
        Me.DataTable2.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.FillWeight = 55.0!
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Hex"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn4.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Binary"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 300
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(556, 4)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(120, 23)
        Me.Refresh.TabIndex = 17
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'FillRandom
        '
        Me.FillRandom.Location = New System.Drawing.Point(430, 4)
        Me.FillRandom.Name = "FillRandom"
        Me.FillRandom.Size = New System.Drawing.Size(120, 23)
        Me.FillRandom.TabIndex = 18
        Me.FillRandom.Text = "Fill Random Data"
        Me.FillRandom.UseVisualStyleBackColor = True
        '
        'ErrorFlags
        '
        Me.ErrorFlags.Location = New System.Drawing.Point(367, 38)
        Me.ErrorFlags.Name = "ErrorFlags"
        Me.ErrorFlags.Size = New System.Drawing.Size(120, 23)
        Me.ErrorFlags.TabIndex = 19
        Me.ErrorFlags.Text = "Error Flags"
        Me.ErrorFlags.UseVisualStyleBackColor = True
        '
        'ErrorFlags2
        '
        Me.ErrorFlags2.Location = New System.Drawing.Point(1047, 38)
        Me.ErrorFlags2.Name = "ErrorFlags2"
        Me.ErrorFlags2.Size = New System.Drawing.Size(120, 23)
        Me.ErrorFlags2.TabIndex = 20
        Me.ErrorFlags2.Text = "Error Flags"
        Me.ErrorFlags2.UseVisualStyleBackColor = True
        '
        'ClearErrors
        '
        Me.ClearErrors.Location = New System.Drawing.Point(1047, 9)
        Me.ClearErrors.Name = "ClearErrors"
        Me.ClearErrors.Size = New System.Drawing.Size(120, 23)
        Me.ClearErrors.TabIndex = 21
        Me.ClearErrors.Text = "Clear Errors"
        Me.ClearErrors.UseVisualStyleBackColor = True
        '
        'Refill
        '
        Me.Refill.AutoSize = True
        Me.Refill.Location = New System.Drawing.Point(1173, 23)
        Me.Refill.Name = "Refill"
        Me.Refill.Size = New System.Drawing.Size(49, 17)
        Me.Refill.TabIndex = 22
        Me.Refill.Text = "Refill"
        Me.Refill.UseVisualStyleBackColor = True
        '
        'ClearSector
        '
        Me.ClearSector.Location = New System.Drawing.Point(12, 458)
        Me.ClearSector.Name = "ClearSector"
        Me.ClearSector.Size = New System.Drawing.Size(120, 23)
        Me.ClearSector.TabIndex = 23
        Me.ClearSector.Text = "Clear Sector"
        Me.ClearSector.UseVisualStyleBackColor = True
        '
        'RelayPowerUpStatus
        '
        Me.RelayPowerUpStatus.Location = New System.Drawing.Point(692, 449)
        Me.RelayPowerUpStatus.Name = "RelayPowerUpStatus"
        Me.RelayPowerUpStatus.Size = New System.Drawing.Size(156, 23)
        Me.RelayPowerUpStatus.TabIndex = 24
        Me.RelayPowerUpStatus.Text = "Relay Power-Up Status"
        Me.RelayPowerUpStatus.UseVisualStyleBackColor = True
        '
        'frmFRAM_Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1263, 493)
        Me.Controls.Add(Me.RelayPowerUpStatus)
        Me.Controls.Add(Me.ClearSector)
        Me.Controls.Add(Me.Refill)
        Me.Controls.Add(Me.ClearErrors)
        Me.Controls.Add(Me.ErrorFlags2)
        Me.Controls.Add(Me.ErrorFlags)
        Me.Controls.Add(Me.FillRandom)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RelayAddress2)
        Me.Controls.Add(Me.RelayRecord2)
        Me.Controls.Add(Me.RelayActual2)
        Me.Controls.Add(Me.StartAddress2)
        Me.Controls.Add(Me.RelayRequest2)
        Me.Controls.Add(Me.DataTable2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.RelayAddress)
        Me.Controls.Add(Me.RelayRecord)
        Me.Controls.Add(Me.RelayActual)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.RelayRequest)
        Me.Controls.Add(Me.DataTable)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFRAM_Editor"
        Me.Text = "FRAM Memory Map"
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataTable As System.Windows.Forms.DataGridView
    Friend WithEvents RelayRequest As System.Windows.Forms.Button
    Friend WithEvents StartAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents RelayActual As System.Windows.Forms.Button
    Friend WithEvents RelayRecord As System.Windows.Forms.Button
    Friend WithEvents RelayAddress As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RelayAddress2 As System.Windows.Forms.Button
    Friend WithEvents RelayRecord2 As System.Windows.Forms.Button
    Friend WithEvents RelayActual2 As System.Windows.Forms.Button
    Friend WithEvents StartAddress2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RelayRequest2 As System.Windows.Forms.Button
    Friend WithEvents DataTable2 As System.Windows.Forms.DataGridView
    Friend WithEvents Refresh As System.Windows.Forms.Button
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Drivers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Random As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillRandom As System.Windows.Forms.Button
    Friend WithEvents ErrorFlags As System.Windows.Forms.Button
    Friend WithEvents ErrorFlags2 As System.Windows.Forms.Button
    Friend WithEvents ClearErrors As System.Windows.Forms.Button
    Friend WithEvents Refill As System.Windows.Forms.CheckBox
    Friend WithEvents ClearSector As Button
    Friend WithEvents RelayPowerUpStatus As System.Windows.Forms.Button
End Class
