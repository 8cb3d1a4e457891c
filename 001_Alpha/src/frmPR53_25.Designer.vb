<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR53_25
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR53_25))
        Me.Real4 = New System.Windows.Forms.TextBox()
        Me.Real3 = New System.Windows.Forms.TextBox()
        Me.Real2 = New System.Windows.Forms.TextBox()
        Me.Real1 = New System.Windows.Forms.TextBox()
        Me.RAW4 = New System.Windows.Forms.TextBox()
        Me.RAW3 = New System.Windows.Forms.TextBox()
        Me.RAW2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.ProgressBar()
        Me.RAW1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ReadAll = New System.Windows.Forms.Button()
        Me.ScaleSelection = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.StorePowerupDefaultState = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Recovery = New System.Windows.Forms.ComboBox()
        Me.DAC2 = New System.Windows.Forms.HScrollBar()
        Me.DAC1 = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Real4
        '
        Me.Real4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real4.Location = New System.Drawing.Point(650, 45)
        Me.Real4.Name = "Real4"
        Me.Real4.Size = New System.Drawing.Size(92, 20)
        Me.Real4.TabIndex = 625
        Me.Real4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real3
        '
        Me.Real3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real3.Location = New System.Drawing.Point(650, 19)
        Me.Real3.Name = "Real3"
        Me.Real3.Size = New System.Drawing.Size(92, 20)
        Me.Real3.TabIndex = 624
        Me.Real3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real2
        '
        Me.Real2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real2.Location = New System.Drawing.Point(650, 45)
        Me.Real2.Name = "Real2"
        Me.Real2.Size = New System.Drawing.Size(92, 20)
        Me.Real2.TabIndex = 623
        Me.Real2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real1
        '
        Me.Real1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real1.Location = New System.Drawing.Point(650, 19)
        Me.Real1.Name = "Real1"
        Me.Real1.Size = New System.Drawing.Size(92, 20)
        Me.Real1.TabIndex = 622
        Me.Real1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW4
        '
        Me.RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW4.Location = New System.Drawing.Point(552, 45)
        Me.RAW4.Name = "RAW4"
        Me.RAW4.Size = New System.Drawing.Size(92, 20)
        Me.RAW4.TabIndex = 621
        Me.RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW3
        '
        Me.RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW3.Location = New System.Drawing.Point(552, 19)
        Me.RAW3.Name = "RAW3"
        Me.RAW3.Size = New System.Drawing.Size(92, 20)
        Me.RAW3.TabIndex = 618
        Me.RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW2
        '
        Me.RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW2.Location = New System.Drawing.Point(552, 45)
        Me.RAW2.Name = "RAW2"
        Me.RAW2.Size = New System.Drawing.Size(92, 20)
        Me.RAW2.TabIndex = 615
        Me.RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 614
        Me.Label2.Text = "2"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(39, 45)
        Me.Channel2.Maximum = 16383
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(504, 20)
        Me.Channel2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel2.TabIndex = 613
        '
        'RAW1
        '
        Me.RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW1.Location = New System.Drawing.Point(552, 19)
        Me.RAW1.Name = "RAW1"
        Me.RAW1.Size = New System.Drawing.Size(92, 20)
        Me.RAW1.TabIndex = 612
        Me.RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 611
        Me.Label1.Text = "1"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(39, 19)
        Me.Channel1.Maximum = 16383
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(504, 20)
        Me.Channel1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel1.TabIndex = 610
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ReadAll)
        Me.GroupBox1.Controls.Add(Me.ScaleSelection)
        Me.GroupBox1.Controls.Add(Me.Channel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RAW1)
        Me.GroupBox1.Controls.Add(Me.Channel2)
        Me.GroupBox1.Controls.Add(Me.Real2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Real1)
        Me.GroupBox1.Controls.Add(Me.RAW2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 101)
        Me.GroupBox1.TabIndex = 626
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2-Channel 4-20mA ADC Input"
        '
        'ReadAll
        '
        Me.ReadAll.Location = New System.Drawing.Point(425, 71)
        Me.ReadAll.Name = "ReadAll"
        Me.ReadAll.Size = New System.Drawing.Size(317, 24)
        Me.ReadAll.TabIndex = 627
        Me.ReadAll.Text = "Read All"
        Me.ReadAll.UseVisualStyleBackColor = True
        '
        'ScaleSelection
        '
        Me.ScaleSelection.AutoSize = True
        Me.ScaleSelection.Location = New System.Drawing.Point(39, 71)
        Me.ScaleSelection.Name = "ScaleSelection"
        Me.ScaleSelection.Size = New System.Drawing.Size(133, 17)
        Me.ScaleSelection.TabIndex = 627
        Me.ScaleSelection.Text = "Set Gain to 1 (4-40mA)"
        Me.ScaleSelection.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.StorePowerupDefaultState)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Recovery)
        Me.GroupBox2.Controls.Add(Me.DAC2)
        Me.GroupBox2.Controls.Add(Me.DAC1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Real4)
        Me.GroupBox2.Controls.Add(Me.RAW3)
        Me.GroupBox2.Controls.Add(Me.Real3)
        Me.GroupBox2.Controls.Add(Me.RAW4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(750, 98)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2-Channel 0-10V Digital to Analog Converter"
        '
        'StorePowerupDefaultState
        '
        Me.StorePowerupDefaultState.Location = New System.Drawing.Point(425, 68)
        Me.StorePowerupDefaultState.Name = "StorePowerupDefaultState"
        Me.StorePowerupDefaultState.Size = New System.Drawing.Size(317, 24)
        Me.StorePowerupDefaultState.TabIndex = 645
        Me.StorePowerupDefaultState.Text = "Store Above as Power-Up Default State"
        Me.StorePowerupDefaultState.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 23)
        Me.Label4.TabIndex = 485
        Me.Label4.Text = "Power-Up Recovery:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Recovery
        '
        Me.Recovery.FormattingEnabled = True
        Me.Recovery.Items.AddRange(New Object() {"Last Known State", "Turn Off Outputs", "Preset Default State"})
        Me.Recovery.Location = New System.Drawing.Point(295, 71)
        Me.Recovery.Name = "Recovery"
        Me.Recovery.Size = New System.Drawing.Size(121, 21)
        Me.Recovery.TabIndex = 644
        Me.Recovery.Text = "Last Known State"
        '
        'DAC2
        '
        Me.DAC2.LargeChange = 1
        Me.DAC2.Location = New System.Drawing.Point(39, 45)
        Me.DAC2.Maximum = 4095
        Me.DAC2.Name = "DAC2"
        Me.DAC2.Size = New System.Drawing.Size(504, 20)
        Me.DAC2.TabIndex = 627
        '
        'DAC1
        '
        Me.DAC1.LargeChange = 1
        Me.DAC1.Location = New System.Drawing.Point(39, 19)
        Me.DAC1.Maximum = 4095
        Me.DAC1.Name = "DAC1"
        Me.DAC1.Size = New System.Drawing.Size(504, 20)
        Me.DAC1.TabIndex = 626
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 615
        Me.Label5.Text = "1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 616
        Me.Label6.Text = "2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtRecString)
        Me.GroupBox3.Controls.Add(Me.txtTransmitString)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(750, 80)
        Me.GroupBox3.TabIndex = 643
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
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 23)
        Me.Label3.TabIndex = 482
        Me.Label3.Text = "Send:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRecString
        '
        Me.txtRecString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecString.Location = New System.Drawing.Point(76, 48)
        Me.txtRecString.Multiline = True
        Me.txtRecString.Name = "txtRecString"
        Me.txtRecString.Size = New System.Drawing.Size(666, 23)
        Me.txtRecString.TabIndex = 483
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(666, 23)
        Me.txtTransmitString.TabIndex = 482
        '
        'frmPR53_25
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 313)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPR53_25"
        Me.Text = "PR53_25 2-Channel DAC 2-Channel ADC"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Real4 As TextBox
    Friend WithEvents Real3 As TextBox
    Friend WithEvents Real2 As TextBox
    Friend WithEvents Real1 As TextBox
    Friend WithEvents RAW4 As TextBox
    Friend WithEvents RAW3 As TextBox
    Friend WithEvents RAW2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Channel2 As ProgressBar
    Friend WithEvents RAW1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Channel1 As ProgressBar
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents DAC2 As HScrollBar
    Friend WithEvents DAC1 As HScrollBar
    Friend WithEvents ScaleSelection As CheckBox
    Friend WithEvents ReadAll As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Recovery As ComboBox
    Friend WithEvents StorePowerupDefaultState As Button
End Class
