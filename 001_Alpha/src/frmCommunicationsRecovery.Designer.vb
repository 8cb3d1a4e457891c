<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommunicationsRecovery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunicationsRecovery))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RecoverModemSettings = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgLog = New System.Windows.Forms.TextBox()
        Me.Progress = New System.Windows.Forms.ProgressBar()
        Me.RecoverSensorCom = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This control panel will attempt to recover communications module settings back to" &
    " the NCD default settings."
        '
        'RecoverModemSettings
        '
        Me.RecoverModemSettings.Location = New System.Drawing.Point(11, 47)
        Me.RecoverModemSettings.Name = "RecoverModemSettings"
        Me.RecoverModemSettings.Size = New System.Drawing.Size(381, 23)
        Me.RecoverModemSettings.TabIndex = 1
        Me.RecoverModemSettings.Text = "Recover Modem Default Settings"
        Me.RecoverModemSettings.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(384, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Note: It may be necessary to set the NCD5500 Ethernet to Serial Conveter to 9600 " &
    "Baud to Recover over Ethernet."
        '
        'ProgLog
        '
        Me.ProgLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgLog.Location = New System.Drawing.Point(12, 134)
        Me.ProgLog.Name = "ProgLog"
        Me.ProgLog.Size = New System.Drawing.Size(380, 26)
        Me.ProgLog.TabIndex = 75
        Me.ProgLog.Visible = False
        '
        'Progress
        '
        Me.Progress.Location = New System.Drawing.Point(11, 105)
        Me.Progress.Maximum = 14
        Me.Progress.Name = "Progress"
        Me.Progress.Size = New System.Drawing.Size(381, 23)
        Me.Progress.Step = 1
        Me.Progress.TabIndex = 76
        Me.Progress.Visible = False
        '
        'RecoverSensorCom
        '
        Me.RecoverSensorCom.Location = New System.Drawing.Point(11, 76)
        Me.RecoverSensorCom.Name = "RecoverSensorCom"
        Me.RecoverSensorCom.Size = New System.Drawing.Size(381, 23)
        Me.RecoverSensorCom.TabIndex = 77
        Me.RecoverSensorCom.Text = "Recover Sensor Communications Default Settings"
        Me.RecoverSensorCom.UseVisualStyleBackColor = True
        '
        'frmCommunicationsRecovery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 199)
        Me.Controls.Add(Me.RecoverSensorCom)
        Me.Controls.Add(Me.ProgLog)
        Me.Controls.Add(Me.Progress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RecoverModemSettings)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCommunicationsRecovery"
        Me.Text = "Communications Recovery"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents RecoverModemSettings As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents ProgLog As TextBox
    Friend WithEvents Progress As ProgressBar
    Friend WithEvents RecoverSensorCom As Button
End Class
