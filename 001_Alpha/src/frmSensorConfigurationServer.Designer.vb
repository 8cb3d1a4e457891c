<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorConfigurationServer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSensorConfigurationServer))
        Me.ConfigSettings = New System.Windows.Forms.GroupBox
        Me.EncryptionGroup = New System.Windows.Forms.GroupBox
        Me.EncryptionKey = New System.Windows.Forms.TextBox
        Me.EncryptionLabel = New System.Windows.Forms.Label
        Me.Help = New System.Windows.Forms.Label
        Me.Delay = New System.Windows.Forms.GroupBox
        Me.SetDelay = New System.Windows.Forms.NumericUpDown
        Me.PowerLevel = New System.Windows.Forms.GroupBox
        Me.SetPowerLevel = New System.Windows.Forms.NumericUpDown
        Me.Retries = New System.Windows.Forms.GroupBox
        Me.SetRetries = New System.Windows.Forms.NumericUpDown
        Me.Destination = New System.Windows.Forms.GroupBox
        Me.Broadcast = New System.Windows.Forms.CheckBox
        Me.AD1 = New System.Windows.Forms.NumericUpDown
        Me.AD2 = New System.Windows.Forms.NumericUpDown
        Me.AD3 = New System.Windows.Forms.NumericUpDown
        Me.AD4 = New System.Windows.Forms.NumericUpDown
        Me.AD8 = New System.Windows.Forms.NumericUpDown
        Me.AD5 = New System.Windows.Forms.NumericUpDown
        Me.AD7 = New System.Windows.Forms.NumericUpDown
        Me.AD6 = New System.Windows.Forms.NumericUpDown
        Me.PanID = New System.Windows.Forms.GroupBox
        Me.SetPanID = New System.Windows.Forms.NumericUpDown
        Me.NodeID = New System.Windows.Forms.GroupBox
        Me.SetNodeID = New System.Windows.Forms.NumericUpDown
        Me.Waiting3 = New System.Windows.Forms.Label
        Me.Waiting2 = New System.Windows.Forms.Label
        Me.Waiting = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SelectDestination = New System.Windows.Forms.CheckBox
        Me.SelectNodeID = New System.Windows.Forms.CheckBox
        Me.SelectPowerLevel = New System.Windows.Forms.CheckBox
        Me.SelectDelay = New System.Windows.Forms.CheckBox
        Me.SelectRetries = New System.Windows.Forms.CheckBox
        Me.SelectPanID = New System.Windows.Forms.CheckBox
        Me.SelectEncryptionKey = New System.Windows.Forms.CheckBox
        Me.AutoIncrementNodeID = New System.Windows.Forms.CheckBox
        Me.LogWindow = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ConfigSettings.SuspendLayout()
        Me.EncryptionGroup.SuspendLayout()
        Me.Delay.SuspendLayout()
        CType(Me.SetDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PowerLevel.SuspendLayout()
        CType(Me.SetPowerLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Retries.SuspendLayout()
        CType(Me.SetRetries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Destination.SuspendLayout()
        CType(Me.AD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanID.SuspendLayout()
        CType(Me.SetPanID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NodeID.SuspendLayout()
        CType(Me.SetNodeID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConfigSettings
        '
        Me.ConfigSettings.Controls.Add(Me.GroupBox1)
        Me.ConfigSettings.Controls.Add(Me.EncryptionGroup)
        Me.ConfigSettings.Controls.Add(Me.Help)
        Me.ConfigSettings.Controls.Add(Me.Waiting)
        Me.ConfigSettings.Controls.Add(Me.Delay)
        Me.ConfigSettings.Controls.Add(Me.PowerLevel)
        Me.ConfigSettings.Controls.Add(Me.Retries)
        Me.ConfigSettings.Controls.Add(Me.Destination)
        Me.ConfigSettings.Controls.Add(Me.PanID)
        Me.ConfigSettings.Controls.Add(Me.NodeID)
        Me.ConfigSettings.Location = New System.Drawing.Point(12, 12)
        Me.ConfigSettings.Name = "ConfigSettings"
        Me.ConfigSettings.Size = New System.Drawing.Size(742, 397)
        Me.ConfigSettings.TabIndex = 483
        Me.ConfigSettings.TabStop = False
        Me.ConfigSettings.Text = "Configuration Settings"
        Me.ConfigSettings.Visible = False
        '
        'EncryptionGroup
        '
        Me.EncryptionGroup.Controls.Add(Me.EncryptionKey)
        Me.EncryptionGroup.Controls.Add(Me.EncryptionLabel)
        Me.EncryptionGroup.Location = New System.Drawing.Point(130, 234)
        Me.EncryptionGroup.Name = "EncryptionGroup"
        Me.EncryptionGroup.Size = New System.Drawing.Size(341, 98)
        Me.EncryptionGroup.TabIndex = 580
        Me.EncryptionGroup.TabStop = False
        Me.EncryptionGroup.Text = "Encryption Key"
        Me.EncryptionGroup.Visible = False
        '
        'EncryptionKey
        '
        Me.EncryptionKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionKey.ForeColor = System.Drawing.Color.Blue
        Me.EncryptionKey.Location = New System.Drawing.Point(16, 23)
        Me.EncryptionKey.Multiline = True
        Me.EncryptionKey.Name = "EncryptionKey"
        Me.EncryptionKey.Size = New System.Drawing.Size(317, 25)
        Me.EncryptionKey.TabIndex = 578
        '
        'EncryptionLabel
        '
        Me.EncryptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionLabel.Location = New System.Drawing.Point(13, 60)
        Me.EncryptionLabel.Name = "EncryptionLabel"
        Me.EncryptionLabel.Size = New System.Drawing.Size(320, 28)
        Me.EncryptionLabel.TabIndex = 579
        Me.EncryptionLabel.Text = "Enter 32 HEX Characters ONLY.  Encryption Key is Write ONLY.  Device Key will Only" & _
            " be Altered if a New Key is Entered Above."
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.Location = New System.Drawing.Point(19, 26)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(452, 67)
        Me.Help.TabIndex = 549
        Me.Help.Text = "Help Text"
        Me.Help.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Delay
        '
        Me.Delay.Controls.Add(Me.SetDelay)
        Me.Delay.Location = New System.Drawing.Point(19, 234)
        Me.Delay.Name = "Delay"
        Me.Delay.Size = New System.Drawing.Size(104, 60)
        Me.Delay.TabIndex = 576
        Me.Delay.TabStop = False
        Me.Delay.Text = "Delay (Seconds)"
        Me.Delay.Visible = False
        '
        'SetDelay
        '
        Me.SetDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetDelay.Location = New System.Drawing.Point(9, 19)
        Me.SetDelay.Maximum = New Decimal(New Integer() {16777216, 0, 0, 0})
        Me.SetDelay.Name = "SetDelay"
        Me.SetDelay.Size = New System.Drawing.Size(76, 29)
        Me.SetDelay.TabIndex = 564
        '
        'PowerLevel
        '
        Me.PowerLevel.Controls.Add(Me.SetPowerLevel)
        Me.PowerLevel.Location = New System.Drawing.Point(128, 168)
        Me.PowerLevel.Name = "PowerLevel"
        Me.PowerLevel.Size = New System.Drawing.Size(104, 60)
        Me.PowerLevel.TabIndex = 576
        Me.PowerLevel.TabStop = False
        Me.PowerLevel.Text = "Power Level"
        Me.PowerLevel.Visible = False
        '
        'SetPowerLevel
        '
        Me.SetPowerLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPowerLevel.Location = New System.Drawing.Point(9, 19)
        Me.SetPowerLevel.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SetPowerLevel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SetPowerLevel.Name = "SetPowerLevel"
        Me.SetPowerLevel.Size = New System.Drawing.Size(79, 29)
        Me.SetPowerLevel.TabIndex = 564
        Me.SetPowerLevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Retries
        '
        Me.Retries.Controls.Add(Me.SetRetries)
        Me.Retries.Location = New System.Drawing.Point(19, 168)
        Me.Retries.Name = "Retries"
        Me.Retries.Size = New System.Drawing.Size(104, 60)
        Me.Retries.TabIndex = 576
        Me.Retries.TabStop = False
        Me.Retries.Text = "Retries"
        Me.Retries.Visible = False
        '
        'SetRetries
        '
        Me.SetRetries.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetRetries.Location = New System.Drawing.Point(6, 19)
        Me.SetRetries.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SetRetries.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SetRetries.Name = "SetRetries"
        Me.SetRetries.Size = New System.Drawing.Size(79, 29)
        Me.SetRetries.TabIndex = 564
        Me.SetRetries.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Destination
        '
        Me.Destination.Controls.Add(Me.Broadcast)
        Me.Destination.Controls.Add(Me.AD1)
        Me.Destination.Controls.Add(Me.AD2)
        Me.Destination.Controls.Add(Me.AD3)
        Me.Destination.Controls.Add(Me.AD4)
        Me.Destination.Controls.Add(Me.AD8)
        Me.Destination.Controls.Add(Me.AD5)
        Me.Destination.Controls.Add(Me.AD7)
        Me.Destination.Controls.Add(Me.AD6)
        Me.Destination.Location = New System.Drawing.Point(238, 102)
        Me.Destination.Name = "Destination"
        Me.Destination.Size = New System.Drawing.Size(233, 126)
        Me.Destination.TabIndex = 0
        Me.Destination.TabStop = False
        Me.Destination.Text = "Destination Address"
        Me.Destination.Visible = False
        '
        'Broadcast
        '
        Me.Broadcast.AutoSize = True
        Me.Broadcast.Location = New System.Drawing.Point(13, 94)
        Me.Broadcast.Name = "Broadcast"
        Me.Broadcast.Size = New System.Drawing.Size(104, 17)
        Me.Broadcast.TabIndex = 577
        Me.Broadcast.Text = "Broadcast Mode"
        Me.Broadcast.UseVisualStyleBackColor = True
        '
        'AD1
        '
        Me.AD1.Enabled = False
        Me.AD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD1.Hexadecimal = True
        Me.AD1.Location = New System.Drawing.Point(13, 22)
        Me.AD1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(49, 26)
        Me.AD1.TabIndex = 566
        Me.AD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AD2
        '
        Me.AD2.Enabled = False
        Me.AD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD2.Hexadecimal = True
        Me.AD2.Location = New System.Drawing.Point(66, 22)
        Me.AD2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(49, 26)
        Me.AD2.TabIndex = 567
        Me.AD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD2.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'AD3
        '
        Me.AD3.Enabled = False
        Me.AD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD3.Hexadecimal = True
        Me.AD3.Location = New System.Drawing.Point(119, 22)
        Me.AD3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(49, 26)
        Me.AD3.TabIndex = 568
        Me.AD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD3.Value = New Decimal(New Integer() {162, 0, 0, 0})
        '
        'AD4
        '
        Me.AD4.Enabled = False
        Me.AD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD4.Hexadecimal = True
        Me.AD4.Location = New System.Drawing.Point(172, 22)
        Me.AD4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(49, 26)
        Me.AD4.TabIndex = 569
        Me.AD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AD8
        '
        Me.AD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD8.Hexadecimal = True
        Me.AD8.Location = New System.Drawing.Point(172, 54)
        Me.AD8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(49, 26)
        Me.AD8.TabIndex = 573
        Me.AD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD8.Value = New Decimal(New Integer() {49, 0, 0, 0})
        '
        'AD5
        '
        Me.AD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD5.Hexadecimal = True
        Me.AD5.Location = New System.Drawing.Point(13, 54)
        Me.AD5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(49, 26)
        Me.AD5.TabIndex = 570
        Me.AD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD5.Value = New Decimal(New Integer() {64, 0, 0, 0})
        '
        'AD7
        '
        Me.AD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD7.Hexadecimal = True
        Me.AD7.Location = New System.Drawing.Point(119, 54)
        Me.AD7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(49, 26)
        Me.AD7.TabIndex = 572
        Me.AD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD7.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'AD6
        '
        Me.AD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD6.Hexadecimal = True
        Me.AD6.Location = New System.Drawing.Point(66, 54)
        Me.AD6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(49, 26)
        Me.AD6.TabIndex = 571
        Me.AD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD6.Value = New Decimal(New Integer() {206, 0, 0, 0})
        '
        'PanID
        '
        Me.PanID.Controls.Add(Me.SetPanID)
        Me.PanID.Location = New System.Drawing.Point(19, 102)
        Me.PanID.Name = "PanID"
        Me.PanID.Size = New System.Drawing.Size(104, 60)
        Me.PanID.TabIndex = 0
        Me.PanID.TabStop = False
        Me.PanID.Text = "Pan ID"
        Me.PanID.Visible = False
        '
        'SetPanID
        '
        Me.SetPanID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPanID.Hexadecimal = True
        Me.SetPanID.Location = New System.Drawing.Point(6, 19)
        Me.SetPanID.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.SetPanID.Name = "SetPanID"
        Me.SetPanID.Size = New System.Drawing.Size(79, 29)
        Me.SetPanID.TabIndex = 562
        Me.SetPanID.Value = New Decimal(New Integer() {31693, 0, 0, 0})
        '
        'NodeID
        '
        Me.NodeID.Controls.Add(Me.SetNodeID)
        Me.NodeID.Location = New System.Drawing.Point(128, 102)
        Me.NodeID.Name = "NodeID"
        Me.NodeID.Size = New System.Drawing.Size(104, 60)
        Me.NodeID.TabIndex = 575
        Me.NodeID.TabStop = False
        Me.NodeID.Text = "Node ID"
        Me.NodeID.Visible = False
        '
        'SetNodeID
        '
        Me.SetNodeID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNodeID.Location = New System.Drawing.Point(9, 19)
        Me.SetNodeID.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetNodeID.Name = "SetNodeID"
        Me.SetNodeID.Size = New System.Drawing.Size(79, 29)
        Me.SetNodeID.TabIndex = 564
        '
        'Waiting3
        '
        Me.Waiting3.AutoSize = True
        Me.Waiting3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting3.Location = New System.Drawing.Point(79, 88)
        Me.Waiting3.Name = "Waiting3"
        Me.Waiting3.Size = New System.Drawing.Size(547, 29)
        Me.Waiting3.TabIndex = 484
        Me.Waiting3.Text = "Then Hold Configuration Button for 6 Seconds"
        '
        'Waiting2
        '
        Me.Waiting2.AutoSize = True
        Me.Waiting2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting2.Location = New System.Drawing.Point(79, 59)
        Me.Waiting2.Name = "Waiting2"
        Me.Waiting2.Size = New System.Drawing.Size(449, 29)
        Me.Waiting2.TabIndex = 482
        Me.Waiting2.Text = "First Press and Release Reset Button"
        '
        'Waiting
        '
        Me.Waiting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting.Location = New System.Drawing.Point(6, 335)
        Me.Waiting.Name = "Waiting"
        Me.Waiting.Size = New System.Drawing.Size(721, 59)
        Me.Waiting.TabIndex = 481
        Me.Waiting.Text = "Notice: This Control Panel will Automatically Program Any Sensor in Configuration" & _
            " Mode.  Do Not Attempt to Configure More than One Sensor at a Time"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AutoIncrementNodeID)
        Me.GroupBox1.Controls.Add(Me.SelectEncryptionKey)
        Me.GroupBox1.Controls.Add(Me.SelectDestination)
        Me.GroupBox1.Controls.Add(Me.SelectNodeID)
        Me.GroupBox1.Controls.Add(Me.SelectPowerLevel)
        Me.GroupBox1.Controls.Add(Me.SelectDelay)
        Me.GroupBox1.Controls.Add(Me.SelectRetries)
        Me.GroupBox1.Controls.Add(Me.SelectPanID)
        Me.GroupBox1.Location = New System.Drawing.Point(484, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 279)
        Me.GroupBox1.TabIndex = 485
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Store Selected Parameters"
        '
        'SelectDestination
        '
        Me.SelectDestination.AutoSize = True
        Me.SelectDestination.Location = New System.Drawing.Point(15, 163)
        Me.SelectDestination.Name = "SelectDestination"
        Me.SelectDestination.Size = New System.Drawing.Size(120, 17)
        Me.SelectDestination.TabIndex = 5
        Me.SelectDestination.Text = "Destination Address"
        Me.SelectDestination.UseVisualStyleBackColor = True
        '
        'SelectNodeID
        '
        Me.SelectNodeID.AutoSize = True
        Me.SelectNodeID.Location = New System.Drawing.Point(15, 134)
        Me.SelectNodeID.Name = "SelectNodeID"
        Me.SelectNodeID.Size = New System.Drawing.Size(66, 17)
        Me.SelectNodeID.TabIndex = 4
        Me.SelectNodeID.Text = "Node ID"
        Me.SelectNodeID.UseVisualStyleBackColor = True
        '
        'SelectPowerLevel
        '
        Me.SelectPowerLevel.AutoSize = True
        Me.SelectPowerLevel.Location = New System.Drawing.Point(15, 110)
        Me.SelectPowerLevel.Name = "SelectPowerLevel"
        Me.SelectPowerLevel.Size = New System.Drawing.Size(85, 17)
        Me.SelectPowerLevel.TabIndex = 3
        Me.SelectPowerLevel.Text = "Power Level"
        Me.SelectPowerLevel.UseVisualStyleBackColor = True
        '
        'SelectDelay
        '
        Me.SelectDelay.AutoSize = True
        Me.SelectDelay.Location = New System.Drawing.Point(15, 82)
        Me.SelectDelay.Name = "SelectDelay"
        Me.SelectDelay.Size = New System.Drawing.Size(53, 17)
        Me.SelectDelay.TabIndex = 2
        Me.SelectDelay.Text = "Delay"
        Me.SelectDelay.UseVisualStyleBackColor = True
        '
        'SelectRetries
        '
        Me.SelectRetries.AutoSize = True
        Me.SelectRetries.Location = New System.Drawing.Point(15, 55)
        Me.SelectRetries.Name = "SelectRetries"
        Me.SelectRetries.Size = New System.Drawing.Size(59, 17)
        Me.SelectRetries.TabIndex = 1
        Me.SelectRetries.Text = "Retries"
        Me.SelectRetries.UseVisualStyleBackColor = True
        '
        'SelectPanID
        '
        Me.SelectPanID.AutoSize = True
        Me.SelectPanID.Location = New System.Drawing.Point(15, 29)
        Me.SelectPanID.Name = "SelectPanID"
        Me.SelectPanID.Size = New System.Drawing.Size(59, 17)
        Me.SelectPanID.TabIndex = 0
        Me.SelectPanID.Text = "Pan ID"
        Me.SelectPanID.UseVisualStyleBackColor = True
        '
        'SelectEncryptionKey
        '
        Me.SelectEncryptionKey.AutoSize = True
        Me.SelectEncryptionKey.Enabled = False
        Me.SelectEncryptionKey.Location = New System.Drawing.Point(15, 188)
        Me.SelectEncryptionKey.Name = "SelectEncryptionKey"
        Me.SelectEncryptionKey.Size = New System.Drawing.Size(97, 17)
        Me.SelectEncryptionKey.TabIndex = 6
        Me.SelectEncryptionKey.Text = "Encryption Key"
        Me.SelectEncryptionKey.UseVisualStyleBackColor = True
        '
        'AutoIncrementNodeID
        '
        Me.AutoIncrementNodeID.AutoSize = True
        Me.AutoIncrementNodeID.Location = New System.Drawing.Point(90, 133)
        Me.AutoIncrementNodeID.Name = "AutoIncrementNodeID"
        Me.AutoIncrementNodeID.Size = New System.Drawing.Size(141, 17)
        Me.AutoIncrementNodeID.TabIndex = 578
        Me.AutoIncrementNodeID.Text = "Auto Increment Node ID"
        Me.AutoIncrementNodeID.UseVisualStyleBackColor = True
        '
        'LogWindow
        '
        Me.LogWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogWindow.FormattingEnabled = True
        Me.LogWindow.ItemHeight = 20
        Me.LogWindow.Location = New System.Drawing.Point(13, 20)
        Me.LogWindow.Name = "LogWindow"
        Me.LogWindow.Size = New System.Drawing.Size(459, 364)
        Me.LogWindow.TabIndex = 485
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LogWindow)
        Me.GroupBox2.Location = New System.Drawing.Point(760, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(483, 397)
        Me.GroupBox2.TabIndex = 487
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programming Log"
        '
        'frmSensorConfigurationServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1254, 420)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ConfigSettings)
        Me.Controls.Add(Me.Waiting3)
        Me.Controls.Add(Me.Waiting2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSensorConfigurationServer"
        Me.Text = "Sensor Configuration Server"
        Me.ConfigSettings.ResumeLayout(False)
        Me.EncryptionGroup.ResumeLayout(False)
        Me.EncryptionGroup.PerformLayout()
        Me.Delay.ResumeLayout(False)
        CType(Me.SetDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PowerLevel.ResumeLayout(False)
        CType(Me.SetPowerLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Retries.ResumeLayout(False)
        CType(Me.SetRetries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Destination.ResumeLayout(False)
        Me.Destination.PerformLayout()
        CType(Me.AD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AD6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanID.ResumeLayout(False)
        CType(Me.SetPanID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NodeID.ResumeLayout(False)
        CType(Me.SetNodeID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfigSettings As System.Windows.Forms.GroupBox
    Friend WithEvents EncryptionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EncryptionKey As System.Windows.Forms.TextBox
    Friend WithEvents EncryptionLabel As System.Windows.Forms.Label
    Friend WithEvents Help As System.Windows.Forms.Label
    Friend WithEvents Delay As System.Windows.Forms.GroupBox
    Friend WithEvents SetDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents PowerLevel As System.Windows.Forms.GroupBox
    Friend WithEvents SetPowerLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents Retries As System.Windows.Forms.GroupBox
    Friend WithEvents SetRetries As System.Windows.Forms.NumericUpDown
    Friend WithEvents Destination As System.Windows.Forms.GroupBox
    Friend WithEvents Broadcast As System.Windows.Forms.CheckBox
    Friend WithEvents AD1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AD6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanID As System.Windows.Forms.GroupBox
    Friend WithEvents SetPanID As System.Windows.Forms.NumericUpDown
    Friend WithEvents NodeID As System.Windows.Forms.GroupBox
    Friend WithEvents SetNodeID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Waiting3 As System.Windows.Forms.Label
    Friend WithEvents Waiting2 As System.Windows.Forms.Label
    Friend WithEvents Waiting As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoIncrementNodeID As System.Windows.Forms.CheckBox
    Friend WithEvents SelectEncryptionKey As System.Windows.Forms.CheckBox
    Friend WithEvents SelectDestination As System.Windows.Forms.CheckBox
    Friend WithEvents SelectNodeID As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPowerLevel As System.Windows.Forms.CheckBox
    Friend WithEvents SelectDelay As System.Windows.Forms.CheckBox
    Friend WithEvents SelectRetries As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPanID As System.Windows.Forms.CheckBox
    Friend WithEvents LogWindow As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
