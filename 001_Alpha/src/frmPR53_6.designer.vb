<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR53_6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR53_6))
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ScaleSelection = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Real4
        '
        Me.Real4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real4.Location = New System.Drawing.Point(708, 113)
        Me.Real4.Name = "Real4"
        Me.Real4.Size = New System.Drawing.Size(92, 20)
        Me.Real4.TabIndex = 609
        Me.Real4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real3
        '
        Me.Real3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real3.Location = New System.Drawing.Point(708, 87)
        Me.Real3.Name = "Real3"
        Me.Real3.Size = New System.Drawing.Size(92, 20)
        Me.Real3.TabIndex = 608
        Me.Real3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real2
        '
        Me.Real2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real2.Location = New System.Drawing.Point(708, 61)
        Me.Real2.Name = "Real2"
        Me.Real2.Size = New System.Drawing.Size(92, 20)
        Me.Real2.TabIndex = 607
        Me.Real2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real1
        '
        Me.Real1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Real1.Location = New System.Drawing.Point(708, 35)
        Me.Real1.Name = "Real1"
        Me.Real1.Size = New System.Drawing.Size(92, 20)
        Me.Real1.TabIndex = 606
        Me.Real1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW4
        '
        Me.RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW4.Location = New System.Drawing.Point(552, 113)
        Me.RAW4.Name = "RAW4"
        Me.RAW4.Size = New System.Drawing.Size(149, 20)
        Me.RAW4.TabIndex = 605
        Me.RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 604
        Me.Label4.Text = "4"
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(39, 113)
        Me.Channel4.Maximum = 16383
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(504, 20)
        Me.Channel4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel4.TabIndex = 603
        '
        'RAW3
        '
        Me.RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW3.Location = New System.Drawing.Point(552, 87)
        Me.RAW3.Name = "RAW3"
        Me.RAW3.Size = New System.Drawing.Size(149, 20)
        Me.RAW3.TabIndex = 602
        Me.RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 601
        Me.Label3.Text = "3"
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(39, 87)
        Me.Channel3.Maximum = 16383
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(504, 20)
        Me.Channel3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel3.TabIndex = 600
        '
        'RAW2
        '
        Me.RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW2.Location = New System.Drawing.Point(552, 61)
        Me.RAW2.Name = "RAW2"
        Me.RAW2.Size = New System.Drawing.Size(149, 20)
        Me.RAW2.TabIndex = 599
        Me.RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 598
        Me.Label2.Text = "2"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(39, 61)
        Me.Channel2.Maximum = 16383
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(504, 20)
        Me.Channel2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel2.TabIndex = 597
        '
        'RAW1
        '
        Me.RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW1.Location = New System.Drawing.Point(552, 35)
        Me.RAW1.Name = "RAW1"
        Me.RAW1.Size = New System.Drawing.Size(149, 20)
        Me.RAW1.TabIndex = 596
        Me.RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 595
        Me.Label1.Text = "1"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(39, 35)
        Me.Channel1.Maximum = 16383
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(504, 20)
        Me.Channel1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Channel1.TabIndex = 594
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
        Me.ScaleSelection.TabIndex = 610
        Me.ScaleSelection.Text = "Set Gain to 1 (4-40mA)"
        Me.ScaleSelection.UseVisualStyleBackColor = True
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
        Me.GroupBox3.TabIndex = 645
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
        'frmPR53_6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 227)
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
        Me.Name = "frmPR53_6"
        Me.Text = "PR53-6     4-Channel 0-20mA/0-40mA Receiver    vendor.example"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Real4 As System.Windows.Forms.TextBox
    Friend WithEvents Real3 As System.Windows.Forms.TextBox
    Friend WithEvents Real2 As System.Windows.Forms.TextBox
    Friend WithEvents Real1 As System.Windows.Forms.TextBox
    Friend WithEvents RAW4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Channel4 As System.Windows.Forms.ProgressBar
    Friend WithEvents RAW3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Channel3 As System.Windows.Forms.ProgressBar
    Friend WithEvents RAW2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Channel2 As System.Windows.Forms.ProgressBar
    Friend WithEvents RAW1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Channel1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ScaleSelection As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRecString As System.Windows.Forms.TextBox
    Friend WithEvents txtTransmitString As System.Windows.Forms.TextBox
End Class
