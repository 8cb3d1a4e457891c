<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR53_37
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Setup_PCA9685 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Frequency = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.C16 = New System.Windows.Forms.Label()
        Me.C15 = New System.Windows.Forms.Label()
        Me.C14 = New System.Windows.Forms.Label()
        Me.C13 = New System.Windows.Forms.Label()
        Me.C12 = New System.Windows.Forms.Label()
        Me.C11 = New System.Windows.Forms.Label()
        Me.Channel16 = New System.Windows.Forms.HScrollBar()
        Me.Channel15 = New System.Windows.Forms.HScrollBar()
        Me.Channel14 = New System.Windows.Forms.HScrollBar()
        Me.Channel13 = New System.Windows.Forms.HScrollBar()
        Me.Channel12 = New System.Windows.Forms.HScrollBar()
        Me.Channel11 = New System.Windows.Forms.HScrollBar()
        Me.C10 = New System.Windows.Forms.Label()
        Me.Channel10 = New System.Windows.Forms.HScrollBar()
        Me.C9 = New System.Windows.Forms.Label()
        Me.Channel9 = New System.Windows.Forms.HScrollBar()
        Me.C8 = New System.Windows.Forms.Label()
        Me.C7 = New System.Windows.Forms.Label()
        Me.C6 = New System.Windows.Forms.Label()
        Me.C5 = New System.Windows.Forms.Label()
        Me.C4 = New System.Windows.Forms.Label()
        Me.C3 = New System.Windows.Forms.Label()
        Me.Channel8 = New System.Windows.Forms.HScrollBar()
        Me.Channel7 = New System.Windows.Forms.HScrollBar()
        Me.Channel6 = New System.Windows.Forms.HScrollBar()
        Me.Channel5 = New System.Windows.Forms.HScrollBar()
        Me.Channel4 = New System.Windows.Forms.HScrollBar()
        Me.Channel3 = New System.Windows.Forms.HScrollBar()
        Me.C2 = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.HScrollBar()
        Me.C1 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Address1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ChannelReference = New System.Windows.Forms.ComboBox()
        Me.ChP = New System.Windows.Forms.Label()
        Me.ChO = New System.Windows.Forms.Label()
        Me.ChN = New System.Windows.Forms.Label()
        Me.ChM = New System.Windows.Forms.Label()
        Me.ChL = New System.Windows.Forms.Label()
        Me.ChK = New System.Windows.Forms.Label()
        Me.ChJ = New System.Windows.Forms.Label()
        Me.ChI = New System.Windows.Forms.Label()
        Me.ChH = New System.Windows.Forms.Label()
        Me.ChG = New System.Windows.Forms.Label()
        Me.ChF = New System.Windows.Forms.Label()
        Me.ChE = New System.Windows.Forms.Label()
        Me.ChD = New System.Windows.Forms.Label()
        Me.ChC = New System.Windows.Forms.Label()
        Me.ChB = New System.Windows.Forms.Label()
        Me.ChA = New System.Windows.Forms.Label()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Setup_PCA9685)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Frequency)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 139)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(131, 127)
        Me.GroupBox5.TabIndex = 651
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PCA9685 PWM Frequency"
        '
        'Setup_PCA9685
        '
        Me.Setup_PCA9685.Location = New System.Drawing.Point(9, 65)
        Me.Setup_PCA9685.Name = "Setup_PCA9685"
        Me.Setup_PCA9685.Size = New System.Drawing.Size(108, 50)
        Me.Setup_PCA9685.TabIndex = 494
        Me.Setup_PCA9685.Text = "Setup PCA9685"
        Me.Setup_PCA9685.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox6.TabIndex = 487
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'Frequency
        '
        Me.Frequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frequency.Location = New System.Drawing.Point(9, 38)
        Me.Frequency.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Size = New System.Drawing.Size(108, 20)
        Me.Frequency.TabIndex = 490
        Me.Frequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Frequency.Value = New Decimal(New Integer() {1600, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.ChP)
        Me.GroupBox8.Controls.Add(Me.ChO)
        Me.GroupBox8.Controls.Add(Me.ChN)
        Me.GroupBox8.Controls.Add(Me.ChM)
        Me.GroupBox8.Controls.Add(Me.ChL)
        Me.GroupBox8.Controls.Add(Me.ChK)
        Me.GroupBox8.Controls.Add(Me.ChJ)
        Me.GroupBox8.Controls.Add(Me.ChI)
        Me.GroupBox8.Controls.Add(Me.ChH)
        Me.GroupBox8.Controls.Add(Me.ChG)
        Me.GroupBox8.Controls.Add(Me.ChF)
        Me.GroupBox8.Controls.Add(Me.ChE)
        Me.GroupBox8.Controls.Add(Me.ChD)
        Me.GroupBox8.Controls.Add(Me.ChC)
        Me.GroupBox8.Controls.Add(Me.ChB)
        Me.GroupBox8.Controls.Add(Me.ChA)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.ChannelReference)
        Me.GroupBox8.Controls.Add(Me.C16)
        Me.GroupBox8.Controls.Add(Me.C15)
        Me.GroupBox8.Controls.Add(Me.C14)
        Me.GroupBox8.Controls.Add(Me.C13)
        Me.GroupBox8.Controls.Add(Me.C12)
        Me.GroupBox8.Controls.Add(Me.C11)
        Me.GroupBox8.Controls.Add(Me.Channel16)
        Me.GroupBox8.Controls.Add(Me.Channel15)
        Me.GroupBox8.Controls.Add(Me.Channel14)
        Me.GroupBox8.Controls.Add(Me.Channel13)
        Me.GroupBox8.Controls.Add(Me.Channel12)
        Me.GroupBox8.Controls.Add(Me.Channel11)
        Me.GroupBox8.Controls.Add(Me.C10)
        Me.GroupBox8.Controls.Add(Me.Channel10)
        Me.GroupBox8.Controls.Add(Me.C9)
        Me.GroupBox8.Controls.Add(Me.Channel9)
        Me.GroupBox8.Controls.Add(Me.C8)
        Me.GroupBox8.Controls.Add(Me.C7)
        Me.GroupBox8.Controls.Add(Me.C6)
        Me.GroupBox8.Controls.Add(Me.C5)
        Me.GroupBox8.Controls.Add(Me.C4)
        Me.GroupBox8.Controls.Add(Me.C3)
        Me.GroupBox8.Controls.Add(Me.Channel8)
        Me.GroupBox8.Controls.Add(Me.Channel7)
        Me.GroupBox8.Controls.Add(Me.Channel6)
        Me.GroupBox8.Controls.Add(Me.Channel5)
        Me.GroupBox8.Controls.Add(Me.Channel4)
        Me.GroupBox8.Controls.Add(Me.Channel3)
        Me.GroupBox8.Controls.Add(Me.C2)
        Me.GroupBox8.Controls.Add(Me.Channel2)
        Me.GroupBox8.Controls.Add(Me.C1)
        Me.GroupBox8.Controls.Add(Me.Channel1)
        Me.GroupBox8.Location = New System.Drawing.Point(149, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(592, 395)
        Me.GroupBox8.TabIndex = 650
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Control Output Channels"
        '
        'C16
        '
        Me.C16.AutoSize = True
        Me.C16.Location = New System.Drawing.Point(508, 368)
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(13, 13)
        Me.C16.TabIndex = 31
        Me.C16.Text = "0"
        '
        'C15
        '
        Me.C15.AutoSize = True
        Me.C15.Location = New System.Drawing.Point(508, 350)
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(13, 13)
        Me.C15.TabIndex = 30
        Me.C15.Text = "0"
        '
        'C14
        '
        Me.C14.AutoSize = True
        Me.C14.Location = New System.Drawing.Point(508, 330)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(13, 13)
        Me.C14.TabIndex = 29
        Me.C14.Text = "0"
        '
        'C13
        '
        Me.C13.AutoSize = True
        Me.C13.Location = New System.Drawing.Point(508, 310)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(13, 13)
        Me.C13.TabIndex = 28
        Me.C13.Text = "0"
        '
        'C12
        '
        Me.C12.AutoSize = True
        Me.C12.Location = New System.Drawing.Point(508, 290)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(13, 13)
        Me.C12.TabIndex = 27
        Me.C12.Text = "0"
        '
        'C11
        '
        Me.C11.AutoSize = True
        Me.C11.Location = New System.Drawing.Point(508, 270)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(13, 13)
        Me.C11.TabIndex = 26
        Me.C11.Text = "0"
        '
        'Channel16
        '
        Me.Channel16.Location = New System.Drawing.Point(45, 363)
        Me.Channel16.Maximum = 4095
        Me.Channel16.Name = "Channel16"
        Me.Channel16.Size = New System.Drawing.Size(460, 20)
        Me.Channel16.TabIndex = 25
        '
        'Channel15
        '
        Me.Channel15.Location = New System.Drawing.Point(45, 343)
        Me.Channel15.Maximum = 4095
        Me.Channel15.Name = "Channel15"
        Me.Channel15.Size = New System.Drawing.Size(460, 20)
        Me.Channel15.TabIndex = 24
        '
        'Channel14
        '
        Me.Channel14.Location = New System.Drawing.Point(45, 323)
        Me.Channel14.Maximum = 4095
        Me.Channel14.Name = "Channel14"
        Me.Channel14.Size = New System.Drawing.Size(460, 20)
        Me.Channel14.TabIndex = 23
        '
        'Channel13
        '
        Me.Channel13.Location = New System.Drawing.Point(45, 303)
        Me.Channel13.Maximum = 4095
        Me.Channel13.Name = "Channel13"
        Me.Channel13.Size = New System.Drawing.Size(460, 20)
        Me.Channel13.TabIndex = 22
        '
        'Channel12
        '
        Me.Channel12.Location = New System.Drawing.Point(45, 283)
        Me.Channel12.Maximum = 4095
        Me.Channel12.Name = "Channel12"
        Me.Channel12.Size = New System.Drawing.Size(460, 20)
        Me.Channel12.TabIndex = 21
        '
        'Channel11
        '
        Me.Channel11.Location = New System.Drawing.Point(45, 263)
        Me.Channel11.Maximum = 4095
        Me.Channel11.Name = "Channel11"
        Me.Channel11.Size = New System.Drawing.Size(460, 20)
        Me.Channel11.TabIndex = 20
        '
        'C10
        '
        Me.C10.AutoSize = True
        Me.C10.Location = New System.Drawing.Point(508, 250)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(13, 13)
        Me.C10.TabIndex = 19
        Me.C10.Text = "0"
        '
        'Channel10
        '
        Me.Channel10.Location = New System.Drawing.Point(45, 243)
        Me.Channel10.Maximum = 4095
        Me.Channel10.Name = "Channel10"
        Me.Channel10.Size = New System.Drawing.Size(460, 20)
        Me.Channel10.TabIndex = 18
        '
        'C9
        '
        Me.C9.AutoSize = True
        Me.C9.Location = New System.Drawing.Point(508, 230)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(13, 13)
        Me.C9.TabIndex = 17
        Me.C9.Text = "0"
        '
        'Channel9
        '
        Me.Channel9.Location = New System.Drawing.Point(45, 223)
        Me.Channel9.Maximum = 4095
        Me.Channel9.Name = "Channel9"
        Me.Channel9.Size = New System.Drawing.Size(460, 20)
        Me.Channel9.TabIndex = 16
        '
        'C8
        '
        Me.C8.AutoSize = True
        Me.C8.Location = New System.Drawing.Point(508, 204)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(13, 13)
        Me.C8.TabIndex = 15
        Me.C8.Text = "0"
        '
        'C7
        '
        Me.C7.AutoSize = True
        Me.C7.Location = New System.Drawing.Point(508, 186)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(13, 13)
        Me.C7.TabIndex = 14
        Me.C7.Text = "0"
        '
        'C6
        '
        Me.C6.AutoSize = True
        Me.C6.Location = New System.Drawing.Point(508, 166)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(13, 13)
        Me.C6.TabIndex = 13
        Me.C6.Text = "0"
        '
        'C5
        '
        Me.C5.AutoSize = True
        Me.C5.Location = New System.Drawing.Point(508, 146)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(13, 13)
        Me.C5.TabIndex = 12
        Me.C5.Text = "0"
        '
        'C4
        '
        Me.C4.AutoSize = True
        Me.C4.Location = New System.Drawing.Point(508, 126)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(13, 13)
        Me.C4.TabIndex = 11
        Me.C4.Text = "0"
        '
        'C3
        '
        Me.C3.AutoSize = True
        Me.C3.Location = New System.Drawing.Point(508, 106)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(13, 13)
        Me.C3.TabIndex = 10
        Me.C3.Text = "0"
        '
        'Channel8
        '
        Me.Channel8.Location = New System.Drawing.Point(45, 199)
        Me.Channel8.Maximum = 4095
        Me.Channel8.Name = "Channel8"
        Me.Channel8.Size = New System.Drawing.Size(460, 20)
        Me.Channel8.TabIndex = 9
        '
        'Channel7
        '
        Me.Channel7.Location = New System.Drawing.Point(45, 179)
        Me.Channel7.Maximum = 4095
        Me.Channel7.Name = "Channel7"
        Me.Channel7.Size = New System.Drawing.Size(460, 20)
        Me.Channel7.TabIndex = 8
        '
        'Channel6
        '
        Me.Channel6.Location = New System.Drawing.Point(45, 159)
        Me.Channel6.Maximum = 4095
        Me.Channel6.Name = "Channel6"
        Me.Channel6.Size = New System.Drawing.Size(460, 20)
        Me.Channel6.TabIndex = 7
        '
        'Channel5
        '
        Me.Channel5.Location = New System.Drawing.Point(45, 139)
        Me.Channel5.Maximum = 4095
        Me.Channel5.Name = "Channel5"
        Me.Channel5.Size = New System.Drawing.Size(460, 20)
        Me.Channel5.TabIndex = 6
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(45, 119)
        Me.Channel4.Maximum = 4095
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(460, 20)
        Me.Channel4.TabIndex = 5
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(45, 99)
        Me.Channel3.Maximum = 4095
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(460, 20)
        Me.Channel3.TabIndex = 4
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Location = New System.Drawing.Point(508, 86)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(13, 13)
        Me.C2.TabIndex = 3
        Me.C2.Text = "0"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(45, 79)
        Me.Channel2.Maximum = 4095
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(460, 20)
        Me.Channel2.TabIndex = 2
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Location = New System.Drawing.Point(508, 66)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(13, 13)
        Me.C1.TabIndex = 1
        Me.C1.Text = "0"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(45, 59)
        Me.Channel1.Maximum = 4095
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(460, 20)
        Me.Channel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Address1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 65)
        Me.GroupBox1.TabIndex = 649
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hardware Address"
        Me.GroupBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(69, 36)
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
        Me.Address1.Location = New System.Drawing.Point(6, 34)
        Me.Address1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(57, 20)
        Me.Address1.TabIndex = 490
        Me.Address1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address1.Value = New Decimal(New Integer() {64, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Controls.Add(Me.Port)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(131, 53)
        Me.GroupBox4.TabIndex = 648
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "I2C Port"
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
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(108, 20)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtRecString)
        Me.GroupBox3.Controls.Add(Me.txtTransmitString)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 413)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(729, 80)
        Me.GroupBox3.TabIndex = 647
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
        Me.txtRecString.Size = New System.Drawing.Size(647, 23)
        Me.txtRecString.TabIndex = 483
        Me.txtRecString.Text = "$FF $FE $00"
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(647, 23)
        Me.txtTransmitString.TabIndex = 482
        Me.txtTransmitString.Text = "$FE $FF"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Control ON Only", "Control OFF Only"})
        Me.ComboBox1.Location = New System.Drawing.Point(156, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox1.TabIndex = 134
        Me.ComboBox1.Text = "Control ON Only"
        '
        'ChannelReference
        '
        Me.ChannelReference.FormattingEnabled = True
        Me.ChannelReference.Items.AddRange(New Object() {"Control Channels 1-16", "Control Channels 17-32", "Control Channels 33-48", "Control Channels 49-64"})
        Me.ChannelReference.Location = New System.Drawing.Point(10, 21)
        Me.ChannelReference.Name = "ChannelReference"
        Me.ChannelReference.Size = New System.Drawing.Size(137, 21)
        Me.ChannelReference.TabIndex = 133
        Me.ChannelReference.Text = "Control Channels 1-16"
        '
        'ChP
        '
        Me.ChP.AutoSize = True
        Me.ChP.Location = New System.Drawing.Point(15, 367)
        Me.ChP.Name = "ChP"
        Me.ChP.Size = New System.Drawing.Size(19, 13)
        Me.ChP.TabIndex = 150
        Me.ChP.Text = "16"
        '
        'ChO
        '
        Me.ChO.AutoSize = True
        Me.ChO.Location = New System.Drawing.Point(15, 349)
        Me.ChO.Name = "ChO"
        Me.ChO.Size = New System.Drawing.Size(19, 13)
        Me.ChO.TabIndex = 149
        Me.ChO.Text = "15"
        '
        'ChN
        '
        Me.ChN.AutoSize = True
        Me.ChN.Location = New System.Drawing.Point(15, 329)
        Me.ChN.Name = "ChN"
        Me.ChN.Size = New System.Drawing.Size(19, 13)
        Me.ChN.TabIndex = 148
        Me.ChN.Text = "14"
        '
        'ChM
        '
        Me.ChM.AutoSize = True
        Me.ChM.Location = New System.Drawing.Point(15, 309)
        Me.ChM.Name = "ChM"
        Me.ChM.Size = New System.Drawing.Size(19, 13)
        Me.ChM.TabIndex = 147
        Me.ChM.Text = "13"
        '
        'ChL
        '
        Me.ChL.AutoSize = True
        Me.ChL.Location = New System.Drawing.Point(15, 289)
        Me.ChL.Name = "ChL"
        Me.ChL.Size = New System.Drawing.Size(19, 13)
        Me.ChL.TabIndex = 146
        Me.ChL.Text = "12"
        '
        'ChK
        '
        Me.ChK.AutoSize = True
        Me.ChK.Location = New System.Drawing.Point(15, 269)
        Me.ChK.Name = "ChK"
        Me.ChK.Size = New System.Drawing.Size(19, 13)
        Me.ChK.TabIndex = 145
        Me.ChK.Text = "11"
        '
        'ChJ
        '
        Me.ChJ.AutoSize = True
        Me.ChJ.Location = New System.Drawing.Point(15, 249)
        Me.ChJ.Name = "ChJ"
        Me.ChJ.Size = New System.Drawing.Size(19, 13)
        Me.ChJ.TabIndex = 144
        Me.ChJ.Text = "10"
        '
        'ChI
        '
        Me.ChI.AutoSize = True
        Me.ChI.Location = New System.Drawing.Point(21, 229)
        Me.ChI.Name = "ChI"
        Me.ChI.Size = New System.Drawing.Size(13, 13)
        Me.ChI.TabIndex = 143
        Me.ChI.Text = "9"
        '
        'ChH
        '
        Me.ChH.AutoSize = True
        Me.ChH.Location = New System.Drawing.Point(21, 203)
        Me.ChH.Name = "ChH"
        Me.ChH.Size = New System.Drawing.Size(13, 13)
        Me.ChH.TabIndex = 142
        Me.ChH.Text = "8"
        '
        'ChG
        '
        Me.ChG.AutoSize = True
        Me.ChG.Location = New System.Drawing.Point(21, 185)
        Me.ChG.Name = "ChG"
        Me.ChG.Size = New System.Drawing.Size(13, 13)
        Me.ChG.TabIndex = 141
        Me.ChG.Text = "7"
        '
        'ChF
        '
        Me.ChF.AutoSize = True
        Me.ChF.Location = New System.Drawing.Point(21, 165)
        Me.ChF.Name = "ChF"
        Me.ChF.Size = New System.Drawing.Size(13, 13)
        Me.ChF.TabIndex = 140
        Me.ChF.Text = "6"
        '
        'ChE
        '
        Me.ChE.AutoSize = True
        Me.ChE.Location = New System.Drawing.Point(21, 145)
        Me.ChE.Name = "ChE"
        Me.ChE.Size = New System.Drawing.Size(13, 13)
        Me.ChE.TabIndex = 139
        Me.ChE.Text = "5"
        '
        'ChD
        '
        Me.ChD.AutoSize = True
        Me.ChD.Location = New System.Drawing.Point(21, 125)
        Me.ChD.Name = "ChD"
        Me.ChD.Size = New System.Drawing.Size(13, 13)
        Me.ChD.TabIndex = 138
        Me.ChD.Text = "4"
        '
        'ChC
        '
        Me.ChC.AutoSize = True
        Me.ChC.Location = New System.Drawing.Point(21, 105)
        Me.ChC.Name = "ChC"
        Me.ChC.Size = New System.Drawing.Size(13, 13)
        Me.ChC.TabIndex = 137
        Me.ChC.Text = "3"
        '
        'ChB
        '
        Me.ChB.AutoSize = True
        Me.ChB.Location = New System.Drawing.Point(21, 85)
        Me.ChB.Name = "ChB"
        Me.ChB.Size = New System.Drawing.Size(13, 13)
        Me.ChB.TabIndex = 136
        Me.ChB.Text = "2"
        '
        'ChA
        '
        Me.ChA.AutoSize = True
        Me.ChA.Location = New System.Drawing.Point(21, 63)
        Me.ChA.Name = "ChA"
        Me.ChA.Size = New System.Drawing.Size(13, 13)
        Me.ChA.TabIndex = 135
        Me.ChA.Text = "1"
        '
        'frmPR53_37
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 504)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "frmPR53_37"
        Me.Text = "PR53_37 PWM Controller"
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Setup_PCA9685 As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Frequency As NumericUpDown
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents C16 As Label
    Friend WithEvents C15 As Label
    Friend WithEvents C14 As Label
    Friend WithEvents C13 As Label
    Friend WithEvents C12 As Label
    Friend WithEvents C11 As Label
    Friend WithEvents Channel16 As HScrollBar
    Friend WithEvents Channel15 As HScrollBar
    Friend WithEvents Channel14 As HScrollBar
    Friend WithEvents Channel13 As HScrollBar
    Friend WithEvents Channel12 As HScrollBar
    Friend WithEvents Channel11 As HScrollBar
    Friend WithEvents C10 As Label
    Friend WithEvents Channel10 As HScrollBar
    Friend WithEvents C9 As Label
    Friend WithEvents Channel9 As HScrollBar
    Friend WithEvents C8 As Label
    Friend WithEvents C7 As Label
    Friend WithEvents C6 As Label
    Friend WithEvents C5 As Label
    Friend WithEvents C4 As Label
    Friend WithEvents C3 As Label
    Friend WithEvents Channel8 As HScrollBar
    Friend WithEvents Channel7 As HScrollBar
    Friend WithEvents Channel6 As HScrollBar
    Friend WithEvents Channel5 As HScrollBar
    Friend WithEvents Channel4 As HScrollBar
    Friend WithEvents Channel3 As HScrollBar
    Friend WithEvents C2 As Label
    Friend WithEvents Channel2 As HScrollBar
    Friend WithEvents C1 As Label
    Friend WithEvents Channel1 As HScrollBar
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Address1 As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Port As NumericUpDown
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ChannelReference As ComboBox
    Friend WithEvents ChP As Label
    Friend WithEvents ChO As Label
    Friend WithEvents ChN As Label
    Friend WithEvents ChM As Label
    Friend WithEvents ChL As Label
    Friend WithEvents ChK As Label
    Friend WithEvents ChJ As Label
    Friend WithEvents ChI As Label
    Friend WithEvents ChH As Label
    Friend WithEvents ChG As Label
    Friend WithEvents ChF As Label
    Friend WithEvents ChE As Label
    Friend WithEvents ChD As Label
    Friend WithEvents ChC As Label
    Friend WithEvents ChB As Label
    Friend WithEvents ChA As Label
End Class
