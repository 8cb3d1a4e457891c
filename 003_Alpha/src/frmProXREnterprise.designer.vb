Partial Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProXREnterprise))
        Me.RelayControl = New System.Windows.Forms.GroupBox()
        Me.AutoRefreshOn = New System.Windows.Forms.Button()
        Me.AutoRefreshOff = New System.Windows.Forms.Button()
        Me.UpdateUI = New System.Windows.Forms.Button()
        Me.RefreshAll = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupSize = New System.Windows.Forms.NumericUpDown()
        Me.GroupMarker8 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker7 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker6 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker5 = New System.Windows.Forms.PictureBox()
        Me.Refresh = New System.Windows.Forms.Button()
        Me.GroupMarker4 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker3 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker2 = New System.Windows.Forms.PictureBox()
        Me.GroupMarker1 = New System.Windows.Forms.PictureBox()
        Me.EmergencyOn = New System.Windows.Forms.Button()
        Me.EmergencyOff = New System.Windows.Forms.Button()
        Me.Randomize = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Pulse16 = New System.Windows.Forms.Button()
        Me.Pulse15 = New System.Windows.Forms.Button()
        Me.Pulse14 = New System.Windows.Forms.Button()
        Me.Pulse13 = New System.Windows.Forms.Button()
        Me.Pulse12 = New System.Windows.Forms.Button()
        Me.Pulse11 = New System.Windows.Forms.Button()
        Me.Pulse10 = New System.Windows.Forms.Button()
        Me.Pulse9 = New System.Windows.Forms.Button()
        Me.Pulse8 = New System.Windows.Forms.Button()
        Me.Pulse7 = New System.Windows.Forms.Button()
        Me.Pulse6 = New System.Windows.Forms.Button()
        Me.Pulse5 = New System.Windows.Forms.Button()
        Me.Pulse4 = New System.Windows.Forms.Button()
        Me.Pulse3 = New System.Windows.Forms.Button()
        Me.Pulse2 = New System.Windows.Forms.Button()
        Me.Pulse1 = New System.Windows.Forms.Button()
        Me.Rotate_Right_8 = New System.Windows.Forms.Button()
        Me.Rotate_Left_8 = New System.Windows.Forms.Button()
        Me.Reverse_8 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.On16 = New System.Windows.Forms.Button()
        Me.On15 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.On14 = New System.Windows.Forms.Button()
        Me.On13 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.On12 = New System.Windows.Forms.Button()
        Me.On11 = New System.Windows.Forms.Button()
        Me.On10 = New System.Windows.Forms.Button()
        Me.On9 = New System.Windows.Forms.Button()
        Me.On8 = New System.Windows.Forms.Button()
        Me.On7 = New System.Windows.Forms.Button()
        Me.On6 = New System.Windows.Forms.Button()
        Me.On5 = New System.Windows.Forms.Button()
        Me.On4 = New System.Windows.Forms.Button()
        Me.On3 = New System.Windows.Forms.Button()
        Me.On2 = New System.Windows.Forms.Button()
        Me.On1 = New System.Windows.Forms.Button()
        Me.Off16 = New System.Windows.Forms.Button()
        Me.Off15 = New System.Windows.Forms.Button()
        Me.Off14 = New System.Windows.Forms.Button()
        Me.Off13 = New System.Windows.Forms.Button()
        Me.Off12 = New System.Windows.Forms.Button()
        Me.Off11 = New System.Windows.Forms.Button()
        Me.Off10 = New System.Windows.Forms.Button()
        Me.Off9 = New System.Windows.Forms.Button()
        Me.Off8 = New System.Windows.Forms.Button()
        Me.Off7 = New System.Windows.Forms.Button()
        Me.Off6 = New System.Windows.Forms.Button()
        Me.Off5 = New System.Windows.Forms.Button()
        Me.Off4 = New System.Windows.Forms.Button()
        Me.Off3 = New System.Windows.Forms.Button()
        Me.Off2 = New System.Windows.Forms.Button()
        Me.Off1 = New System.Windows.Forms.Button()
        Me.RotateRight = New System.Windows.Forms.Button()
        Me.RotateLeft = New System.Windows.Forms.Button()
        Me.Reverse = New System.Windows.Forms.Button()
        Me.Invert = New System.Windows.Forms.Button()
        Me.AllOff = New System.Windows.Forms.Button()
        Me.AllOn = New System.Windows.Forms.Button()
        Me.Relay16 = New System.Windows.Forms.Button()
        Me.Relay15 = New System.Windows.Forms.Button()
        Me.Relay14 = New System.Windows.Forms.Button()
        Me.Relay13 = New System.Windows.Forms.Button()
        Me.Relay12 = New System.Windows.Forms.Button()
        Me.Relay11 = New System.Windows.Forms.Button()
        Me.Relay10 = New System.Windows.Forms.Button()
        Me.Relay9 = New System.Windows.Forms.Button()
        Me.Relay8 = New System.Windows.Forms.Button()
        Me.Relay7 = New System.Windows.Forms.Button()
        Me.Relay6 = New System.Windows.Forms.Button()
        Me.Relay5 = New System.Windows.Forms.Button()
        Me.Relay4 = New System.Windows.Forms.Button()
        Me.Relay3 = New System.Windows.Forms.Button()
        Me.Relay2 = New System.Windows.Forms.Button()
        Me.Relay1 = New System.Windows.Forms.Button()
        Me.Macros = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DriverMap = New System.Windows.Forms.Button()
        Me.Driver = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bank = New System.Windows.Forms.NumericUpDown()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.LimiterConfiguration = New System.Windows.Forms.Button()
        Me.Status = New System.Windows.Forms.Button()
        Me.Counters = New System.Windows.Forms.Button()
        Me.Powerup = New System.Windows.Forms.Button()
        Me.Timers = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RelayControl.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupMarker1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RelayControl
        '
        Me.RelayControl.Controls.Add(Me.AutoRefreshOn)
        Me.RelayControl.Controls.Add(Me.AutoRefreshOff)
        Me.RelayControl.Controls.Add(Me.UpdateUI)
        Me.RelayControl.Controls.Add(Me.RefreshAll)
        Me.RelayControl.Controls.Add(Me.GroupBox3)
        Me.RelayControl.Controls.Add(Me.GroupMarker8)
        Me.RelayControl.Controls.Add(Me.GroupMarker7)
        Me.RelayControl.Controls.Add(Me.GroupMarker6)
        Me.RelayControl.Controls.Add(Me.GroupMarker5)
        Me.RelayControl.Controls.Add(Me.Refresh)
        Me.RelayControl.Controls.Add(Me.GroupMarker4)
        Me.RelayControl.Controls.Add(Me.GroupMarker3)
        Me.RelayControl.Controls.Add(Me.GroupMarker2)
        Me.RelayControl.Controls.Add(Me.GroupMarker1)
        Me.RelayControl.Controls.Add(Me.EmergencyOn)
        Me.RelayControl.Controls.Add(Me.EmergencyOff)
        Me.RelayControl.Controls.Add(Me.Randomize)
        Me.RelayControl.Controls.Add(Me.Label8)
        Me.RelayControl.Controls.Add(Me.Pulse16)
        Me.RelayControl.Controls.Add(Me.Pulse15)
        Me.RelayControl.Controls.Add(Me.Pulse14)
        Me.RelayControl.Controls.Add(Me.Pulse13)
        Me.RelayControl.Controls.Add(Me.Pulse12)
        Me.RelayControl.Controls.Add(Me.Pulse11)
        Me.RelayControl.Controls.Add(Me.Pulse10)
        Me.RelayControl.Controls.Add(Me.Pulse9)
        Me.RelayControl.Controls.Add(Me.Pulse8)
        Me.RelayControl.Controls.Add(Me.Pulse7)
        Me.RelayControl.Controls.Add(Me.Pulse6)
        Me.RelayControl.Controls.Add(Me.Pulse5)
        Me.RelayControl.Controls.Add(Me.Pulse4)
        Me.RelayControl.Controls.Add(Me.Pulse3)
        Me.RelayControl.Controls.Add(Me.Pulse2)
        Me.RelayControl.Controls.Add(Me.Pulse1)
        Me.RelayControl.Controls.Add(Me.Rotate_Right_8)
        Me.RelayControl.Controls.Add(Me.Rotate_Left_8)
        Me.RelayControl.Controls.Add(Me.Reverse_8)
        Me.RelayControl.Controls.Add(Me.Label5)
        Me.RelayControl.Controls.Add(Me.On16)
        Me.RelayControl.Controls.Add(Me.On15)
        Me.RelayControl.Controls.Add(Me.Label4)
        Me.RelayControl.Controls.Add(Me.On14)
        Me.RelayControl.Controls.Add(Me.On13)
        Me.RelayControl.Controls.Add(Me.Label3)
        Me.RelayControl.Controls.Add(Me.On12)
        Me.RelayControl.Controls.Add(Me.On11)
        Me.RelayControl.Controls.Add(Me.On10)
        Me.RelayControl.Controls.Add(Me.On9)
        Me.RelayControl.Controls.Add(Me.On8)
        Me.RelayControl.Controls.Add(Me.On7)
        Me.RelayControl.Controls.Add(Me.On6)
        Me.RelayControl.Controls.Add(Me.On5)
        Me.RelayControl.Controls.Add(Me.On4)
        Me.RelayControl.Controls.Add(Me.On3)
        Me.RelayControl.Controls.Add(Me.On2)
        Me.RelayControl.Controls.Add(Me.On1)
        Me.RelayControl.Controls.Add(Me.Off16)
        Me.RelayControl.Controls.Add(Me.Off15)
        Me.RelayControl.Controls.Add(Me.Off14)
        Me.RelayControl.Controls.Add(Me.Off13)
        Me.RelayControl.Controls.Add(Me.Off12)
        Me.RelayControl.Controls.Add(Me.Off11)
        Me.RelayControl.Controls.Add(Me.Off10)
        Me.RelayControl.Controls.Add(Me.Off9)
        Me.RelayControl.Controls.Add(Me.Off8)
        Me.RelayControl.Controls.Add(Me.Off7)
        Me.RelayControl.Controls.Add(Me.Off6)
        Me.RelayControl.Controls.Add(Me.Off5)
        Me.RelayControl.Controls.Add(Me.Off4)
        Me.RelayControl.Controls.Add(Me.Off3)
        Me.RelayControl.Controls.Add(Me.Off2)
        Me.RelayControl.Controls.Add(Me.Off1)
        Me.RelayControl.Controls.Add(Me.RotateRight)
        Me.RelayControl.Controls.Add(Me.RotateLeft)
        Me.RelayControl.Controls.Add(Me.Reverse)
        Me.RelayControl.Controls.Add(Me.Invert)
        Me.RelayControl.Controls.Add(Me.AllOff)
        Me.RelayControl.Controls.Add(Me.AllOn)
        Me.RelayControl.Controls.Add(Me.Relay16)
        Me.RelayControl.Controls.Add(Me.Relay15)
        Me.RelayControl.Controls.Add(Me.Relay14)
        Me.RelayControl.Controls.Add(Me.Relay13)
        Me.RelayControl.Controls.Add(Me.Relay12)
        Me.RelayControl.Controls.Add(Me.Relay11)
        Me.RelayControl.Controls.Add(Me.Relay10)
        Me.RelayControl.Controls.Add(Me.Relay9)
        Me.RelayControl.Controls.Add(Me.Relay8)
        Me.RelayControl.Controls.Add(Me.Relay7)
        Me.RelayControl.Controls.Add(Me.Relay6)
        Me.RelayControl.Controls.Add(Me.Relay5)
        Me.RelayControl.Controls.Add(Me.Relay4)
        Me.RelayControl.Controls.Add(Me.Relay3)
        Me.RelayControl.Controls.Add(Me.Relay2)
        Me.RelayControl.Controls.Add(Me.Relay1)
        Me.RelayControl.Location = New System.Drawing.Point(12, 96)
        Me.RelayControl.Name = "RelayControl"
        Me.RelayControl.Size = New System.Drawing.Size(817, 229)
        Me.RelayControl.TabIndex = 462
        Me.RelayControl.TabStop = False
        Me.RelayControl.Text = "Relay Control"
        '
        'AutoRefreshOn
        '
        Me.AutoRefreshOn.Location = New System.Drawing.Point(537, 192)
        Me.AutoRefreshOn.Name = "AutoRefreshOn"
        Me.AutoRefreshOn.Size = New System.Drawing.Size(178, 26)
        Me.AutoRefreshOn.TabIndex = 556
        Me.AutoRefreshOn.Text = "AutoRefresh On"
        Me.AutoRefreshOn.UseVisualStyleBackColor = True
        '
        'AutoRefreshOff
        '
        Me.AutoRefreshOff.Location = New System.Drawing.Point(353, 192)
        Me.AutoRefreshOff.Name = "AutoRefreshOff"
        Me.AutoRefreshOff.Size = New System.Drawing.Size(178, 26)
        Me.AutoRefreshOff.TabIndex = 555
        Me.AutoRefreshOff.Text = "AutoRefresh Off"
        Me.AutoRefreshOff.UseVisualStyleBackColor = True
        '
        'UpdateUI
        '
        Me.UpdateUI.Location = New System.Drawing.Point(721, 192)
        Me.UpdateUI.Name = "UpdateUI"
        Me.UpdateUI.Size = New System.Drawing.Size(86, 26)
        Me.UpdateUI.TabIndex = 554
        Me.UpdateUI.Text = "Update UI"
        Me.UpdateUI.UseVisualStyleBackColor = True
        '
        'RefreshAll
        '
        Me.RefreshAll.Location = New System.Drawing.Point(215, 192)
        Me.RefreshAll.Name = "RefreshAll"
        Me.RefreshAll.Size = New System.Drawing.Size(132, 26)
        Me.RefreshAll.TabIndex = 553
        Me.RefreshAll.Text = "Hard Refresh"
        Me.RefreshAll.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupSize)
        Me.GroupBox3.Location = New System.Drawing.Point(77, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(86, 58)
        Me.GroupBox3.TabIndex = 465
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Group Size"
        '
        'GroupSize
        '
        Me.GroupSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSize.Location = New System.Drawing.Point(12, 21)
        Me.GroupSize.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.GroupSize.Name = "GroupSize"
        Me.GroupSize.Size = New System.Drawing.Size(61, 26)
        Me.GroupSize.TabIndex = 5
        Me.GroupSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupMarker8
        '
        Me.GroupMarker8.BackColor = System.Drawing.Color.Lime
        Me.GroupMarker8.Location = New System.Drawing.Point(1, 79)
        Me.GroupMarker8.Name = "GroupMarker8"
        Me.GroupMarker8.Size = New System.Drawing.Size(23, 13)
        Me.GroupMarker8.TabIndex = 552
        Me.GroupMarker8.TabStop = False
        Me.GroupMarker8.Visible = False
        '
        'GroupMarker7
        '
        Me.GroupMarker7.BackColor = System.Drawing.Color.Yellow
        Me.GroupMarker7.Location = New System.Drawing.Point(1, 35)
        Me.GroupMarker7.Name = "GroupMarker7"
        Me.GroupMarker7.Size = New System.Drawing.Size(23, 10)
        Me.GroupMarker7.TabIndex = 551
        Me.GroupMarker7.TabStop = False
        Me.GroupMarker7.Visible = False
        '
        'GroupMarker6
        '
        Me.GroupMarker6.BackColor = System.Drawing.Color.Lime
        Me.GroupMarker6.Location = New System.Drawing.Point(0, 115)
        Me.GroupMarker6.Name = "GroupMarker6"
        Me.GroupMarker6.Size = New System.Drawing.Size(23, 15)
        Me.GroupMarker6.TabIndex = 550
        Me.GroupMarker6.TabStop = False
        Me.GroupMarker6.Visible = False
        '
        'GroupMarker5
        '
        Me.GroupMarker5.BackColor = System.Drawing.Color.Yellow
        Me.GroupMarker5.Location = New System.Drawing.Point(0, 19)
        Me.GroupMarker5.Name = "GroupMarker5"
        Me.GroupMarker5.Size = New System.Drawing.Size(24, 10)
        Me.GroupMarker5.TabIndex = 549
        Me.GroupMarker5.TabStop = False
        Me.GroupMarker5.Visible = False
        '
        'Refresh
        '
        Me.Refresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Refresh.Location = New System.Drawing.Point(77, 192)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(132, 26)
        Me.Refresh.TabIndex = 521
        Me.Refresh.Text = "Manual Refresh"
        Me.Refresh.UseVisualStyleBackColor = True
        '
        'GroupMarker4
        '
        Me.GroupMarker4.BackColor = System.Drawing.Color.Lime
        Me.GroupMarker4.Location = New System.Drawing.Point(0, 136)
        Me.GroupMarker4.Name = "GroupMarker4"
        Me.GroupMarker4.Size = New System.Drawing.Size(21, 10)
        Me.GroupMarker4.TabIndex = 548
        Me.GroupMarker4.TabStop = False
        Me.GroupMarker4.Visible = False
        '
        'GroupMarker3
        '
        Me.GroupMarker3.BackColor = System.Drawing.Color.Yellow
        Me.GroupMarker3.Location = New System.Drawing.Point(0, 52)
        Me.GroupMarker3.Name = "GroupMarker3"
        Me.GroupMarker3.Size = New System.Drawing.Size(24, 20)
        Me.GroupMarker3.TabIndex = 547
        Me.GroupMarker3.TabStop = False
        Me.GroupMarker3.Visible = False
        '
        'GroupMarker2
        '
        Me.GroupMarker2.BackColor = System.Drawing.Color.Lime
        Me.GroupMarker2.Location = New System.Drawing.Point(0, 98)
        Me.GroupMarker2.Name = "GroupMarker2"
        Me.GroupMarker2.Size = New System.Drawing.Size(24, 11)
        Me.GroupMarker2.TabIndex = 546
        Me.GroupMarker2.TabStop = False
        Me.GroupMarker2.Visible = False
        '
        'GroupMarker1
        '
        Me.GroupMarker1.BackColor = System.Drawing.Color.Yellow
        Me.GroupMarker1.Location = New System.Drawing.Point(77, 13)
        Me.GroupMarker1.Name = "GroupMarker1"
        Me.GroupMarker1.Size = New System.Drawing.Size(684, 10)
        Me.GroupMarker1.TabIndex = 465
        Me.GroupMarker1.TabStop = False
        Me.GroupMarker1.Visible = False
        '
        'EmergencyOn
        '
        Me.EmergencyOn.Location = New System.Drawing.Point(169, 160)
        Me.EmergencyOn.Name = "EmergencyOn"
        Me.EmergencyOn.Size = New System.Drawing.Size(86, 26)
        Me.EmergencyOn.TabIndex = 545
        Me.EmergencyOn.Text = "Emergency On"
        Me.EmergencyOn.UseVisualStyleBackColor = True
        '
        'EmergencyOff
        '
        Me.EmergencyOff.Location = New System.Drawing.Point(261, 160)
        Me.EmergencyOff.Name = "EmergencyOff"
        Me.EmergencyOff.Size = New System.Drawing.Size(86, 26)
        Me.EmergencyOff.TabIndex = 544
        Me.EmergencyOff.Text = "Emergency Off"
        Me.EmergencyOff.UseVisualStyleBackColor = True
        '
        'Randomize
        '
        Me.Randomize.Location = New System.Drawing.Point(353, 160)
        Me.Randomize.Name = "Randomize"
        Me.Randomize.Size = New System.Drawing.Size(86, 26)
        Me.Randomize.TabIndex = 543
        Me.Randomize.Text = "Randomize"
        Me.Randomize.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 23)
        Me.Label8.TabIndex = 542
        Me.Label8.Text = "Pulse"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pulse16
        '
        Me.Pulse16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse16.Location = New System.Drawing.Point(767, 25)
        Me.Pulse16.Name = "Pulse16"
        Me.Pulse16.Size = New System.Drawing.Size(40, 22)
        Me.Pulse16.TabIndex = 541
        Me.Pulse16.Text = "16"
        Me.Pulse16.UseVisualStyleBackColor = True
        '
        'Pulse15
        '
        Me.Pulse15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse15.Location = New System.Drawing.Point(721, 25)
        Me.Pulse15.Name = "Pulse15"
        Me.Pulse15.Size = New System.Drawing.Size(40, 22)
        Me.Pulse15.TabIndex = 540
        Me.Pulse15.Text = "15"
        Me.Pulse15.UseVisualStyleBackColor = True
        '
        'Pulse14
        '
        Me.Pulse14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse14.Location = New System.Drawing.Point(675, 25)
        Me.Pulse14.Name = "Pulse14"
        Me.Pulse14.Size = New System.Drawing.Size(40, 22)
        Me.Pulse14.TabIndex = 539
        Me.Pulse14.Text = "14"
        Me.Pulse14.UseVisualStyleBackColor = True
        '
        'Pulse13
        '
        Me.Pulse13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse13.Location = New System.Drawing.Point(629, 25)
        Me.Pulse13.Name = "Pulse13"
        Me.Pulse13.Size = New System.Drawing.Size(40, 22)
        Me.Pulse13.TabIndex = 538
        Me.Pulse13.Text = "13"
        Me.Pulse13.UseVisualStyleBackColor = True
        '
        'Pulse12
        '
        Me.Pulse12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse12.Location = New System.Drawing.Point(583, 25)
        Me.Pulse12.Name = "Pulse12"
        Me.Pulse12.Size = New System.Drawing.Size(40, 22)
        Me.Pulse12.TabIndex = 537
        Me.Pulse12.Text = "12"
        Me.Pulse12.UseVisualStyleBackColor = True
        '
        'Pulse11
        '
        Me.Pulse11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse11.Location = New System.Drawing.Point(537, 25)
        Me.Pulse11.Name = "Pulse11"
        Me.Pulse11.Size = New System.Drawing.Size(40, 22)
        Me.Pulse11.TabIndex = 536
        Me.Pulse11.Text = "11"
        Me.Pulse11.UseVisualStyleBackColor = True
        '
        'Pulse10
        '
        Me.Pulse10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse10.Location = New System.Drawing.Point(491, 25)
        Me.Pulse10.Name = "Pulse10"
        Me.Pulse10.Size = New System.Drawing.Size(40, 22)
        Me.Pulse10.TabIndex = 535
        Me.Pulse10.Text = "10"
        Me.Pulse10.UseVisualStyleBackColor = True
        '
        'Pulse9
        '
        Me.Pulse9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse9.Location = New System.Drawing.Point(445, 25)
        Me.Pulse9.Name = "Pulse9"
        Me.Pulse9.Size = New System.Drawing.Size(40, 22)
        Me.Pulse9.TabIndex = 534
        Me.Pulse9.Text = "9"
        Me.Pulse9.UseVisualStyleBackColor = True
        '
        'Pulse8
        '
        Me.Pulse8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse8.Location = New System.Drawing.Point(399, 25)
        Me.Pulse8.Name = "Pulse8"
        Me.Pulse8.Size = New System.Drawing.Size(40, 22)
        Me.Pulse8.TabIndex = 533
        Me.Pulse8.Text = "8"
        Me.Pulse8.UseVisualStyleBackColor = True
        '
        'Pulse7
        '
        Me.Pulse7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse7.Location = New System.Drawing.Point(353, 25)
        Me.Pulse7.Name = "Pulse7"
        Me.Pulse7.Size = New System.Drawing.Size(40, 22)
        Me.Pulse7.TabIndex = 532
        Me.Pulse7.Text = "7"
        Me.Pulse7.UseVisualStyleBackColor = True
        '
        'Pulse6
        '
        Me.Pulse6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse6.Location = New System.Drawing.Point(307, 25)
        Me.Pulse6.Name = "Pulse6"
        Me.Pulse6.Size = New System.Drawing.Size(40, 22)
        Me.Pulse6.TabIndex = 531
        Me.Pulse6.Text = "6"
        Me.Pulse6.UseVisualStyleBackColor = True
        '
        'Pulse5
        '
        Me.Pulse5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse5.Location = New System.Drawing.Point(261, 25)
        Me.Pulse5.Name = "Pulse5"
        Me.Pulse5.Size = New System.Drawing.Size(40, 22)
        Me.Pulse5.TabIndex = 530
        Me.Pulse5.Text = "5"
        Me.Pulse5.UseVisualStyleBackColor = True
        '
        'Pulse4
        '
        Me.Pulse4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse4.Location = New System.Drawing.Point(215, 25)
        Me.Pulse4.Name = "Pulse4"
        Me.Pulse4.Size = New System.Drawing.Size(40, 22)
        Me.Pulse4.TabIndex = 529
        Me.Pulse4.Text = "4"
        Me.Pulse4.UseVisualStyleBackColor = True
        '
        'Pulse3
        '
        Me.Pulse3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse3.Location = New System.Drawing.Point(169, 25)
        Me.Pulse3.Name = "Pulse3"
        Me.Pulse3.Size = New System.Drawing.Size(40, 22)
        Me.Pulse3.TabIndex = 528
        Me.Pulse3.Text = "3"
        Me.Pulse3.UseVisualStyleBackColor = True
        '
        'Pulse2
        '
        Me.Pulse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse2.Location = New System.Drawing.Point(123, 25)
        Me.Pulse2.Name = "Pulse2"
        Me.Pulse2.Size = New System.Drawing.Size(40, 22)
        Me.Pulse2.TabIndex = 527
        Me.Pulse2.Text = "2"
        Me.Pulse2.UseVisualStyleBackColor = True
        '
        'Pulse1
        '
        Me.Pulse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse1.Location = New System.Drawing.Point(77, 25)
        Me.Pulse1.Name = "Pulse1"
        Me.Pulse1.Size = New System.Drawing.Size(40, 22)
        Me.Pulse1.TabIndex = 526
        Me.Pulse1.Text = "1"
        Me.Pulse1.UseVisualStyleBackColor = True
        '
        'Rotate_Right_8
        '
        Me.Rotate_Right_8.Location = New System.Drawing.Point(629, 160)
        Me.Rotate_Right_8.Name = "Rotate_Right_8"
        Me.Rotate_Right_8.Size = New System.Drawing.Size(86, 26)
        Me.Rotate_Right_8.TabIndex = 525
        Me.Rotate_Right_8.Text = "Rotate Right 8"
        Me.Rotate_Right_8.UseVisualStyleBackColor = True
        '
        'Rotate_Left_8
        '
        Me.Rotate_Left_8.Location = New System.Drawing.Point(537, 160)
        Me.Rotate_Left_8.Name = "Rotate_Left_8"
        Me.Rotate_Left_8.Size = New System.Drawing.Size(86, 26)
        Me.Rotate_Left_8.TabIndex = 524
        Me.Rotate_Left_8.Text = "Rotate Left 8"
        Me.Rotate_Left_8.UseVisualStyleBackColor = True
        '
        'Reverse_8
        '
        Me.Reverse_8.Location = New System.Drawing.Point(445, 160)
        Me.Reverse_8.Name = "Reverse_8"
        Me.Reverse_8.Size = New System.Drawing.Size(86, 26)
        Me.Reverse_8.TabIndex = 523
        Me.Reverse_8.Text = "Reverse 8"
        Me.Reverse_8.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 23)
        Me.Label5.TabIndex = 520
        Me.Label5.Text = "On"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'On16
        '
        Me.On16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On16.Location = New System.Drawing.Point(767, 100)
        Me.On16.Name = "On16"
        Me.On16.Size = New System.Drawing.Size(40, 22)
        Me.On16.TabIndex = 517
        Me.On16.Text = "ON"
        Me.On16.UseVisualStyleBackColor = True
        '
        'On15
        '
        Me.On15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On15.Location = New System.Drawing.Point(721, 100)
        Me.On15.Name = "On15"
        Me.On15.Size = New System.Drawing.Size(40, 22)
        Me.On15.TabIndex = 516
        Me.On15.Text = "ON"
        Me.On15.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 23)
        Me.Label4.TabIndex = 519
        Me.Label4.Text = "Off"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'On14
        '
        Me.On14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On14.Location = New System.Drawing.Point(675, 100)
        Me.On14.Name = "On14"
        Me.On14.Size = New System.Drawing.Size(40, 22)
        Me.On14.TabIndex = 515
        Me.On14.Text = "ON"
        Me.On14.UseVisualStyleBackColor = True
        '
        'On13
        '
        Me.On13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On13.Location = New System.Drawing.Point(629, 100)
        Me.On13.Name = "On13"
        Me.On13.Size = New System.Drawing.Size(40, 22)
        Me.On13.TabIndex = 514
        Me.On13.Text = "ON"
        Me.On13.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 23)
        Me.Label3.TabIndex = 518
        Me.Label3.Text = "Toggle"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'On12
        '
        Me.On12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On12.Location = New System.Drawing.Point(583, 100)
        Me.On12.Name = "On12"
        Me.On12.Size = New System.Drawing.Size(40, 22)
        Me.On12.TabIndex = 513
        Me.On12.Text = "ON"
        Me.On12.UseVisualStyleBackColor = True
        '
        'On11
        '
        Me.On11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On11.Location = New System.Drawing.Point(537, 100)
        Me.On11.Name = "On11"
        Me.On11.Size = New System.Drawing.Size(40, 22)
        Me.On11.TabIndex = 512
        Me.On11.Text = "ON"
        Me.On11.UseVisualStyleBackColor = True
        '
        'On10
        '
        Me.On10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On10.Location = New System.Drawing.Point(491, 100)
        Me.On10.Name = "On10"
        Me.On10.Size = New System.Drawing.Size(40, 22)
        Me.On10.TabIndex = 511
        Me.On10.Text = "ON"
        Me.On10.UseVisualStyleBackColor = True
        '
        'On9
        '
        Me.On9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On9.Location = New System.Drawing.Point(445, 100)
        Me.On9.Name = "On9"
        Me.On9.Size = New System.Drawing.Size(40, 22)
        Me.On9.TabIndex = 510
        Me.On9.Text = "ON"
        Me.On9.UseVisualStyleBackColor = True
        '
        'On8
        '
        Me.On8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On8.Location = New System.Drawing.Point(399, 100)
        Me.On8.Name = "On8"
        Me.On8.Size = New System.Drawing.Size(40, 22)
        Me.On8.TabIndex = 509
        Me.On8.Text = "ON"
        Me.On8.UseVisualStyleBackColor = True
        '
        'On7
        '
        Me.On7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On7.Location = New System.Drawing.Point(353, 100)
        Me.On7.Name = "On7"
        Me.On7.Size = New System.Drawing.Size(40, 22)
        Me.On7.TabIndex = 508
        Me.On7.Text = "ON"
        Me.On7.UseVisualStyleBackColor = True
        '
        'On6
        '
        Me.On6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On6.Location = New System.Drawing.Point(307, 100)
        Me.On6.Name = "On6"
        Me.On6.Size = New System.Drawing.Size(40, 22)
        Me.On6.TabIndex = 507
        Me.On6.Text = "ON"
        Me.On6.UseVisualStyleBackColor = True
        '
        'On5
        '
        Me.On5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On5.Location = New System.Drawing.Point(261, 100)
        Me.On5.Name = "On5"
        Me.On5.Size = New System.Drawing.Size(40, 22)
        Me.On5.TabIndex = 506
        Me.On5.Text = "ON"
        Me.On5.UseVisualStyleBackColor = True
        '
        'On4
        '
        Me.On4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On4.Location = New System.Drawing.Point(215, 100)
        Me.On4.Name = "On4"
        Me.On4.Size = New System.Drawing.Size(40, 22)
        Me.On4.TabIndex = 505
        Me.On4.Text = "ON"
        Me.On4.UseVisualStyleBackColor = True
        '
        'On3
        '
        Me.On3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On3.Location = New System.Drawing.Point(169, 100)
        Me.On3.Name = "On3"
        Me.On3.Size = New System.Drawing.Size(40, 22)
        Me.On3.TabIndex = 504
        Me.On3.Text = "ON"
        Me.On3.UseVisualStyleBackColor = True
        '
        'On2
        '
        Me.On2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On2.Location = New System.Drawing.Point(123, 100)
        Me.On2.Name = "On2"
        Me.On2.Size = New System.Drawing.Size(40, 22)
        Me.On2.TabIndex = 503
        Me.On2.Text = "ON"
        Me.On2.UseVisualStyleBackColor = True
        '
        'On1
        '
        Me.On1.BackColor = System.Drawing.Color.Gainsboro
        Me.On1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On1.Location = New System.Drawing.Point(77, 100)
        Me.On1.Name = "On1"
        Me.On1.Size = New System.Drawing.Size(40, 22)
        Me.On1.TabIndex = 502
        Me.On1.Text = "ON"
        Me.On1.UseVisualStyleBackColor = False
        '
        'Off16
        '
        Me.Off16.BackColor = System.Drawing.Color.Cyan
        Me.Off16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off16.Location = New System.Drawing.Point(767, 75)
        Me.Off16.Name = "Off16"
        Me.Off16.Size = New System.Drawing.Size(40, 22)
        Me.Off16.TabIndex = 501
        Me.Off16.Text = "OFF"
        Me.Off16.UseVisualStyleBackColor = False
        '
        'Off15
        '
        Me.Off15.BackColor = System.Drawing.Color.Cyan
        Me.Off15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off15.Location = New System.Drawing.Point(721, 75)
        Me.Off15.Name = "Off15"
        Me.Off15.Size = New System.Drawing.Size(40, 22)
        Me.Off15.TabIndex = 500
        Me.Off15.Text = "OFF"
        Me.Off15.UseVisualStyleBackColor = False
        '
        'Off14
        '
        Me.Off14.BackColor = System.Drawing.Color.Cyan
        Me.Off14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off14.Location = New System.Drawing.Point(675, 75)
        Me.Off14.Name = "Off14"
        Me.Off14.Size = New System.Drawing.Size(40, 22)
        Me.Off14.TabIndex = 499
        Me.Off14.Text = "OFF"
        Me.Off14.UseVisualStyleBackColor = False
        '
        'Off13
        '
        Me.Off13.BackColor = System.Drawing.Color.Cyan
        Me.Off13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off13.Location = New System.Drawing.Point(629, 75)
        Me.Off13.Name = "Off13"
        Me.Off13.Size = New System.Drawing.Size(40, 22)
        Me.Off13.TabIndex = 498
        Me.Off13.Text = "OFF"
        Me.Off13.UseVisualStyleBackColor = False
        '
        'Off12
        '
        Me.Off12.BackColor = System.Drawing.Color.Cyan
        Me.Off12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off12.Location = New System.Drawing.Point(583, 75)
        Me.Off12.Name = "Off12"
        Me.Off12.Size = New System.Drawing.Size(40, 22)
        Me.Off12.TabIndex = 497
        Me.Off12.Text = "OFF"
        Me.Off12.UseVisualStyleBackColor = False
        '
        'Off11
        '
        Me.Off11.BackColor = System.Drawing.Color.Cyan
        Me.Off11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off11.Location = New System.Drawing.Point(537, 75)
        Me.Off11.Name = "Off11"
        Me.Off11.Size = New System.Drawing.Size(40, 22)
        Me.Off11.TabIndex = 496
        Me.Off11.Text = "OFF"
        Me.Off11.UseVisualStyleBackColor = False
        '
        'Off10
        '
        Me.Off10.BackColor = System.Drawing.Color.Cyan
        Me.Off10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off10.Location = New System.Drawing.Point(491, 75)
        Me.Off10.Name = "Off10"
        Me.Off10.Size = New System.Drawing.Size(40, 22)
        Me.Off10.TabIndex = 495
        Me.Off10.Text = "OFF"
        Me.Off10.UseVisualStyleBackColor = False
        '
        'Off9
        '
        Me.Off9.BackColor = System.Drawing.Color.Cyan
        Me.Off9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off9.Location = New System.Drawing.Point(445, 75)
        Me.Off9.Name = "Off9"
        Me.Off9.Size = New System.Drawing.Size(40, 22)
        Me.Off9.TabIndex = 494
        Me.Off9.Text = "OFF"
        Me.Off9.UseVisualStyleBackColor = False
        '
        'Off8
        '
        Me.Off8.BackColor = System.Drawing.Color.Cyan
        Me.Off8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off8.Location = New System.Drawing.Point(399, 75)
        Me.Off8.Name = "Off8"
        Me.Off8.Size = New System.Drawing.Size(40, 22)
        Me.Off8.TabIndex = 493
        Me.Off8.Text = "OFF"
        Me.Off8.UseVisualStyleBackColor = False
        '
        'Off7
        '
        Me.Off7.BackColor = System.Drawing.Color.Cyan
        Me.Off7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off7.Location = New System.Drawing.Point(353, 75)
        Me.Off7.Name = "Off7"
        Me.Off7.Size = New System.Drawing.Size(40, 22)
        Me.Off7.TabIndex = 492
        Me.Off7.Text = "OFF"
        Me.Off7.UseVisualStyleBackColor = False
        '
        'Off6
        '
        Me.Off6.BackColor = System.Drawing.Color.Cyan
        Me.Off6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off6.Location = New System.Drawing.Point(307, 75)
        Me.Off6.Name = "Off6"
        Me.Off6.Size = New System.Drawing.Size(40, 22)
        Me.Off6.TabIndex = 491
        Me.Off6.Text = "OFF"
        Me.Off6.UseVisualStyleBackColor = False
        '
        'Off5
        '
        Me.Off5.BackColor = System.Drawing.Color.Cyan
        Me.Off5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off5.Location = New System.Drawing.Point(261, 75)
        Me.Off5.Name = "Off5"
        Me.Off5.Size = New System.Drawing.Size(40, 22)
        Me.Off5.TabIndex = 490
        Me.Off5.Text = "OFF"
        Me.Off5.UseVisualStyleBackColor = False
        '
        'Off4
        '
        Me.Off4.BackColor = System.Drawing.Color.Cyan
        Me.Off4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off4.Location = New System.Drawing.Point(215, 75)
        Me.Off4.Name = "Off4"
        Me.Off4.Size = New System.Drawing.Size(40, 22)
        Me.Off4.TabIndex = 489
        Me.Off4.Text = "OFF"
        Me.Off4.UseVisualStyleBackColor = False
        '
        'Off3
        '
        Me.Off3.BackColor = System.Drawing.Color.Cyan
        Me.Off3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off3.Location = New System.Drawing.Point(169, 75)
        Me.Off3.Name = "Off3"
        Me.Off3.Size = New System.Drawing.Size(40, 22)
        Me.Off3.TabIndex = 488
        Me.Off3.Text = "OFF"
        Me.Off3.UseVisualStyleBackColor = False
        '
        'Off2
        '
        Me.Off2.BackColor = System.Drawing.Color.Cyan
        Me.Off2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off2.Location = New System.Drawing.Point(123, 75)
        Me.Off2.Name = "Off2"
        Me.Off2.Size = New System.Drawing.Size(40, 22)
        Me.Off2.TabIndex = 487
        Me.Off2.Text = "OFF"
        Me.Off2.UseVisualStyleBackColor = False
        '
        'Off1
        '
        Me.Off1.BackColor = System.Drawing.Color.Cyan
        Me.Off1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Off1.Location = New System.Drawing.Point(77, 75)
        Me.Off1.Name = "Off1"
        Me.Off1.Size = New System.Drawing.Size(40, 22)
        Me.Off1.TabIndex = 486
        Me.Off1.Text = "OFF"
        Me.Off1.UseVisualStyleBackColor = False
        '
        'RotateRight
        '
        Me.RotateRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotateRight.Location = New System.Drawing.Point(629, 128)
        Me.RotateRight.Name = "RotateRight"
        Me.RotateRight.Size = New System.Drawing.Size(86, 26)
        Me.RotateRight.TabIndex = 484
        Me.RotateRight.Text = "Rotate Right 16"
        Me.RotateRight.UseVisualStyleBackColor = True
        '
        'RotateLeft
        '
        Me.RotateLeft.Location = New System.Drawing.Point(537, 128)
        Me.RotateLeft.Name = "RotateLeft"
        Me.RotateLeft.Size = New System.Drawing.Size(86, 26)
        Me.RotateLeft.TabIndex = 483
        Me.RotateLeft.Text = "Rotate Left 16"
        Me.RotateLeft.UseVisualStyleBackColor = True
        '
        'Reverse
        '
        Me.Reverse.Location = New System.Drawing.Point(445, 128)
        Me.Reverse.Name = "Reverse"
        Me.Reverse.Size = New System.Drawing.Size(86, 26)
        Me.Reverse.TabIndex = 482
        Me.Reverse.Text = "Reverse 16"
        Me.Reverse.UseVisualStyleBackColor = True
        '
        'Invert
        '
        Me.Invert.Location = New System.Drawing.Point(353, 128)
        Me.Invert.Name = "Invert"
        Me.Invert.Size = New System.Drawing.Size(86, 26)
        Me.Invert.TabIndex = 481
        Me.Invert.Text = "Invert"
        Me.Invert.UseVisualStyleBackColor = True
        '
        'AllOff
        '
        Me.AllOff.Location = New System.Drawing.Point(261, 128)
        Me.AllOff.Name = "AllOff"
        Me.AllOff.Size = New System.Drawing.Size(86, 26)
        Me.AllOff.TabIndex = 480
        Me.AllOff.Text = "All Off"
        Me.AllOff.UseVisualStyleBackColor = True
        '
        'AllOn
        '
        Me.AllOn.Location = New System.Drawing.Point(169, 128)
        Me.AllOn.Name = "AllOn"
        Me.AllOn.Size = New System.Drawing.Size(86, 26)
        Me.AllOn.TabIndex = 479
        Me.AllOn.Text = "All On"
        Me.AllOn.UseVisualStyleBackColor = True
        '
        'Relay16
        '
        Me.Relay16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay16.Location = New System.Drawing.Point(767, 50)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(40, 22)
        Me.Relay16.TabIndex = 16
        Me.Relay16.Text = "16"
        Me.Relay16.UseVisualStyleBackColor = True
        '
        'Relay15
        '
        Me.Relay15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay15.Location = New System.Drawing.Point(721, 50)
        Me.Relay15.Name = "Relay15"
        Me.Relay15.Size = New System.Drawing.Size(40, 22)
        Me.Relay15.TabIndex = 15
        Me.Relay15.Text = "15"
        Me.Relay15.UseVisualStyleBackColor = True
        '
        'Relay14
        '
        Me.Relay14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay14.Location = New System.Drawing.Point(675, 50)
        Me.Relay14.Name = "Relay14"
        Me.Relay14.Size = New System.Drawing.Size(40, 22)
        Me.Relay14.TabIndex = 14
        Me.Relay14.Text = "14"
        Me.Relay14.UseVisualStyleBackColor = True
        '
        'Relay13
        '
        Me.Relay13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay13.Location = New System.Drawing.Point(629, 50)
        Me.Relay13.Name = "Relay13"
        Me.Relay13.Size = New System.Drawing.Size(40, 22)
        Me.Relay13.TabIndex = 13
        Me.Relay13.Text = "13"
        Me.Relay13.UseVisualStyleBackColor = True
        '
        'Relay12
        '
        Me.Relay12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay12.Location = New System.Drawing.Point(583, 50)
        Me.Relay12.Name = "Relay12"
        Me.Relay12.Size = New System.Drawing.Size(40, 22)
        Me.Relay12.TabIndex = 12
        Me.Relay12.Text = "12"
        Me.Relay12.UseVisualStyleBackColor = True
        '
        'Relay11
        '
        Me.Relay11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay11.Location = New System.Drawing.Point(537, 50)
        Me.Relay11.Name = "Relay11"
        Me.Relay11.Size = New System.Drawing.Size(40, 22)
        Me.Relay11.TabIndex = 11
        Me.Relay11.Text = "11"
        Me.Relay11.UseVisualStyleBackColor = True
        '
        'Relay10
        '
        Me.Relay10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay10.Location = New System.Drawing.Point(491, 50)
        Me.Relay10.Name = "Relay10"
        Me.Relay10.Size = New System.Drawing.Size(40, 22)
        Me.Relay10.TabIndex = 10
        Me.Relay10.Text = "10"
        Me.Relay10.UseVisualStyleBackColor = True
        '
        'Relay9
        '
        Me.Relay9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay9.Location = New System.Drawing.Point(445, 50)
        Me.Relay9.Name = "Relay9"
        Me.Relay9.Size = New System.Drawing.Size(40, 22)
        Me.Relay9.TabIndex = 9
        Me.Relay9.Text = "9"
        Me.Relay9.UseVisualStyleBackColor = True
        '
        'Relay8
        '
        Me.Relay8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay8.Location = New System.Drawing.Point(399, 50)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(40, 22)
        Me.Relay8.TabIndex = 8
        Me.Relay8.Text = "8"
        Me.Relay8.UseVisualStyleBackColor = True
        '
        'Relay7
        '
        Me.Relay7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay7.Location = New System.Drawing.Point(353, 50)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Size = New System.Drawing.Size(40, 22)
        Me.Relay7.TabIndex = 7
        Me.Relay7.Text = "7"
        Me.Relay7.UseVisualStyleBackColor = True
        '
        'Relay6
        '
        Me.Relay6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay6.Location = New System.Drawing.Point(307, 50)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Size = New System.Drawing.Size(40, 22)
        Me.Relay6.TabIndex = 6
        Me.Relay6.Text = "6"
        Me.Relay6.UseVisualStyleBackColor = True
        '
        'Relay5
        '
        Me.Relay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay5.Location = New System.Drawing.Point(261, 50)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Size = New System.Drawing.Size(40, 22)
        Me.Relay5.TabIndex = 5
        Me.Relay5.Text = "5"
        Me.Relay5.UseVisualStyleBackColor = True
        '
        'Relay4
        '
        Me.Relay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay4.Location = New System.Drawing.Point(215, 50)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(40, 22)
        Me.Relay4.TabIndex = 4
        Me.Relay4.Text = "4"
        Me.Relay4.UseVisualStyleBackColor = True
        '
        'Relay3
        '
        Me.Relay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay3.Location = New System.Drawing.Point(169, 50)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(40, 22)
        Me.Relay3.TabIndex = 3
        Me.Relay3.Text = "3"
        Me.Relay3.UseVisualStyleBackColor = True
        '
        'Relay2
        '
        Me.Relay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2.Location = New System.Drawing.Point(123, 50)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(40, 22)
        Me.Relay2.TabIndex = 2
        Me.Relay2.Text = "2"
        Me.Relay2.UseVisualStyleBackColor = True
        '
        'Relay1
        '
        Me.Relay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay1.Location = New System.Drawing.Point(77, 50)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(40, 22)
        Me.Relay1.TabIndex = 1
        Me.Relay1.Text = "1"
        Me.Relay1.UseVisualStyleBackColor = True
        '
        'Macros
        '
        Me.Macros.Location = New System.Drawing.Point(267, 19)
        Me.Macros.Name = "Macros"
        Me.Macros.Size = New System.Drawing.Size(270, 26)
        Me.Macros.TabIndex = 521
        Me.Macros.Text = "Macros"
        Me.Macros.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DriverMap)
        Me.GroupBox1.Controls.Add(Me.Driver)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Bank)
        Me.GroupBox1.Controls.Add(Me.Port)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(817, 78)
        Me.GroupBox1.TabIndex = 462
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a Port and Relay Bank"
        '
        'DriverMap
        '
        Me.DriverMap.Location = New System.Drawing.Point(714, 19)
        Me.DriverMap.Name = "DriverMap"
        Me.DriverMap.Size = New System.Drawing.Size(97, 52)
        Me.DriverMap.TabIndex = 63
        Me.DriverMap.Text = "Show Complete Driver Map"
        Me.DriverMap.UseVisualStyleBackColor = True
        '
        'Driver
        '
        Me.Driver.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Driver.Location = New System.Drawing.Point(119, 19)
        Me.Driver.Multiline = True
        Me.Driver.Name = "Driver"
        Me.Driver.Size = New System.Drawing.Size(589, 52)
        Me.Driver.TabIndex = 52
        Me.Driver.Text = "Driver: MCP23017 Configured as a 16-Channel Relay Controller"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 23)
        Me.Label2.TabIndex = 481
        Me.Label2.Text = "Bank"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bank
        '
        Me.Bank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bank.Hexadecimal = True
        Me.Bank.Location = New System.Drawing.Point(61, 19)
        Me.Bank.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Bank.Name = "Bank"
        Me.Bank.Size = New System.Drawing.Size(49, 26)
        Me.Bank.TabIndex = 480
        Me.Bank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Bank.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Port
        '
        Me.Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port.Location = New System.Drawing.Point(6, 19)
        Me.Port.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Port.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(49, 26)
        Me.Port.TabIndex = 4
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 23)
        Me.Label1.TabIndex = 479
        Me.Label1.Text = "Port"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.LimiterConfiguration)
        Me.GroupBox11.Controls.Add(Me.Status)
        Me.GroupBox11.Controls.Add(Me.Counters)
        Me.GroupBox11.Controls.Add(Me.Powerup)
        Me.GroupBox11.Controls.Add(Me.Timers)
        Me.GroupBox11.Controls.Add(Me.Macros)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 331)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(817, 85)
        Me.GroupBox11.TabIndex = 463
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Features"
        '
        'LimiterConfiguration
        '
        Me.LimiterConfiguration.Location = New System.Drawing.Point(543, 51)
        Me.LimiterConfiguration.Name = "LimiterConfiguration"
        Me.LimiterConfiguration.Size = New System.Drawing.Size(270, 26)
        Me.LimiterConfiguration.TabIndex = 527
        Me.LimiterConfiguration.Text = "Limiters"
        Me.LimiterConfiguration.UseVisualStyleBackColor = True
        '
        'Status
        '
        Me.Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Location = New System.Drawing.Point(543, 19)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(270, 26)
        Me.Status.TabIndex = 521
        Me.Status.Text = "Relay Status Map"
        Me.Status.UseVisualStyleBackColor = True
        '
        'Counters
        '
        Me.Counters.Location = New System.Drawing.Point(267, 51)
        Me.Counters.Name = "Counters"
        Me.Counters.Size = New System.Drawing.Size(270, 26)
        Me.Counters.TabIndex = 521
        Me.Counters.Text = "Counters"
        Me.Counters.UseVisualStyleBackColor = True
        '
        'Powerup
        '
        Me.Powerup.Location = New System.Drawing.Point(6, 51)
        Me.Powerup.Name = "Powerup"
        Me.Powerup.Size = New System.Drawing.Size(255, 26)
        Me.Powerup.TabIndex = 526
        Me.Powerup.Text = "Store Current Relay Status as Power-Up State"
        Me.Powerup.UseVisualStyleBackColor = True
        '
        'Timers
        '
        Me.Timers.Location = New System.Drawing.Point(7, 19)
        Me.Timers.Name = "Timers"
        Me.Timers.Size = New System.Drawing.Size(254, 26)
        Me.Timers.TabIndex = 523
        Me.Timers.Text = "Timers"
        Me.Timers.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 422)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(817, 80)
        Me.GroupBox2.TabIndex = 464
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Communications"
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
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(76, 48)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(735, 23)
        Me.TextBox2.TabIndex = 483
        Me.TextBox2.Text = "$FF $FE $00"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(76, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(735, 23)
        Me.TextBox1.TabIndex = 482
        Me.TextBox1.Text = "$FE $FF"
        '
        'frmProXREnterprise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 511)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RelayControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProXREnterprise"
        Me.Text = "ProXR Enterprise"
        Me.RelayControl.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GroupSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupMarker1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
