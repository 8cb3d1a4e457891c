<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR53_7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR53_7))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ScaleSelection = New System.Windows.Forms.CheckBox()
        Me.Real4 = New System.Windows.Forms.TextBox()
        Me.Real3 = New System.Windows.Forms.TextBox()
        Me.Real2 = New System.Windows.Forms.TextBox()
        Me.Real1 = New System.Windows.Forms.TextBox()
        Me.RAW4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Channel4 = New System.Windows.Forms.ProgressBar()
        Me.RAW3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Channel3 = New System.Windows.Forms.ProgressBar()
        Me.RAW2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.ProgressBar()
        Me.RAW1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.Cal1 = New System.Windows.Forms.NumericUpDown()
        Me.Cal2 = New System.Windows.Forms.NumericUpDown()
        Me.Cal3 = New System.Windows.Forms.NumericUpDown()
        Me.Cal4 = New System.Windows.Forms.NumericUpDown()
        Me.CalAll = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Cal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ScaleSelection
        '
        Me.ScaleSelection.AutoSize = True
        Me.ScaleSelection.Location = New System.Drawing.Point(12, 12)
        Me.ScaleSelection.Name = "ScaleSelection"
        Me.ScaleSelection.Size = New System.Drawing.Size(133, 17)
        Me.ScaleSelection.TabIndex = 627
        Me.ScaleSelection.Text = "Set Gain to 1 (4-40mA)"
        Me.ScaleSelection.UseVisualStyleBackColor = True
        '
        'Real4
        '
        Me.Real4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real4.Location = New System.Drawing.Point(708, 113)
        Me.Real4.Name = "Real4"
        Me.Real4.Size = New System.Drawing.Size(92, 20)
        Me.Real4.TabIndex = 626
        Me.Real4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real3
        '
        Me.Real3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real3.Location = New System.Drawing.Point(708, 87)
        Me.Real3.Name = "Real3"
        Me.Real3.Size = New System.Drawing.Size(92, 20)
        Me.Real3.TabIndex = 625
        Me.Real3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real2
        '
        Me.Real2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real2.Location = New System.Drawing.Point(708, 61)
        Me.Real2.Name = "Real2"
        Me.Real2.Size = New System.Drawing.Size(92, 20)
        Me.Real2.TabIndex = 624
        Me.Real2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real1
        '
        Me.Real1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real1.Location = New System.Drawing.Point(708, 35)
        Me.Real1.Name = "Real1"
        Me.Real1.Size = New System.Drawing.Size(92, 20)
        Me.Real1.TabIndex = 623
        Me.Real1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW4
        '
        Me.RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW4.Location = New System.Drawing.Point(552, 113)
        Me.RAW4.Name = "RAW4"
        Me.RAW4.Size = New System.Drawing.Size(149, 20)
        Me.RAW4.TabIndex = 622
        Me.RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 621
        Me.Label4.Text = "4"
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(39, 113)
        Me.Channel4.Maximum = 32767
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(504, 20)
        Me.Channel4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel4.TabIndex = 620
        '
        'RAW3
        '
        Me.RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW3.Location = New System.Drawing.Point(552, 87)
        Me.RAW3.Name = "RAW3"
        Me.RAW3.Size = New System.Drawing.Size(149, 20)
        Me.RAW3.TabIndex = 619
        Me.RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 618
        Me.Label3.Text = "3"
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(39, 87)
        Me.Channel3.Maximum = 32767
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(504, 20)
        Me.Channel3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel3.TabIndex = 617
        '
        'RAW2
        '
        Me.RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW2.Location = New System.Drawing.Point(552, 61)
        Me.RAW2.Name = "RAW2"
        Me.RAW2.Size = New System.Drawing.Size(149, 20)
        Me.RAW2.TabIndex = 616
        Me.RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 615
        Me.Label2.Text = "2"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(39, 61)
        Me.Channel2.Maximum = 32767
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(504, 20)
        Me.Channel2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel2.TabIndex = 614
        '
        'RAW1
        '
        Me.RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW1.Location = New System.Drawing.Point(552, 35)
        Me.RAW1.Name = "RAW1"
        Me.RAW1.Size = New System.Drawing.Size(149, 20)
        Me.RAW1.TabIndex = 613
        Me.RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 612
        Me.Label1.Text = "1"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(39, 35)
        Me.Channel1.Maximum = 32767
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(504, 20)
        Me.Channel1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel1.TabIndex = 611
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtRecString)
        Me.GroupBox3.Controls.Add(Me.txtTransmitString)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 139)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(788, 80)
        Me.GroupBox3.TabIndex = 644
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
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 23)
        Me.Label5.TabIndex = 482
        Me.Label5.Text = "Send:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRecString
        '
        Me.txtRecString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecString.Location = New System.Drawing.Point(76, 48)
        Me.txtRecString.Multiline = True
        Me.txtRecString.Name = "txtRecString"
        Me.txtRecString.Size = New System.Drawing.Size(706, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(706, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'Cal1
        '
        Me.Cal1.Location = New System.Drawing.Point(806, 35)
        Me.Cal1.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Cal1.Minimum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.Cal1.Name = "Cal1"
        Me.Cal1.Size = New System.Drawing.Size(62, 20)
        Me.Cal1.TabIndex = 645
        Me.Cal1.Value = New Decimal(New Integer() {6184, 0, 0, 0})
        '
        'Cal2
        '
        Me.Cal2.Location = New System.Drawing.Point(806, 61)
        Me.Cal2.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Cal2.Minimum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.Cal2.Name = "Cal2"
        Me.Cal2.Size = New System.Drawing.Size(62, 20)
        Me.Cal2.TabIndex = 646
        Me.Cal2.Value = New Decimal(New Integer() {6184, 0, 0, 0})
        '
        'Cal3
        '
        Me.Cal3.Location = New System.Drawing.Point(806, 87)
        Me.Cal3.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Cal3.Minimum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.Cal3.Name = "Cal3"
        Me.Cal3.Size = New System.Drawing.Size(62, 20)
        Me.Cal3.TabIndex = 647
        Me.Cal3.Value = New Decimal(New Integer() {6184, 0, 0, 0})
        '
        'Cal4
        '
        Me.Cal4.Location = New System.Drawing.Point(806, 113)
        Me.Cal4.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Cal4.Minimum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.Cal4.Name = "Cal4"
        Me.Cal4.Size = New System.Drawing.Size(62, 20)
        Me.Cal4.TabIndex = 648
        Me.Cal4.Value = New Decimal(New Integer() {6184, 0, 0, 0})
        '
        'CalAll
        '
        Me.CalAll.Location = New System.Drawing.Point(806, 190)
        Me.CalAll.Maximum = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.CalAll.Minimum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.CalAll.Name = "CalAll"
        Me.CalAll.Size = New System.Drawing.Size(62, 20)
        Me.CalAll.TabIndex = 649
        Me.CalAll.Value = New Decimal(New Integer() {6184, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(803, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 650
        Me.Label6.Text = "Calibration"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(806, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 651
        Me.Label8.Text = "Calibrate All"
        '
        'frmPR53_7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 227)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CalAll)
        Me.Controls.Add(Me.Cal4)
        Me.Controls.Add(Me.Cal3)
        Me.Controls.Add(Me.Cal2)
        Me.Controls.Add(Me.Cal1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ScaleSelection)
        Me.Controls.Add(Me.Real4)
        Me.Controls.Add(Me.Real3)
        Me.Controls.Add(Me.Real2)
        Me.Controls.Add(Me.Real1)
        Me.Controls.Add(Me.RAW4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Channel4)
        Me.Controls.Add(Me.RAW3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Channel3)
        Me.Controls.Add(Me.RAW2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Channel2)
        Me.Controls.Add(Me.RAW1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Channel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPR53_7"
        Me.Text = "PR53-7     4-Channel 4-20mA Current Loop Receiver    devices.example"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Cal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ScaleSelection As CheckBox
    Friend WithEvents Real4 As TextBox
    Friend WithEvents Real3 As TextBox
    Friend WithEvents Real2 As TextBox
    Friend WithEvents Real1 As TextBox
    Friend WithEvents RAW4 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Channel4 As ProgressBar
    Friend WithEvents RAW3 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Channel3 As ProgressBar
    Friend WithEvents RAW2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Channel2 As ProgressBar
    Friend WithEvents RAW1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Channel1 As ProgressBar
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
    Friend WithEvents Cal1 As NumericUpDown
    Friend WithEvents Cal2 As NumericUpDown
    Friend WithEvents Cal3 As NumericUpDown
    Friend WithEvents Cal4 As NumericUpDown
    Friend WithEvents CalAll As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
End Class
