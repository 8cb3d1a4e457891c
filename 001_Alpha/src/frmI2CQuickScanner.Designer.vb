<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmI2CQuickScanner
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmI2CQuickScanner))
        Me.I2CList = New System.Windows.Forms.ListBox()
        Me.BusScan1 = New System.Windows.Forms.Button()
        Me.I2CList2 = New System.Windows.Forms.ListBox()
        Me.BusScan2 = New System.Windows.Forms.Button()
        Me.I2CList3 = New System.Windows.Forms.ListBox()
        Me.BusScan3 = New System.Windows.Forms.Button()
        Me.I2CList4 = New System.Windows.Forms.ListBox()
        Me.BusScan4 = New System.Windows.Forms.Button()
        Me.I2CList5 = New System.Windows.Forms.ListBox()
        Me.BusScan5 = New System.Windows.Forms.Button()
        Me.I2CList6 = New System.Windows.Forms.ListBox()
        Me.BusScan6 = New System.Windows.Forms.Button()
        Me.I2CList7 = New System.Windows.Forms.ListBox()
        Me.BusScan7 = New System.Windows.Forms.Button()
        Me.I2CList8 = New System.Windows.Forms.ListBox()
        Me.BusScan8 = New System.Windows.Forms.Button()
        Me.I2CList16 = New System.Windows.Forms.ListBox()
        Me.BusScan16 = New System.Windows.Forms.Button()
        Me.I2CList15 = New System.Windows.Forms.ListBox()
        Me.BusScan15 = New System.Windows.Forms.Button()
        Me.I2CList14 = New System.Windows.Forms.ListBox()
        Me.BusScan14 = New System.Windows.Forms.Button()
        Me.I2CList13 = New System.Windows.Forms.ListBox()
        Me.BusScan13 = New System.Windows.Forms.Button()
        Me.I2CList12 = New System.Windows.Forms.ListBox()
        Me.BusScan12 = New System.Windows.Forms.Button()
        Me.I2CList11 = New System.Windows.Forms.ListBox()
        Me.BusScan11 = New System.Windows.Forms.Button()
        Me.I2CList10 = New System.Windows.Forms.ListBox()
        Me.BusScan10 = New System.Windows.Forms.Button()
        Me.I2CList9 = New System.Windows.Forms.ListBox()
        Me.BusScan9 = New System.Windows.Forms.Button()
        Me.BusScanAll = New System.Windows.Forms.Button()
        Me.MuxNote = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'I2CList
        '
        Me.I2CList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList.FormattingEnabled = True
        Me.I2CList.ItemHeight = 20
        Me.I2CList.Location = New System.Drawing.Point(12, 12)
        Me.I2CList.Name = "I2CList"
        Me.I2CList.Size = New System.Drawing.Size(85, 144)
        Me.I2CList.TabIndex = 1099
        '
        'BusScan1
        '
        Me.BusScan1.Location = New System.Drawing.Point(12, 162)
        Me.BusScan1.Name = "BusScan1"
        Me.BusScan1.Size = New System.Drawing.Size(85, 38)
        Me.BusScan1.TabIndex = 1098
        Me.BusScan1.Text = "I2C Bus Scan Port 1"
        Me.BusScan1.UseVisualStyleBackColor = True
        '
        'I2CList2
        '
        Me.I2CList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList2.FormattingEnabled = True
        Me.I2CList2.ItemHeight = 20
        Me.I2CList2.Location = New System.Drawing.Point(103, 12)
        Me.I2CList2.Name = "I2CList2"
        Me.I2CList2.Size = New System.Drawing.Size(85, 144)
        Me.I2CList2.TabIndex = 1101
        Me.I2CList2.Visible = False
        '
        'BusScan2
        '
        Me.BusScan2.Location = New System.Drawing.Point(103, 162)
        Me.BusScan2.Name = "BusScan2"
        Me.BusScan2.Size = New System.Drawing.Size(85, 38)
        Me.BusScan2.TabIndex = 1100
        Me.BusScan2.Text = "I2C Bus Scan Port 2"
        Me.BusScan2.UseVisualStyleBackColor = True
        Me.BusScan2.Visible = False
        '
        'I2CList3
        '
        Me.I2CList3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList3.FormattingEnabled = True
        Me.I2CList3.ItemHeight = 20
        Me.I2CList3.Location = New System.Drawing.Point(194, 12)
        Me.I2CList3.Name = "I2CList3"
        Me.I2CList3.Size = New System.Drawing.Size(85, 144)
        Me.I2CList3.TabIndex = 1103
        Me.I2CList3.Visible = False
        '
        'BusScan3
        '
        Me.BusScan3.Location = New System.Drawing.Point(194, 162)
        Me.BusScan3.Name = "BusScan3"
        Me.BusScan3.Size = New System.Drawing.Size(85, 38)
        Me.BusScan3.TabIndex = 1102
        Me.BusScan3.Text = "I2C Bus Scan Port 3"
        Me.BusScan3.UseVisualStyleBackColor = True
        Me.BusScan3.Visible = False
        '
        'I2CList4
        '
        Me.I2CList4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList4.FormattingEnabled = True
        Me.I2CList4.ItemHeight = 20
        Me.I2CList4.Location = New System.Drawing.Point(285, 12)
        Me.I2CList4.Name = "I2CList4"
        Me.I2CList4.Size = New System.Drawing.Size(85, 144)
        Me.I2CList4.TabIndex = 1105
        Me.I2CList4.Visible = False
        '
        'BusScan4
        '
        Me.BusScan4.Location = New System.Drawing.Point(285, 162)
        Me.BusScan4.Name = "BusScan4"
        Me.BusScan4.Size = New System.Drawing.Size(85, 38)
        Me.BusScan4.TabIndex = 1104
        Me.BusScan4.Text = "I2C Bus Scan Port 4"
        Me.BusScan4.UseVisualStyleBackColor = True
        Me.BusScan4.Visible = False
        '
        'I2CList5
        '
        Me.I2CList5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList5.FormattingEnabled = True
        Me.I2CList5.ItemHeight = 20
        Me.I2CList5.Location = New System.Drawing.Point(376, 12)
        Me.I2CList5.Name = "I2CList5"
        Me.I2CList5.Size = New System.Drawing.Size(85, 144)
        Me.I2CList5.TabIndex = 1107
        Me.I2CList5.Visible = False
        '
        'BusScan5
        '
        Me.BusScan5.Location = New System.Drawing.Point(376, 162)
        Me.BusScan5.Name = "BusScan5"
        Me.BusScan5.Size = New System.Drawing.Size(85, 38)
        Me.BusScan5.TabIndex = 1106
        Me.BusScan5.Text = "I2C Bus Scan Port 5"
        Me.BusScan5.UseVisualStyleBackColor = True
        Me.BusScan5.Visible = False
        '
        'I2CList6
        '
        Me.I2CList6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList6.FormattingEnabled = True
        Me.I2CList6.ItemHeight = 20
        Me.I2CList6.Location = New System.Drawing.Point(467, 12)
        Me.I2CList6.Name = "I2CList6"
        Me.I2CList6.Size = New System.Drawing.Size(85, 144)
        Me.I2CList6.TabIndex = 1109
        Me.I2CList6.Visible = False
        '
        'BusScan6
        '
        Me.BusScan6.Location = New System.Drawing.Point(467, 162)
        Me.BusScan6.Name = "BusScan6"
        Me.BusScan6.Size = New System.Drawing.Size(85, 38)
        Me.BusScan6.TabIndex = 1108
        Me.BusScan6.Text = "I2C Bus Scan Port 6"
        Me.BusScan6.UseVisualStyleBackColor = True
        Me.BusScan6.Visible = False
        '
        'I2CList7
        '
        Me.I2CList7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList7.FormattingEnabled = True
        Me.I2CList7.ItemHeight = 20
        Me.I2CList7.Location = New System.Drawing.Point(558, 12)
        Me.I2CList7.Name = "I2CList7"
        Me.I2CList7.Size = New System.Drawing.Size(85, 144)
        Me.I2CList7.TabIndex = 1111
        Me.I2CList7.Visible = False
        '
        'BusScan7
        '
        Me.BusScan7.Location = New System.Drawing.Point(558, 162)
        Me.BusScan7.Name = "BusScan7"
        Me.BusScan7.Size = New System.Drawing.Size(85, 38)
        Me.BusScan7.TabIndex = 1110
        Me.BusScan7.Text = "I2C Bus Scan Port 7"
        Me.BusScan7.UseVisualStyleBackColor = True
        Me.BusScan7.Visible = False
        '
        'I2CList8
        '
        Me.I2CList8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList8.FormattingEnabled = True
        Me.I2CList8.ItemHeight = 20
        Me.I2CList8.Location = New System.Drawing.Point(649, 12)
        Me.I2CList8.Name = "I2CList8"
        Me.I2CList8.Size = New System.Drawing.Size(85, 144)
        Me.I2CList8.TabIndex = 1113
        Me.I2CList8.Visible = False
        '
        'BusScan8
        '
        Me.BusScan8.Location = New System.Drawing.Point(649, 162)
        Me.BusScan8.Name = "BusScan8"
        Me.BusScan8.Size = New System.Drawing.Size(85, 38)
        Me.BusScan8.TabIndex = 1112
        Me.BusScan8.Text = "I2C Bus Scan Port 8"
        Me.BusScan8.UseVisualStyleBackColor = True
        Me.BusScan8.Visible = False
        '
        'I2CList16
        '
        Me.I2CList16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList16.FormattingEnabled = True
        Me.I2CList16.ItemHeight = 20
        Me.I2CList16.Location = New System.Drawing.Point(649, 206)
        Me.I2CList16.Name = "I2CList16"
        Me.I2CList16.Size = New System.Drawing.Size(85, 144)
        Me.I2CList16.TabIndex = 1129
        Me.I2CList16.Visible = False
        '
        'BusScan16
        '
        Me.BusScan16.Location = New System.Drawing.Point(649, 356)
        Me.BusScan16.Name = "BusScan16"
        Me.BusScan16.Size = New System.Drawing.Size(85, 38)
        Me.BusScan16.TabIndex = 1128
        Me.BusScan16.Text = "I2C Bus Scan Port 16"
        Me.BusScan16.UseVisualStyleBackColor = True
        Me.BusScan16.Visible = False
        '
        'I2CList15
        '
        Me.I2CList15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList15.FormattingEnabled = True
        Me.I2CList15.ItemHeight = 20
        Me.I2CList15.Location = New System.Drawing.Point(558, 206)
        Me.I2CList15.Name = "I2CList15"
        Me.I2CList15.Size = New System.Drawing.Size(85, 144)
        Me.I2CList15.TabIndex = 1127
        Me.I2CList15.Visible = False
        '
        'BusScan15
        '
        Me.BusScan15.Location = New System.Drawing.Point(558, 356)
        Me.BusScan15.Name = "BusScan15"
        Me.BusScan15.Size = New System.Drawing.Size(85, 38)
        Me.BusScan15.TabIndex = 1126
        Me.BusScan15.Text = "I2C Bus Scan Port 15"
        Me.BusScan15.UseVisualStyleBackColor = True
        Me.BusScan15.Visible = False
        '
        'I2CList14
        '
        Me.I2CList14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList14.FormattingEnabled = True
        Me.I2CList14.ItemHeight = 20
        Me.I2CList14.Location = New System.Drawing.Point(467, 206)
        Me.I2CList14.Name = "I2CList14"
        Me.I2CList14.Size = New System.Drawing.Size(85, 144)
        Me.I2CList14.TabIndex = 1125
        Me.I2CList14.Visible = False
        '
        'BusScan14
        '
        Me.BusScan14.Location = New System.Drawing.Point(467, 356)
        Me.BusScan14.Name = "BusScan14"
        Me.BusScan14.Size = New System.Drawing.Size(85, 38)
        Me.BusScan14.TabIndex = 1124
        Me.BusScan14.Text = "I2C Bus Scan Port 14"
        Me.BusScan14.UseVisualStyleBackColor = True
        Me.BusScan14.Visible = False
        '
        'I2CList13
        '
        Me.I2CList13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList13.FormattingEnabled = True
        Me.I2CList13.ItemHeight = 20
        Me.I2CList13.Location = New System.Drawing.Point(376, 206)
        Me.I2CList13.Name = "I2CList13"
        Me.I2CList13.Size = New System.Drawing.Size(85, 144)
        Me.I2CList13.TabIndex = 1123
        Me.I2CList13.Visible = False
        '
        'BusScan13
        '
        Me.BusScan13.Location = New System.Drawing.Point(376, 356)
        Me.BusScan13.Name = "BusScan13"
        Me.BusScan13.Size = New System.Drawing.Size(85, 38)
        Me.BusScan13.TabIndex = 1122
        Me.BusScan13.Text = "I2C Bus Scan Port 13"
        Me.BusScan13.UseVisualStyleBackColor = True
        Me.BusScan13.Visible = False
        '
        'I2CList12
        '
        Me.I2CList12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList12.FormattingEnabled = True
        Me.I2CList12.ItemHeight = 20
        Me.I2CList12.Location = New System.Drawing.Point(285, 206)
        Me.I2CList12.Name = "I2CList12"
        Me.I2CList12.Size = New System.Drawing.Size(85, 144)
        Me.I2CList12.TabIndex = 1121
        Me.I2CList12.Visible = False
        '
        'BusScan12
        '
        Me.BusScan12.Location = New System.Drawing.Point(285, 356)
        Me.BusScan12.Name = "BusScan12"
        Me.BusScan12.Size = New System.Drawing.Size(85, 38)
        Me.BusScan12.TabIndex = 1120
        Me.BusScan12.Text = "I2C Bus Scan Port 12"
        Me.BusScan12.UseVisualStyleBackColor = True
        Me.BusScan12.Visible = False
        '
        'I2CList11
        '
        Me.I2CList11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList11.FormattingEnabled = True
        Me.I2CList11.ItemHeight = 20
        Me.I2CList11.Location = New System.Drawing.Point(194, 206)
        Me.I2CList11.Name = "I2CList11"
        Me.I2CList11.Size = New System.Drawing.Size(85, 144)
        Me.I2CList11.TabIndex = 1119
        Me.I2CList11.Visible = False
        '
        'BusScan11
        '
        Me.BusScan11.Location = New System.Drawing.Point(194, 356)
        Me.BusScan11.Name = "BusScan11"
        Me.BusScan11.Size = New System.Drawing.Size(85, 38)
        Me.BusScan11.TabIndex = 1118
        Me.BusScan11.Text = "I2C Bus Scan Port 11"
        Me.BusScan11.UseVisualStyleBackColor = True
        Me.BusScan11.Visible = False
        '
        'I2CList10
        '
        Me.I2CList10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList10.FormattingEnabled = True
        Me.I2CList10.ItemHeight = 20
        Me.I2CList10.Location = New System.Drawing.Point(103, 206)
        Me.I2CList10.Name = "I2CList10"
        Me.I2CList10.Size = New System.Drawing.Size(85, 144)
        Me.I2CList10.TabIndex = 1117
        Me.I2CList10.Visible = False
        '
        'BusScan10
        '
        Me.BusScan10.Location = New System.Drawing.Point(103, 356)
        Me.BusScan10.Name = "BusScan10"
        Me.BusScan10.Size = New System.Drawing.Size(85, 38)
        Me.BusScan10.TabIndex = 1116
        Me.BusScan10.Text = "I2C Bus Scan Port 10"
        Me.BusScan10.UseVisualStyleBackColor = True
        Me.BusScan10.Visible = False
        '
        'I2CList9
        '
        Me.I2CList9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CList9.FormattingEnabled = True
        Me.I2CList9.ItemHeight = 20
        Me.I2CList9.Location = New System.Drawing.Point(12, 206)
        Me.I2CList9.Name = "I2CList9"
        Me.I2CList9.Size = New System.Drawing.Size(85, 144)
        Me.I2CList9.TabIndex = 1115
        Me.I2CList9.Visible = False
        '
        'BusScan9
        '
        Me.BusScan9.Location = New System.Drawing.Point(12, 356)
        Me.BusScan9.Name = "BusScan9"
        Me.BusScan9.Size = New System.Drawing.Size(85, 38)
        Me.BusScan9.TabIndex = 1114
        Me.BusScan9.Text = "I2C Bus Scan Port 9"
        Me.BusScan9.UseVisualStyleBackColor = True
        Me.BusScan9.Visible = False
        '
        'BusScanAll
        '
        Me.BusScanAll.Location = New System.Drawing.Point(12, 400)
        Me.BusScanAll.Name = "BusScanAll"
        Me.BusScanAll.Size = New System.Drawing.Size(722, 38)
        Me.BusScanAll.TabIndex = 1130
        Me.BusScanAll.Text = "Scan All I2C Ports"
        Me.BusScanAll.UseVisualStyleBackColor = True
        '
        'MuxNote
        '
        Me.MuxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuxNote.Location = New System.Drawing.Point(12, 448)
        Me.MuxNote.Name = "MuxNote"
        Me.MuxNote.Size = New System.Drawing.Size(722, 41)
        Me.MuxNote.TabIndex = 1131
        Me.MuxNote.Text = "Notice: Address 77 Hex is used by the I2C Multiplexer for Switching.  Please do not" &
    " attempt to use this address for other I2C devices or problems switching between" &
    " channels may result. "
        Me.MuxNote.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'frmI2CQuickScanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 501)
        Me.Controls.Add(Me.MuxNote)
        Me.Controls.Add(Me.BusScanAll)
        Me.Controls.Add(Me.I2CList16)
        Me.Controls.Add(Me.BusScan16)
        Me.Controls.Add(Me.I2CList15)
        Me.Controls.Add(Me.BusScan15)
        Me.Controls.Add(Me.I2CList14)
        Me.Controls.Add(Me.BusScan14)
        Me.Controls.Add(Me.I2CList13)
        Me.Controls.Add(Me.BusScan13)
        Me.Controls.Add(Me.I2CList12)
        Me.Controls.Add(Me.BusScan12)
        Me.Controls.Add(Me.I2CList11)
        Me.Controls.Add(Me.BusScan11)
        Me.Controls.Add(Me.I2CList10)
        Me.Controls.Add(Me.BusScan10)
        Me.Controls.Add(Me.I2CList9)
        Me.Controls.Add(Me.BusScan9)
        Me.Controls.Add(Me.I2CList8)
        Me.Controls.Add(Me.BusScan8)
        Me.Controls.Add(Me.I2CList7)
        Me.Controls.Add(Me.BusScan7)
        Me.Controls.Add(Me.I2CList6)
        Me.Controls.Add(Me.BusScan6)
        Me.Controls.Add(Me.I2CList5)
        Me.Controls.Add(Me.BusScan5)
        Me.Controls.Add(Me.I2CList4)
        Me.Controls.Add(Me.BusScan4)
        Me.Controls.Add(Me.I2CList3)
        Me.Controls.Add(Me.BusScan3)
        Me.Controls.Add(Me.I2CList2)
        Me.Controls.Add(Me.BusScan2)
        Me.Controls.Add(Me.I2CList)
        Me.Controls.Add(Me.BusScan1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmI2CQuickScanner"
        Me.Text = "I2C Quick Scanner"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents I2CList As ListBox
    Friend WithEvents BusScan1 As Button
    Friend WithEvents I2CList2 As ListBox
    Friend WithEvents BusScan2 As Button
    Friend WithEvents I2CList3 As ListBox
    Friend WithEvents BusScan3 As Button
    Friend WithEvents I2CList4 As ListBox
    Friend WithEvents BusScan4 As Button
    Friend WithEvents I2CList5 As ListBox
    Friend WithEvents BusScan5 As Button
    Friend WithEvents I2CList6 As ListBox
    Friend WithEvents BusScan6 As Button
    Friend WithEvents I2CList7 As ListBox
    Friend WithEvents BusScan7 As Button
    Friend WithEvents I2CList8 As ListBox
    Friend WithEvents BusScan8 As Button
    Friend WithEvents I2CList16 As ListBox
    Friend WithEvents BusScan16 As Button
    Friend WithEvents I2CList15 As ListBox
    Friend WithEvents BusScan15 As Button
    Friend WithEvents I2CList14 As ListBox
    Friend WithEvents BusScan14 As Button
    Friend WithEvents I2CList13 As ListBox
    Friend WithEvents BusScan13 As Button
    Friend WithEvents I2CList12 As ListBox
    Friend WithEvents BusScan12 As Button
    Friend WithEvents I2CList11 As ListBox
    Friend WithEvents BusScan11 As Button
    Friend WithEvents I2CList10 As ListBox
    Friend WithEvents BusScan10 As Button
    Friend WithEvents I2CList9 As ListBox
    Friend WithEvents BusScan9 As Button
    Friend WithEvents BusScanAll As Button
    Friend WithEvents MuxNote As Label
    Friend WithEvents Timer1 As Timer
End Class
