<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommandBuilder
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommandBuilder))
        Me.GenerateCommand = New System.Windows.Forms.Button()
        Me.SelectRelay = New System.Windows.Forms.ListBox()
        Me.SelectBank = New System.Windows.Forms.ListBox()
        Me.I2CPort = New System.Windows.Forms.ListBox()
        Me.SelectCommand = New System.Windows.Forms.ListBox()
        Me.CommandSet = New System.Windows.Forms.ListBox()
        Me.Byte8 = New System.Windows.Forms.Label()
        Me.Byte7 = New System.Windows.Forms.Label()
        Me.Byte6 = New System.Windows.Forms.Label()
        Me.Byte5 = New System.Windows.Forms.Label()
        Me.Byte4 = New System.Windows.Forms.Label()
        Me.Byte3 = New System.Windows.Forms.Label()
        Me.Command8 = New System.Windows.Forms.NumericUpDown()
        Me.Command7 = New System.Windows.Forms.NumericUpDown()
        Me.Command6 = New System.Windows.Forms.NumericUpDown()
        Me.Command5 = New System.Windows.Forms.NumericUpDown()
        Me.Command4 = New System.Windows.Forms.NumericUpDown()
        Me.Command3 = New System.Windows.Forms.NumericUpDown()
        Me.Byte2 = New System.Windows.Forms.Label()
        Me.Command2 = New System.Windows.Forms.NumericUpDown()
        Me.Byte1 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CommandLength = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GenerateCommand
        '
        Me.GenerateCommand.Location = New System.Drawing.Point(476, 31)
        Me.GenerateCommand.Name = "GenerateCommand"
        Me.GenerateCommand.Size = New System.Drawing.Size(164, 39)
        Me.GenerateCommand.TabIndex = 75
        Me.GenerateCommand.Text = "Generate Command"
        Me.GenerateCommand.UseVisualStyleBackColor = True
        '
        'SelectRelay
        '
        Me.SelectRelay.FormattingEnabled = True
        Me.SelectRelay.Items.AddRange(New Object() {"Relay 1", "Relay 2", "Relay 3", "Relay 4", "Relay 5", "Relay 6", "Relay 7", "Relay 8", "Relay 9", "Relay 10", "Relay 11", "Relay 12", "Relay 13", "Relay 14", "Relay 15", "Relay 16"})
        Me.SelectRelay.Location = New System.Drawing.Point(493, 12)
        Me.SelectRelay.Name = "SelectRelay"
        Me.SelectRelay.Size = New System.Drawing.Size(60, 251)
        Me.SelectRelay.TabIndex = 74
        '
        'SelectBank
        '
        Me.SelectBank.FormattingEnabled = True
        Me.SelectBank.Items.AddRange(New Object() {"Bank 1", "Bank 2", "Bank 3", "Bank 4", "Bank 5", "Bank 6", "Bank 7", "Bank 8"})
        Me.SelectBank.Location = New System.Drawing.Point(427, 12)
        Me.SelectBank.Name = "SelectBank"
        Me.SelectBank.Size = New System.Drawing.Size(60, 251)
        Me.SelectBank.TabIndex = 73
        '
        'I2CPort
        '
        Me.I2CPort.FormattingEnabled = True
        Me.I2CPort.Items.AddRange(New Object() {"I2C Port 1", "I2C Port 2", "I2C Port 3", "I2C Port 4", "I2C Port 5", "I2C Port 6", "I2C Port 7", "I2C Port 8", "I2C Port 9", "I2C Port 10", "I2C Port 11", "I2C Port 12", "I2C Port 13", "I2C Port 14", "I2C Port 15", "I2C Port 16"})
        Me.I2CPort.Location = New System.Drawing.Point(171, 12)
        Me.I2CPort.Name = "I2CPort"
        Me.I2CPort.Size = New System.Drawing.Size(75, 251)
        Me.I2CPort.TabIndex = 72
        '
        'SelectCommand
        '
        Me.SelectCommand.FormattingEnabled = True
        Me.SelectCommand.Items.AddRange(New Object() {"Turn Off a Relay", "Turn On a Relay", "Toggle a Relay", "Pulse a Relay"})
        Me.SelectCommand.Location = New System.Drawing.Point(252, 12)
        Me.SelectCommand.Name = "SelectCommand"
        Me.SelectCommand.Size = New System.Drawing.Size(169, 251)
        Me.SelectCommand.TabIndex = 71
        '
        'CommandSet
        '
        Me.CommandSet.FormattingEnabled = True
        Me.CommandSet.Items.AddRange(New Object() {"ProXR Relay Commands"})
        Me.CommandSet.Location = New System.Drawing.Point(12, 12)
        Me.CommandSet.Name = "CommandSet"
        Me.CommandSet.Size = New System.Drawing.Size(153, 251)
        Me.CommandSet.TabIndex = 70
        '
        'Byte8
        '
        Me.Byte8.AutoSize = True
        Me.Byte8.Location = New System.Drawing.Point(408, 57)
        Me.Byte8.Name = "Byte8"
        Me.Byte8.Size = New System.Drawing.Size(37, 13)
        Me.Byte8.TabIndex = 93
        Me.Byte8.Text = "Byte 8"
        Me.Byte8.Visible = False
        '
        'Byte7
        '
        Me.Byte7.AutoSize = True
        Me.Byte7.Location = New System.Drawing.Point(359, 57)
        Me.Byte7.Name = "Byte7"
        Me.Byte7.Size = New System.Drawing.Size(37, 13)
        Me.Byte7.TabIndex = 92
        Me.Byte7.Text = "Byte 7"
        Me.Byte7.Visible = False
        '
        'Byte6
        '
        Me.Byte6.AutoSize = True
        Me.Byte6.Location = New System.Drawing.Point(310, 57)
        Me.Byte6.Name = "Byte6"
        Me.Byte6.Size = New System.Drawing.Size(37, 13)
        Me.Byte6.TabIndex = 91
        Me.Byte6.Text = "Byte 6"
        Me.Byte6.Visible = False
        '
        'Byte5
        '
        Me.Byte5.AutoSize = True
        Me.Byte5.Location = New System.Drawing.Point(261, 57)
        Me.Byte5.Name = "Byte5"
        Me.Byte5.Size = New System.Drawing.Size(37, 13)
        Me.Byte5.TabIndex = 90
        Me.Byte5.Text = "Byte 5"
        Me.Byte5.Visible = False
        '
        'Byte4
        '
        Me.Byte4.AutoSize = True
        Me.Byte4.Location = New System.Drawing.Point(212, 57)
        Me.Byte4.Name = "Byte4"
        Me.Byte4.Size = New System.Drawing.Size(37, 13)
        Me.Byte4.TabIndex = 89
        Me.Byte4.Text = "Byte 4"
        Me.Byte4.Visible = False
        '
        'Byte3
        '
        Me.Byte3.AutoSize = True
        Me.Byte3.Location = New System.Drawing.Point(164, 57)
        Me.Byte3.Name = "Byte3"
        Me.Byte3.Size = New System.Drawing.Size(37, 13)
        Me.Byte3.TabIndex = 88
        Me.Byte3.Text = "Byte 3"
        Me.Byte3.Visible = False
        '
        'Command8
        '
        Me.Command8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command8.Hexadecimal = True
        Me.Command8.Location = New System.Drawing.Point(411, 31)
        Me.Command8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command8.Name = "Command8"
        Me.Command8.Size = New System.Drawing.Size(46, 22)
        Me.Command8.TabIndex = 87
        Me.Command8.Visible = False
        '
        'Command7
        '
        Me.Command7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command7.Hexadecimal = True
        Me.Command7.Location = New System.Drawing.Point(362, 30)
        Me.Command7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command7.Name = "Command7"
        Me.Command7.Size = New System.Drawing.Size(46, 22)
        Me.Command7.TabIndex = 86
        Me.Command7.Visible = False
        '
        'Command6
        '
        Me.Command6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command6.Hexadecimal = True
        Me.Command6.Location = New System.Drawing.Point(313, 31)
        Me.Command6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command6.Name = "Command6"
        Me.Command6.Size = New System.Drawing.Size(46, 22)
        Me.Command6.TabIndex = 85
        Me.Command6.Visible = False
        '
        'Command5
        '
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.Hexadecimal = True
        Me.Command5.Location = New System.Drawing.Point(264, 30)
        Me.Command5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(46, 22)
        Me.Command5.TabIndex = 84
        Me.Command5.Visible = False
        '
        'Command4
        '
        Me.Command4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.Hexadecimal = True
        Me.Command4.Location = New System.Drawing.Point(215, 30)
        Me.Command4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(46, 22)
        Me.Command4.TabIndex = 83
        Me.Command4.Visible = False
        '
        'Command3
        '
        Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.Hexadecimal = True
        Me.Command3.Location = New System.Drawing.Point(166, 30)
        Me.Command3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(46, 22)
        Me.Command3.TabIndex = 82
        Me.Command3.Visible = False
        '
        'Byte2
        '
        Me.Byte2.AutoSize = True
        Me.Byte2.Location = New System.Drawing.Point(116, 57)
        Me.Byte2.Name = "Byte2"
        Me.Byte2.Size = New System.Drawing.Size(37, 13)
        Me.Byte2.TabIndex = 81
        Me.Byte2.Text = "Byte 2"
        Me.Byte2.Visible = False
        '
        'Command2
        '
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.Hexadecimal = True
        Me.Command2.Location = New System.Drawing.Point(117, 30)
        Me.Command2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(46, 22)
        Me.Command2.TabIndex = 80
        Me.Command2.Visible = False
        '
        'Byte1
        '
        Me.Byte1.AutoSize = True
        Me.Byte1.Location = New System.Drawing.Point(67, 57)
        Me.Byte1.Name = "Byte1"
        Me.Byte1.Size = New System.Drawing.Size(37, 13)
        Me.Byte1.TabIndex = 79
        Me.Byte1.Text = "Byte 1"
        Me.Byte1.Visible = False
        '
        'Command1
        '
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.Hexadecimal = True
        Me.Command1.Location = New System.Drawing.Point(68, 30)
        Me.Command1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(46, 22)
        Me.Command1.TabIndex = 78
        Me.Command1.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Length"
        '
        'CommandLength
        '
        Me.CommandLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLength.Location = New System.Drawing.Point(23, 31)
        Me.CommandLength.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.CommandLength.Name = "CommandLength"
        Me.CommandLength.Size = New System.Drawing.Size(37, 22)
        Me.CommandLength.TabIndex = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Description)
        Me.GroupBox1.Controls.Add(Me.Command8)
        Me.GroupBox1.Controls.Add(Me.GenerateCommand)
        Me.GroupBox1.Controls.Add(Me.Byte8)
        Me.GroupBox1.Controls.Add(Me.CommandLength)
        Me.GroupBox1.Controls.Add(Me.Byte7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Byte6)
        Me.GroupBox1.Controls.Add(Me.Command1)
        Me.GroupBox1.Controls.Add(Me.Byte5)
        Me.GroupBox1.Controls.Add(Me.Byte1)
        Me.GroupBox1.Controls.Add(Me.Byte4)
        Me.GroupBox1.Controls.Add(Me.Command2)
        Me.GroupBox1.Controls.Add(Me.Byte3)
        Me.GroupBox1.Controls.Add(Me.Byte2)
        Me.GroupBox1.Controls.Add(Me.Command3)
        Me.GroupBox1.Controls.Add(Me.Command7)
        Me.GroupBox1.Controls.Add(Me.Command4)
        Me.GroupBox1.Controls.Add(Me.Command6)
        Me.GroupBox1.Controls.Add(Me.Command5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 269)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(659, 125)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Command Bytes"
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(23, 89)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(617, 20)
        Me.Description.TabIndex = 96
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(453, 417)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(219, 39)
        Me.btnOK.TabIndex = 94
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 417)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(219, 39)
        Me.btnCancel.TabIndex = 95
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCommandBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 468)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SelectRelay)
        Me.Controls.Add(Me.SelectBank)
        Me.Controls.Add(Me.I2CPort)
        Me.Controls.Add(Me.SelectCommand)
        Me.Controls.Add(Me.CommandSet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCommandBuilder"
        Me.Text = "Command Builder"
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GenerateCommand As Button
    Friend WithEvents SelectRelay As ListBox
    Friend WithEvents SelectBank As ListBox
    Friend WithEvents I2CPort As ListBox
    Friend WithEvents SelectCommand As ListBox
    Friend WithEvents CommandSet As ListBox
    Friend WithEvents Byte8 As Label
    Friend WithEvents Byte7 As Label
    Friend WithEvents Byte6 As Label
    Friend WithEvents Byte5 As Label
    Friend WithEvents Byte4 As Label
    Friend WithEvents Byte3 As Label
    Friend WithEvents Command8 As NumericUpDown
    Friend WithEvents Command7 As NumericUpDown
    Friend WithEvents Command6 As NumericUpDown
    Friend WithEvents Command5 As NumericUpDown
    Friend WithEvents Command4 As NumericUpDown
    Friend WithEvents Command3 As NumericUpDown
    Friend WithEvents Byte2 As Label
    Friend WithEvents Command2 As NumericUpDown
    Friend WithEvents Byte1 As Label
    Friend WithEvents Command1 As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents CommandLength As NumericUpDown
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents Description As TextBox
End Class
