<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemActivation))
        Me.Activate = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Invoice = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Activate
        '
        Me.Activate.Enabled = False
        Me.Activate.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activate.ForeColor = System.Drawing.Color.Red
        Me.Activate.Location = New System.Drawing.Point(12, 195)
        Me.Activate.Name = "Activate"
        Me.Activate.Size = New System.Drawing.Size(392, 36)
        Me.Activate.TabIndex = 1
        Me.Activate.Text = "Activate Controller"
        Me.Activate.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Invoice)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(392, 79)
        Me.GroupBox6.TabIndex = 139
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Enter your Fabrikam Online Order Number:"
        '
        'Invoice
        '
        Me.Invoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice.Location = New System.Drawing.Point(6, 23)
        Me.Invoice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Invoice.Name = "Invoice"
        Me.Invoice.Size = New System.Drawing.Size(380, 47)
        Me.Invoice.TabIndex = 105
        Me.Invoice.Value = New Decimal(New Integer() {-1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(15, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(389, 98)
        Me.Label7.TabIndex = 542
        Me.Label7.Text = "WARNING: Activation is a 1-Time Process, a Incorrect Invoice Number will Void Fa" & _
    "brikam Product Warranty"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSystemActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 243)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Activate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSystemActivation"
        Me.Text = "System Activation"
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Invoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Activate As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Invoice As NumericUpDown
    Friend WithEvents Label7 As Label
End Class
