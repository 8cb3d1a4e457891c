<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmI2CScan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmI2CScan))
        Me.ClearList = New System.Windows.Forms.Button()
        Me.I2CList = New System.Windows.Forms.ListBox()
        Me.BusScan = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ClearList
        '
        Me.ClearList.Location = New System.Drawing.Point(86, 12)
        Me.ClearList.Name = "ClearList"
        Me.ClearList.Size = New System.Drawing.Size(68, 23)
        Me.ClearList.TabIndex = 1103
        Me.ClearList.Text = "Clear"
        Me.ClearList.UseVisualStyleBackColor = True
        '
        'I2CList
        '
        Me.I2CList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList.FormattingEnabled = True
        Me.I2CList.ItemHeight = 20
        Me.I2CList.Location = New System.Drawing.Point(12, 41)
        Me.I2CList.Name = "I2CList"
        Me.I2CList.Size = New System.Drawing.Size(142, 304)
        Me.I2CList.TabIndex = 1102
        '
        'BusScan
        '
        Me.BusScan.Location = New System.Drawing.Point(12, 12)
        Me.BusScan.Name = "BusScan"
        Me.BusScan.Size = New System.Drawing.Size(68, 23)
        Me.BusScan.TabIndex = 1101
        Me.BusScan.Text = "Scan"
        Me.BusScan.UseVisualStyleBackColor = True
        '
        'frmI2CScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ClearList)
        Me.Controls.Add(Me.I2CList)
        Me.Controls.Add(Me.BusScan)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmI2CScan"
        Me.Text = "I2C Bus Scanner"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ClearList As Button
    Friend WithEvents I2CList As ListBox
    Friend WithEvents BusScan As Button
End Class
