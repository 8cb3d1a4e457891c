<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorConfiguration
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
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Waiting = New System.Windows.Forms.Label()
        Me.Waiting2 = New System.Windows.Forms.Label()
        Me.ConfigSettings = New System.Windows.Forms.GroupBox()
        Me.Delay = New System.Windows.Forms.GroupBox()
        Me.SetDelay = New System.Windows.Forms.NumericUpDown()
        Me.PowerLevel = New System.Windows.Forms.GroupBox()
        Me.SetPowerLevel = New System.Windows.Forms.NumericUpDown()
        Me.Retries = New System.Windows.Forms.GroupBox()
        Me.SetRetries = New System.Windows.Forms.NumericUpDown()
        Me.Destination = New System.Windows.Forms.GroupBox()
        Me.AD1 = New System.Windows.Forms.NumericUpDown()
        Me.AD2 = New System.Windows.Forms.NumericUpDown()
        Me.AD3 = New System.Windows.Forms.NumericUpDown()
        Me.AD4 = New System.Windows.Forms.NumericUpDown()
        Me.AD8 = New System.Windows.Forms.NumericUpDown()
        Me.AD5 = New System.Windows.Forms.NumericUpDown()
        Me.AD7 = New System.Windows.Forms.NumericUpDown()
        Me.AD6 = New System.Windows.Forms.NumericUpDown()
        Me.PanID = New System.Windows.Forms.GroupBox()
        Me.SetPanID = New System.Windows.Forms.NumericUpDown()
        Me.NodeID = New System.Windows.Forms.GroupBox()
        Me.SetNodeID = New System.Windows.Forms.NumericUpDown()
        Me.ReadSensorConfig = New System.Windows.Forms.Button()
        Me.Waiting3 = New System.Windows.Forms.Label()
        Me.Broadcast = New System.Windows.Forms.CheckBox()
        Me.WriteConfiguration = New System.Windows.Forms.Button()
        Me.Help = New System.Windows.Forms.Label()
        Me.EncryptionLabel = New System.Windows.Forms.Label()
        Me.EncryptionKey = New System.Windows.Forms.TextBox()
        Me.EncryptionGroup = New System.Windows.Forms.GroupBox()
        Me.ResetNotice = New System.Windows.Forms.Label()
        Me.ConfigSettings.SuspendLayout()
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
        Me.EncryptionGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Waiting
        '
        Me.Waiting.AutoSize = True
        Me.Waiting.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting.Location = New System.Drawing.Point(12, 9)
        Me.Waiting.Name = "Waiting"
        Me.Waiting.Size = New System.Drawing.Size(788, 37)
        Me.Waiting.TabIndex = 477
        Me.Waiting.Text = "Waiting for Sensor to Enter Configuration Mode....."
        '
        'Waiting2
        '
        Me.Waiting2.AutoSize = True
        Me.Waiting2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting2.Location = New System.Drawing.Point(79, 59)
        Me.Waiting2.Name = "Waiting2"
        Me.Waiting2.Size = New System.Drawing.Size(449, 29)
        Me.Waiting2.TabIndex = 478
        Me.Waiting2.Text = "First Press and Release Reset Button"
        '
        'ConfigSettings
        '
        Me.ConfigSettings.Controls.Add(Me.ResetNotice)
        Me.ConfigSettings.Controls.Add(Me.EncryptionGroup)
        Me.ConfigSettings.Controls.Add(Me.Help)
        Me.ConfigSettings.Controls.Add(Me.WriteConfiguration)
        Me.ConfigSettings.Controls.Add(Me.Delay)
        Me.ConfigSettings.Controls.Add(Me.PowerLevel)
        Me.ConfigSettings.Controls.Add(Me.Retries)
        Me.ConfigSettings.Controls.Add(Me.Destination)
        Me.ConfigSettings.Controls.Add(Me.PanID)
        Me.ConfigSettings.Controls.Add(Me.NodeID)
        Me.ConfigSettings.Controls.Add(Me.ReadSensorConfig)
        Me.ConfigSettings.Location = New System.Drawing.Point(12, 12)
        Me.ConfigSettings.Name = "ConfigSettings"
        Me.ConfigSettings.Size = New System.Drawing.Size(826, 284)
        Me.ConfigSettings.TabIndex = 479
        Me.ConfigSettings.TabStop = False
        Me.ConfigSettings.Text = "Configuration Settings"
        Me.ConfigSettings.Visible = False
        '
        'Delay
        '
        Me.Delay.Controls.Add(Me.SetDelay)
        Me.Delay.Location = New System.Drawing.Point(16, 216)
        Me.Delay.Name = "Delay"
        Me.Delay.Size = New System.Drawing.Size(194, 60)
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
        Me.SetDelay.Size = New System.Drawing.Size(179, 29)
        Me.SetDelay.TabIndex = 564
        '
        'PowerLevel
        '
        Me.PowerLevel.Controls.Add(Me.SetPowerLevel)
        Me.PowerLevel.Location = New System.Drawing.Point(116, 150)
        Me.PowerLevel.Name = "PowerLevel"
        Me.PowerLevel.Size = New System.Drawing.Size(94, 60)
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
        Me.Retries.Location = New System.Drawing.Point(16, 150)
        Me.Retries.Name = "Retries"
        Me.Retries.Size = New System.Drawing.Size(94, 60)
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
        Me.Destination.Location = New System.Drawing.Point(228, 84)
        Me.Destination.Name = "Destination"
        Me.Destination.Size = New System.Drawing.Size(233, 126)
        Me.Destination.TabIndex = 0
        Me.Destination.TabStop = False
        Me.Destination.Text = "Destination Address"
        Me.Destination.Visible = False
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
        Me.PanID.Location = New System.Drawing.Point(16, 84)
        Me.PanID.Name = "PanID"
        Me.PanID.Size = New System.Drawing.Size(94, 60)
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
        Me.NodeID.Location = New System.Drawing.Point(116, 84)
        Me.NodeID.Name = "NodeID"
        Me.NodeID.Size = New System.Drawing.Size(94, 60)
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
        'ReadSensorConfig
        '
        Me.ReadSensorConfig.Location = New System.Drawing.Point(16, 34)
        Me.ReadSensorConfig.Name = "ReadSensorConfig"
        Me.ReadSensorConfig.Size = New System.Drawing.Size(445, 33)
        Me.ReadSensorConfig.TabIndex = 0
        Me.ReadSensorConfig.Text = "Read Sensor Configuration"
        Me.ReadSensorConfig.UseVisualStyleBackColor = True
        '
        'Waiting3
        '
        Me.Waiting3.AutoSize = True
        Me.Waiting3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waiting3.Location = New System.Drawing.Point(79, 88)
        Me.Waiting3.Name = "Waiting3"
        Me.Waiting3.Size = New System.Drawing.Size(547, 29)
        Me.Waiting3.TabIndex = 480
        Me.Waiting3.Text = "Then Hold Configuration Button for 6 Seconds"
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
        'WriteConfiguration
        '
        Me.WriteConfiguration.Location = New System.Drawing.Point(473, 235)
        Me.WriteConfiguration.Name = "WriteConfiguration"
        Me.WriteConfiguration.Size = New System.Drawing.Size(341, 33)
        Me.WriteConfiguration.TabIndex = 577
        Me.WriteConfiguration.Text = "Write Sensor Configuration"
        Me.WriteConfiguration.UseVisualStyleBackColor = True
        Me.WriteConfiguration.Visible = False
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.Location = New System.Drawing.Point(473, 34)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(341, 67)
        Me.Help.TabIndex = 549
        Me.Help.Text = "Help Text"
        Me.Help.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EncryptionLabel
        '
        Me.EncryptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionLabel.Location = New System.Drawing.Point(13, 60)
        Me.EncryptionLabel.Name = "EncryptionLabel"
        Me.EncryptionLabel.Size = New System.Drawing.Size(320, 28)
        Me.EncryptionLabel.TabIndex = 579
        Me.EncryptionLabel.Text = "Enter 32 HEX Characters ONLY.  Encryption Key is Write ONLY.  Device Key will Only" &
    " be Altered if a New Key is Entered Above."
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
        'EncryptionGroup
        '
        Me.EncryptionGroup.Controls.Add(Me.EncryptionKey)
        Me.EncryptionGroup.Controls.Add(Me.EncryptionLabel)
        Me.EncryptionGroup.Location = New System.Drawing.Point(473, 112)
        Me.EncryptionGroup.Name = "EncryptionGroup"
        Me.EncryptionGroup.Size = New System.Drawing.Size(341, 98)
        Me.EncryptionGroup.TabIndex = 580
        Me.EncryptionGroup.TabStop = False
        Me.EncryptionGroup.Text = "Encryption Key"
        Me.EncryptionGroup.Visible = False
        '
        'ResetNotice
        '
        Me.ResetNotice.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetNotice.Location = New System.Drawing.Point(19, 128)
        Me.ResetNotice.Name = "ResetNotice"
        Me.ResetNotice.Size = New System.Drawing.Size(632, 38)
        Me.ResetNotice.TabIndex = 581
        Me.ResetNotice.Text = "Reset the Sensor to Return to Run Mode"
        Me.ResetNotice.Visible = False
        '
        'frmSensorConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 307)
        Me.Controls.Add(Me.ConfigSettings)
        Me.Controls.Add(Me.Waiting3)
        Me.Controls.Add(Me.Waiting2)
        Me.Controls.Add(Me.Waiting)
        Me.Name = "frmSensorConfiguration"
        Me.Text = "Remote Sensor Configuration"
        Me.ConfigSettings.ResumeLayout(False)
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
        Me.EncryptionGroup.ResumeLayout(False)
        Me.EncryptionGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Timer1 As Timer
    Friend WithEvents Waiting As Label
    Friend WithEvents Waiting2 As Label
    Friend WithEvents ConfigSettings As GroupBox
    Friend WithEvents Waiting3 As Label
    Friend WithEvents ReadSensorConfig As Button
    Friend WithEvents Destination As GroupBox
    Friend WithEvents AD1 As NumericUpDown
    Friend WithEvents AD2 As NumericUpDown
    Friend WithEvents AD3 As NumericUpDown
    Friend WithEvents AD4 As NumericUpDown
    Friend WithEvents AD8 As NumericUpDown
    Friend WithEvents AD5 As NumericUpDown
    Friend WithEvents AD7 As NumericUpDown
    Friend WithEvents AD6 As NumericUpDown
    Friend WithEvents PanID As GroupBox
    Friend WithEvents SetPanID As NumericUpDown
    Friend WithEvents NodeID As GroupBox
    Friend WithEvents SetNodeID As NumericUpDown
    Friend WithEvents Retries As GroupBox
    Friend WithEvents SetRetries As NumericUpDown
    Friend WithEvents PowerLevel As GroupBox
    Friend WithEvents SetPowerLevel As NumericUpDown
    Friend WithEvents Delay As GroupBox
    Friend WithEvents SetDelay As NumericUpDown
    Friend WithEvents Broadcast As CheckBox
    Friend WithEvents WriteConfiguration As Button
    Friend WithEvents Help As Label
    Friend WithEvents EncryptionLabel As Label
    Friend WithEvents EncryptionKey As TextBox
    Friend WithEvents EncryptionGroup As GroupBox
    Friend WithEvents ResetNotice As Label
End Class
