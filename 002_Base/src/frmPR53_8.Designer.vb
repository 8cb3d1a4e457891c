<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR53_8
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
        Me.SetOutputs = New System.Windows.Forms.GroupBox()
        Me.Channel4Real = New System.Windows.Forms.Label()
        Me.Channel3Real = New System.Windows.Forms.Label()
        Me.Channel2Real = New System.Windows.Forms.Label()
        Me.Channel1Real = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Channel4Raw = New System.Windows.Forms.Label()
        Me.Channel4 = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Channel3Raw = New System.Windows.Forms.Label()
        Me.Channel3 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Channel2Raw = New System.Windows.Forms.Label()
        Me.Channel2 = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Channel1Raw = New System.Windows.Forms.Label()
        Me.Channel1 = New System.Windows.Forms.HScrollBar()
        Me.ReadStateOfOutputs = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SetOutputs.SuspendLayout()
        Me.SuspendLayout()
        '
        'SetOutputs
        '
        Me.SetOutputs.BackColor = System.Drawing.SystemColors.Control
        Me.SetOutputs.Controls.Add(Me.Channel4Real)
        Me.SetOutputs.Controls.Add(Me.Channel3Real)
        Me.SetOutputs.Controls.Add(Me.Channel2Real)
        Me.SetOutputs.Controls.Add(Me.Channel1Real)
        Me.SetOutputs.Controls.Add(Me.Label6)
        Me.SetOutputs.Controls.Add(Me.Channel4Raw)
        Me.SetOutputs.Controls.Add(Me.Channel4)
        Me.SetOutputs.Controls.Add(Me.Label4)
        Me.SetOutputs.Controls.Add(Me.Channel3Raw)
        Me.SetOutputs.Controls.Add(Me.Channel3)
        Me.SetOutputs.Controls.Add(Me.Label2)
        Me.SetOutputs.Controls.Add(Me.Channel2Raw)
        Me.SetOutputs.Controls.Add(Me.Channel2)
        Me.SetOutputs.Controls.Add(Me.Label1)
        Me.SetOutputs.Controls.Add(Me.Channel1Raw)
        Me.SetOutputs.Controls.Add(Me.Channel1)
        Me.SetOutputs.Location = New System.Drawing.Point(12, 41)
        Me.SetOutputs.Name = "SetOutputs"
        Me.SetOutputs.Size = New System.Drawing.Size(688, 140)
        Me.SetOutputs.TabIndex = 0
        Me.SetOutputs.TabStop = False
        Me.SetOutputs.Text = "Set Outputs"
        '
        'Channel4Real
        '
        Me.Channel4Real.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel4Real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4Real.Location = New System.Drawing.Point(578, 107)
        Me.Channel4Real.Name = "Channel4Real"
        Me.Channel4Real.Size = New System.Drawing.Size(100, 23)
        Me.Channel4Real.TabIndex = 18
        Me.Channel4Real.Text = "20mA"
        Me.Channel4Real.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel3Real
        '
        Me.Channel3Real.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel3Real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3Real.Location = New System.Drawing.Point(578, 78)
        Me.Channel3Real.Name = "Channel3Real"
        Me.Channel3Real.Size = New System.Drawing.Size(100, 23)
        Me.Channel3Real.TabIndex = 17
        Me.Channel3Real.Text = "20mA"
        Me.Channel3Real.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel2Real
        '
        Me.Channel2Real.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel2Real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2Real.Location = New System.Drawing.Point(578, 46)
        Me.Channel2Real.Name = "Channel2Real"
        Me.Channel2Real.Size = New System.Drawing.Size(100, 23)
        Me.Channel2Real.TabIndex = 16
        Me.Channel2Real.Text = "20mA"
        Me.Channel2Real.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel1Real
        '
        Me.Channel1Real.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel1Real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1Real.Location = New System.Drawing.Point(578, 16)
        Me.Channel1Real.Name = "Channel1Real"
        Me.Channel1Real.Size = New System.Drawing.Size(100, 23)
        Me.Channel1Real.TabIndex = 15
        Me.Channel1Real.Text = "20mA"
        Me.Channel1Real.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 23)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel4Raw
        '
        Me.Channel4Raw.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel4Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4Raw.Location = New System.Drawing.Point(472, 107)
        Me.Channel4Raw.Name = "Channel4Raw"
        Me.Channel4Raw.Size = New System.Drawing.Size(100, 23)
        Me.Channel4Raw.TabIndex = 13
        Me.Channel4Raw.Text = "8191"
        Me.Channel4Raw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel4
        '
        Me.Channel4.Location = New System.Drawing.Point(42, 107)
        Me.Channel4.Maximum = 8191
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(427, 22)
        Me.Channel4.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel3Raw
        '
        Me.Channel3Raw.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel3Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3Raw.Location = New System.Drawing.Point(472, 78)
        Me.Channel3Raw.Name = "Channel3Raw"
        Me.Channel3Raw.Size = New System.Drawing.Size(100, 23)
        Me.Channel3Raw.TabIndex = 10
        Me.Channel3Raw.Text = "8191"
        Me.Channel3Raw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel3
        '
        Me.Channel3.Location = New System.Drawing.Point(42, 78)
        Me.Channel3.Maximum = 8191
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(427, 22)
        Me.Channel3.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel2Raw
        '
        Me.Channel2Raw.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel2Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2Raw.Location = New System.Drawing.Point(472, 46)
        Me.Channel2Raw.Name = "Channel2Raw"
        Me.Channel2Raw.Size = New System.Drawing.Size(100, 23)
        Me.Channel2Raw.TabIndex = 7
        Me.Channel2Raw.Text = "8191"
        Me.Channel2Raw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel2
        '
        Me.Channel2.Location = New System.Drawing.Point(42, 46)
        Me.Channel2.Maximum = 8191
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(427, 22)
        Me.Channel2.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel1Raw
        '
        Me.Channel1Raw.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Channel1Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1Raw.Location = New System.Drawing.Point(472, 16)
        Me.Channel1Raw.Name = "Channel1Raw"
        Me.Channel1Raw.Size = New System.Drawing.Size(100, 23)
        Me.Channel1Raw.TabIndex = 4
        Me.Channel1Raw.Text = "8191"
        Me.Channel1Raw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Channel1
        '
        Me.Channel1.Location = New System.Drawing.Point(42, 16)
        Me.Channel1.Maximum = 8191
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(427, 22)
        Me.Channel1.TabIndex = 3
        '
        'ReadStateOfOutputs
        '
        Me.ReadStateOfOutputs.Location = New System.Drawing.Point(12, 12)
        Me.ReadStateOfOutputs.Name = "ReadStateOfOutputs"
        Me.ReadStateOfOutputs.Size = New System.Drawing.Size(192, 23)
        Me.ReadStateOfOutputs.TabIndex = 1
        Me.ReadStateOfOutputs.Text = "Read Current State of Outputs"
        Me.ReadStateOfOutputs.UseVisualStyleBackColor = True
        '
        'frmPR53_8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 187)
        Me.Controls.Add(Me.ReadStateOfOutputs)
        Me.Controls.Add(Me.SetOutputs)
        Me.Name = "frmPR53_8"
        Me.Text = "PR53-8     4-Channel 4-20mA Transmitter    device-vendor.example"
        Me.SetOutputs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SetOutputs As GroupBox
    Friend WithEvents Channel4Real As Label
    Friend WithEvents Channel3Real As Label
    Friend WithEvents Channel2Real As Label
    Friend WithEvents Channel1Real As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Channel4Raw As Label
    Friend WithEvents Channel4 As HScrollBar
    Friend WithEvents Label4 As Label
    Friend WithEvents Channel3Raw As Label
    Friend WithEvents Channel3 As HScrollBar
    Friend WithEvents Label2 As Label
    Friend WithEvents Channel2Raw As Label
    Friend WithEvents Channel2 As HScrollBar
    Friend WithEvents Label1 As Label
    Friend WithEvents Channel1Raw As Label
    Friend WithEvents Channel1 As HScrollBar
    Friend WithEvents ReadStateOfOutputs As Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
