<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmI2CPortSpeeds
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
        Me.I2C = New System.Windows.Forms.GroupBox()
        Me.PortsAvailable = New System.Windows.Forms.Label()
        Me.LPortB8 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B8 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB8_Label = New System.Windows.Forms.Label()
        Me.LPortB7 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B7 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB7_Label = New System.Windows.Forms.Label()
        Me.LPortB6 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B6 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB6_Label = New System.Windows.Forms.Label()
        Me.LPortB5 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B5 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB5_Label = New System.Windows.Forms.Label()
        Me.LPortB4 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B4 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB4_Label = New System.Windows.Forms.Label()
        Me.LPortB3 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B3 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB3_Label = New System.Windows.Forms.Label()
        Me.LPortB2 = New System.Windows.Forms.Label()
        Me.I2C_Speed_B2 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB2_Label = New System.Windows.Forms.Label()
        Me.LPortA8 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A8 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA8_Label = New System.Windows.Forms.Label()
        Me.LPortA7 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A7 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA7_Label = New System.Windows.Forms.Label()
        Me.LPortA6 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A6 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA6_Label = New System.Windows.Forms.Label()
        Me.LPortA5 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A5 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA5_Label = New System.Windows.Forms.Label()
        Me.LPortA4 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A4 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA4_Label = New System.Windows.Forms.Label()
        Me.LPortA3 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A3 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA3_Label = New System.Windows.Forms.Label()
        Me.LPortA2 = New System.Windows.Forms.Label()
        Me.I2C_Speed_A2 = New System.Windows.Forms.NumericUpDown()
        Me.I2CA2_Label = New System.Windows.Forms.Label()
        Me.LPortB1 = New System.Windows.Forms.Label()
        Me.LPortA1 = New System.Windows.Forms.Label()
        Me.MuxB = New System.Windows.Forms.ComboBox()
        Me.MuxA = New System.Windows.Forms.ComboBox()
        Me.I2C_Speed_B1 = New System.Windows.Forms.NumericUpDown()
        Me.I2C_Speed_A1 = New System.Windows.Forms.NumericUpDown()
        Me.I2CB1_Label = New System.Windows.Forms.Label()
        Me.I2CA1_Label = New System.Windows.Forms.Label()
        Me.I2C.SuspendLayout()
        CType(Me.I2C_Speed_B8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2C_Speed_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'I2C
        '
        Me.I2C.Controls.Add(Me.PortsAvailable)
        Me.I2C.Controls.Add(Me.LPortB8)
        Me.I2C.Controls.Add(Me.I2C_Speed_B8)
        Me.I2C.Controls.Add(Me.I2CB8_Label)
        Me.I2C.Controls.Add(Me.LPortB7)
        Me.I2C.Controls.Add(Me.I2C_Speed_B7)
        Me.I2C.Controls.Add(Me.I2CB7_Label)
        Me.I2C.Controls.Add(Me.LPortB6)
        Me.I2C.Controls.Add(Me.I2C_Speed_B6)
        Me.I2C.Controls.Add(Me.I2CB6_Label)
        Me.I2C.Controls.Add(Me.LPortB5)
        Me.I2C.Controls.Add(Me.I2C_Speed_B5)
        Me.I2C.Controls.Add(Me.I2CB5_Label)
        Me.I2C.Controls.Add(Me.LPortB4)
        Me.I2C.Controls.Add(Me.I2C_Speed_B4)
        Me.I2C.Controls.Add(Me.I2CB4_Label)
        Me.I2C.Controls.Add(Me.LPortB3)
        Me.I2C.Controls.Add(Me.I2C_Speed_B3)
        Me.I2C.Controls.Add(Me.I2CB3_Label)
        Me.I2C.Controls.Add(Me.LPortB2)
        Me.I2C.Controls.Add(Me.I2C_Speed_B2)
        Me.I2C.Controls.Add(Me.I2CB2_Label)
        Me.I2C.Controls.Add(Me.LPortA8)
        Me.I2C.Controls.Add(Me.I2C_Speed_A8)
        Me.I2C.Controls.Add(Me.I2CA8_Label)
        Me.I2C.Controls.Add(Me.LPortA7)
        Me.I2C.Controls.Add(Me.I2C_Speed_A7)
        Me.I2C.Controls.Add(Me.I2CA7_Label)
        Me.I2C.Controls.Add(Me.LPortA6)
        Me.I2C.Controls.Add(Me.I2C_Speed_A6)
        Me.I2C.Controls.Add(Me.I2CA6_Label)
        Me.I2C.Controls.Add(Me.LPortA5)
        Me.I2C.Controls.Add(Me.I2C_Speed_A5)
        Me.I2C.Controls.Add(Me.I2CA5_Label)
        Me.I2C.Controls.Add(Me.LPortA4)
        Me.I2C.Controls.Add(Me.I2C_Speed_A4)
        Me.I2C.Controls.Add(Me.I2CA4_Label)
        Me.I2C.Controls.Add(Me.LPortA3)
        Me.I2C.Controls.Add(Me.I2C_Speed_A3)
        Me.I2C.Controls.Add(Me.I2CA3_Label)
        Me.I2C.Controls.Add(Me.LPortA2)
        Me.I2C.Controls.Add(Me.I2C_Speed_A2)
        Me.I2C.Controls.Add(Me.I2CA2_Label)
        Me.I2C.Controls.Add(Me.LPortB1)
        Me.I2C.Controls.Add(Me.LPortA1)
        Me.I2C.Controls.Add(Me.MuxB)
        Me.I2C.Controls.Add(Me.MuxA)
        Me.I2C.Controls.Add(Me.I2C_Speed_B1)
        Me.I2C.Controls.Add(Me.I2C_Speed_A1)
        Me.I2C.Controls.Add(Me.I2CB1_Label)
        Me.I2C.Controls.Add(Me.I2CA1_Label)
        Me.I2C.Location = New System.Drawing.Point(12, 12)
        Me.I2C.Name = "I2C"
        Me.I2C.Size = New System.Drawing.Size(366, 616)
        Me.I2C.TabIndex = 542
        Me.I2C.TabStop = False
        Me.I2C.Text = "I²C Power-up Default Settings"
        '
        'PortsAvailable
        '
        Me.PortsAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortsAvailable.Location = New System.Drawing.Point(6, 591)
        Me.PortsAvailable.Name = "PortsAvailable"
        Me.PortsAvailable.Size = New System.Drawing.Size(287, 19)
        Me.PortsAvailable.TabIndex = 592
        Me.PortsAvailable.Text = "Available I2C Ports: --"
        Me.PortsAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LPortB8
        '
        Me.LPortB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB8.Location = New System.Drawing.Point(261, 513)
        Me.LPortB8.Name = "LPortB8"
        Me.LPortB8.Size = New System.Drawing.Size(91, 29)
        Me.LPortB8.TabIndex = 591
        Me.LPortB8.Text = "Port 16"
        Me.LPortB8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB8.Visible = False
        '
        'I2C_Speed_B8
        '
        Me.I2C_Speed_B8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B8.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B8.Location = New System.Drawing.Point(189, 513)
        Me.I2C_Speed_B8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B8.Name = "I2C_Speed_B8"
        Me.I2C_Speed_B8.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B8.TabIndex = 590
        Me.I2C_Speed_B8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B8.Visible = False
        '
        'I2CB8_Label
        '
        Me.I2CB8_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB8_Label.Location = New System.Drawing.Point(189, 550)
        Me.I2CB8_Label.Name = "I2CB8_Label"
        Me.I2CB8_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB8_Label.TabIndex = 589
        Me.I2CB8_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB8_Label.Visible = False
        '
        'LPortB7
        '
        Me.LPortB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB7.Location = New System.Drawing.Point(261, 447)
        Me.LPortB7.Name = "LPortB7"
        Me.LPortB7.Size = New System.Drawing.Size(91, 29)
        Me.LPortB7.TabIndex = 588
        Me.LPortB7.Text = "Port 15"
        Me.LPortB7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB7.Visible = False
        '
        'I2C_Speed_B7
        '
        Me.I2C_Speed_B7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B7.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B7.Location = New System.Drawing.Point(189, 447)
        Me.I2C_Speed_B7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B7.Name = "I2C_Speed_B7"
        Me.I2C_Speed_B7.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B7.TabIndex = 587
        Me.I2C_Speed_B7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B7.Visible = False
        '
        'I2CB7_Label
        '
        Me.I2CB7_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB7_Label.Location = New System.Drawing.Point(189, 484)
        Me.I2CB7_Label.Name = "I2CB7_Label"
        Me.I2CB7_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB7_Label.TabIndex = 586
        Me.I2CB7_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB7_Label.Visible = False
        '
        'LPortB6
        '
        Me.LPortB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB6.Location = New System.Drawing.Point(261, 381)
        Me.LPortB6.Name = "LPortB6"
        Me.LPortB6.Size = New System.Drawing.Size(91, 29)
        Me.LPortB6.TabIndex = 585
        Me.LPortB6.Text = "Port 14"
        Me.LPortB6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB6.Visible = False
        '
        'I2C_Speed_B6
        '
        Me.I2C_Speed_B6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B6.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B6.Location = New System.Drawing.Point(189, 381)
        Me.I2C_Speed_B6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B6.Name = "I2C_Speed_B6"
        Me.I2C_Speed_B6.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B6.TabIndex = 584
        Me.I2C_Speed_B6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B6.Visible = False
        '
        'I2CB6_Label
        '
        Me.I2CB6_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB6_Label.Location = New System.Drawing.Point(189, 418)
        Me.I2CB6_Label.Name = "I2CB6_Label"
        Me.I2CB6_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB6_Label.TabIndex = 583
        Me.I2CB6_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB6_Label.Visible = False
        '
        'LPortB5
        '
        Me.LPortB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB5.Location = New System.Drawing.Point(261, 315)
        Me.LPortB5.Name = "LPortB5"
        Me.LPortB5.Size = New System.Drawing.Size(91, 29)
        Me.LPortB5.TabIndex = 582
        Me.LPortB5.Text = "Port 13"
        Me.LPortB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB5.Visible = False
        '
        'I2C_Speed_B5
        '
        Me.I2C_Speed_B5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B5.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B5.Location = New System.Drawing.Point(189, 315)
        Me.I2C_Speed_B5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B5.Name = "I2C_Speed_B5"
        Me.I2C_Speed_B5.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B5.TabIndex = 581
        Me.I2C_Speed_B5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B5.Visible = False
        '
        'I2CB5_Label
        '
        Me.I2CB5_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB5_Label.Location = New System.Drawing.Point(189, 352)
        Me.I2CB5_Label.Name = "I2CB5_Label"
        Me.I2CB5_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB5_Label.TabIndex = 580
        Me.I2CB5_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB5_Label.Visible = False
        '
        'LPortB4
        '
        Me.LPortB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB4.Location = New System.Drawing.Point(261, 249)
        Me.LPortB4.Name = "LPortB4"
        Me.LPortB4.Size = New System.Drawing.Size(91, 29)
        Me.LPortB4.TabIndex = 579
        Me.LPortB4.Text = "Port 12"
        Me.LPortB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB4.Visible = False
        '
        'I2C_Speed_B4
        '
        Me.I2C_Speed_B4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B4.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B4.Location = New System.Drawing.Point(189, 249)
        Me.I2C_Speed_B4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B4.Name = "I2C_Speed_B4"
        Me.I2C_Speed_B4.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B4.TabIndex = 578
        Me.I2C_Speed_B4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B4.Visible = False
        '
        'I2CB4_Label
        '
        Me.I2CB4_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB4_Label.Location = New System.Drawing.Point(189, 286)
        Me.I2CB4_Label.Name = "I2CB4_Label"
        Me.I2CB4_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB4_Label.TabIndex = 577
        Me.I2CB4_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB4_Label.Visible = False
        '
        'LPortB3
        '
        Me.LPortB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB3.Location = New System.Drawing.Point(261, 183)
        Me.LPortB3.Name = "LPortB3"
        Me.LPortB3.Size = New System.Drawing.Size(91, 29)
        Me.LPortB3.TabIndex = 576
        Me.LPortB3.Text = "Port 11"
        Me.LPortB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB3.Visible = False
        '
        'I2C_Speed_B3
        '
        Me.I2C_Speed_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B3.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B3.Location = New System.Drawing.Point(189, 183)
        Me.I2C_Speed_B3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B3.Name = "I2C_Speed_B3"
        Me.I2C_Speed_B3.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B3.TabIndex = 575
        Me.I2C_Speed_B3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B3.Visible = False
        '
        'I2CB3_Label
        '
        Me.I2CB3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB3_Label.Location = New System.Drawing.Point(189, 220)
        Me.I2CB3_Label.Name = "I2CB3_Label"
        Me.I2CB3_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB3_Label.TabIndex = 574
        Me.I2CB3_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB3_Label.Visible = False
        '
        'LPortB2
        '
        Me.LPortB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB2.Location = New System.Drawing.Point(261, 117)
        Me.LPortB2.Name = "LPortB2"
        Me.LPortB2.Size = New System.Drawing.Size(91, 29)
        Me.LPortB2.TabIndex = 573
        Me.LPortB2.Text = "Port 10"
        Me.LPortB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortB2.Visible = False
        '
        'I2C_Speed_B2
        '
        Me.I2C_Speed_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B2.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B2.Location = New System.Drawing.Point(189, 117)
        Me.I2C_Speed_B2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B2.Name = "I2C_Speed_B2"
        Me.I2C_Speed_B2.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B2.TabIndex = 572
        Me.I2C_Speed_B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B2.Visible = False
        '
        'I2CB2_Label
        '
        Me.I2CB2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB2_Label.Location = New System.Drawing.Point(189, 154)
        Me.I2CB2_Label.Name = "I2CB2_Label"
        Me.I2CB2_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CB2_Label.TabIndex = 571
        Me.I2CB2_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CB2_Label.Visible = False
        '
        'LPortA8
        '
        Me.LPortA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA8.Location = New System.Drawing.Point(78, 513)
        Me.LPortA8.Name = "LPortA8"
        Me.LPortA8.Size = New System.Drawing.Size(91, 29)
        Me.LPortA8.TabIndex = 570
        Me.LPortA8.Text = "Port 8"
        Me.LPortA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA8.Visible = False
        '
        'I2C_Speed_A8
        '
        Me.I2C_Speed_A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A8.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A8.Location = New System.Drawing.Point(6, 513)
        Me.I2C_Speed_A8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A8.Name = "I2C_Speed_A8"
        Me.I2C_Speed_A8.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A8.TabIndex = 569
        Me.I2C_Speed_A8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A8.Visible = False
        '
        'I2CA8_Label
        '
        Me.I2CA8_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA8_Label.Location = New System.Drawing.Point(6, 550)
        Me.I2CA8_Label.Name = "I2CA8_Label"
        Me.I2CA8_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA8_Label.TabIndex = 568
        Me.I2CA8_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA8_Label.Visible = False
        '
        'LPortA7
        '
        Me.LPortA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA7.Location = New System.Drawing.Point(78, 447)
        Me.LPortA7.Name = "LPortA7"
        Me.LPortA7.Size = New System.Drawing.Size(91, 29)
        Me.LPortA7.TabIndex = 567
        Me.LPortA7.Text = "Port 7"
        Me.LPortA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA7.Visible = False
        '
        'I2C_Speed_A7
        '
        Me.I2C_Speed_A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A7.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A7.Location = New System.Drawing.Point(6, 447)
        Me.I2C_Speed_A7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A7.Name = "I2C_Speed_A7"
        Me.I2C_Speed_A7.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A7.TabIndex = 566
        Me.I2C_Speed_A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A7.Visible = False
        '
        'I2CA7_Label
        '
        Me.I2CA7_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA7_Label.Location = New System.Drawing.Point(6, 484)
        Me.I2CA7_Label.Name = "I2CA7_Label"
        Me.I2CA7_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA7_Label.TabIndex = 565
        Me.I2CA7_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA7_Label.Visible = False
        '
        'LPortA6
        '
        Me.LPortA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA6.Location = New System.Drawing.Point(78, 381)
        Me.LPortA6.Name = "LPortA6"
        Me.LPortA6.Size = New System.Drawing.Size(91, 29)
        Me.LPortA6.TabIndex = 564
        Me.LPortA6.Text = "Port 6"
        Me.LPortA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA6.Visible = False
        '
        'I2C_Speed_A6
        '
        Me.I2C_Speed_A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A6.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A6.Location = New System.Drawing.Point(6, 381)
        Me.I2C_Speed_A6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A6.Name = "I2C_Speed_A6"
        Me.I2C_Speed_A6.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A6.TabIndex = 563
        Me.I2C_Speed_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A6.Visible = False
        '
        'I2CA6_Label
        '
        Me.I2CA6_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA6_Label.Location = New System.Drawing.Point(6, 418)
        Me.I2CA6_Label.Name = "I2CA6_Label"
        Me.I2CA6_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA6_Label.TabIndex = 562
        Me.I2CA6_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA6_Label.Visible = False
        '
        'LPortA5
        '
        Me.LPortA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA5.Location = New System.Drawing.Point(78, 315)
        Me.LPortA5.Name = "LPortA5"
        Me.LPortA5.Size = New System.Drawing.Size(91, 29)
        Me.LPortA5.TabIndex = 561
        Me.LPortA5.Text = "Port 5"
        Me.LPortA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA5.Visible = False
        '
        'I2C_Speed_A5
        '
        Me.I2C_Speed_A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A5.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A5.Location = New System.Drawing.Point(6, 315)
        Me.I2C_Speed_A5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A5.Name = "I2C_Speed_A5"
        Me.I2C_Speed_A5.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A5.TabIndex = 560
        Me.I2C_Speed_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A5.Visible = False
        '
        'I2CA5_Label
        '
        Me.I2CA5_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA5_Label.Location = New System.Drawing.Point(6, 352)
        Me.I2CA5_Label.Name = "I2CA5_Label"
        Me.I2CA5_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA5_Label.TabIndex = 559
        Me.I2CA5_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA5_Label.Visible = False
        '
        'LPortA4
        '
        Me.LPortA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA4.Location = New System.Drawing.Point(78, 249)
        Me.LPortA4.Name = "LPortA4"
        Me.LPortA4.Size = New System.Drawing.Size(91, 29)
        Me.LPortA4.TabIndex = 558
        Me.LPortA4.Text = "Port 4"
        Me.LPortA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA4.Visible = False
        '
        'I2C_Speed_A4
        '
        Me.I2C_Speed_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A4.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A4.Location = New System.Drawing.Point(6, 249)
        Me.I2C_Speed_A4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A4.Name = "I2C_Speed_A4"
        Me.I2C_Speed_A4.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A4.TabIndex = 557
        Me.I2C_Speed_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A4.Visible = False
        '
        'I2CA4_Label
        '
        Me.I2CA4_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA4_Label.Location = New System.Drawing.Point(6, 286)
        Me.I2CA4_Label.Name = "I2CA4_Label"
        Me.I2CA4_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA4_Label.TabIndex = 556
        Me.I2CA4_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA4_Label.Visible = False
        '
        'LPortA3
        '
        Me.LPortA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA3.Location = New System.Drawing.Point(78, 183)
        Me.LPortA3.Name = "LPortA3"
        Me.LPortA3.Size = New System.Drawing.Size(91, 29)
        Me.LPortA3.TabIndex = 555
        Me.LPortA3.Text = "Port 3"
        Me.LPortA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA3.Visible = False
        '
        'I2C_Speed_A3
        '
        Me.I2C_Speed_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A3.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A3.Location = New System.Drawing.Point(6, 183)
        Me.I2C_Speed_A3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A3.Name = "I2C_Speed_A3"
        Me.I2C_Speed_A3.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A3.TabIndex = 554
        Me.I2C_Speed_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A3.Visible = False
        '
        'I2CA3_Label
        '
        Me.I2CA3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA3_Label.Location = New System.Drawing.Point(6, 220)
        Me.I2CA3_Label.Name = "I2CA3_Label"
        Me.I2CA3_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA3_Label.TabIndex = 553
        Me.I2CA3_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA3_Label.Visible = False
        '
        'LPortA2
        '
        Me.LPortA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA2.Location = New System.Drawing.Point(78, 117)
        Me.LPortA2.Name = "LPortA2"
        Me.LPortA2.Size = New System.Drawing.Size(91, 29)
        Me.LPortA2.TabIndex = 552
        Me.LPortA2.Text = "Port 2"
        Me.LPortA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPortA2.Visible = False
        '
        'I2C_Speed_A2
        '
        Me.I2C_Speed_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A2.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A2.Location = New System.Drawing.Point(6, 117)
        Me.I2C_Speed_A2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A2.Name = "I2C_Speed_A2"
        Me.I2C_Speed_A2.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A2.TabIndex = 551
        Me.I2C_Speed_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A2.Visible = False
        '
        'I2CA2_Label
        '
        Me.I2CA2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA2_Label.Location = New System.Drawing.Point(6, 154)
        Me.I2CA2_Label.Name = "I2CA2_Label"
        Me.I2CA2_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA2_Label.TabIndex = 550
        Me.I2CA2_Label.Text = "I²C Port 1 Default Speed"
        Me.I2CA2_Label.Visible = False
        '
        'LPortB1
        '
        Me.LPortB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortB1.Location = New System.Drawing.Point(261, 51)
        Me.LPortB1.Name = "LPortB1"
        Me.LPortB1.Size = New System.Drawing.Size(91, 29)
        Me.LPortB1.TabIndex = 548
        Me.LPortB1.Text = "Port 9"
        Me.LPortB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LPortA1
        '
        Me.LPortA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPortA1.Location = New System.Drawing.Point(78, 51)
        Me.LPortA1.Name = "LPortA1"
        Me.LPortA1.Size = New System.Drawing.Size(91, 29)
        Me.LPortA1.TabIndex = 547
        Me.LPortA1.Text = "Port 1"
        Me.LPortA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MuxB
        '
        Me.MuxB.Enabled = False
        Me.MuxB.FormattingEnabled = True
        Me.MuxB.Items.AddRange(New Object() {"0-Port Not Available", "1-Port - No Port 2 Mux", "4-Channel Multiplexer", "8-Channel Multiplexer"})
        Me.MuxB.Location = New System.Drawing.Point(189, 24)
        Me.MuxB.Name = "MuxB"
        Me.MuxB.Size = New System.Drawing.Size(163, 21)
        Me.MuxB.TabIndex = 526
        Me.MuxB.Text = "No Port 2 Multiplexer"
        '
        'MuxA
        '
        Me.MuxA.Enabled = False
        Me.MuxA.FormattingEnabled = True
        Me.MuxA.Items.AddRange(New Object() {"No Port 1 Multiplexer", "4-Channel Multiplexer", "8-Channel Multiplexer"})
        Me.MuxA.Location = New System.Drawing.Point(6, 24)
        Me.MuxA.Name = "MuxA"
        Me.MuxA.Size = New System.Drawing.Size(163, 21)
        Me.MuxA.TabIndex = 526
        Me.MuxA.Text = "No Port 1 Multiplexer"
        '
        'I2C_Speed_B1
        '
        Me.I2C_Speed_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_B1.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_B1.Location = New System.Drawing.Point(189, 51)
        Me.I2C_Speed_B1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_B1.Name = "I2C_Speed_B1"
        Me.I2C_Speed_B1.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_B1.TabIndex = 546
        Me.I2C_Speed_B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_B1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'I2C_Speed_A1
        '
        Me.I2C_Speed_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Speed_A1.ForeColor = System.Drawing.Color.Blue
        Me.I2C_Speed_A1.Location = New System.Drawing.Point(6, 51)
        Me.I2C_Speed_A1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.I2C_Speed_A1.Name = "I2C_Speed_A1"
        Me.I2C_Speed_A1.Size = New System.Drawing.Size(66, 29)
        Me.I2C_Speed_A1.TabIndex = 545
        Me.I2C_Speed_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.I2C_Speed_A1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'I2CB1_Label
        '
        Me.I2CB1_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CB1_Label.Location = New System.Drawing.Point(188, 88)
        Me.I2CB1_Label.Name = "I2CB1_Label"
        Me.I2CB1_Label.Size = New System.Drawing.Size(164, 26)
        Me.I2CB1_Label.TabIndex = 543
        Me.I2CB1_Label.Text = "I²C Port 2 Default Speed"
        '
        'I2CA1_Label
        '
        Me.I2CA1_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CA1_Label.Location = New System.Drawing.Point(6, 88)
        Me.I2CA1_Label.Name = "I2CA1_Label"
        Me.I2CA1_Label.Size = New System.Drawing.Size(176, 26)
        Me.I2CA1_Label.TabIndex = 541
        Me.I2CA1_Label.Text = "I²C Port 1 Default Speed"
        '
        'frmI2CPortSpeeds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 636)
        Me.Controls.Add(Me.I2C)
        Me.Name = "frmI2CPortSpeeds"
        Me.Text = "I2C Ports and Speeds"
        Me.I2C.ResumeLayout(False)
        CType(Me.I2C_Speed_B8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2C_Speed_A1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents I2C As System.Windows.Forms.GroupBox
    Friend WithEvents PortsAvailable As System.Windows.Forms.Label
    Friend WithEvents LPortB8 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB8_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB7 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB7_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB6 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB6_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB5 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB5_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB4 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB4_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB3 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB3_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB2 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_B2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB2_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA8 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA8_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA7 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA7_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA6 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA6_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA5 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA5_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA4 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA4_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA3 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA3_Label As System.Windows.Forms.Label
    Friend WithEvents LPortA2 As System.Windows.Forms.Label
    Friend WithEvents I2C_Speed_A2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CA2_Label As System.Windows.Forms.Label
    Friend WithEvents LPortB1 As System.Windows.Forms.Label
    Friend WithEvents LPortA1 As System.Windows.Forms.Label
    Friend WithEvents MuxB As System.Windows.Forms.ComboBox
    Friend WithEvents MuxA As System.Windows.Forms.ComboBox
    Friend WithEvents I2C_Speed_B1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2C_Speed_A1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents I2CB1_Label As System.Windows.Forms.Label
    Friend WithEvents I2CA1_Label As System.Windows.Forms.Label

End Class
