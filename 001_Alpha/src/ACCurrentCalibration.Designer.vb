<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ACCurrentCalibration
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
        Me.CAL1 = New System.Windows.Forms.NumericUpDown()
        Me.CAL2 = New System.Windows.Forms.NumericUpDown()
        Me.CAL3 = New System.Windows.Forms.NumericUpDown()
        Me.CAL4 = New System.Windows.Forms.NumericUpDown()
        Me.CAL5 = New System.Windows.Forms.NumericUpDown()
        Me.CAL6 = New System.Windows.Forms.NumericUpDown()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MeterReading = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ErrantCalibrationValue = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SensorReading = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Result = New System.Windows.Forms.Label()
        CType(Me.CAL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAL6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MeterReading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrantCalibrationValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorReading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CAL1
        '
        Me.CAL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL1.Location = New System.Drawing.Point(100, 12)
        Me.CAL1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL1.Name = "CAL1"
        Me.CAL1.Size = New System.Drawing.Size(120, 26)
        Me.CAL1.TabIndex = 0
        Me.CAL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL1.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'CAL2
        '
        Me.CAL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL2.Location = New System.Drawing.Point(100, 44)
        Me.CAL2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL2.Name = "CAL2"
        Me.CAL2.Size = New System.Drawing.Size(120, 26)
        Me.CAL2.TabIndex = 1
        Me.CAL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL2.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'CAL3
        '
        Me.CAL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL3.Location = New System.Drawing.Point(100, 76)
        Me.CAL3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL3.Name = "CAL3"
        Me.CAL3.Size = New System.Drawing.Size(120, 26)
        Me.CAL3.TabIndex = 2
        Me.CAL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL3.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'CAL4
        '
        Me.CAL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL4.Location = New System.Drawing.Point(100, 108)
        Me.CAL4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL4.Name = "CAL4"
        Me.CAL4.Size = New System.Drawing.Size(120, 26)
        Me.CAL4.TabIndex = 3
        Me.CAL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL4.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'CAL5
        '
        Me.CAL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL5.Location = New System.Drawing.Point(100, 140)
        Me.CAL5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL5.Name = "CAL5"
        Me.CAL5.Size = New System.Drawing.Size(120, 26)
        Me.CAL5.TabIndex = 4
        Me.CAL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL5.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'CAL6
        '
        Me.CAL6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAL6.Location = New System.Drawing.Point(100, 172)
        Me.CAL6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CAL6.Name = "CAL6"
        Me.CAL6.Size = New System.Drawing.Size(120, 26)
        Me.CAL6.TabIndex = 5
        Me.CAL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CAL6.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'ReadButton
        '
        Me.ReadButton.Location = New System.Drawing.Point(226, 172)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(73, 26)
        Me.ReadButton.TabIndex = 6
        Me.ReadButton.Text = "Read"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'WriteButton
        '
        Me.WriteButton.Location = New System.Drawing.Point(305, 172)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(73, 26)
        Me.WriteButton.TabIndex = 7
        Me.WriteButton.Text = "Write"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Channel 1:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Channel 2:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Channel 3:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Channel 4:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Channel 5:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Channel 6:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(226, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Stored Values:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Result)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.SensorReading)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ErrantCalibrationValue)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.MeterReading)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 214)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(477, 335)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Calibration Calculator:"
        '
        'MeterReading
        '
        Me.MeterReading.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterReading.Location = New System.Drawing.Point(9, 43)
        Me.MeterReading.Maximum = New Decimal(New Integer() {65535000, 0, 0, 0})
        Me.MeterReading.Name = "MeterReading"
        Me.MeterReading.Size = New System.Drawing.Size(462, 26)
        Me.MeterReading.TabIndex = 6
        Me.MeterReading.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MeterReading.Value = New Decimal(New Integer() {4200, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(418, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Enter the Correct Current Value as Measured by Your Meter:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(343, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Enter the Calibration Value of the Errant Channel:"
        '
        'ErrantCalibrationValue
        '
        Me.ErrantCalibrationValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrantCalibrationValue.Location = New System.Drawing.Point(5, 91)
        Me.ErrantCalibrationValue.Maximum = New Decimal(New Integer() {65535000, 0, 0, 0})
        Me.ErrantCalibrationValue.Name = "ErrantCalibrationValue"
        Me.ErrantCalibrationValue.Size = New System.Drawing.Size(466, 26)
        Me.ErrantCalibrationValue.TabIndex = 11
        Me.ErrantCalibrationValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ErrantCalibrationValue.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(311, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Enter the Current Value Read by the Sensor:"
        '
        'SensorReading
        '
        Me.SensorReading.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorReading.Location = New System.Drawing.Point(5, 139)
        Me.SensorReading.Maximum = New Decimal(New Integer() {65535000, 0, 0, 0})
        Me.SensorReading.Name = "SensorReading"
        Me.SensorReading.Size = New System.Drawing.Size(466, 26)
        Me.SensorReading.TabIndex = 13
        Me.SensorReading.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorReading.Value = New Decimal(New Integer() {4250, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(57, 316)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(356, 16)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Enter Amperage Values in ma: 19.25 Amps = 19250"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(132, 201)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(217, 16)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Your New Calibration Value is:"
        '
        'Result
        '
        Me.Result.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result.Location = New System.Drawing.Point(135, 228)
        Me.Result.Name = "Result"
        Me.Result.Size = New System.Drawing.Size(214, 33)
        Me.Result.TabIndex = 18
        Me.Result.Text = "00000"
        Me.Result.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ACCurrentCalibration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 561)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WriteButton)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.CAL6)
        Me.Controls.Add(Me.CAL5)
        Me.Controls.Add(Me.CAL4)
        Me.Controls.Add(Me.CAL3)
        Me.Controls.Add(Me.CAL2)
        Me.Controls.Add(Me.CAL1)
        Me.Name = "ACCurrentCalibration"
        Me.Text = "Current Calibration Settings"
        CType(Me.CAL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAL6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MeterReading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrantCalibrationValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorReading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CAL1 As NumericUpDown
    Friend WithEvents CAL2 As NumericUpDown
    Friend WithEvents CAL3 As NumericUpDown
    Friend WithEvents CAL4 As NumericUpDown
    Friend WithEvents CAL5 As NumericUpDown
    Friend WithEvents CAL6 As NumericUpDown
    Friend WithEvents ReadButton As Button
    Friend WithEvents WriteButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Result As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents SensorReading As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents ErrantCalibrationValue As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents MeterReading As NumericUpDown
End Class
