<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmI2CChannelSelector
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmI2CChannelSelector))
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SelectPort = New System.Windows.Forms.Button()
        Me.ReadPort = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataSource = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.COM1_I2CPort = New System.Windows.Forms.TextBox()
        Me.ccc = New System.Windows.Forms.TextBox()
        Me.COM2_I2CPort = New System.Windows.Forms.TextBox()
        Me.SetI2CPortxxx = New System.Windows.Forms.TextBox()
        Me.SetI2CPort = New System.Windows.Forms.TextBox()
        Me.Labelsxx = New System.Windows.Forms.TextBox()
        Me.I2C_Speed_EEPROM = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.COM0_I2CPort = New System.Windows.Forms.TextBox()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Port
        '
        Me.Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port.Location = New System.Drawing.Point(15, 35)
        Me.Port.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Port.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(49, 26)
        Me.Port.TabIndex = 480
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 23)
        Me.Label1.TabIndex = 481
        Me.Label1.Text = "I2C Port"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelectPort
        '
        Me.SelectPort.Location = New System.Drawing.Point(70, 38)
        Me.SelectPort.Name = "SelectPort"
        Me.SelectPort.Size = New System.Drawing.Size(137, 23)
        Me.SelectPort.TabIndex = 482
        Me.SelectPort.Text = "Select Port"
        Me.SelectPort.UseVisualStyleBackColor = True
        '
        'ReadPort
        '
        Me.ReadPort.Location = New System.Drawing.Point(442, 84)
        Me.ReadPort.Name = "ReadPort"
        Me.ReadPort.Size = New System.Drawing.Size(186, 162)
        Me.ReadPort.TabIndex = 483
        Me.ReadPort.Text = "Read Selected Port"
        Me.ReadPort.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(226, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(547, 66)
        Me.TextBox1.TabIndex = 482
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'DataSource
        '
        Me.DataSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource.Location = New System.Drawing.Point(226, 84)
        Me.DataSource.Name = "DataSource"
        Me.DataSource.Size = New System.Drawing.Size(210, 22)
        Me.DataSource.TabIndex = 484
        Me.DataSource.Text = "???"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(122, 87)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(98, 21)
        Me.TextBox2.TabIndex = 485
        Me.TextBox2.Text = "Data Source:"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(122, 143)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(98, 21)
        Me.TextBox3.TabIndex = 487
        Me.TextBox3.Text = "COM1 I2C Port:"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COM1_I2CPort
        '
        Me.COM1_I2CPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COM1_I2CPort.Location = New System.Drawing.Point(226, 140)
        Me.COM1_I2CPort.Name = "COM1_I2CPort"
        Me.COM1_I2CPort.Size = New System.Drawing.Size(210, 22)
        Me.COM1_I2CPort.TabIndex = 486
        Me.COM1_I2CPort.Text = "???"
        '
        'ccc
        '
        Me.ccc.BackColor = System.Drawing.SystemColors.Menu
        Me.ccc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ccc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccc.Location = New System.Drawing.Point(122, 171)
        Me.ccc.Multiline = True
        Me.ccc.Name = "ccc"
        Me.ccc.Size = New System.Drawing.Size(98, 21)
        Me.ccc.TabIndex = 489
        Me.ccc.Text = "COM2 I2C Port:"
        Me.ccc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COM2_I2CPort
        '
        Me.COM2_I2CPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COM2_I2CPort.Location = New System.Drawing.Point(226, 168)
        Me.COM2_I2CPort.Name = "COM2_I2CPort"
        Me.COM2_I2CPort.Size = New System.Drawing.Size(210, 22)
        Me.COM2_I2CPort.TabIndex = 488
        Me.COM2_I2CPort.Text = "???"
        '
        'SetI2CPortxxx
        '
        Me.SetI2CPortxxx.BackColor = System.Drawing.SystemColors.Menu
        Me.SetI2CPortxxx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SetI2CPortxxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetI2CPortxxx.Location = New System.Drawing.Point(66, 199)
        Me.SetI2CPortxxx.Multiline = True
        Me.SetI2CPortxxx.Name = "SetI2CPortxxx"
        Me.SetI2CPortxxx.Size = New System.Drawing.Size(154, 21)
        Me.SetI2CPortxxx.TabIndex = 491
        Me.SetI2CPortxxx.Text = "Currently Selected Port:"
        Me.SetI2CPortxxx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetI2CPort
        '
        Me.SetI2CPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetI2CPort.Location = New System.Drawing.Point(226, 196)
        Me.SetI2CPort.Name = "SetI2CPort"
        Me.SetI2CPort.Size = New System.Drawing.Size(210, 22)
        Me.SetI2CPort.TabIndex = 490
        Me.SetI2CPort.Text = "???"
        '
        'Labelsxx
        '
        Me.Labelsxx.BackColor = System.Drawing.SystemColors.Menu
        Me.Labelsxx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Labelsxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelsxx.Location = New System.Drawing.Point(122, 227)
        Me.Labelsxx.Multiline = True
        Me.Labelsxx.Name = "Labelsxx"
        Me.Labelsxx.Size = New System.Drawing.Size(98, 21)
        Me.Labelsxx.TabIndex = 493
        Me.Labelsxx.Text = "I2C Port Speed:"
        Me.Labelsxx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2C_Speed_EEPROM
        '
        Me.I2C_Speed_EEPROM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_EEPROM.Location = New System.Drawing.Point(226, 224)
        Me.I2C_Speed_EEPROM.Name = "I2C_Speed_EEPROM"
        Me.I2C_Speed_EEPROM.Size = New System.Drawing.Size(210, 22)
        Me.I2C_Speed_EEPROM.TabIndex = 492
        Me.I2C_Speed_EEPROM.Text = "???"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(122, 115)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(98, 21)
        Me.TextBox4.TabIndex = 495
        Me.TextBox4.Text = "COM0 I2C Port:"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COM0_I2CPort
        '
        Me.COM0_I2CPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COM0_I2CPort.Location = New System.Drawing.Point(226, 112)
        Me.COM0_I2CPort.Name = "COM0_I2CPort"
        Me.COM0_I2CPort.Size = New System.Drawing.Size(210, 22)
        Me.COM0_I2CPort.TabIndex = 494
        Me.COM0_I2CPort.Text = "???"
        '
        'frmI2CChannelSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 262)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.COM0_I2CPort)
        Me.Controls.Add(Me.Labelsxx)
        Me.Controls.Add(Me.I2C_Speed_EEPROM)
        Me.Controls.Add(Me.SetI2CPortxxx)
        Me.Controls.Add(Me.SetI2CPort)
        Me.Controls.Add(Me.ccc)
        Me.Controls.Add(Me.COM2_I2CPort)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.COM1_I2CPort)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataSource)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ReadPort)
        Me.Controls.Add(Me.SelectPort)
        Me.Controls.Add(Me.Port)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmI2CChannelSelector"
        Me.Text = "I2C Channel Selector"
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Port As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents SelectPort As Button
    Friend WithEvents ReadPort As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DataSource As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents COM1_I2CPort As TextBox
    Friend WithEvents ccc As TextBox
    Friend WithEvents COM2_I2CPort As TextBox
    Friend WithEvents SetI2CPortxxx As TextBox
    Friend WithEvents SetI2CPort As TextBox
    Friend WithEvents Labelsxx As TextBox
    Friend WithEvents I2C_Speed_EEPROM As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents COM0_I2CPort As TextBox
End Class
