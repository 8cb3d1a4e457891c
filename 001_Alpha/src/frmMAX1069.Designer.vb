<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMAX1069
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAX1069))
        Me.ADC1 = New System.Windows.Forms.TextBox()
        Me.Level1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Channels = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ADC2 = New System.Windows.Forms.TextBox()
        Me.Level2 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ADC4 = New System.Windows.Forms.TextBox()
        Me.Level4 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ADC3 = New System.Windows.Forms.TextBox()
        Me.Level3 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ADC8 = New System.Windows.Forms.TextBox()
        Me.Level8 = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ADC7 = New System.Windows.Forms.TextBox()
        Me.Level7 = New System.Windows.Forms.ProgressBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ADC6 = New System.Windows.Forms.TextBox()
        Me.Level6 = New System.Windows.Forms.ProgressBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ADC5 = New System.Windows.Forms.TextBox()
        Me.Level5 = New System.Windows.Forms.ProgressBar()
        Me.Error1 = New System.Windows.Forms.Label()
        Me.Error2 = New System.Windows.Forms.Label()
        Me.Error3 = New System.Windows.Forms.Label()
        Me.Error4 = New System.Windows.Forms.Label()
        Me.Error5 = New System.Windows.Forms.Label()
        Me.Error6 = New System.Windows.Forms.Label()
        Me.Error7 = New System.Windows.Forms.Label()
        Me.Error8 = New System.Windows.Forms.Label()
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ADC1
        '
        Me.ADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC1.Location = New System.Drawing.Point(674, 68)
        Me.ADC1.Name = "ADC1"
        Me.ADC1.Size = New System.Drawing.Size(174, 31)
        Me.ADC1.TabIndex = 637
        Me.ADC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level1
        '
        Me.Level1.Location = New System.Drawing.Point(77, 68)
        Me.Level1.Maximum = 16383
        Me.Level1.Name = "Level1"
        Me.Level1.Size = New System.Drawing.Size(591, 31)
        Me.Level1.TabIndex = 636
        '
        'Timer1
        '
        Me.Timer1.Interval = 25
        '
        'Channels
        '
        Me.Channels.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channels.Location = New System.Drawing.Point(77, 23)
        Me.Channels.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Channels.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Channels.Name = "Channels"
        Me.Channels.Size = New System.Drawing.Size(56, 26)
        Me.Channels.TabIndex = 638
        Me.Channels.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(139, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 20)
        Me.Label1.TabIndex = 639
        Me.Label1.Text = "Channels"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 20)
        Me.Label2.TabIndex = 640
        Me.Label2.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(53, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 20)
        Me.Label3.TabIndex = 643
        Me.Label3.Text = "2"
        '
        'ADC2
        '
        Me.ADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC2.Location = New System.Drawing.Point(674, 105)
        Me.ADC2.Name = "ADC2"
        Me.ADC2.Size = New System.Drawing.Size(174, 31)
        Me.ADC2.TabIndex = 642
        Me.ADC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level2
        '
        Me.Level2.Location = New System.Drawing.Point(77, 105)
        Me.Level2.Maximum = 16383
        Me.Level2.Name = "Level2"
        Me.Level2.Size = New System.Drawing.Size(591, 31)
        Me.Level2.TabIndex = 641
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(53, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 20)
        Me.Label4.TabIndex = 649
        Me.Label4.Text = "3"
        '
        'ADC4
        '
        Me.ADC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC4.Location = New System.Drawing.Point(674, 179)
        Me.ADC4.Name = "ADC4"
        Me.ADC4.Size = New System.Drawing.Size(174, 31)
        Me.ADC4.TabIndex = 648
        Me.ADC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level4
        '
        Me.Level4.Location = New System.Drawing.Point(77, 179)
        Me.Level4.Maximum = 16383
        Me.Level4.Name = "Level4"
        Me.Level4.Size = New System.Drawing.Size(591, 31)
        Me.Level4.TabIndex = 647
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 20)
        Me.Label5.TabIndex = 646
        Me.Label5.Text = "4"
        '
        'ADC3
        '
        Me.ADC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC3.Location = New System.Drawing.Point(674, 142)
        Me.ADC3.Name = "ADC3"
        Me.ADC3.Size = New System.Drawing.Size(174, 31)
        Me.ADC3.TabIndex = 645
        Me.ADC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level3
        '
        Me.Level3.Location = New System.Drawing.Point(77, 142)
        Me.Level3.Maximum = 16383
        Me.Level3.Name = "Level3"
        Me.Level3.Size = New System.Drawing.Size(591, 31)
        Me.Level3.TabIndex = 644
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(53, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 20)
        Me.Label6.TabIndex = 661
        Me.Label6.Text = "5"
        '
        'ADC8
        '
        Me.ADC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC8.Location = New System.Drawing.Point(674, 327)
        Me.ADC8.Name = "ADC8"
        Me.ADC8.Size = New System.Drawing.Size(174, 31)
        Me.ADC8.TabIndex = 660
        Me.ADC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level8
        '
        Me.Level8.Location = New System.Drawing.Point(77, 327)
        Me.Level8.Maximum = 16383
        Me.Level8.Name = "Level8"
        Me.Level8.Size = New System.Drawing.Size(591, 31)
        Me.Level8.TabIndex = 659
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 260)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 20)
        Me.Label7.TabIndex = 658
        Me.Label7.Text = "6"
        '
        'ADC7
        '
        Me.ADC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC7.Location = New System.Drawing.Point(674, 290)
        Me.ADC7.Name = "ADC7"
        Me.ADC7.Size = New System.Drawing.Size(174, 31)
        Me.ADC7.TabIndex = 657
        Me.ADC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level7
        '
        Me.Level7.Location = New System.Drawing.Point(77, 290)
        Me.Level7.Maximum = 16383
        Me.Level7.Name = "Level7"
        Me.Level7.Size = New System.Drawing.Size(591, 31)
        Me.Level7.TabIndex = 656
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 20)
        Me.Label8.TabIndex = 655
        Me.Label8.Text = "7"
        '
        'ADC6
        '
        Me.ADC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC6.Location = New System.Drawing.Point(674, 253)
        Me.ADC6.Name = "ADC6"
        Me.ADC6.Size = New System.Drawing.Size(174, 31)
        Me.ADC6.TabIndex = 654
        Me.ADC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level6
        '
        Me.Level6.Location = New System.Drawing.Point(77, 253)
        Me.Level6.Maximum = 16383
        Me.Level6.Name = "Level6"
        Me.Level6.Size = New System.Drawing.Size(591, 31)
        Me.Level6.TabIndex = 653
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(53, 334)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 20)
        Me.Label9.TabIndex = 652
        Me.Label9.Text = "8"
        '
        'ADC5
        '
        Me.ADC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC5.Location = New System.Drawing.Point(674, 216)
        Me.ADC5.Name = "ADC5"
        Me.ADC5.Size = New System.Drawing.Size(174, 31)
        Me.ADC5.TabIndex = 651
        Me.ADC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level5
        '
        Me.Level5.Location = New System.Drawing.Point(77, 216)
        Me.Level5.Maximum = 16383
        Me.Level5.Name = "Level5"
        Me.Level5.Size = New System.Drawing.Size(591, 31)
        Me.Level5.TabIndex = 650
        '
        'Error1
        '
        Me.Error1.AutoSize = True
        Me.Error1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error1.ForeColor = System.Drawing.Color.Red
        Me.Error1.Location = New System.Drawing.Point(854, 75)
        Me.Error1.Name = "Error1"
        Me.Error1.Size = New System.Drawing.Size(0, 20)
        Me.Error1.TabIndex = 662
        '
        'Error2
        '
        Me.Error2.AutoSize = True
        Me.Error2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error2.ForeColor = System.Drawing.Color.Red
        Me.Error2.Location = New System.Drawing.Point(854, 112)
        Me.Error2.Name = "Error2"
        Me.Error2.Size = New System.Drawing.Size(0, 20)
        Me.Error2.TabIndex = 663
        '
        'Error3
        '
        Me.Error3.AutoSize = True
        Me.Error3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error3.ForeColor = System.Drawing.Color.Red
        Me.Error3.Location = New System.Drawing.Point(854, 149)
        Me.Error3.Name = "Error3"
        Me.Error3.Size = New System.Drawing.Size(0, 20)
        Me.Error3.TabIndex = 664
        '
        'Error4
        '
        Me.Error4.AutoSize = True
        Me.Error4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error4.ForeColor = System.Drawing.Color.Red
        Me.Error4.Location = New System.Drawing.Point(854, 186)
        Me.Error4.Name = "Error4"
        Me.Error4.Size = New System.Drawing.Size(0, 20)
        Me.Error4.TabIndex = 665
        '
        'Error5
        '
        Me.Error5.AutoSize = True
        Me.Error5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error5.ForeColor = System.Drawing.Color.Red
        Me.Error5.Location = New System.Drawing.Point(854, 223)
        Me.Error5.Name = "Error5"
        Me.Error5.Size = New System.Drawing.Size(0, 20)
        Me.Error5.TabIndex = 666
        '
        'Error6
        '
        Me.Error6.AutoSize = True
        Me.Error6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error6.ForeColor = System.Drawing.Color.Red
        Me.Error6.Location = New System.Drawing.Point(854, 260)
        Me.Error6.Name = "Error6"
        Me.Error6.Size = New System.Drawing.Size(0, 20)
        Me.Error6.TabIndex = 667
        '
        'Error7
        '
        Me.Error7.AutoSize = True
        Me.Error7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error7.ForeColor = System.Drawing.Color.Red
        Me.Error7.Location = New System.Drawing.Point(854, 297)
        Me.Error7.Name = "Error7"
        Me.Error7.Size = New System.Drawing.Size(0, 20)
        Me.Error7.TabIndex = 668
        '
        'Error8
        '
        Me.Error8.AutoSize = True
        Me.Error8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Error8.ForeColor = System.Drawing.Color.Red
        Me.Error8.Location = New System.Drawing.Point(854, 334)
        Me.Error8.Name = "Error8"
        Me.Error8.Size = New System.Drawing.Size(0, 20)
        Me.Error8.TabIndex = 669
        '
        'frmMAX1069
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 413)
        Me.Controls.Add(Me.Error8)
        Me.Controls.Add(Me.Error7)
        Me.Controls.Add(Me.Error6)
        Me.Controls.Add(Me.Error5)
        Me.Controls.Add(Me.Error4)
        Me.Controls.Add(Me.Error3)
        Me.Controls.Add(Me.Error2)
        Me.Controls.Add(Me.Error1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ADC8)
        Me.Controls.Add(Me.Level8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ADC7)
        Me.Controls.Add(Me.Level7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ADC6)
        Me.Controls.Add(Me.Level6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ADC5)
        Me.Controls.Add(Me.Level5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ADC4)
        Me.Controls.Add(Me.Level4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ADC3)
        Me.Controls.Add(Me.Level3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ADC2)
        Me.Controls.Add(Me.Level2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Channels)
        Me.Controls.Add(Me.ADC1)
        Me.Controls.Add(Me.Level1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMAX1069"
        Me.Text = "MAX1069 Control Panel"
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ADC1 As TextBox
    Friend WithEvents Level1 As ProgressBar
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Channels As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ADC2 As TextBox
    Friend WithEvents Level2 As ProgressBar
    Friend WithEvents Label4 As Label
    Friend WithEvents ADC4 As TextBox
    Friend WithEvents Level4 As ProgressBar
    Friend WithEvents Label5 As Label
    Friend WithEvents ADC3 As TextBox
    Friend WithEvents Level3 As ProgressBar
    Friend WithEvents Label6 As Label
    Friend WithEvents ADC8 As TextBox
    Friend WithEvents Level8 As ProgressBar
    Friend WithEvents Label7 As Label
    Friend WithEvents ADC7 As TextBox
    Friend WithEvents Level7 As ProgressBar
    Friend WithEvents Label8 As Label
    Friend WithEvents ADC6 As TextBox
    Friend WithEvents Level6 As ProgressBar
    Friend WithEvents Label9 As Label
    Friend WithEvents ADC5 As TextBox
    Friend WithEvents Level5 As ProgressBar
    Friend WithEvents Error1 As Label
    Friend WithEvents Error2 As Label
    Friend WithEvents Error3 As Label
    Friend WithEvents Error4 As Label
    Friend WithEvents Error5 As Label
    Friend WithEvents Error6 As Label
    Friend WithEvents Error7 As Label
    Friend WithEvents Error8 As Label
End Class
