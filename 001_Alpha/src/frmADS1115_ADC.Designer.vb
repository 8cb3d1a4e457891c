<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADS1115_ADC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmADS1115_ADC))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.G1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CAL = New System.Windows.Forms.NumericUpDown()
        Me.Resolution1 = New System.Windows.Forms.ComboBox()
        Me.Read_18 = New System.Windows.Forms.Button()
        Me.Type1 = New System.Windows.Forms.ComboBox()
        Me.Read_4 = New System.Windows.Forms.Button()
        Me.Read_3 = New System.Windows.Forms.Button()
        Me.Read_2 = New System.Windows.Forms.Button()
        Me.Read_1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Channel4 = New System.Windows.Forms.ProgressBar()
        Me.VC4 = New System.Windows.Forms.Label()
        Me.RawADC4 = New System.Windows.Forms.Label()
        Me.Channel3 = New System.Windows.Forms.ProgressBar()
        Me.VC3 = New System.Windows.Forms.Label()
        Me.RawADC3 = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.ProgressBar()
        Me.VC2 = New System.Windows.Forms.Label()
        Me.RawADC2 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.ProgressBar()
        Me.VC1 = New System.Windows.Forms.Label()
        Me.Temper = New System.Windows.Forms.Label()
        Me.RawADC1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Gain1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Address1 = New System.Windows.Forms.NumericUpDown()
        Me.I2CPortGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3.SuspendLayout()
        Me.G1.SuspendLayout()
        CType(Me.CAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2CPortGroup.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtRecString)
        Me.GroupBox3.Controls.Add(Me.txtTransmitString)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(956, 80)
        Me.GroupBox3.TabIndex = 644
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Communications"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 23)
        Me.Label7.TabIndex = 484
        Me.Label7.Text = "Receive:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 23)
        Me.Label6.TabIndex = 482
        Me.Label6.Text = "Send:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRecString
        '
        Me.txtRecString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecString.Location = New System.Drawing.Point(76, 48)
        Me.txtRecString.Multiline = True
        Me.txtRecString.Name = "txtRecString"
        Me.txtRecString.Size = New System.Drawing.Size(865, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(865, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'G1
        '
        Me.G1.Controls.Add(Me.Label2)
        Me.G1.Controls.Add(Me.CAL)
        Me.G1.Controls.Add(Me.Resolution1)
        Me.G1.Controls.Add(Me.Read_18)
        Me.G1.Controls.Add(Me.Type1)
        Me.G1.Controls.Add(Me.Read_4)
        Me.G1.Controls.Add(Me.Read_3)
        Me.G1.Controls.Add(Me.Read_2)
        Me.G1.Controls.Add(Me.Read_1)
        Me.G1.Controls.Add(Me.Label17)
        Me.G1.Controls.Add(Me.Label16)
        Me.G1.Controls.Add(Me.Label15)
        Me.G1.Controls.Add(Me.Label14)
        Me.G1.Controls.Add(Me.Label13)
        Me.G1.Controls.Add(Me.Channel4)
        Me.G1.Controls.Add(Me.VC4)
        Me.G1.Controls.Add(Me.RawADC4)
        Me.G1.Controls.Add(Me.Channel3)
        Me.G1.Controls.Add(Me.VC3)
        Me.G1.Controls.Add(Me.RawADC3)
        Me.G1.Controls.Add(Me.Channel2)
        Me.G1.Controls.Add(Me.VC2)
        Me.G1.Controls.Add(Me.RawADC2)
        Me.G1.Controls.Add(Me.Channel1)
        Me.G1.Controls.Add(Me.VC1)
        Me.G1.Controls.Add(Me.Temper)
        Me.G1.Controls.Add(Me.RawADC1)
        Me.G1.Controls.Add(Me.Label5)
        Me.G1.Location = New System.Drawing.Point(8, 67)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(956, 179)
        Me.G1.TabIndex = 643
        Me.G1.TabStop = False
        Me.G1.Text = "Channels 1-4 Status"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 640
        Me.Label2.Text = "Calibration"
        '
        'CAL
        '
        Me.CAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL.Location = New System.Drawing.Point(15, 109)
        Me.CAL.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL.Name = "CAL"
        Me.CAL.Size = New System.Drawing.Size(118, 20)
        Me.CAL.TabIndex = 557
        Me.CAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resolution1
        '
        Me.Resolution1.Enabled = False
        Me.Resolution1.FormattingEnabled = True
        Me.Resolution1.Items.AddRange(New Object() {"12-Bit Resolution", "16-Bit Resolution"})
        Me.Resolution1.Location = New System.Drawing.Point(15, 54)
        Me.Resolution1.Name = "Resolution1"
        Me.Resolution1.Size = New System.Drawing.Size(118, 21)
        Me.Resolution1.TabIndex = 495
        Me.Resolution1.Text = "16-Bit Resolution"
        '
        'Read_18
        '
        Me.Read_18.Location = New System.Drawing.Point(895, 53)
        Me.Read_18.Name = "Read_18"
        Me.Read_18.Size = New System.Drawing.Size(46, 110)
        Me.Read_18.TabIndex = 634
        Me.Read_18.Text = "Read"
        Me.Read_18.UseVisualStyleBackColor = True
        '
        'Type1
        '
        Me.Type1.Enabled = False
        Me.Type1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Type1.FormattingEnabled = True
        Me.Type1.Items.AddRange(New Object() {"0-5V ADC", "0-10V ADC", "0-20V ADC", "0-24V ADC", "4-20mA Inputs", "0-20mA Inputs", "0-40mA Inputs"})
        Me.Type1.Location = New System.Drawing.Point(15, 25)
        Me.Type1.Name = "Type1"
        Me.Type1.Size = New System.Drawing.Size(118, 21)
        Me.Type1.TabIndex = 493
        Me.Type1.Text = "0-5V ADC"
        '
        'Read_4
        '
        Me.Read_4.Location = New System.Drawing.Point(843, 139)
        Me.Read_4.Name = "Read_4"
        Me.Read_4.Size = New System.Drawing.Size(46, 23)
        Me.Read_4.TabIndex = 633
        Me.Read_4.Text = "Read"
        Me.Read_4.UseVisualStyleBackColor = True
        '
        'Read_3
        '
        Me.Read_3.Location = New System.Drawing.Point(843, 111)
        Me.Read_3.Name = "Read_3"
        Me.Read_3.Size = New System.Drawing.Size(46, 23)
        Me.Read_3.TabIndex = 632
        Me.Read_3.Text = "Read"
        Me.Read_3.UseVisualStyleBackColor = True
        '
        'Read_2
        '
        Me.Read_2.Location = New System.Drawing.Point(843, 82)
        Me.Read_2.Name = "Read_2"
        Me.Read_2.Size = New System.Drawing.Size(46, 23)
        Me.Read_2.TabIndex = 631
        Me.Read_2.Text = "Read"
        Me.Read_2.UseVisualStyleBackColor = True
        '
        'Read_1
        '
        Me.Read_1.Location = New System.Drawing.Point(843, 52)
        Me.Read_1.Name = "Read_1"
        Me.Read_1.Size = New System.Drawing.Size(46, 23)
        Me.Read_1.TabIndex = 630
        Me.Read_1.Text = "Read"
        Me.Read_1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(156, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 24)
        Me.Label17.TabIndex = 562
        Me.Label17.Text = "4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(156, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 24)
        Me.Label16.TabIndex = 562
        Me.Label16.Text = "3"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(156, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 24)
        Me.Label15.TabIndex = 562
        Me.Label15.Text = "2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(156, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 24)
        Me.Label14.TabIndex = 561
        Me.Label14.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(177, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 24)
        Me.Label13.TabIndex = 560
        Me.Label13.Text = "Level"
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(180, 140)
        Me.Channel4.Maximum = 65535
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(423, 23)
        Me.Channel4.TabIndex = 557
        '
        'VC4
        '
        Me.VC4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VC4.Location = New System.Drawing.Point(739, 138)
        Me.VC4.Name = "VC4"
        Me.VC4.Size = New System.Drawing.Size(98, 24)
        Me.VC4.TabIndex = 559
        Me.VC4.Text = "---"
        Me.VC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RawADC4
        '
        Me.RawADC4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RawADC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawADC4.Location = New System.Drawing.Point(619, 139)
        Me.RawADC4.Name = "RawADC4"
        Me.RawADC4.Size = New System.Drawing.Size(98, 24)
        Me.RawADC4.TabIndex = 558
        Me.RawADC4.Text = "---"
        Me.RawADC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(180, 111)
        Me.Channel3.Maximum = 65535
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(423, 23)
        Me.Channel3.TabIndex = 554
        '
        'VC3
        '
        Me.VC3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VC3.Location = New System.Drawing.Point(739, 109)
        Me.VC3.Name = "VC3"
        Me.VC3.Size = New System.Drawing.Size(98, 24)
        Me.VC3.TabIndex = 556
        Me.VC3.Text = "---"
        Me.VC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RawADC3
        '
        Me.RawADC3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RawADC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawADC3.Location = New System.Drawing.Point(619, 110)
        Me.RawADC3.Name = "RawADC3"
        Me.RawADC3.Size = New System.Drawing.Size(98, 24)
        Me.RawADC3.TabIndex = 555
        Me.RawADC3.Text = "---"
        Me.RawADC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(180, 82)
        Me.Channel2.Maximum = 65535
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(423, 23)
        Me.Channel2.TabIndex = 551
        '
        'VC2
        '
        Me.VC2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VC2.Location = New System.Drawing.Point(739, 80)
        Me.VC2.Name = "VC2"
        Me.VC2.Size = New System.Drawing.Size(98, 24)
        Me.VC2.TabIndex = 553
        Me.VC2.Text = "---"
        Me.VC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RawADC2
        '
        Me.RawADC2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RawADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawADC2.Location = New System.Drawing.Point(619, 81)
        Me.RawADC2.Name = "RawADC2"
        Me.RawADC2.Size = New System.Drawing.Size(98, 24)
        Me.RawADC2.TabIndex = 552
        Me.RawADC2.Text = "---"
        Me.RawADC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(180, 53)
        Me.Channel1.Maximum = 65535
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(423, 23)
        Me.Channel1.TabIndex = 547
        '
        'VC1
        '
        Me.VC1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VC1.Location = New System.Drawing.Point(739, 51)
        Me.VC1.Name = "VC1"
        Me.VC1.Size = New System.Drawing.Size(98, 24)
        Me.VC1.TabIndex = 550
        Me.VC1.Text = "---"
        Me.VC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temper
        '
        Me.Temper.AutoSize = True
        Me.Temper.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temper.Location = New System.Drawing.Point(619, 24)
        Me.Temper.Name = "Temper"
        Me.Temper.Size = New System.Drawing.Size(98, 24)
        Me.Temper.TabIndex = 544
        Me.Temper.Text = "Raw ADC"
        '
        'RawADC1
        '
        Me.RawADC1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RawADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawADC1.Location = New System.Drawing.Point(619, 52)
        Me.RawADC1.Name = "RawADC1"
        Me.RawADC1.Size = New System.Drawing.Size(98, 24)
        Me.RawADC1.TabIndex = 549
        Me.RawADC1.Text = "---"
        Me.RawADC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(739, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 548
        Me.Label5.Text = "Units"
        '
        'Gain1
        '
        Me.Gain1.DropDownWidth = 200
        Me.Gain1.FormattingEnabled = True
        Me.Gain1.Items.AddRange(New Object() {"000 : FSR = ±6.144 V", "001 : FSR = ±4.096 V", "010 : FSR = ±2.048 V (default)", "011 : FSR = ±1.024 V", "100 : FSR = ±0.512 V", "101 : FSR = ±0.256 V", "110 : FSR = ±0.256 V", "111 : FSR = ±0.256 V"})
        Me.Gain1.Location = New System.Drawing.Point(16, 20)
        Me.Gain1.Name = "Gain1"
        Me.Gain1.Size = New System.Drawing.Size(173, 21)
        Me.Gain1.TabIndex = 635
        Me.Gain1.Text = "010 : FSR = ±2.048 V (default)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Address1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(145, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 53)
        Me.GroupBox1.TabIndex = 491
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hardware Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 16)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "HEX"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox2.TabIndex = 487
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Address1
        '
        Me.Address1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address1.Hexadecimal = True
        Me.Address1.Location = New System.Drawing.Point(23, 21)
        Me.Address1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(57, 20)
        Me.Address1.TabIndex = 490
        Me.Address1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address1.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'I2CPortGroup
        '
        Me.I2CPortGroup.Controls.Add(Me.GroupBox7)
        Me.I2CPortGroup.Controls.Add(Me.Port)
        Me.I2CPortGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CPortGroup.Location = New System.Drawing.Point(8, 8)
        Me.I2CPortGroup.Name = "I2CPortGroup"
        Me.I2CPortGroup.Size = New System.Drawing.Size(131, 53)
        Me.I2CPortGroup.TabIndex = 642
        Me.I2CPortGroup.TabStop = False
        Me.I2CPortGroup.Text = "I2C Port"
        Me.I2CPortGroup.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox7.TabIndex = 487
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        '
        'Port
        '
        Me.Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port.Location = New System.Drawing.Point(9, 21)
        Me.Port.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Port.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(108, 20)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Gain1)
        Me.GroupBox4.Location = New System.Drawing.Point(296, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(205, 53)
        Me.GroupBox4.TabIndex = 645
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gain"
        '
        'frmADS1115_ADC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 336)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.G1)
        Me.Controls.Add(Me.I2CPortGroup)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmADS1115_ADC"
        Me.Text = "ADS1115 Analog to Digital Converter"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.G1.ResumeLayout(False)
        Me.G1.PerformLayout()
        CType(Me.CAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2CPortGroup.ResumeLayout(False)
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
    Friend WithEvents G1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CAL As NumericUpDown
    Friend WithEvents Gain1 As ComboBox
    Friend WithEvents Resolution1 As ComboBox
    Friend WithEvents Read_18 As Button
    Friend WithEvents Type1 As ComboBox
    Friend WithEvents Read_4 As Button
    Friend WithEvents Read_3 As Button
    Friend WithEvents Read_2 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Address1 As NumericUpDown
    Friend WithEvents Read_1 As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Channel4 As ProgressBar
    Friend WithEvents VC4 As Label
    Friend WithEvents RawADC4 As Label
    Friend WithEvents Channel3 As ProgressBar
    Friend WithEvents VC3 As Label
    Friend WithEvents RawADC3 As Label
    Friend WithEvents Channel2 As ProgressBar
    Friend WithEvents VC2 As Label
    Friend WithEvents RawADC2 As Label
    Friend WithEvents Channel1 As ProgressBar
    Friend WithEvents VC1 As Label
    Friend WithEvents Temper As Label
    Friend WithEvents RawADC1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents I2CPortGroup As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Port As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
End Class
