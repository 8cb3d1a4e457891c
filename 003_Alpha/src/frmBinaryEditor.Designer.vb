<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBinaryEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBinaryEditor))
        Me.BinValue = New System.Windows.Forms.Label()
        Me.GPIO7Tag = New System.Windows.Forms.Label()
        Me.GPIO6Tag = New System.Windows.Forms.Label()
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Tag7 = New System.Windows.Forms.Label()
        Me.Tag6 = New System.Windows.Forms.Label()
        Me.Tag5 = New System.Windows.Forms.Label()
        Me.Tag4 = New System.Windows.Forms.Label()
        Me.Tag3 = New System.Windows.Forms.Label()
        Me.Tag2 = New System.Windows.Forms.Label()
        Me.Tag1 = New System.Windows.Forms.Label()
        Me.Tag0 = New System.Windows.Forms.Label()
        Me.DecValue = New System.Windows.Forms.Label()
        Me.HexValue = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Scroll = New System.Windows.Forms.HScrollBar()
        Me.SuspendLayout()
        '
        'BinValue
        '
        Me.BinValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinValue.Location = New System.Drawing.Point(22, 30)
        Me.BinValue.Name = "BinValue"
        Me.BinValue.Size = New System.Drawing.Size(119, 21)
        Me.BinValue.TabIndex = 25
        Me.BinValue.Text = "00000000"
        Me.BinValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO7Tag
        '
        Me.GPIO7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO7Tag.Location = New System.Drawing.Point(26, 146)
        Me.GPIO7Tag.Name = "GPIO7Tag"
        Me.GPIO7Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO7Tag.TabIndex = 23
        Me.GPIO7Tag.Text = "Bit 7"
        Me.GPIO7Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO6Tag
        '
        Me.GPIO6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO6Tag.Location = New System.Drawing.Point(87, 146)
        Me.GPIO6Tag.Name = "GPIO6Tag"
        Me.GPIO6Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO6Tag.TabIndex = 22
        Me.GPIO6Tag.Text = "Bit 6"
        Me.GPIO6Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO5Tag
        '
        Me.GPIO5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO5Tag.Location = New System.Drawing.Point(148, 146)
        Me.GPIO5Tag.Name = "GPIO5Tag"
        Me.GPIO5Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO5Tag.TabIndex = 21
        Me.GPIO5Tag.Text = "Bit 5"
        Me.GPIO5Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO4Tag
        '
        Me.GPIO4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO4Tag.Location = New System.Drawing.Point(209, 146)
        Me.GPIO4Tag.Name = "GPIO4Tag"
        Me.GPIO4Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO4Tag.TabIndex = 20
        Me.GPIO4Tag.Text = "Bit 4"
        Me.GPIO4Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO3Tag
        '
        Me.GPIO3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO3Tag.Location = New System.Drawing.Point(270, 146)
        Me.GPIO3Tag.Name = "GPIO3Tag"
        Me.GPIO3Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO3Tag.TabIndex = 19
        Me.GPIO3Tag.Text = "Bit 3"
        Me.GPIO3Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO2Tag
        '
        Me.GPIO2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO2Tag.Location = New System.Drawing.Point(331, 146)
        Me.GPIO2Tag.Name = "GPIO2Tag"
        Me.GPIO2Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO2Tag.TabIndex = 18
        Me.GPIO2Tag.Text = "Bit 2"
        Me.GPIO2Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO1Tag
        '
        Me.GPIO1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO1Tag.Location = New System.Drawing.Point(392, 146)
        Me.GPIO1Tag.Name = "GPIO1Tag"
        Me.GPIO1Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO1Tag.TabIndex = 17
        Me.GPIO1Tag.Text = "Bit 1"
        Me.GPIO1Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO7
        '
        Me.GPIO7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO7.Location = New System.Drawing.Point(26, 108)
        Me.GPIO7.Name = "GPIO7"
        Me.GPIO7.Size = New System.Drawing.Size(55, 35)
        Me.GPIO7.TabIndex = 16
        Me.GPIO7.Text = "0"
        Me.GPIO7.UseVisualStyleBackColor = True
        '
        'GPIO6
        '
        Me.GPIO6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO6.Location = New System.Drawing.Point(87, 108)
        Me.GPIO6.Name = "GPIO6"
        Me.GPIO6.Size = New System.Drawing.Size(55, 35)
        Me.GPIO6.TabIndex = 15
        Me.GPIO6.Text = "0"
        Me.GPIO6.UseVisualStyleBackColor = True
        '
        'GPIO5
        '
        Me.GPIO5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO5.Location = New System.Drawing.Point(148, 108)
        Me.GPIO5.Name = "GPIO5"
        Me.GPIO5.Size = New System.Drawing.Size(55, 35)
        Me.GPIO5.TabIndex = 14
        Me.GPIO5.Text = "0"
        Me.GPIO5.UseVisualStyleBackColor = True
        '
        'GPIO4
        '
        Me.GPIO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO4.Location = New System.Drawing.Point(209, 108)
        Me.GPIO4.Name = "GPIO4"
        Me.GPIO4.Size = New System.Drawing.Size(55, 35)
        Me.GPIO4.TabIndex = 13
        Me.GPIO4.Text = "0"
        Me.GPIO4.UseVisualStyleBackColor = True
        '
        'GPIO3
        '
        Me.GPIO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO3.Location = New System.Drawing.Point(270, 108)
        Me.GPIO3.Name = "GPIO3"
        Me.GPIO3.Size = New System.Drawing.Size(55, 35)
        Me.GPIO3.TabIndex = 12
        Me.GPIO3.Text = "0"
        Me.GPIO3.UseVisualStyleBackColor = True
        '
        'GPIO0Tag
        '
        Me.GPIO0Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO0Tag.Location = New System.Drawing.Point(453, 146)
        Me.GPIO0Tag.Name = "GPIO0Tag"
        Me.GPIO0Tag.Size = New System.Drawing.Size(55, 21)
        Me.GPIO0Tag.TabIndex = 9
        Me.GPIO0Tag.Text = "Bit 0"
        Me.GPIO0Tag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPIO2
        '
        Me.GPIO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO2.Location = New System.Drawing.Point(331, 108)
        Me.GPIO2.Name = "GPIO2"
        Me.GPIO2.Size = New System.Drawing.Size(55, 35)
        Me.GPIO2.TabIndex = 11
        Me.GPIO2.Text = "0"
        Me.GPIO2.UseVisualStyleBackColor = True
        '
        'GPIO1
        '
        Me.GPIO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO1.Location = New System.Drawing.Point(392, 108)
        Me.GPIO1.Name = "GPIO1"
        Me.GPIO1.Size = New System.Drawing.Size(55, 35)
        Me.GPIO1.TabIndex = 10
        Me.GPIO1.Text = "0"
        Me.GPIO1.UseVisualStyleBackColor = True
        '
        'GPIO0
        '
        Me.GPIO0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIO0.Location = New System.Drawing.Point(453, 108)
        Me.GPIO0.Name = "GPIO0"
        Me.GPIO0.Size = New System.Drawing.Size(55, 35)
        Me.GPIO0.TabIndex = 0
        Me.GPIO0.Text = "0"
        Me.GPIO0.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(26, 193)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(116, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(392, 193)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(115, 23)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Tag7
        '
        Me.Tag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag7.Location = New System.Drawing.Point(26, 84)
        Me.Tag7.Name = "Tag7"
        Me.Tag7.Size = New System.Drawing.Size(55, 21)
        Me.Tag7.TabIndex = 26
        Me.Tag7.Text = "128"
        Me.Tag7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag6
        '
        Me.Tag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag6.Location = New System.Drawing.Point(86, 84)
        Me.Tag6.Name = "Tag6"
        Me.Tag6.Size = New System.Drawing.Size(55, 21)
        Me.Tag6.TabIndex = 27
        Me.Tag6.Text = "64"
        Me.Tag6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag5
        '
        Me.Tag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag5.Location = New System.Drawing.Point(147, 84)
        Me.Tag5.Name = "Tag5"
        Me.Tag5.Size = New System.Drawing.Size(55, 21)
        Me.Tag5.TabIndex = 28
        Me.Tag5.Text = "32"
        Me.Tag5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag4
        '
        Me.Tag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag4.Location = New System.Drawing.Point(208, 84)
        Me.Tag4.Name = "Tag4"
        Me.Tag4.Size = New System.Drawing.Size(55, 21)
        Me.Tag4.TabIndex = 29
        Me.Tag4.Text = "16"
        Me.Tag4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag3
        '
        Me.Tag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag3.Location = New System.Drawing.Point(269, 84)
        Me.Tag3.Name = "Tag3"
        Me.Tag3.Size = New System.Drawing.Size(55, 21)
        Me.Tag3.TabIndex = 30
        Me.Tag3.Text = "8"
        Me.Tag3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag2
        '
        Me.Tag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag2.Location = New System.Drawing.Point(330, 84)
        Me.Tag2.Name = "Tag2"
        Me.Tag2.Size = New System.Drawing.Size(55, 21)
        Me.Tag2.TabIndex = 31
        Me.Tag2.Text = "4"
        Me.Tag2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag1
        '
        Me.Tag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag1.Location = New System.Drawing.Point(391, 84)
        Me.Tag1.Name = "Tag1"
        Me.Tag1.Size = New System.Drawing.Size(55, 21)
        Me.Tag1.TabIndex = 32
        Me.Tag1.Text = "2"
        Me.Tag1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tag0
        '
        Me.Tag0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tag0.Location = New System.Drawing.Point(453, 84)
        Me.Tag0.Name = "Tag0"
        Me.Tag0.Size = New System.Drawing.Size(55, 21)
        Me.Tag0.TabIndex = 33
        Me.Tag0.Text = "1"
        Me.Tag0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DecValue
        '
        Me.DecValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecValue.Location = New System.Drawing.Point(392, 30)
        Me.DecValue.Name = "DecValue"
        Me.DecValue.Size = New System.Drawing.Size(115, 21)
        Me.DecValue.TabIndex = 34
        Me.DecValue.Text = "0"
        Me.DecValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HexValue
        '
        Me.HexValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HexValue.Location = New System.Drawing.Point(209, 30)
        Me.HexValue.Name = "HexValue"
        Me.HexValue.Size = New System.Drawing.Size(115, 21)
        Me.HexValue.TabIndex = 35
        Me.HexValue.Text = "00"
        Me.HexValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 21)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Binary"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(209, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 21)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Hex"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(392, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 21)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Decimal"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Scroll
        '
        Me.Scroll.LargeChange = 1
        Me.Scroll.Location = New System.Drawing.Point(151, 193)
        Me.Scroll.Maximum = 255
        Me.Scroll.Name = "Scroll"
        Me.Scroll.Size = New System.Drawing.Size(234, 23)
        Me.Scroll.TabIndex = 1
        '
        'frmBinaryEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 243)
        Me.Controls.Add(Me.Scroll)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HexValue)
        Me.Controls.Add(Me.DecValue)
        Me.Controls.Add(Me.Tag0)
        Me.Controls.Add(Me.Tag1)
        Me.Controls.Add(Me.Tag2)
        Me.Controls.Add(Me.Tag3)
        Me.Controls.Add(Me.Tag4)
        Me.Controls.Add(Me.Tag5)
        Me.Controls.Add(Me.Tag6)
        Me.Controls.Add(Me.Tag7)
        Me.Controls.Add(Me.BinValue)
        Me.Controls.Add(Me.GPIO7Tag)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GPIO6Tag)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GPIO0)
        Me.Controls.Add(Me.GPIO5Tag)
        Me.Controls.Add(Me.GPIO1)
        Me.Controls.Add(Me.GPIO4Tag)
        Me.Controls.Add(Me.GPIO2)
        Me.Controls.Add(Me.GPIO3Tag)
        Me.Controls.Add(Me.GPIO0Tag)
        Me.Controls.Add(Me.GPIO2Tag)
        Me.Controls.Add(Me.GPIO3)
        Me.Controls.Add(Me.GPIO1Tag)
        Me.Controls.Add(Me.GPIO4)
        Me.Controls.Add(Me.GPIO7)
        Me.Controls.Add(Me.GPIO5)
        Me.Controls.Add(Me.GPIO6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBinaryEditor"
        Me.Text = "Binary Editor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BinValue As Label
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
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnOK As Button
    Friend WithEvents Tag7 As Label
    Friend WithEvents Tag6 As Label
    Friend WithEvents Tag5 As Label
    Friend WithEvents Tag4 As Label
    Friend WithEvents Tag3 As Label
    Friend WithEvents Tag2 As Label
    Friend WithEvents Tag1 As Label
    Friend WithEvents Tag0 As Label
    Friend WithEvents DecValue As Label
    Friend WithEvents HexValue As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Scroll As HScrollBar
End Class
