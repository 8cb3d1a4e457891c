<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestControl))
        Me.LEDPortTest = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LEDPortTest
        '
        Me.LEDPortTest.Location = New System.Drawing.Point(12, 12)
        Me.LEDPortTest.Name = "LEDPortTest"
        Me.LEDPortTest.Size = New System.Drawing.Size(333, 23)
        Me.LEDPortTest.TabIndex = 0
        Me.LEDPortTest.Text = "LED Display I2C Port Test"
        Me.LEDPortTest.UseVisualStyleBackColor = True
        '
        'frmTestControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1101, 510)
        Me.Controls.Add(Me.LEDPortTest)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTestControl"
        Me.Text = "I2C Test Control Panel"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LEDPortTest As Button
End Class
