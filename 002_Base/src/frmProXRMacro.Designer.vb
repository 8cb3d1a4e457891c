<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRMacro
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnReadFast = New System.Windows.Forms.Button()
        Me.Dat2 = New System.Windows.Forms.TextBox()
        Me.RecallMacro = New System.Windows.Forms.Button()
        Me.StartBank = New System.Windows.Forms.HScrollBar()
        Me.Store = New System.Windows.Forms.Button()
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
        Me.GroupBox2.Controls.Add(Me.btnReadFast)
        Me.GroupBox2.Controls.Add(Me.Dat2)
        Me.GroupBox2.Controls.Add(Me.RecallMacro)
        Me.GroupBox2.Controls.Add(Me.StartBank)
        Me.GroupBox2.Controls.Add(Me.Store)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(872, 79)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select a Macro Memory Bank to Load/Store/Display"
        '
        'btnReadFast
        '
        Me.btnReadFast.Location = New System.Drawing.Point(716, 15)
        Me.btnReadFast.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnReadFast.Name = "btnReadFast"
        Me.btnReadFast.Size = New System.Drawing.Size(149, 57)
        Me.btnReadFast.TabIndex = 260
        Me.btnReadFast.Text = "Read Macro Memory and Display"
        Me.btnReadFast.UseVisualStyleBackColor = True
        '
        'Dat2
        '
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(296, 31)
        Me.Dat2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(96, 30)
        Me.Dat2.TabIndex = 51
        Me.Dat2.Text = "0"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RecallMacro
        '
        Me.RecallMacro.Location = New System.Drawing.Point(559, 15)
        Me.RecallMacro.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecallMacro.Name = "RecallMacro"
        Me.RecallMacro.Size = New System.Drawing.Size(149, 57)
        Me.RecallMacro.TabIndex = 477
        Me.RecallMacro.Text = "Recall Relay Pattern from Macro Memory"
        Me.RecallMacro.UseVisualStyleBackColor = True
        '
        'StartBank
        '
        Me.StartBank.LargeChange = 1
        Me.StartBank.Location = New System.Drawing.Point(12, 31)
        Me.StartBank.Maximum = 255
        Me.StartBank.Name = "StartBank"
        Me.StartBank.Size = New System.Drawing.Size(280, 24)
        Me.StartBank.TabIndex = 0
        '
        'Store
        '
        Me.Store.Location = New System.Drawing.Point(401, 15)
        Me.Store.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Store.Name = "Store"
        Me.Store.Size = New System.Drawing.Size(149, 57)
        Me.Store.TabIndex = 261
        Me.Store.Text = "Store Relay Pattern in Macro Memory"
        Me.Store.UseVisualStyleBackColor = True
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
        Me.DataTable.Location = New System.Drawing.Point(23, 23)
        Me.DataTable.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.DataTable.Size = New System.Drawing.Size(937, 700)
        Me.DataTable.TabIndex = 156
        '
        'Bank1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.Bank1.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Dec1.FillWeight = 40.0!
        Me.Dec1.HeaderText = "Dec"
        Me.Dec1.Name = "Dec1"
        Me.Dec1.ReadOnly = True
        Me.Dec1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec1.Width = 40
        '
        'Binary1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary1.DefaultCellStyle = DataGridViewCellStyle9
        Me.Binary1.HeaderText = "Binary"
        Me.Binary1.Name = "Binary1"
        Me.Binary1.ReadOnly = True
        Me.Binary1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank2.DefaultCellStyle = DataGridViewCellStyle10
        Me.Bank2.FillWeight = 35.0!
        Me.Bank2.HeaderText = "Bank"
        Me.Bank2.Name = "Bank2"
        Me.Bank2.ReadOnly = True
        Me.Bank2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank2.Width = 35
        '
        'Dec2
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec2.DefaultCellStyle = DataGridViewCellStyle11
        Me.Dec2.FillWeight = 40.0!
        Me.Dec2.HeaderText = "Dec"
        Me.Dec2.Name = "Dec2"
        Me.Dec2.ReadOnly = True
        Me.Dec2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec2.Width = 40
        '
        'Binary2
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary2.DefaultCellStyle = DataGridViewCellStyle12
        Me.Binary2.HeaderText = "Binary"
        Me.Binary2.Name = "Binary2"
        Me.Binary2.ReadOnly = True
        Me.Binary2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank3
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank3.DefaultCellStyle = DataGridViewCellStyle13
        Me.Bank3.FillWeight = 35.0!
        Me.Bank3.HeaderText = "Bank"
        Me.Bank3.Name = "Bank3"
        Me.Bank3.ReadOnly = True
        Me.Bank3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank3.Width = 35
        '
        'Dec3
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Dec3.FillWeight = 40.0!
        Me.Dec3.HeaderText = "Dec"
        Me.Dec3.Name = "Dec3"
        Me.Dec3.ReadOnly = True
        Me.Dec3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec3.Width = 40
        '
        'Binary3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary3.DefaultCellStyle = DataGridViewCellStyle2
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataTable)
        Me.GroupBox3.Controls.Add(Me.btnChangeMode)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(981, 796)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relay Status Display:"
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(675, 732)
        Me.btnChangeMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(285, 57)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 1041)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(233, 17)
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
        Me.GroupBox23.Location = New System.Drawing.Point(16, 905)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(977, 130)
        Me.GroupBox23.TabIndex = 460
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(108, 18)
        Me.CMD_Description.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(847, 25)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 100)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 18)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 22)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 74)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 48)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 18)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(847, 25)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(108, 44)
        Me.CMD_Transmit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(847, 25)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(108, 70)
        Me.CMD_Receive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(847, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(909, 1)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 476
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmProXRMacro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 899)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmProXRMacro"
        Me.Text = "ProXR Enhanced Macro Storage and Recall"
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
    Friend WithEvents btnReadFast As System.Windows.Forms.Button
    Friend WithEvents Store As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents btnChangeMode As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents CMD_Description As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CMD_Method As TextBox
    Friend WithEvents CMD_Transmit As TextBox
    Friend WithEvents CMD_Receive As TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents RecallMacro As System.Windows.Forms.Button
End Class
