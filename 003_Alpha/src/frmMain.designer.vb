<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MORE = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.kWhTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Identifier = New System.Windows.Forms.TextBox()
        Me.Read = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Controller = New System.Windows.Forms.ListBox()
        Me.PRList = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.NcdComponent1 = New NCDEnterprise.NCDController(Me.components)
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(720, 975)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 520
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'kWhTimer
        '
        Me.kWhTimer.Interval = 10000
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Identifier)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(471, 113)
        Me.GroupBox6.TabIndex = 527
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Identifier"
        '
        'Identifier
        '
        Me.Identifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identifier.ForeColor = System.Drawing.Color.Blue
        Me.Identifier.Location = New System.Drawing.Point(14, 19)
        Me.Identifier.Multiline = True
        Me.Identifier.Name = "Identifier"
        Me.Identifier.Size = New System.Drawing.Size(443, 78)
        Me.Identifier.TabIndex = 527
        Me.Identifier.Text = "Device ID and Firmware Version will be Displayed Here"
        '
        'Read
        '
        Me.Read.Location = New System.Drawing.Point(21, 735)
        Me.Read.Name = "Read"
        Me.Read.Size = New System.Drawing.Size(85, 23)
        Me.Read.TabIndex = 530
        Me.Read.Text = "Read"
        Me.Read.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Controller)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(471, 558)
        Me.GroupBox2.TabIndex = 547
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Panels"
        '
        'Controller
        '
        Me.Controller.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controller.FormattingEnabled = True
        Me.Controller.ItemHeight = 16
        Me.Controller.Items.AddRange(New Object() {"Sensor View & Setup"})
        Me.Controller.Location = New System.Drawing.Point(9, 19)
        Me.Controller.Name = "Controller"
        Me.Controller.ScrollAlwaysVisible = True
        Me.Controller.Size = New System.Drawing.Size(456, 532)
        Me.Controller.TabIndex = 546
        '
        'PRList
        '
        Me.PRList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRList.FormattingEnabled = True
        Me.PRList.ItemHeight = 16
        Me.PRList.Location = New System.Drawing.Point(535, 268)
        Me.PRList.Name = "PRList"
        Me.PRList.ScrollAlwaysVisible = True
        Me.PRList.Size = New System.Drawing.Size(203, 420)
        Me.PRList.TabIndex = 547
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"Power-Up I2C Commands", "Add Country and BitMask UI", "Add Bank Copy Functions", "Update OLED Control Panel", "Show TX/RX Traffic", "Document Functions and Lib", "Alarm Control Panel - Map Alarm to ProXR", "Delete Old ProXR Folder", "Add Macros to Byte Editor", "Add Alarm to Byte Editor", "Add Data Feeder for Limiters"})
        Me.ListBox1.Location = New System.Drawing.Point(535, 31)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(203, 228)
        Me.ListBox1.TabIndex = 548
        '
        'NcdComponent1
        '
        Me.NcdComponent1.BaudRate = 115200
        Me.NcdComponent1.IPAddress = "192.168.0.104"
        Me.NcdComponent1.IsTwoWay = True
        Me.NcdComponent1.Port = 2101
        Me.NcdComponent1.PortName = "COM1"
        Me.NcdComponent1.ReadTimeOut = 100
        Me.NcdComponent1.RemoteWirelessNode = False
        Me.NcdComponent1.UsingComPort = True
        Me.NcdComponent1.WirelessDestHigh = 1286656
        Me.NcdComponent1.WirelessDestLow = CType(1087253810, Long)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 698)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PRList)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Read)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.MORE)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Alpha Station Version <Version Number>"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MORE As Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents kWhTimer As System.Windows.Forms.Timer
    Friend WithEvents NcdComponent1 As NCDEnterprise.NCDController
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Identifier As System.Windows.Forms.TextBox
    Friend WithEvents Read As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Controller As System.Windows.Forms.ListBox
    Friend WithEvents PRList As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents NcdController1 As NCDEnterprise.NCDController
End Class
