<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCounters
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CounterList = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CounterNumber = New System.Windows.Forms.NumericUpDown()
        Me.IncreaseCounter = New System.Windows.Forms.Button()
        Me.DecreaseCounter = New System.Windows.Forms.Button()
        Me.ResetCounter = New System.Windows.Forms.Button()
        Me.RefreshCounters = New System.Windows.Forms.Button()
        CType(Me.CounterNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CounterList
        '
        Me.CounterList.Location = New System.Drawing.Point(12, 12)
        Me.CounterList.Name = "CounterList"
        Me.CounterList.Size = New System.Drawing.Size(180, 225)
        Me.CounterList.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(204, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Counter"
        '
        'CounterNumber
        '
        Me.CounterNumber.Location = New System.Drawing.Point(260, 12)
        Me.CounterNumber.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.CounterNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CounterNumber.Name = "CounterNumber"
        Me.CounterNumber.Size = New System.Drawing.Size(50, 20)
        Me.CounterNumber.TabIndex = 2
        Me.CounterNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IncreaseCounter
        '
        Me.IncreaseCounter.Location = New System.Drawing.Point(204, 44)
        Me.IncreaseCounter.Name = "IncreaseCounter"
        Me.IncreaseCounter.Size = New System.Drawing.Size(106, 23)
        Me.IncreaseCounter.TabIndex = 3
        Me.IncreaseCounter.Text = "Increase"
        '
        'DecreaseCounter
        '
        Me.DecreaseCounter.Location = New System.Drawing.Point(204, 73)
        Me.DecreaseCounter.Name = "DecreaseCounter"
        Me.DecreaseCounter.Size = New System.Drawing.Size(106, 23)
        Me.DecreaseCounter.TabIndex = 4
        Me.DecreaseCounter.Text = "Decrease"
        '
        'ResetCounter
        '
        Me.ResetCounter.Location = New System.Drawing.Point(204, 102)
        Me.ResetCounter.Name = "ResetCounter"
        Me.ResetCounter.Size = New System.Drawing.Size(106, 23)
        Me.ResetCounter.TabIndex = 5
        Me.ResetCounter.Text = "Reset"
        '
        'RefreshCounters
        '
        Me.RefreshCounters.Location = New System.Drawing.Point(204, 214)
        Me.RefreshCounters.Name = "RefreshCounters"
        Me.RefreshCounters.Size = New System.Drawing.Size(106, 23)
        Me.RefreshCounters.TabIndex = 6
        Me.RefreshCounters.Text = "Read Counters"
        '
        'frmCounters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 249)
        Me.Controls.Add(Me.CounterList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CounterNumber)
        Me.Controls.Add(Me.IncreaseCounter)
        Me.Controls.Add(Me.DecreaseCounter)
        Me.Controls.Add(Me.ResetCounter)
        Me.Controls.Add(Me.RefreshCounters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCounters"
        Me.Text = "ProXR Counters"
        CType(Me.CounterNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CounterList As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CounterNumber As NumericUpDown
    Friend WithEvents IncreaseCounter As Button
    Friend WithEvents DecreaseCounter As Button
    Friend WithEvents ResetCounter As Button
    Friend WithEvents RefreshCounters As Button
End Class
