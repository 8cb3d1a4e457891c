<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMacros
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMacros))
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Line = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BytesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byte7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EDIT_Bytes = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Drivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Macro = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.NumericUpDown()
        Me.Reading = New System.Windows.Forms.Label()
        Me.SaveMacro = New System.Windows.Forms.Button()
        Me.TriggerMacro = New System.Windows.Forms.Button()
        Me.TriggerAllMacros = New System.Windows.Forms.Button()
        Me.CancelAllMacros = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TriggerMacroWord = New System.Windows.Forms.Button()
        Me.MacroD = New System.Windows.Forms.CheckedListBox()
        Me.MacroC = New System.Windows.Forms.CheckedListBox()
        Me.MacroB = New System.Windows.Forms.CheckedListBox()
        Me.MacroA = New System.Windows.Forms.CheckedListBox()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Macro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Line, Me.BytesColumn, Me.Byte1, Me.Byte2, Me.Byte3, Me.Byte4, Me.Byte5, Me.Byte6, Me.Byte7, Me.EDIT_Bytes, Me.Drivers})
        Me.DataTable.Location = New System.Drawing.Point(12, 71)
        Me.DataTable.Name = "DataTable"
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataTable.Size = New System.Drawing.Size(673, 200)
        Me.DataTable.TabIndex = 21
        '
        'Line
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Line.DefaultCellStyle = DataGridViewCellStyle1
        Me.Line.FillWeight = 60.0!
        Me.Line.Frozen = True
        Me.Line.HeaderText = "Line"
        Me.Line.Name = "Line"
        Me.Line.Width = 60
        '
        'BytesColumn
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.BytesColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.BytesColumn.FillWeight = 55.0!
        Me.BytesColumn.Frozen = True
        Me.BytesColumn.HeaderText = "Bytes"
        Me.BytesColumn.Name = "BytesColumn"
        Me.BytesColumn.Width = 55
        '
        'Byte1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Byte1.FillWeight = 65.0!
        Me.Byte1.Frozen = True
        Me.Byte1.HeaderText = "Byte 1"
        Me.Byte1.Name = "Byte1"
        Me.Byte1.Width = 65
        '
        'Byte2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Byte2.FillWeight = 65.0!
        Me.Byte2.Frozen = True
        Me.Byte2.HeaderText = "Byte 2"
        Me.Byte2.Name = "Byte2"
        Me.Byte2.Width = 65
        '
        'Byte3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Byte3.FillWeight = 65.0!
        Me.Byte3.Frozen = True
        Me.Byte3.HeaderText = "Byte 3"
        Me.Byte3.Name = "Byte3"
        Me.Byte3.Width = 65
        '
        'Byte4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Byte4.FillWeight = 65.0!
        Me.Byte4.Frozen = True
        Me.Byte4.HeaderText = "Byte 4"
        Me.Byte4.Name = "Byte4"
        Me.Byte4.Width = 65
        '
        'Byte5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Byte5.FillWeight = 65.0!
        Me.Byte5.Frozen = True
        Me.Byte5.HeaderText = "Byte 5"
        Me.Byte5.Name = "Byte5"
        Me.Byte5.Width = 65
        '
        'Byte6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte6.DefaultCellStyle = DataGridViewCellStyle8
        Me.Byte6.FillWeight = 65.0!
        Me.Byte6.Frozen = True
        Me.Byte6.HeaderText = "Byte 6"
        Me.Byte6.Name = "Byte6"
        Me.Byte6.Width = 65
        '
        'Byte7
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Byte7.DefaultCellStyle = DataGridViewCellStyle9
        Me.Byte7.FillWeight = 65.0!
        Me.Byte7.Frozen = True
        Me.Byte7.HeaderText = "Byte 7"
        Me.Byte7.Name = "Byte7"
        Me.Byte7.Width = 65
        '
        'EDIT_Bytes
        '
        Me.EDIT_Bytes.HeaderText = "EDIT"
        Me.EDIT_Bytes.Name = "EDIT_Bytes"
        Me.EDIT_Bytes.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EDIT_Bytes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Drivers
        '
        Me.Drivers.FillWeight = 300.0!
        Me.Drivers.HeaderText = "Description"
        Me.Drivers.Name = "Drivers"
        Me.Drivers.Width = 300
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Macro:"
        '
        'Macro
        '
        Me.Macro.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Macro.Location = New System.Drawing.Point(12, 27)
        Me.Macro.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Macro.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Macro.Name = "Macro"
        Me.Macro.Size = New System.Drawing.Size(97, 38)
        Me.Macro.TabIndex = 33
        Me.Macro.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(115, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Address:"
        '
        'StartAddress
        '
        Me.StartAddress.Enabled = False
        Me.StartAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartAddress.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.StartAddress.Location = New System.Drawing.Point(115, 27)
        Me.StartAddress.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.StartAddress.Minimum = New Decimal(New Integer() {1552, 0, 0, 0})
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(97, 38)
        Me.StartAddress.TabIndex = 35
        Me.StartAddress.Value = New Decimal(New Integer() {1552, 0, 0, 0})
        '
        'Reading
        '
        Me.Reading.AutoSize = True
        Me.Reading.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reading.Location = New System.Drawing.Point(218, 27)
        Me.Reading.Name = "Reading"
        Me.Reading.Size = New System.Drawing.Size(213, 39)
        Me.Reading.TabIndex = 37
        Me.Reading.Text = "Reading 1/4"
        '
        'SaveMacro
        '
        Me.SaveMacro.Location = New System.Drawing.Point(518, 15)
        Me.SaveMacro.Name = "SaveMacro"
        Me.SaveMacro.Size = New System.Drawing.Size(168, 50)
        Me.SaveMacro.TabIndex = 38
        Me.SaveMacro.Text = "Save Macro"
        Me.SaveMacro.UseVisualStyleBackColor = True
        '
        'TriggerMacro
        '
        Me.TriggerMacro.Location = New System.Drawing.Point(12, 277)
        Me.TriggerMacro.Name = "TriggerMacro"
        Me.TriggerMacro.Size = New System.Drawing.Size(168, 50)
        Me.TriggerMacro.TabIndex = 39
        Me.TriggerMacro.Text = "Trigger Macro Shown Above"
        Me.TriggerMacro.UseVisualStyleBackColor = True
        '
        'TriggerAllMacros
        '
        Me.TriggerAllMacros.Location = New System.Drawing.Point(186, 277)
        Me.TriggerAllMacros.Name = "TriggerAllMacros"
        Me.TriggerAllMacros.Size = New System.Drawing.Size(112, 50)
        Me.TriggerAllMacros.TabIndex = 40
        Me.TriggerAllMacros.Text = "Trigger All Macros"
        Me.TriggerAllMacros.UseVisualStyleBackColor = True
        '
        'CancelAllMacros
        '
        Me.CancelAllMacros.Location = New System.Drawing.Point(304, 277)
        Me.CancelAllMacros.Name = "CancelAllMacros"
        Me.CancelAllMacros.Size = New System.Drawing.Size(112, 50)
        Me.CancelAllMacros.TabIndex = 41
        Me.CancelAllMacros.Text = "Cancel All Macros"
        Me.CancelAllMacros.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TriggerMacroWord)
        Me.GroupBox1.Controls.Add(Me.MacroD)
        Me.GroupBox1.Controls.Add(Me.MacroC)
        Me.GroupBox1.Controls.Add(Me.MacroB)
        Me.GroupBox1.Controls.Add(Me.MacroA)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 333)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(674, 93)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trigger Macro Word"
        '
        'TriggerMacroWord
        '
        Me.TriggerMacroWord.Location = New System.Drawing.Point(510, 33)
        Me.TriggerMacroWord.Name = "TriggerMacroWord"
        Me.TriggerMacroWord.Size = New System.Drawing.Size(158, 50)
        Me.TriggerMacroWord.TabIndex = 43
        Me.TriggerMacroWord.Text = "Trigger Selected Macros"
        Me.TriggerMacroWord.UseVisualStyleBackColor = True
        '
        'MacroD
        '
        Me.MacroD.FormattingEnabled = True
        Me.MacroD.Items.AddRange(New Object() {"Trigger Macro 13", "Trigger Macro 14", "Trigger Macro 15", "Trigger Macro 16"})
        Me.MacroD.Location = New System.Drawing.Point(384, 19)
        Me.MacroD.Name = "MacroD"
        Me.MacroD.Size = New System.Drawing.Size(120, 64)
        Me.MacroD.TabIndex = 3
        '
        'MacroC
        '
        Me.MacroC.FormattingEnabled = True
        Me.MacroC.Items.AddRange(New Object() {"Trigger Macro 9", "Trigger Macro 10", "Trigger Macro 11", "Trigger Macro 12"})
        Me.MacroC.Location = New System.Drawing.Point(258, 19)
        Me.MacroC.Name = "MacroC"
        Me.MacroC.Size = New System.Drawing.Size(120, 64)
        Me.MacroC.TabIndex = 2
        '
        'MacroB
        '
        Me.MacroB.FormattingEnabled = True
        Me.MacroB.Items.AddRange(New Object() {"Trigger Macro 5", "Trigger Macro 6", "Trigger Macro 7", "Trigger Macro 8"})
        Me.MacroB.Location = New System.Drawing.Point(132, 19)
        Me.MacroB.Name = "MacroB"
        Me.MacroB.Size = New System.Drawing.Size(120, 64)
        Me.MacroB.TabIndex = 1
        '
        'MacroA
        '
        Me.MacroA.FormattingEnabled = True
        Me.MacroA.Items.AddRange(New Object() {"Trigger Macro 1", "Trigger Macro 2", "Trigger Macro 3", "Trigger Macro 4"})
        Me.MacroA.Location = New System.Drawing.Point(6, 19)
        Me.MacroA.Name = "MacroA"
        Me.MacroA.Size = New System.Drawing.Size(120, 64)
        Me.MacroA.TabIndex = 0
        '
        'frmMacros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 429)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CancelAllMacros)
        Me.Controls.Add(Me.TriggerAllMacros)
        Me.Controls.Add(Me.TriggerMacro)
        Me.Controls.Add(Me.SaveMacro)
        Me.Controls.Add(Me.Reading)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Macro)
        Me.Controls.Add(Me.DataTable)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMacros"
        Me.Text = "Macros"
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Macro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents Macro As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents StartAddress As NumericUpDown
    Friend WithEvents Reading As Label
    Friend WithEvents Line As DataGridViewTextBoxColumn
    Friend WithEvents BytesColumn As DataGridViewTextBoxColumn
    Friend WithEvents Byte1 As DataGridViewTextBoxColumn
    Friend WithEvents Byte2 As DataGridViewTextBoxColumn
    Friend WithEvents Byte3 As DataGridViewTextBoxColumn
    Friend WithEvents Byte4 As DataGridViewTextBoxColumn
    Friend WithEvents Byte5 As DataGridViewTextBoxColumn
    Friend WithEvents Byte6 As DataGridViewTextBoxColumn
    Friend WithEvents Byte7 As DataGridViewTextBoxColumn
    Friend WithEvents EDIT_Bytes As DataGridViewButtonColumn
    Friend WithEvents Drivers As DataGridViewTextBoxColumn
    Friend WithEvents SaveMacro As Button
    Friend WithEvents TriggerMacro As Button
    Friend WithEvents TriggerAllMacros As Button
    Friend WithEvents CancelAllMacros As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents MacroB As CheckedListBox
    Friend WithEvents MacroA As CheckedListBox
    Friend WithEvents TriggerMacroWord As Button
    Friend WithEvents MacroD As CheckedListBox
    Friend WithEvents MacroC As CheckedListBox
End Class
