<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPCA9547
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPCA9547))
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Channel2 = New System.Windows.Forms.Button()
        Me.Channel3 = New System.Windows.Forms.Button()
        Me.Channel4 = New System.Windows.Forms.Button()
        Me.Channel5 = New System.Windows.Forms.Button()
        Me.Channel6 = New System.Windows.Forms.Button()
        Me.Channel7 = New System.Windows.Forms.Button()
        Me.Channel8 = New System.Windows.Forms.Button()
        Me.Error1 = New System.Windows.Forms.Label()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Hexadecimal = True
        Me.Address.Location = New System.Drawing.Point(12, 12)
        Me.Address.Maximum = New Decimal(New Integer() {119, 0, 0, 0})
        Me.Address.Minimum = New Decimal(New Integer() {112, 0, 0, 0})
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(56, 26)
        Me.Address.TabIndex = 639
        Me.Address.Value = New Decimal(New Integer() {112, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(74, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 670
        Me.Label1.Text = "Address (Hex)"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(24, 31)
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(85, 52)
        Me.Channel1.TabIndex = 671
        Me.Channel1.Text = "Channel 1"
        Me.Channel1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Channel8)
        Me.GroupBox1.Controls.Add(Me.Channel7)
        Me.GroupBox1.Controls.Add(Me.Channel6)
        Me.GroupBox1.Controls.Add(Me.Channel5)
        Me.GroupBox1.Controls.Add(Me.Channel4)
        Me.GroupBox1.Controls.Add(Me.Channel3)
        Me.GroupBox1.Controls.Add(Me.Channel2)
        Me.GroupBox1.Controls.Add(Me.Channel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(770, 104)
        Me.GroupBox1.TabIndex = 672
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Switch to Channel"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(115, 31)
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(85, 52)
        Me.Channel2.TabIndex = 672
        Me.Channel2.Text = "Channel 2"
        Me.Channel2.UseVisualStyleBackColor = True
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(206, 31)
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(85, 52)
        Me.Channel3.TabIndex = 673
        Me.Channel3.Text = "Channel 3"
        Me.Channel3.UseVisualStyleBackColor = True
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(297, 31)
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(85, 52)
        Me.Channel4.TabIndex = 674
        Me.Channel4.Text = "Channel 4"
        Me.Channel4.UseVisualStyleBackColor = True
        '
        'Channel5
        '
        Me.Channel5.Location = New System.Drawing.Point(388, 31)
        Me.Channel5.Name = "Channel5"
        Me.Channel5.Size = New System.Drawing.Size(85, 52)
        Me.Channel5.TabIndex = 675
        Me.Channel5.Text = "Channel 5"
        Me.Channel5.UseVisualStyleBackColor = True
        '
        'Channel6
        '
        Me.Channel6.Location = New System.Drawing.Point(479, 31)
        Me.Channel6.Name = "Channel6"
        Me.Channel6.Size = New System.Drawing.Size(85, 52)
        Me.Channel6.TabIndex = 676
        Me.Channel6.Text = "Channel 6"
        Me.Channel6.UseVisualStyleBackColor = True
        '
        'Channel7
        '
        Me.Channel7.Location = New System.Drawing.Point(570, 31)
        Me.Channel7.Name = "Channel7"
        Me.Channel7.Size = New System.Drawing.Size(85, 52)
        Me.Channel7.TabIndex = 677
        Me.Channel7.Text = "Channel 7"
        Me.Channel7.UseVisualStyleBackColor = True
        '
        'Channel8
        '
        Me.Channel8.Location = New System.Drawing.Point(661, 31)
        Me.Channel8.Name = "Channel8"
        Me.Channel8.Size = New System.Drawing.Size(85, 52)
        Me.Channel8.TabIndex = 678
        Me.Channel8.Text = "Channel 8"
        Me.Channel8.UseVisualStyleBackColor = True
        '
        'Error1
        '
        Me.Error1.AutoSize = True
        Me.Error1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error1.ForeColor = System.Drawing.Color.Red
        Me.Error1.Location = New System.Drawing.Point(738, 34)
        Me.Error1.Name = "Error1"
        Me.Error1.Size = New System.Drawing.Size(0, 20)
        Me.Error1.TabIndex = 675
        '
        'frmPCA9547
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 172)
        Me.Controls.Add(Me.Error1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Address)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPCA9547"
        Me.Text = "8-Channel I2C Multiplexer PCA9547"
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Address As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Channel1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Channel8 As Button
    Friend WithEvents Channel7 As Button
    Friend WithEvents Channel6 As Button
    Friend WithEvents Channel5 As Button
    Friend WithEvents Channel4 As Button
    Friend WithEvents Channel3 As Button
    Friend WithEvents Channel2 As Button
    Friend WithEvents Error1 As Label
End Class
