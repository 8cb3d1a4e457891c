<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRRelayStatusMapEnhanced
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Dat2)
        Me.GroupBox2.Controls.Add(Me.StartBank)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 18)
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
        Me.Store.Location = New System.Drawing.Point(566, 24)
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
        Me.GroupBox3.Controls.Add(Me.btnReadPowerupStatusFast)
        Me.GroupBox3.Controls.Add(Me.btnReadPowerupStatus)
        Me.GroupBox3.Controls.Add(Me.btnReadFast)
        Me.GroupBox3.Controls.Add(Me.btnReadSlow)
        Me.GroupBox3.Controls.Add(Me.DataTable)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 76)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(736, 653)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relay Status Display:"
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(346, 24)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(15, 846)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(177, 13)
        Me.LinkLabel1.TabIndex = 461
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ProXR Enhanced Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 735)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(733, 106)
        Me.GroupBox23.TabIndex = 460
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(636, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 15)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(636, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(636, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(636, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(682, 1)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 476
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmProXRRelayStatusMapEnhanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 735)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Store)
        Me.Name = "frmProXRRelayStatusMapEnhanced"
        Me.Text = "ProXR Enhanced Relay Status Map"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents StartBank As System.Windows.Forms.HScrollBar
    Friend WithEvents DataTable As System.Windows.Forms.DataGridView
    Friend WithEvents Bank1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnReadSlow As System.Windows.Forms.Button
    Friend WithEvents btnReadFast As System.Windows.Forms.Button
    Friend WithEvents Store As System.Windows.Forms.Button
    Friend WithEvents btnReadPowerupStatus As System.Windows.Forms.Button
    Friend WithEvents btnReadPowerupStatusFast As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
