<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmE3CControlPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmE3CControlPanel))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.HWE3C = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.EnableSelectedDevice = New System.Windows.Forms.Button()
        Me.SelectedDevice = New System.Windows.Forms.NumericUpDown()
        Me.DisableAllDevices = New System.Windows.Forms.Button()
        Me.EnableAllDevices = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        CType(Me.SelectedDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(12, 12)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(193, 21)
        Me.TextBox2.TabIndex = 500
        Me.TextBox2.Text = "Hardware E3C Device Number:"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HWE3C
        '
        Me.HWE3C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HWE3C.Location = New System.Drawing.Point(211, 9)
        Me.HWE3C.Name = "HWE3C"
        Me.HWE3C.Size = New System.Drawing.Size(52, 22)
        Me.HWE3C.TabIndex = 499
        Me.HWE3C.Text = "???"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 156)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(409, 66)
        Me.TextBox1.TabIndex = 496
        Me.TextBox1.Text = "E3C Commands Enable and Disable Communications on COM2 Only.  E3C is Commonly Used" &
    " for Device Networking."
        '
        'EnableSelectedDevice
        '
        Me.EnableSelectedDevice.Location = New System.Drawing.Point(84, 47)
        Me.EnableSelectedDevice.Name = "EnableSelectedDevice"
        Me.EnableSelectedDevice.Size = New System.Drawing.Size(337, 36)
        Me.EnableSelectedDevice.TabIndex = 497
        Me.EnableSelectedDevice.Text = "Enable Selected Device ONLY"
        Me.EnableSelectedDevice.UseVisualStyleBackColor = True
        '
        'SelectedDevice
        '
        Me.SelectedDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedDevice.Location = New System.Drawing.Point(12, 48)
        Me.SelectedDevice.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SelectedDevice.Name = "SelectedDevice"
        Me.SelectedDevice.Size = New System.Drawing.Size(66, 35)
        Me.SelectedDevice.TabIndex = 494
        Me.SelectedDevice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DisableAllDevices
        '
        Me.DisableAllDevices.Location = New System.Drawing.Point(12, 100)
        Me.DisableAllDevices.Name = "DisableAllDevices"
        Me.DisableAllDevices.Size = New System.Drawing.Size(193, 36)
        Me.DisableAllDevices.TabIndex = 511
        Me.DisableAllDevices.Text = "Disable All E3C Devices"
        Me.DisableAllDevices.UseVisualStyleBackColor = True
        '
        'EnableAllDevices
        '
        Me.EnableAllDevices.Location = New System.Drawing.Point(228, 100)
        Me.EnableAllDevices.Name = "EnableAllDevices"
        Me.EnableAllDevices.Size = New System.Drawing.Size(193, 36)
        Me.EnableAllDevices.TabIndex = 512
        Me.EnableAllDevices.Text = "Enable All E3C Devices"
        Me.EnableAllDevices.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtRecString)
        Me.GroupBox2.Controls.Add(Me.txtTransmitString)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 202)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(409, 80)
        Me.GroupBox2.TabIndex = 513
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
        'txtRecString
        '
        Me.txtRecString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecString.Location = New System.Drawing.Point(76, 48)
        Me.txtRecString.Multiline = True
        Me.txtRecString.Name = "txtRecString"
        Me.txtRecString.Size = New System.Drawing.Size(327, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(327, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'frmE3CControlPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 290)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.EnableAllDevices)
        Me.Controls.Add(Me.DisableAllDevices)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.HWE3C)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.EnableSelectedDevice)
        Me.Controls.Add(Me.SelectedDevice)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmE3CControlPanel"
        Me.Text = "E3C Control Panel"
        CType(Me.SelectedDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents HWE3C As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents EnableSelectedDevice As Button
    Friend WithEvents SelectedDevice As NumericUpDown
    Friend WithEvents DisableAllDevices As Button
    Friend WithEvents EnableAllDevices As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
End Class
