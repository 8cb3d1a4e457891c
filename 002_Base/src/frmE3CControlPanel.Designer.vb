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
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.HWE3C = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.EnableSelectedDevice = New System.Windows.Forms.Button()
        Me.SelectedDevice = New System.Windows.Forms.NumericUpDown()
        Me.DisableAllDevices = New System.Windows.Forms.Button()
        Me.EnableAllDevices = New System.Windows.Forms.Button()
        CType(Me.SelectedDevice, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TextBox1.Text = "E3C Commands Enable and Disable Communications on COM2 Only.  E3C is Commonly Use" &
    "d for Device Networking."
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
        'frmE3CControlPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 199)
        Me.Controls.Add(Me.EnableAllDevices)
        Me.Controls.Add(Me.DisableAllDevices)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.HWE3C)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.EnableSelectedDevice)
        Me.Controls.Add(Me.SelectedDevice)
        Me.Name = "frmE3CControlPanel"
        Me.Text = "E3C Control Panel"
        CType(Me.SelectedDevice, System.ComponentModel.ISupportInitialize).EndInit()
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
End Class
