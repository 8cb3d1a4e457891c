<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProXRRelayStatusMapStandard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Dat2 = New System.Windows.Forms.TextBox()
        Me.StartBank = New System.Windows.Forms.HScrollBar()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Bank1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnReadSlow = New System.Windows.Forms.Button()
        Me.btnReadFast = New System.Windows.Forms.Button()
        Me.Store = New System.Windows.Forms.Button()
        Me.btnReadPowerupStatus = New System.Windows.Forms.Button()
        Me.btnReadPowerupStatusFast = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TX = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Dat2)
        Me.GroupBox2.Controls.Add(Me.StartBank)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 52)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "What is the Beginning Bank Number?"
        '
        'Dat2
        '
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(229, 13)
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(73, 26)
        Me.Dat2.TabIndex = 51
        Me.Dat2.Text = "0"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StartBank
        '
        Me.StartBank.Enabled = False
        Me.StartBank.LargeChange = 1
        Me.StartBank.Location = New System.Drawing.Point(14, 16)
        Me.StartBank.Maximum = 512
        Me.StartBank.Name = "StartBank"
        Me.StartBank.Size = New System.Drawing.Size(209, 24)
        Me.StartBank.TabIndex = 0
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToDeleteRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bank1, Me.Dec1, Me.Binary1, Me.Bank2, Me.Dec2, Me.Binary2, Me.Bank3, Me.Dec3, Me.Binary3, Me.Bank4, Me.Dec4, Me.Binary4})
        Me.DataTable.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataTable.Location = New System.Drawing.Point(17, 19)
        Me.DataTable.MultiSelect = False
        Me.DataTable.Name = "DataTable"
        Me.DataTable.ReadOnly = True
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.RowHeadersWidth = 100
        Me.DataTable.RowTemplate.Height = 17
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataTable.ShowCellErrors = False
        Me.DataTable.ShowCellToolTips = False
        Me.DataTable.ShowEditingIcon = False
        Me.DataTable.ShowRowErrors = False
        Me.DataTable.Size = New System.Drawing.Size(703, 569)
        Me.DataTable.TabIndex = 156
        '
        'Bank1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Bank1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Bank1.FillWeight = 35.0!
        Me.Bank1.HeaderText = "Bank"
        Me.Bank1.Name = "Bank1"
        Me.Bank1.ReadOnly = True
        Me.Bank1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Bank1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank1.Width = 35
        '
        'Dec1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dec1.FillWeight = 40.0!
        Me.Dec1.HeaderText = "Dec"
        Me.Dec1.Name = "Dec1"
        Me.Dec1.ReadOnly = True
        Me.Dec1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec1.Width = 40
        '
        'Binary1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Binary1.HeaderText = "Binary"
        Me.Binary1.Name = "Binary1"
        Me.Binary1.ReadOnly = True
        Me.Binary1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Bank2.FillWeight = 35.0!
        Me.Bank2.HeaderText = "Bank"
        Me.Bank2.Name = "Bank2"
        Me.Bank2.ReadOnly = True
        Me.Bank2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank2.Width = 35
        '
        'Dec2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Dec2.FillWeight = 40.0!
        Me.Dec2.HeaderText = "Dec"
        Me.Dec2.Name = "Dec2"
        Me.Dec2.ReadOnly = True
        Me.Dec2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec2.Width = 40
        '
        'Binary2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Binary2.HeaderText = "Binary"
        Me.Binary2.Name = "Binary2"
        Me.Binary2.ReadOnly = True
        Me.Binary2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Bank3.FillWeight = 35.0!
        Me.Bank3.HeaderText = "Bank"
        Me.Bank3.Name = "Bank3"
        Me.Bank3.ReadOnly = True
        Me.Bank3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank3.Width = 35
        '
        'Dec3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Dec3.FillWeight = 40.0!
        Me.Dec3.HeaderText = "Dec"
        Me.Dec3.Name = "Dec3"
        Me.Dec3.ReadOnly = True
        Me.Dec3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec3.Width = 40
        '
        'Binary3
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary3.DefaultCellStyle = DataGridViewCellStyle9
        Me.Binary3.HeaderText = "Binary"
        Me.Binary3.Name = "Binary3"
        Me.Binary3.ReadOnly = True
        Me.Binary3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank4
        '
        Me.Bank4.FillWeight = 35.0!
        Me.Bank4.HeaderText = "Bank"
        Me.Bank4.Name = "Bank4"
        Me.Bank4.ReadOnly = True
        Me.Bank4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank4.Width = 35
        '
        'Dec4
        '
        Me.Dec4.FillWeight = 40.0!
        Me.Dec4.HeaderText = "Dec"
        Me.Dec4.Name = "Dec4"
        Me.Dec4.ReadOnly = True
        Me.Dec4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec4.Width = 40
        '
        'Binary4
        '
        Me.Binary4.HeaderText = "Binary"
        Me.Binary4.Name = "Binary4"
        Me.Binary4.ReadOnly = True
        Me.Binary4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnReadSlow
        '
        Me.btnReadSlow.Location = New System.Drawing.Point(17, 594)
        Me.btnReadSlow.Name = "btnReadSlow"
        Me.btnReadSlow.Size = New System.Drawing.Size(344, 23)
        Me.btnReadSlow.TabIndex = 110
        Me.btnReadSlow.Text = "Read Status of Each Relay Bank (SLOW)"
        Me.btnReadSlow.UseVisualStyleBackColor = True
        '
        'btnReadFast
        '
        Me.btnReadFast.Location = New System.Drawing.Point(382, 594)
        Me.btnReadFast.Name = "btnReadFast"
        Me.btnReadFast.Size = New System.Drawing.Size(338, 23)
        Me.btnReadFast.TabIndex = 260
        Me.btnReadFast.Text = "Read Status of All Relay Banks (FAST)"
        Me.btnReadFast.UseVisualStyleBackColor = True
        '
        'Store
        '
        Me.Store.Location = New System.Drawing.Point(566, 18)
        Me.Store.Name = "Store"
        Me.Store.Size = New System.Drawing.Size(179, 46)
        Me.Store.TabIndex = 261
        Me.Store.Text = "Store the Current State of Relays as Power-Up Default State"
        Me.Store.UseVisualStyleBackColor = True
        '
        'btnReadPowerupStatus
        '
        Me.btnReadPowerupStatus.Location = New System.Drawing.Point(17, 623)
        Me.btnReadPowerupStatus.Name = "btnReadPowerupStatus"
        Me.btnReadPowerupStatus.Size = New System.Drawing.Size(344, 23)
        Me.btnReadPowerupStatus.TabIndex = 262
        Me.btnReadPowerupStatus.Text = "Read the Power-Up Status of Each Relay Bank (SLOW)"
        Me.btnReadPowerupStatus.UseVisualStyleBackColor = True
        '
        'btnReadPowerupStatusFast
        '
        Me.btnReadPowerupStatusFast.Location = New System.Drawing.Point(382, 623)
        Me.btnReadPowerupStatusFast.Name = "btnReadPowerupStatusFast"
        Me.btnReadPowerupStatusFast.Size = New System.Drawing.Size(338, 23)
        Me.btnReadPowerupStatusFast.TabIndex = 263
        Me.btnReadPowerupStatusFast.Text = "Read the Power-Up Status of Each Relay Bank (FAST)"
        Me.btnReadPowerupStatusFast.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TX)
        Me.GroupBox3.Controls.Add(Me.btnReadPowerupStatusFast)
        Me.GroupBox3.Controls.Add(Me.btnReadPowerupStatus)
        Me.GroupBox3.Controls.Add(Me.btnReadFast)
        Me.GroupBox3.Controls.Add(Me.btnReadSlow)
        Me.GroupBox3.Controls.Add(Me.DataTable)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(736, 687)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relay Status Display:"
        '
        'TX
        '
        Me.TX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX.Location = New System.Drawing.Point(17, 652)
        Me.TX.Name = "TX"
        Me.TX.Size = New System.Drawing.Size(703, 22)
        Me.TX.TabIndex = 264
        '
        'frmProXRRelayStatusMapStandard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 768)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Store)
        Me.Name = "frmProXRRelayStatusMapStandard"
        Me.Text = "ProXR Standard Relay Status Map"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Dat2 As TextBox
    Friend WithEvents StartBank As HScrollBar
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents Bank1 As DataGridViewTextBoxColumn
    Friend WithEvents Dec1 As DataGridViewTextBoxColumn
    Friend WithEvents Binary1 As DataGridViewTextBoxColumn
    Friend WithEvents Bank2 As DataGridViewTextBoxColumn
    Friend WithEvents Dec2 As DataGridViewTextBoxColumn
    Friend WithEvents Binary2 As DataGridViewTextBoxColumn
    Friend WithEvents Bank3 As DataGridViewTextBoxColumn
    Friend WithEvents Dec3 As DataGridViewTextBoxColumn
    Friend WithEvents Binary3 As DataGridViewTextBoxColumn
    Friend WithEvents Bank4 As DataGridViewTextBoxColumn
    Friend WithEvents Dec4 As DataGridViewTextBoxColumn
    Friend WithEvents Binary4 As DataGridViewTextBoxColumn
    Friend WithEvents btnReadSlow As Button
    Friend WithEvents btnReadFast As Button
    Friend WithEvents Store As Button
    Friend WithEvents btnReadPowerupStatus As Button
    Friend WithEvents btnReadPowerupStatusFast As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TX As TextBox
End Class
