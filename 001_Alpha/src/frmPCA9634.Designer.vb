<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPCA9634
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Setup_PCA9634 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Frequency = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ChH = New System.Windows.Forms.Label()
        Me.ChG = New System.Windows.Forms.Label()
        Me.ChF = New System.Windows.Forms.Label()
        Me.ChE = New System.Windows.Forms.Label()
        Me.ChD = New System.Windows.Forms.Label()
        Me.ChC = New System.Windows.Forms.Label()
        Me.ChB = New System.Windows.Forms.Label()
        Me.ChA = New System.Windows.Forms.Label()
        Me.C8 = New System.Windows.Forms.Label()
        Me.C7 = New System.Windows.Forms.Label()
        Me.C6 = New System.Windows.Forms.Label()
        Me.C5 = New System.Windows.Forms.Label()
        Me.C4 = New System.Windows.Forms.Label()
        Me.C3 = New System.Windows.Forms.Label()
        Me.Channel8 = New System.Windows.Forms.HScrollBar()
        Me.Channel7 = New System.Windows.Forms.HScrollBar()
        Me.Channel6 = New System.Windows.Forms.HScrollBar()
        Me.Channel5 = New System.Windows.Forms.HScrollBar()
        Me.Channel4 = New System.Windows.Forms.HScrollBar()
        Me.Channel3 = New System.Windows.Forms.HScrollBar()
        Me.C2 = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.HScrollBar()
        Me.C1 = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Address1 = New System.Windows.Forms.NumericUpDown()
        Me.I2CPortGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecString = New System.Windows.Forms.TextBox()
        Me.txtTransmitString = New System.Windows.Forms.TextBox()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2CPortGroup.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Setup_PCA9634)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Frequency)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 139)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(131, 127)
        Me.GroupBox5.TabIndex = 651
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PCA9634 PWM Frequency"
        '
        'Setup_PCA9634
        '
        Me.Setup_PCA9634.Location = New System.Drawing.Point(9, 65)
        Me.Setup_PCA9634.Name = "Setup_PCA9634"
        Me.Setup_PCA9634.Size = New System.Drawing.Size(108, 50)
        Me.Setup_PCA9634.TabIndex = 494
        Me.Setup_PCA9634.Text = "Setup PCA9634"
        Me.Setup_PCA9634.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox6.TabIndex = 487
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'Frequency
        '
        Me.Frequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frequency.Location = New System.Drawing.Point(9, 38)
        Me.Frequency.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Size = New System.Drawing.Size(108, 20)
        Me.Frequency.TabIndex = 490
        Me.Frequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Frequency.Value = New Decimal(New Integer() {1600, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.ChH)
        Me.GroupBox8.Controls.Add(Me.ChG)
        Me.GroupBox8.Controls.Add(Me.ChF)
        Me.GroupBox8.Controls.Add(Me.ChE)
        Me.GroupBox8.Controls.Add(Me.ChD)
        Me.GroupBox8.Controls.Add(Me.ChC)
        Me.GroupBox8.Controls.Add(Me.ChB)
        Me.GroupBox8.Controls.Add(Me.ChA)
        Me.GroupBox8.Controls.Add(Me.C8)
        Me.GroupBox8.Controls.Add(Me.C7)
        Me.GroupBox8.Controls.Add(Me.C6)
        Me.GroupBox8.Controls.Add(Me.C5)
        Me.GroupBox8.Controls.Add(Me.C4)
        Me.GroupBox8.Controls.Add(Me.C3)
        Me.GroupBox8.Controls.Add(Me.Channel8)
        Me.GroupBox8.Controls.Add(Me.Channel7)
        Me.GroupBox8.Controls.Add(Me.Channel6)
        Me.GroupBox8.Controls.Add(Me.Channel5)
        Me.GroupBox8.Controls.Add(Me.Channel4)
        Me.GroupBox8.Controls.Add(Me.Channel3)
        Me.GroupBox8.Controls.Add(Me.C2)
        Me.GroupBox8.Controls.Add(Me.Channel2)
        Me.GroupBox8.Controls.Add(Me.C1)
        Me.GroupBox8.Controls.Add(Me.Channel1)
        Me.GroupBox8.Location = New System.Drawing.Point(149, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(592, 254)
        Me.GroupBox8.TabIndex = 650
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Control Output Channels"
        '
        'ChH
        '
        Me.ChH.AutoSize = True
        Me.ChH.Location = New System.Drawing.Point(36, 195)
        Me.ChH.Name = "ChH"
        Me.ChH.Size = New System.Drawing.Size(13, 13)
        Me.ChH.TabIndex = 39
        Me.ChH.Text = "8"
        '
        'ChG
        '
        Me.ChG.AutoSize = True
        Me.ChG.Location = New System.Drawing.Point(36, 177)
        Me.ChG.Name = "ChG"
        Me.ChG.Size = New System.Drawing.Size(13, 13)
        Me.ChG.TabIndex = 38
        Me.ChG.Text = "7"
        '
        'ChF
        '
        Me.ChF.AutoSize = True
        Me.ChF.Location = New System.Drawing.Point(36, 157)
        Me.ChF.Name = "ChF"
        Me.ChF.Size = New System.Drawing.Size(13, 13)
        Me.ChF.TabIndex = 37
        Me.ChF.Text = "6"
        '
        'ChE
        '
        Me.ChE.AutoSize = True
        Me.ChE.Location = New System.Drawing.Point(36, 137)
        Me.ChE.Name = "ChE"
        Me.ChE.Size = New System.Drawing.Size(13, 13)
        Me.ChE.TabIndex = 36
        Me.ChE.Text = "5"
        '
        'ChD
        '
        Me.ChD.AutoSize = True
        Me.ChD.Location = New System.Drawing.Point(36, 117)
        Me.ChD.Name = "ChD"
        Me.ChD.Size = New System.Drawing.Size(13, 13)
        Me.ChD.TabIndex = 35
        Me.ChD.Text = "4"
        '
        'ChC
        '
        Me.ChC.AutoSize = True
        Me.ChC.Location = New System.Drawing.Point(36, 97)
        Me.ChC.Name = "ChC"
        Me.ChC.Size = New System.Drawing.Size(13, 13)
        Me.ChC.TabIndex = 34
        Me.ChC.Text = "3"
        '
        'ChB
        '
        Me.ChB.AutoSize = True
        Me.ChB.Location = New System.Drawing.Point(36, 77)
        Me.ChB.Name = "ChB"
        Me.ChB.Size = New System.Drawing.Size(13, 13)
        Me.ChB.TabIndex = 33
        Me.ChB.Text = "2"
        '
        'ChA
        '
        Me.ChA.AutoSize = True
        Me.ChA.Location = New System.Drawing.Point(36, 55)
        Me.ChA.Name = "ChA"
        Me.ChA.Size = New System.Drawing.Size(13, 13)
        Me.ChA.TabIndex = 32
        Me.ChA.Text = "1"
        '
        'C8
        '
        Me.C8.AutoSize = True
        Me.C8.Location = New System.Drawing.Point(515, 195)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(13, 13)
        Me.C8.TabIndex = 15
        Me.C8.Text = "0"
        '
        'C7
        '
        Me.C7.AutoSize = True
        Me.C7.Location = New System.Drawing.Point(515, 177)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(13, 13)
        Me.C7.TabIndex = 14
        Me.C7.Text = "0"
        '
        'C6
        '
        Me.C6.AutoSize = True
        Me.C6.Location = New System.Drawing.Point(515, 157)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(13, 13)
        Me.C6.TabIndex = 13
        Me.C6.Text = "0"
        '
        'C5
        '
        Me.C5.AutoSize = True
        Me.C5.Location = New System.Drawing.Point(515, 137)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(13, 13)
        Me.C5.TabIndex = 12
        Me.C5.Text = "0"
        '
        'C4
        '
        Me.C4.AutoSize = True
        Me.C4.Location = New System.Drawing.Point(515, 117)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(13, 13)
        Me.C4.TabIndex = 11
        Me.C4.Text = "0"
        '
        'C3
        '
        Me.C3.AutoSize = True
        Me.C3.Location = New System.Drawing.Point(515, 97)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(13, 13)
        Me.C3.TabIndex = 10
        Me.C3.Text = "0"
        '
        'Channel8
        '
        Me.Channel8.Location = New System.Drawing.Point(52, 190)
        Me.Channel8.Maximum = 4095
        Me.Channel8.Name = "Channel8"
        Me.Channel8.Size = New System.Drawing.Size(460, 20)
        Me.Channel8.TabIndex = 9
        '
        'Channel7
        '
        Me.Channel7.Location = New System.Drawing.Point(52, 170)
        Me.Channel7.Maximum = 4095
        Me.Channel7.Name = "Channel7"
        Me.Channel7.Size = New System.Drawing.Size(460, 20)
        Me.Channel7.TabIndex = 8
        '
        'Channel6
        '
        Me.Channel6.Location = New System.Drawing.Point(52, 150)
        Me.Channel6.Maximum = 4095
        Me.Channel6.Name = "Channel6"
        Me.Channel6.Size = New System.Drawing.Size(460, 20)
        Me.Channel6.TabIndex = 7
        '
        'Channel5
        '
        Me.Channel5.Location = New System.Drawing.Point(52, 130)
        Me.Channel5.Maximum = 4095
        Me.Channel5.Name = "Channel5"
        Me.Channel5.Size = New System.Drawing.Size(460, 20)
        Me.Channel5.TabIndex = 6
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(52, 110)
        Me.Channel4.Maximum = 4095
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(460, 20)
        Me.Channel4.TabIndex = 5
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(52, 90)
        Me.Channel3.Maximum = 4095
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(460, 20)
        Me.Channel3.TabIndex = 4
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Location = New System.Drawing.Point(515, 77)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(13, 13)
        Me.C2.TabIndex = 3
        Me.C2.Text = "0"
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(52, 70)
        Me.Channel2.Maximum = 4095
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(460, 20)
        Me.Channel2.TabIndex = 2
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Location = New System.Drawing.Point(515, 57)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(13, 13)
        Me.C1.TabIndex = 1
        Me.C1.Text = "0"
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(52, 50)
        Me.Channel1.Maximum = 4095
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(460, 20)
        Me.Channel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Address1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 65)
        Me.GroupBox1.TabIndex = 649
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hardware Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(69, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 16)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "HEX"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox2.TabIndex = 487
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Address1
        '
        Me.Address1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address1.Hexadecimal = True
        Me.Address1.Location = New System.Drawing.Point(6, 34)
        Me.Address1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(57, 20)
        Me.Address1.TabIndex = 490
        Me.Address1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2CPortGroup
        '
        Me.I2CPortGroup.Controls.Add(Me.GroupBox7)
        Me.I2CPortGroup.Controls.Add(Me.Port)
        Me.I2CPortGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CPortGroup.Location = New System.Drawing.Point(12, 12)
        Me.I2CPortGroup.Name = "I2CPortGroup"
        Me.I2CPortGroup.Size = New System.Drawing.Size(131, 53)
        Me.I2CPortGroup.TabIndex = 648
        Me.I2CPortGroup.TabStop = False
        Me.I2CPortGroup.Text = "I2C Port"
        Me.I2CPortGroup.Visible = False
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
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(108, 20)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtRecString)
        Me.GroupBox3.Controls.Add(Me.txtTransmitString)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 272)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(729, 80)
        Me.GroupBox3.TabIndex = 647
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
        Me.txtRecString.Size = New System.Drawing.Size(647, 23)
        Me.txtRecString.TabIndex = 483
        Me.txtRecString.Text = "$FF $FE $00"
        '
        'txtTransmitString
        '
        Me.txtTransmitString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmitString.Location = New System.Drawing.Point(76, 19)
        Me.txtTransmitString.Multiline = True
        Me.txtTransmitString.Name = "txtTransmitString"
        Me.txtTransmitString.Size = New System.Drawing.Size(647, 23)
        Me.txtTransmitString.TabIndex = 482
        Me.txtTransmitString.Text = "$FE $FF"
        '
        'frmPCA9634
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 364)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.I2CPortGroup)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "frmPCA9634"
        Me.Text = "frmPCA9634"
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2CPortGroup.ResumeLayout(False)
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Setup_PCA9634 As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Frequency As NumericUpDown
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents ChH As Label
    Friend WithEvents ChG As Label
    Friend WithEvents ChF As Label
    Friend WithEvents ChE As Label
    Friend WithEvents ChD As Label
    Friend WithEvents ChC As Label
    Friend WithEvents ChB As Label
    Friend WithEvents ChA As Label
    Friend WithEvents C8 As Label
    Friend WithEvents C7 As Label
    Friend WithEvents C6 As Label
    Friend WithEvents C5 As Label
    Friend WithEvents C4 As Label
    Friend WithEvents C3 As Label
    Friend WithEvents Channel8 As HScrollBar
    Friend WithEvents Channel7 As HScrollBar
    Friend WithEvents Channel6 As HScrollBar
    Friend WithEvents Channel5 As HScrollBar
    Friend WithEvents Channel4 As HScrollBar
    Friend WithEvents Channel3 As HScrollBar
    Friend WithEvents C2 As Label
    Friend WithEvents Channel2 As HScrollBar
    Friend WithEvents C1 As Label
    Friend WithEvents Channel1 As HScrollBar
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Address1 As NumericUpDown
    Friend WithEvents I2CPortGroup As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Port As NumericUpDown
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRecString As TextBox
    Friend WithEvents txtTransmitString As TextBox
End Class
