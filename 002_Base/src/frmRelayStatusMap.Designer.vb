<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelayStatusMap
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ErrorFlags = New System.Windows.Forms.Button()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChangePort = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClearErrors = New System.Windows.Forms.Button()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangePort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorFlags
        '
        Me.ErrorFlags.Location = New System.Drawing.Point(322, 9)
        Me.ErrorFlags.Name = "ErrorFlags"
        Me.ErrorFlags.Size = New System.Drawing.Size(120, 23)
        Me.ErrorFlags.TabIndex = 30
        Me.ErrorFlags.Text = "Error Flags"
        Me.ErrorFlags.UseVisualStyleBackColor = True
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(322, 40)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(246, 23)
        Me.Refresh.TabIndex = 28
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Address:"
        '
        'StartAddress
        '
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(115, 25)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 22
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Binary, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(12, 69)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(557, 376)
        Me.DataTable.TabIndex = 20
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Binary.DefaultCellStyle = DataGridViewCellStyle4
        Me.Binary.FillWeight = 70.0!
        Me.Binary.Frozen = True
        Me.Binary.HeaderText = "Binary"
        Me.Binary.Name = "Binary"
        Me.Binary.Width = 70
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'ChangePort
        '
        Me.ChangePort.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePort.Location = New System.Drawing.Point(12, 25)
        Me.ChangePort.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.ChangePort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ChangePort.Name = "ChangePort"
        Me.ChangePort.Size = New System.Drawing.Size(97, 38)
        Me.ChangePort.TabIndex = 31
        Me.ChangePort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Port:"
        '
        'ClearErrors
        '
        Me.ClearErrors.Location = New System.Drawing.Point(448, 9)
        Me.ClearErrors.Name = "ClearErrors"
        Me.ClearErrors.Size = New System.Drawing.Size(120, 23)
        Me.ClearErrors.TabIndex = 33
        Me.ClearErrors.Text = "Clear Errors"
        Me.ClearErrors.UseVisualStyleBackColor = True
        '
        'frmRelayStatusMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 456)
        Me.Controls.Add(Me.ClearErrors)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChangePort)
        Me.Controls.Add(Me.ErrorFlags)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.DataTable)
        Me.Name = "frmRelayStatusMap"
        Me.Text = "Relay Status Map"
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangePort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorFlags As Button
    Friend WithEvents Refresh As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents ChangePort As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As DataGridViewTextBoxColumn
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Binary As DataGridViewTextBoxColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents ClearErrors As Button
End Class
