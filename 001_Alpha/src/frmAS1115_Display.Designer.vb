<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAS1115_Display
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAS1115_Display))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Value = New System.Windows.Forms.NumericUpDown()
        Me.Brightness = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.I2CPortGroup = New System.Windows.Forms.GroupBox()
        Me.LEDPortTest = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        CType(Me.Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2CPortGroup.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 29)
        Me.Label3.TabIndex = 674
        Me.Label3.Text = "Display Value"
        '
        'Value
        '
        Me.Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value.Location = New System.Drawing.Point(45, 112)
        Me.Value.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Value.Name = "Value"
        Me.Value.Size = New System.Drawing.Size(273, 116)
        Me.Value.TabIndex = 673
        Me.Value.Value = New Decimal(New Integer() {123, 0, 0, 0})
        '
        'Brightness
        '
        Me.Brightness.LargeChange = 1
        Me.Brightness.Location = New System.Drawing.Point(45, 251)
        Me.Brightness.Maximum = 15
        Me.Brightness.Name = "Brightness"
        Me.Brightness.Size = New System.Drawing.Size(273, 20)
        Me.Brightness.TabIndex = 675
        Me.Brightness.Value = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 16)
        Me.Label1.TabIndex = 676
        Me.Label1.Text = "Brightness = 15"
        '
        'I2CPortGroup
        '
        Me.I2CPortGroup.Controls.Add(Me.LEDPortTest)
        Me.I2CPortGroup.Controls.Add(Me.GroupBox7)
        Me.I2CPortGroup.Controls.Add(Me.Port)
        Me.I2CPortGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CPortGroup.Location = New System.Drawing.Point(12, 12)
        Me.I2CPortGroup.Name = "I2CPortGroup"
        Me.I2CPortGroup.Size = New System.Drawing.Size(306, 53)
        Me.I2CPortGroup.TabIndex = 677
        Me.I2CPortGroup.TabStop = False
        Me.I2CPortGroup.Text = "I2C Port"
        Me.I2CPortGroup.Visible = False
        '
        'LEDPortTest
        '
        Me.LEDPortTest.Location = New System.Drawing.Point(134, 21)
        Me.LEDPortTest.Name = "LEDPortTest"
        Me.LEDPortTest.Size = New System.Drawing.Size(166, 23)
        Me.LEDPortTest.TabIndex = 488
        Me.LEDPortTest.Text = "I2C Port Test"
        Me.LEDPortTest.UseVisualStyleBackColor = True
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
        'frmAS1115_Display
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 305)
        Me.Controls.Add(Me.I2CPortGroup)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Brightness)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Value)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAS1115_Display"
        Me.Text = "AS1115 Numeric Display"
        CType(Me.Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2CPortGroup.ResumeLayout(False)
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Value As NumericUpDown
    Friend WithEvents Brightness As HScrollBar
    Friend WithEvents Label1 As Label
    Friend WithEvents I2CPortGroup As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Port As NumericUpDown
    Friend WithEvents LEDPortTest As Button
End Class
