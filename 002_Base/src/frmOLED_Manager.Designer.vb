<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOLED_Manager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOLED_Manager))
        Me.Image = New System.Windows.Forms.PictureBox()
        Me.SendImage = New System.Windows.Forms.Button()
        Me.Reboot = New System.Windows.Forms.Button()
        Me.StoreImage = New System.Windows.Forms.Button()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.SendImage2 = New System.Windows.Forms.Button()
        Me.StoreImage2 = New System.Windows.Forms.Button()
        CType(Me.Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image
        '
        Me.Image.Image = CType(resources.GetObject("Image.Image"), System.Drawing.Image)
        Me.Image.Location = New System.Drawing.Point(12, 12)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(128, 64)
        Me.Image.TabIndex = 0
        Me.Image.TabStop = False
        '
        'SendImage
        '
        Me.SendImage.Location = New System.Drawing.Point(146, 12)
        Me.SendImage.Name = "SendImage"
        Me.SendImage.Size = New System.Drawing.Size(128, 23)
        Me.SendImage.TabIndex = 1
        Me.SendImage.Text = "Send Image"
        Me.SendImage.UseVisualStyleBackColor = True
        '
        'Reboot
        '
        Me.Reboot.Location = New System.Drawing.Point(12, 157)
        Me.Reboot.Name = "Reboot"
        Me.Reboot.Size = New System.Drawing.Size(128, 23)
        Me.Reboot.TabIndex = 2
        Me.Reboot.Text = "Reboot"
        Me.Reboot.UseVisualStyleBackColor = True
        '
        'StoreImage
        '
        Me.StoreImage.Location = New System.Drawing.Point(146, 53)
        Me.StoreImage.Name = "StoreImage"
        Me.StoreImage.Size = New System.Drawing.Size(128, 23)
        Me.StoreImage.TabIndex = 3
        Me.StoreImage.Text = "Store Image"
        Me.StoreImage.UseVisualStyleBackColor = True
        '
        'Image2
        '
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(12, 82)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(128, 64)
        Me.Image2.TabIndex = 4
        Me.Image2.TabStop = False
        '
        'SendImage2
        '
        Me.SendImage2.Location = New System.Drawing.Point(146, 82)
        Me.SendImage2.Name = "SendImage2"
        Me.SendImage2.Size = New System.Drawing.Size(128, 23)
        Me.SendImage2.TabIndex = 5
        Me.SendImage2.Text = "Send Image"
        Me.SendImage2.UseVisualStyleBackColor = True
        '
        'StoreImage2
        '
        Me.StoreImage2.Location = New System.Drawing.Point(146, 123)
        Me.StoreImage2.Name = "StoreImage2"
        Me.StoreImage2.Size = New System.Drawing.Size(128, 23)
        Me.StoreImage2.TabIndex = 6
        Me.StoreImage2.Text = "Store Image"
        Me.StoreImage2.UseVisualStyleBackColor = True
        '
        'frmOLED_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 192)
        Me.Controls.Add(Me.StoreImage2)
        Me.Controls.Add(Me.SendImage2)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.StoreImage)
        Me.Controls.Add(Me.Reboot)
        Me.Controls.Add(Me.SendImage)
        Me.Controls.Add(Me.Image)
        Me.Name = "frmOLED_Manager"
        Me.Text = "OLED Manager    oled-tools.example"
        CType(Me.Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Image As PictureBox
    Friend WithEvents SendImage As Button
    Friend WithEvents Reboot As Button
    Friend WithEvents StoreImage As Button
    Friend WithEvents Image2 As System.Windows.Forms.PictureBox
    Friend WithEvents SendImage2 As System.Windows.Forms.Button
    Friend WithEvents StoreImage2 As System.Windows.Forms.Button
End Class
