<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBitTriggerConfiguration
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBitTriggerConfiguration))
        Me.SaveBitTrigger = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SetLimiter = New System.Windows.Forms.NumericUpDown()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EditSettings = New System.Windows.Forms.GroupBox()
        Me.TestMacro = New System.Windows.Forms.Button()
        Me.MacroSelection = New System.Windows.Forms.NumericUpDown()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Ok = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SetLimiter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditSettings.SuspendLayout()
        CType(Me.MacroSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveBitTrigger
        '
        Me.SaveBitTrigger.Location = New System.Drawing.Point(386, 693)
        Me.SaveBitTrigger.Name = "SaveBitTrigger"
        Me.SaveBitTrigger.Size = New System.Drawing.Size(175, 23)
        Me.SaveBitTrigger.TabIndex = 126
        Me.SaveBitTrigger.Text = "Save Bit Trigger"
        Me.SaveBitTrigger.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SetLimiter)
        Me.GroupBox4.Controls.Add(Me.StartAddress)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(262, 83)
        Me.GroupBox4.TabIndex = 123
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select a Bit Trigger to Edit"
        '
        'SetLimiter
        '
        Me.SetLimiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetLimiter.Location = New System.Drawing.Point(19, 29)
        Me.SetLimiter.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.SetLimiter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SetLimiter.Name = "SetLimiter"
        Me.SetLimiter.Size = New System.Drawing.Size(97, 38)
        Me.SetLimiter.TabIndex = 39
        Me.SetLimiter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StartAddress
        '
        Me.StartAddress.Enabled = False
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(151, 29)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 119
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(148, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Address"
        '
        'Refresh
        '
        Me.Refresh.Location = New System.Drawing.Point(12, 693)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(172, 23)
        Me.Refresh.TabIndex = 121
        Me.Refresh.Text = "Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        Me.Refresh.Visible = False
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.HexColumn, Me.Data, Me.Edit, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(12, 101)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(549, 586)
        Me.DataTable.TabIndex = 118
        '
        'Address
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle2
        Me.Address.FillWeight = 70.0!
        Me.Address.Frozen = True
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.Width = 70
        '
        'HexColumn
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HexColumn.DefaultCellStyle = DataGridViewCellStyle6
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
        'Edit
        '
        Me.Edit.FillWeight = 50.0!
        Me.Edit.Frozen = True
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.Width = 50
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.Frozen = True
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'Timer1
        '
        '
        'EditSettings
        '
        Me.EditSettings.BackColor = System.Drawing.SystemColors.Control
        Me.EditSettings.Controls.Add(Me.TestMacro)
        Me.EditSettings.Controls.Add(Me.MacroSelection)
        Me.EditSettings.Location = New System.Drawing.Point(34, 32)
        Me.EditSettings.Name = "EditSettings"
        Me.EditSettings.Size = New System.Drawing.Size(310, 101)
        Me.EditSettings.TabIndex = 127
        Me.EditSettings.TabStop = False
        Me.EditSettings.Text = "Select a Macro to Trigger"
        '
        'TestMacro
        '
        Me.TestMacro.Location = New System.Drawing.Point(170, 38)
        Me.TestMacro.Name = "TestMacro"
        Me.TestMacro.Size = New System.Drawing.Size(112, 38)
        Me.TestMacro.TabIndex = 42
        Me.TestMacro.Text = "Test Macro"
        Me.TestMacro.UseVisualStyleBackColor = True
        '
        'MacroSelection
        '
        Me.MacroSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroSelection.Location = New System.Drawing.Point(23, 38)
        Me.MacroSelection.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.MacroSelection.Name = "MacroSelection"
        Me.MacroSelection.Size = New System.Drawing.Size(112, 38)
        Me.MacroSelection.TabIndex = 39
        Me.MacroSelection.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(34, 152)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(112, 31)
        Me.Cancel.TabIndex = 41
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Ok
        '
        Me.Ok.Location = New System.Drawing.Point(232, 152)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(112, 31)
        Me.Ok.TabIndex = 40
        Me.Ok.Text = "OK"
        Me.Ok.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.EditSettings)
        Me.Panel1.Controls.Add(Me.Ok)
        Me.Panel1.Controls.Add(Me.Cancel)
        Me.Panel1.Location = New System.Drawing.Point(89, 279)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 205)
        Me.Panel1.TabIndex = 128
        Me.Panel1.Visible = False
        '
        'frmBitTriggerConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 725)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SaveBitTrigger)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.DataTable)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBitTriggerConfiguration"
        Me.Text = "Bit-Trigger Configuration for Digital Inputs"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SetLimiter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditSettings.ResumeLayout(False)
        CType(Me.MacroSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveBitTrigger As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SetLimiter As NumericUpDown
    Friend WithEvents Refresh As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents HexColumn As DataGridViewTextBoxColumn
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Edit As DataGridViewButtonColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents EditSettings As GroupBox
    Friend WithEvents TestMacro As Button
    Friend WithEvents Cancel As Button
    Friend WithEvents Ok As Button
    Friend WithEvents MacroSelection As NumericUpDown
    Friend WithEvents Panel1 As Panel
End Class
