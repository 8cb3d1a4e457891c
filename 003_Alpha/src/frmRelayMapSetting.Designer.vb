<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelayMapSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRelayMapSetting))
        Me.BankDriver = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GPIOConfiguration = New System.Windows.Forms.GroupBox()
        Me.GPIOValue = New System.Windows.Forms.Label()
        Me.GPIO7Tag = New System.Windows.Forms.Label()
        Me.GPIO6Tag = New System.Windows.Forms.Label()
        Me.Help = New System.Windows.Forms.Button()
        Me.GPIO5Tag = New System.Windows.Forms.Label()
        Me.GPIO4Tag = New System.Windows.Forms.Label()
        Me.GPIO3Tag = New System.Windows.Forms.Label()
        Me.GPIO2Tag = New System.Windows.Forms.Label()
        Me.GPIO1Tag = New System.Windows.Forms.Label()
        Me.GPIO7 = New System.Windows.Forms.Button()
        Me.GPIO6 = New System.Windows.Forms.Button()
        Me.GPIO5 = New System.Windows.Forms.Button()
        Me.GPIO4 = New System.Windows.Forms.Button()
        Me.GPIO3 = New System.Windows.Forms.Button()
        Me.GPIO0Tag = New System.Windows.Forms.Label()
        Me.GPIO2 = New System.Windows.Forms.Button()
        Me.GPIO1 = New System.Windows.Forms.Button()
        Me.GPIO0 = New System.Windows.Forms.Button()
        Me.GPIOConfiguration.SuspendLayout()
        Me.SuspendLayout()
        '
        'BankDriver
        '
        Me.BankDriver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankDriver.FormattingEnabled = True
        Me.BankDriver.Location = New System.Drawing.Point(32, 12)
        Me.BankDriver.Name = "BankDriver"
        Me.BankDriver.Size = New System.Drawing.Size(481, 21)
        Me.BankDriver.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(398, 232)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(116, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(32, 232)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(116, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(481, 42)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GPIOConfiguration
        '
        Me.GPIOConfiguration.Controls.Add(Me.GPIOValue)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO7Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO6Tag)
        Me.GPIOConfiguration.Controls.Add(Me.Help)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO5Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO4Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO3Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO2Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO1Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO7)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO6)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO5)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO4)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO3)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO0Tag)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO2)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO1)
        Me.GPIOConfiguration.Controls.Add(Me.GPIO0)
        Me.GPIOConfiguration.Location = New System.Drawing.Point(26, 96)
        Me.GPIOConfiguration.Name = "GPIOConfiguration"
        Me.GPIOConfiguration.Size = New System.Drawing.Size(501, 130)
        Me.GPIOConfiguration.TabIndex = 8
        Me.GPIOConfiguration.TabStop = False
        Me.GPIOConfiguration.Text = "GPIO Configuration"
        '
        'GPIOValue
        '
        Me.GPIOValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOValue.Location = New System.Drawing.Point(6, 95)
        Me.GPIOValue.Name = "GPIOValue"
        Me.GPIOValue.Size = New System.Drawing.Size(482, 21)
        Me.GPIOValue.TabIndex = 25
        Me.GPIOValue.Text = "00000000"
        Me.GPIOValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO7Tag
        '
        Me.GPIO7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO7Tag.Location = New System.Drawing.Point(6, 45)
        Me.GPIO7Tag.Name = "GPIO7Tag"
        Me.GPIO7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO7Tag.TabIndex = 23
        Me.GPIO7Tag.Text = "GPIO.7"
        Me.GPIO7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO6Tag
        '
        Me.GPIO6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO6Tag.Location = New System.Drawing.Point(67, 45)
        Me.GPIO6Tag.Name = "GPIO6Tag"
        Me.GPIO6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO6Tag.TabIndex = 22
        Me.GPIO6Tag.Text = "GPIO.6"
        Me.GPIO6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Help
        '
        Me.Help.Location = New System.Drawing.Point(6, 69)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(482, 23)
        Me.Help.TabIndex = 24
        Me.Help.Text = "Help"
        Me.Help.UseVisualStyleBackColor = True
        '
        'GPIO5Tag
        '
        Me.GPIO5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO5Tag.Location = New System.Drawing.Point(128, 45)
        Me.GPIO5Tag.Name = "GPIO5Tag"
        Me.GPIO5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO5Tag.TabIndex = 21
        Me.GPIO5Tag.Text = "GPIO.5"
        Me.GPIO5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO4Tag
        '
        Me.GPIO4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO4Tag.Location = New System.Drawing.Point(189, 45)
        Me.GPIO4Tag.Name = "GPIO4Tag"
        Me.GPIO4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO4Tag.TabIndex = 20
        Me.GPIO4Tag.Text = "GPIO.4"
        Me.GPIO4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO3Tag
        '
        Me.GPIO3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO3Tag.Location = New System.Drawing.Point(250, 45)
        Me.GPIO3Tag.Name = "GPIO3Tag"
        Me.GPIO3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO3Tag.TabIndex = 19
        Me.GPIO3Tag.Text = "GPIO.3"
        Me.GPIO3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO2Tag
        '
        Me.GPIO2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO2Tag.Location = New System.Drawing.Point(311, 45)
        Me.GPIO2Tag.Name = "GPIO2Tag"
        Me.GPIO2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO2Tag.TabIndex = 18
        Me.GPIO2Tag.Text = "GPIO.2"
        Me.GPIO2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO1Tag
        '
        Me.GPIO1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO1Tag.Location = New System.Drawing.Point(372, 45)
        Me.GPIO1Tag.Name = "GPIO1Tag"
        Me.GPIO1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO1Tag.TabIndex = 17
        Me.GPIO1Tag.Text = "GPIO.1"
        Me.GPIO1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO7
        '
        Me.GPIO7.Location = New System.Drawing.Point(6, 19)
        Me.GPIO7.Name = "GPIO7"
        Me.GPIO7.Size = New System.Drawing.Size(55, 23)
        Me.GPIO7.TabIndex = 16
        Me.GPIO7.Text = "Input"
        Me.GPIO7.UseVisualStyleBackColor = True
        '
        'GPIO6
        '
        Me.GPIO6.Location = New System.Drawing.Point(67, 19)
        Me.GPIO6.Name = "GPIO6"
        Me.GPIO6.Size = New System.Drawing.Size(55, 23)
        Me.GPIO6.TabIndex = 15
        Me.GPIO6.Text = "Input"
        Me.GPIO6.UseVisualStyleBackColor = True
        '
        'GPIO5
        '
        Me.GPIO5.Location = New System.Drawing.Point(128, 19)
        Me.GPIO5.Name = "GPIO5"
        Me.GPIO5.Size = New System.Drawing.Size(55, 23)
        Me.GPIO5.TabIndex = 14
        Me.GPIO5.Text = "Input"
        Me.GPIO5.UseVisualStyleBackColor = True
        '
        'GPIO4
        '
        Me.GPIO4.Location = New System.Drawing.Point(189, 19)
        Me.GPIO4.Name = "GPIO4"
        Me.GPIO4.Size = New System.Drawing.Size(55, 23)
        Me.GPIO4.TabIndex = 13
        Me.GPIO4.Text = "Input"
        Me.GPIO4.UseVisualStyleBackColor = True
        '
        'GPIO3
        '
        Me.GPIO3.Location = New System.Drawing.Point(250, 19)
        Me.GPIO3.Name = "GPIO3"
        Me.GPIO3.Size = New System.Drawing.Size(55, 23)
        Me.GPIO3.TabIndex = 12
        Me.GPIO3.Text = "Input"
        Me.GPIO3.UseVisualStyleBackColor = True
        '
        'GPIO0Tag
        '
        Me.GPIO0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO0Tag.Location = New System.Drawing.Point(433, 45)
        Me.GPIO0Tag.Name = "GPIO0Tag"
        Me.GPIO0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO0Tag.TabIndex = 9
        Me.GPIO0Tag.Text = "GPIO.0"
        Me.GPIO0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO2
        '
        Me.GPIO2.Location = New System.Drawing.Point(311, 19)
        Me.GPIO2.Name = "GPIO2"
        Me.GPIO2.Size = New System.Drawing.Size(55, 23)
        Me.GPIO2.TabIndex = 11
        Me.GPIO2.Text = "Input"
        Me.GPIO2.UseVisualStyleBackColor = True
        '
        'GPIO1
        '
        Me.GPIO1.Location = New System.Drawing.Point(372, 19)
        Me.GPIO1.Name = "GPIO1"
        Me.GPIO1.Size = New System.Drawing.Size(55, 23)
        Me.GPIO1.TabIndex = 10
        Me.GPIO1.Text = "Input"
        Me.GPIO1.UseVisualStyleBackColor = True
        '
        'GPIO0
        '
        Me.GPIO0.Location = New System.Drawing.Point(433, 19)
        Me.GPIO0.Name = "GPIO0"
        Me.GPIO0.Size = New System.Drawing.Size(55, 23)
        Me.GPIO0.TabIndex = 0
        Me.GPIO0.Text = "Input"
        Me.GPIO0.UseVisualStyleBackColor = True
        '
        'frmRelayMapSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 272)
        Me.Controls.Add(Me.GPIOConfiguration)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BankDriver)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRelayMapSetting"
        Me.Text = "Relay Map Configuration"
        Me.GPIOConfiguration.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BankDriver As ComboBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GPIOConfiguration As GroupBox
    Friend WithEvents GPIO7Tag As Label
    Friend WithEvents GPIO6Tag As Label
    Friend WithEvents GPIO5Tag As Label
    Friend WithEvents GPIO4Tag As Label
    Friend WithEvents GPIO3Tag As Label
    Friend WithEvents GPIO2Tag As Label
    Friend WithEvents GPIO1Tag As Label
    Friend WithEvents GPIO7 As Button
    Friend WithEvents GPIO6 As Button
    Friend WithEvents GPIO5 As Button
    Friend WithEvents GPIO4 As Button
    Friend WithEvents GPIO3 As Button
    Friend WithEvents GPIO0Tag As Label
    Friend WithEvents GPIO2 As Button
    Friend WithEvents GPIO1 As Button
    Friend WithEvents GPIO0 As Button
    Friend WithEvents Help As Button
    Friend WithEvents GPIOValue As Label
End Class
