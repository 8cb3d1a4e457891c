<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDiagnostics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiagnostics))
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
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.SSP2CON2 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.SSP2STAT = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.SSP1STAT = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.SSP1CON2 = New System.Windows.Forms.TextBox()
        Me.ResetI2CPorts = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.SSP2CON1 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.SSP1CON1 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.SSP2CON3 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.SSP1CON3 = New System.Windows.Forms.TextBox()
        Me.InitI2C = New System.Windows.Forms.Button()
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
        Me.ReadPort.Size = New System.Drawing.Size(186, 386)
        Me.ReadPort.TabIndex = 483
        Me.ReadPort.Text = "Read Diagnostic Data"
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
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(122, 339)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(98, 21)
        Me.TextBox5.TabIndex = 507
        Me.TextBox5.Text = "SSP2CON2"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP2CON2
        '
        Me.SSP2CON2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP2CON2.Location = New System.Drawing.Point(226, 336)
        Me.SSP2CON2.Name = "SSP2CON2"
        Me.SSP2CON2.Size = New System.Drawing.Size(210, 22)
        Me.SSP2CON2.TabIndex = 506
        Me.SSP2CON2.Text = "???"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(149, 663)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(98, 21)
        Me.TextBox7.TabIndex = 505
        Me.TextBox7.Text = "I2C Port Speed:"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(253, 660)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(210, 22)
        Me.TextBox8.TabIndex = 504
        Me.TextBox8.Text = "???"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(93, 635)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(154, 21)
        Me.TextBox9.TabIndex = 503
        Me.TextBox9.Text = "Currently Selected Port:"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(253, 632)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(210, 22)
        Me.TextBox10.TabIndex = 502
        Me.TextBox10.Text = "???"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(122, 451)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(98, 21)
        Me.TextBox11.TabIndex = 501
        Me.TextBox11.Text = "SSP2STAT"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP2STAT
        '
        Me.SSP2STAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP2STAT.Location = New System.Drawing.Point(226, 448)
        Me.SSP2STAT.Name = "SSP2STAT"
        Me.SSP2STAT.Size = New System.Drawing.Size(210, 22)
        Me.SSP2STAT.TabIndex = 500
        Me.SSP2STAT.Text = "???"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(122, 423)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(98, 21)
        Me.TextBox13.TabIndex = 499
        Me.TextBox13.Text = "SSP1STAT"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP1STAT
        '
        Me.SSP1STAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP1STAT.Location = New System.Drawing.Point(226, 420)
        Me.SSP1STAT.Name = "SSP1STAT"
        Me.SSP1STAT.Size = New System.Drawing.Size(210, 22)
        Me.SSP1STAT.TabIndex = 498
        Me.SSP1STAT.Text = "???"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(122, 311)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(98, 21)
        Me.TextBox15.TabIndex = 497
        Me.TextBox15.Text = "SSP1CON2"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP1CON2
        '
        Me.SSP1CON2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP1CON2.Location = New System.Drawing.Point(226, 308)
        Me.SSP1CON2.Name = "SSP1CON2"
        Me.SSP1CON2.Size = New System.Drawing.Size(210, 22)
        Me.SSP1CON2.TabIndex = 496
        Me.SSP1CON2.Text = "???"
        '
        'ResetI2CPorts
        '
        Me.ResetI2CPorts.Location = New System.Drawing.Point(226, 476)
        Me.ResetI2CPorts.Name = "ResetI2CPorts"
        Me.ResetI2CPorts.Size = New System.Drawing.Size(210, 52)
        Me.ResetI2CPorts.TabIndex = 508
        Me.ResetI2CPorts.Text = "Hardware Clear I2C Ports"
        Me.ResetI2CPorts.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(122, 283)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(98, 21)
        Me.TextBox6.TabIndex = 512
        Me.TextBox6.Text = "SSP2CON1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP2CON1
        '
        Me.SSP2CON1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP2CON1.Location = New System.Drawing.Point(226, 280)
        Me.SSP2CON1.Name = "SSP2CON1"
        Me.SSP2CON1.Size = New System.Drawing.Size(210, 22)
        Me.SSP2CON1.TabIndex = 511
        Me.SSP2CON1.Text = "???"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(122, 255)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(98, 21)
        Me.TextBox14.TabIndex = 510
        Me.TextBox14.Text = "SSP1CON1"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP1CON1
        '
        Me.SSP1CON1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP1CON1.Location = New System.Drawing.Point(226, 252)
        Me.SSP1CON1.Name = "SSP1CON1"
        Me.SSP1CON1.Size = New System.Drawing.Size(210, 22)
        Me.SSP1CON1.TabIndex = 509
        Me.SSP1CON1.Text = "???"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(122, 395)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(98, 21)
        Me.TextBox17.TabIndex = 516
        Me.TextBox17.Text = "SSP2CON3"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP2CON3
        '
        Me.SSP2CON3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP2CON3.Location = New System.Drawing.Point(226, 392)
        Me.SSP2CON3.Name = "SSP2CON3"
        Me.SSP2CON3.Size = New System.Drawing.Size(210, 22)
        Me.SSP2CON3.TabIndex = 515
        Me.SSP2CON3.Text = "???"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(122, 367)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(98, 21)
        Me.TextBox19.TabIndex = 514
        Me.TextBox19.Text = "SSP1CON3"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSP1CON3
        '
        Me.SSP1CON3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSP1CON3.Location = New System.Drawing.Point(226, 364)
        Me.SSP1CON3.Name = "SSP1CON3"
        Me.SSP1CON3.Size = New System.Drawing.Size(210, 22)
        Me.SSP1CON3.TabIndex = 513
        Me.SSP1CON3.Text = "???"
        '
        'InitI2C
        '
        Me.InitI2C.Location = New System.Drawing.Point(442, 476)
        Me.InitI2C.Name = "InitI2C"
        Me.InitI2C.Size = New System.Drawing.Size(186, 52)
        Me.InitI2C.TabIndex = 517
        Me.InitI2C.Text = "Hardware Init I2C Ports"
        Me.InitI2C.UseVisualStyleBackColor = True
        '
        'frmDiagnostics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 548)
        Me.Controls.Add(Me.InitI2C)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.SSP2CON3)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.SSP1CON3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.SSP2CON1)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.SSP1CON1)
        Me.Controls.Add(Me.ResetI2CPorts)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.SSP2CON2)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.SSP2STAT)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.SSP1STAT)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.SSP1CON2)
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
        Me.Name = "frmDiagnostics"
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
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents SSP2CON2 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents SSP2STAT As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents SSP1STAT As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents SSP1CON2 As TextBox
    Friend WithEvents ResetI2CPorts As Button
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents SSP2CON1 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents SSP1CON1 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents SSP2CON3 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents SSP1CON3 As TextBox
    Friend WithEvents InitI2C As Button
End Class
