<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelayGrouping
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRelayGrouping))
        Me.Relay8 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Relay7 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Group7 = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Relay6 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Group6 = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Relay5 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Group5 = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Relay4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Group4 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Relay3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Group3 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Relay2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Group2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Relay1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Group1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSpecifiedBanks = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SetBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.Relay8.SuspendLayout()
        Me.Relay7.SuspendLayout()
        Me.Relay6.SuspendLayout()
        Me.Relay5.SuspendLayout()
        Me.Relay4.SuspendLayout()
        Me.Relay3.SuspendLayout()
        Me.Relay2.SuspendLayout()
        Me.Relay1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'Relay8
        '
        Me.Relay8.Controls.Add(Me.Label8)
        Me.Relay8.Controls.Add(Me.Button8)
        Me.Relay8.Location = New System.Drawing.Point(11, 662)
        Me.Relay8.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay8.Size = New System.Drawing.Size(869, 79)
        Me.Relay8.TabIndex = 57
        Me.Relay8.TabStop = False
        Me.Relay8.Text = "Relay 8"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(103, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(759, 52)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(8, 20)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(83, 52)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "OFF"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Relay7
        '
        Me.Relay7.Controls.Add(Me.Label7)
        Me.Relay7.Controls.Add(Me.Group7)
        Me.Relay7.Controls.Add(Me.Button7)
        Me.Relay7.Location = New System.Drawing.Point(11, 582)
        Me.Relay7.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay7.Size = New System.Drawing.Size(665, 79)
        Me.Relay7.TabIndex = 56
        Me.Relay7.TabStop = False
        Me.Relay7.Text = "Relay 7"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(103, 53)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(361, 17)
        Me.Label7.TabIndex = 149
        Me.Label7.Text = "Relay 7 can be grouped with 1 more relay After Relay 7."
        '
        'Group7
        '
        Me.Group7.FormattingEnabled = True
        Me.Group7.Items.AddRange(New Object() {"Do Not Group Relay 7", "Group Relays 7 and 8"})
        Me.Group7.Location = New System.Drawing.Point(107, 23)
        Me.Group7.Margin = New System.Windows.Forms.Padding(4)
        Me.Group7.Name = "Group7"
        Me.Group7.Size = New System.Drawing.Size(531, 24)
        Me.Group7.TabIndex = 7
        Me.Group7.Text = "How Many Relays would you like to Group with Relay Seven?"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(4, 20)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(83, 52)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "OFF"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Relay6
        '
        Me.Relay6.Controls.Add(Me.Label6)
        Me.Relay6.Controls.Add(Me.Group6)
        Me.Relay6.Controls.Add(Me.Button6)
        Me.Relay6.Location = New System.Drawing.Point(11, 502)
        Me.Relay6.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay6.Size = New System.Drawing.Size(665, 79)
        Me.Relay6.TabIndex = 55
        Me.Relay6.TabStop = False
        Me.Relay6.Text = "Relay 6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(112, 59)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(368, 17)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "Relay 6 can be grouped with 2 more relays After Relay 6."
        '
        'Group6
        '
        Me.Group6.FormattingEnabled = True
        Me.Group6.Items.AddRange(New Object() {"Do Not Group Relay 6", "Group Relays 6 and 7", "Group Relay 6 with Relays 7 and 8"})
        Me.Group6.Location = New System.Drawing.Point(107, 23)
        Me.Group6.Margin = New System.Windows.Forms.Padding(4)
        Me.Group6.Name = "Group6"
        Me.Group6.Size = New System.Drawing.Size(531, 24)
        Me.Group6.TabIndex = 6
        Me.Group6.Text = "How Many Relays would you like to Group with Relay Six?"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(4, 20)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(83, 52)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "OFF"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Relay5
        '
        Me.Relay5.Controls.Add(Me.Label5)
        Me.Relay5.Controls.Add(Me.Group5)
        Me.Relay5.Controls.Add(Me.Button5)
        Me.Relay5.Location = New System.Drawing.Point(11, 422)
        Me.Relay5.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay5.Size = New System.Drawing.Size(665, 79)
        Me.Relay5.TabIndex = 54
        Me.Relay5.TabStop = False
        Me.Relay5.Text = "Relay 5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(103, 55)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(368, 17)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "Relay 5 can be grouped with 3 more relays After Relay 5."
        '
        'Group5
        '
        Me.Group5.FormattingEnabled = True
        Me.Group5.Items.AddRange(New Object() {"Do Not Group Relay 5", "Group Relays 5 and 6", "Group Relay 5 with Relays 6 and 7", "Group Relay 5 with Relays 6, 7, and 8"})
        Me.Group5.Location = New System.Drawing.Point(107, 23)
        Me.Group5.Margin = New System.Windows.Forms.Padding(4)
        Me.Group5.Name = "Group5"
        Me.Group5.Size = New System.Drawing.Size(531, 24)
        Me.Group5.TabIndex = 5
        Me.Group5.Text = "How Many Relays would you like to Group with Relay Five?"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(4, 20)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(83, 52)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "OFF"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Relay4
        '
        Me.Relay4.Controls.Add(Me.Label4)
        Me.Relay4.Controls.Add(Me.Group4)
        Me.Relay4.Controls.Add(Me.Button4)
        Me.Relay4.Location = New System.Drawing.Point(11, 342)
        Me.Relay4.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay4.Size = New System.Drawing.Size(665, 79)
        Me.Relay4.TabIndex = 53
        Me.Relay4.TabStop = False
        Me.Relay4.Text = "Relay 4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(103, 55)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 17)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "Relay 4 can be grouped with 4 more relays After Relay 4."
        '
        'Group4
        '
        Me.Group4.FormattingEnabled = True
        Me.Group4.Items.AddRange(New Object() {"Do Not Group Relay 4", "Group Relays 4 and 5", "Group Relay 4 with Relays 5 and 6", "Group Relay 4 with Relays 5, 6, and 7", "Group Relay 4 with Relays 5, 6, 7, and 8"})
        Me.Group4.Location = New System.Drawing.Point(107, 23)
        Me.Group4.Margin = New System.Windows.Forms.Padding(4)
        Me.Group4.Name = "Group4"
        Me.Group4.Size = New System.Drawing.Size(531, 24)
        Me.Group4.TabIndex = 4
        Me.Group4.Text = "How Many Relays would you like to Group with Relay Four?"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(4, 20)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 52)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "OFF"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Relay3
        '
        Me.Relay3.Controls.Add(Me.Label3)
        Me.Relay3.Controls.Add(Me.Group3)
        Me.Relay3.Controls.Add(Me.Button3)
        Me.Relay3.Location = New System.Drawing.Point(11, 262)
        Me.Relay3.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay3.Size = New System.Drawing.Size(665, 79)
        Me.Relay3.TabIndex = 52
        Me.Relay3.TabStop = False
        Me.Relay3.Text = "Relay 3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(112, 53)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(368, 17)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "Relay 3 can be grouped with 5 more relays After Relay 3."
        '
        'Group3
        '
        Me.Group3.FormattingEnabled = True
        Me.Group3.Items.AddRange(New Object() {"Do Not Group Relay 3", "Group Relays 3 and 4", "Group Relay 3 with Relays 4 and 5", "Group Relay 3 with Relays 4, 5, and 6", "Group Relay 3 with Relays 4, 5, 6, and 7", "Group Relay 3 with Relays 4, 5, 6, 7, and 8"})
        Me.Group3.Location = New System.Drawing.Point(107, 23)
        Me.Group3.Margin = New System.Windows.Forms.Padding(4)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(531, 24)
        Me.Group3.TabIndex = 3
        Me.Group3.Text = "How Many Relays would you like to Group with Relay Three?"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(4, 20)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 52)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "OFF"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Relay2
        '
        Me.Relay2.Controls.Add(Me.Label2)
        Me.Relay2.Controls.Add(Me.Group2)
        Me.Relay2.Controls.Add(Me.Button2)
        Me.Relay2.Location = New System.Drawing.Point(11, 182)
        Me.Relay2.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay2.Size = New System.Drawing.Size(665, 79)
        Me.Relay2.TabIndex = 51
        Me.Relay2.TabStop = False
        Me.Relay2.Text = "Relay 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 59)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(368, 17)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Relay 2 can be grouped with 6 more relays After Relay 2."
        '
        'Group2
        '
        Me.Group2.FormattingEnabled = True
        Me.Group2.Items.AddRange(New Object() {"Do Not Group Relay 2", "Group Relays 2 and 3", "Group Relay 2 with Relays 3 and 4", "Group Relay 2 with Relays 3, 4, and 5", "Group Relay 2 with Relays 3, 4, 5, and 6", "Group Relay 2 with Relays 3, 4, 5, 6, and 7", "Group Relay 2 with Relays 3, 4, 5, 6, 7, and 8"})
        Me.Group2.Location = New System.Drawing.Point(107, 23)
        Me.Group2.Margin = New System.Windows.Forms.Padding(4)
        Me.Group2.Name = "Group2"
        Me.Group2.Size = New System.Drawing.Size(531, 24)
        Me.Group2.TabIndex = 2
        Me.Group2.Text = "How Many Relays would you like to Group with Relay Two?"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(4, 20)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 52)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "OFF"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Relay1
        '
        Me.Relay1.Controls.Add(Me.Label1)
        Me.Relay1.Controls.Add(Me.Group1)
        Me.Relay1.Controls.Add(Me.Button1)
        Me.Relay1.Location = New System.Drawing.Point(11, 102)
        Me.Relay1.Margin = New System.Windows.Forms.Padding(4)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Padding = New System.Windows.Forms.Padding(4)
        Me.Relay1.Size = New System.Drawing.Size(665, 79)
        Me.Relay1.TabIndex = 50
        Me.Relay1.TabStop = False
        Me.Relay1.Text = "Relay 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 17)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Relay 1 can be grouped with 7 more relays After Relay 1."
        '
        'Group1
        '
        Me.Group1.FormattingEnabled = True
        Me.Group1.Items.AddRange(New Object() {"Do Not Group Relay 1", "Group Relays 1 and 2", "Group Relay 1 with Relays 2, and 3", "Group Relay 1 with Relays 2, 3, and 4", "Group Relay 1 with Relays 2, 3, 4, and 5", "Group Relay 1 with Relays 2, 3, 4, 5, and 6", "Group Relay 1 with Relays 2, 3, 4, 5, 6, and 7", "Group Relay 1 with Relays 2, 3, 4, 5, 6, 7, and 8"})
        Me.Group1.Location = New System.Drawing.Point(107, 23)
        Me.Group1.Margin = New System.Windows.Forms.Padding(4)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(531, 24)
        Me.Group1.TabIndex = 1
        Me.Group1.Text = "How Many Relays would you like to Group with Relay One?"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(4, 20)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 52)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OFF"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(684, 502)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(197, 159)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Relay Grouping Allows you to Control up to 8 Relays with a Single Command.  Group" & _
    "ed Relays turn On and Off Together."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSpecifiedBanks)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.SetBank)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(665, 94)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a Relay Bank to Control"
        '
        'chkSpecifiedBanks
        '
        Me.chkSpecifiedBanks.Checked = True
        Me.chkSpecifiedBanks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSpecifiedBanks.Location = New System.Drawing.Point(21, 55)
        Me.chkSpecifiedBanks.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSpecifiedBanks.Name = "chkSpecifiedBanks"
        Me.chkSpecifiedBanks.Size = New System.Drawing.Size(387, 30)
        Me.chkSpecifiedBanks.TabIndex = 52
        Me.chkSpecifiedBanks.Text = "Include Bank Number with Command"
        Me.chkSpecifiedBanks.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(449, 57)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(188, 30)
        Me.TextBox3.TabIndex = 47
        Me.TextBox3.Text = "1"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetBank
        '
        Me.SetBank.LargeChange = 1
        Me.SetBank.Location = New System.Drawing.Point(21, 22)
        Me.SetBank.Minimum = 1
        Me.SetBank.Name = "SetBank"
        Me.SetBank.Size = New System.Drawing.Size(617, 24)
        Me.SetBank.TabIndex = 3
        Me.SetBank.Value = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(684, 35)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(196, 267)
        Me.GroupBox2.TabIndex = 154
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Simulate"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(24, 87)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "Simulate 3PDT x 2"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(24, 229)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.Text = "Simulate 8PDT x 1"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(24, 201)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "Simulate 7PDT x 1"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(24, 172)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "Simulate 6PDT x 1"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(24, 144)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Simulate 5PDT x 1"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(24, 116)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(145, 21)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Simulate 4PDT x 2"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(24, 59)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(147, 21)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Simulate DPDT x 4"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(24, 31)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(116, 21)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "No Simulation"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 877)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(233, 17)
        Me.LinkLabel1.TabIndex = 465
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ProXR Enhanced Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Controls.Add(Me.Label11)
        Me.GroupBox23.Controls.Add(Me.Label12)
        Me.GroupBox23.Controls.Add(Me.Label13)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(11, 742)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(869, 130)
        Me.GroupBox23.TabIndex = 464
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(108, 18)
        Me.CMD_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(752, 25)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(35, 100)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Method"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 18)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 74)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 18)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Receive"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 48)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 18)
        Me.Label13.TabIndex = 95
        Me.Label13.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(752, 25)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(108, 44)
        Me.CMD_Transmit.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(752, 25)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(108, 70)
        Me.CMD_Receive.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(752, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(796, 6)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 477
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmRelayGrouping
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 746)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Relay8)
        Me.Controls.Add(Me.Relay7)
        Me.Controls.Add(Me.Relay1)
        Me.Controls.Add(Me.Relay6)
        Me.Controls.Add(Me.Relay2)
        Me.Controls.Add(Me.Relay5)
        Me.Controls.Add(Me.Relay3)
        Me.Controls.Add(Me.Relay4)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRelayGrouping"
        Me.Text = "Relay Grouping"
        Me.Relay8.ResumeLayout(False)
        Me.Relay7.ResumeLayout(False)
        Me.Relay7.PerformLayout()
        Me.Relay6.ResumeLayout(False)
        Me.Relay6.PerformLayout()
        Me.Relay5.ResumeLayout(False)
        Me.Relay5.PerformLayout()
        Me.Relay4.ResumeLayout(False)
        Me.Relay4.PerformLayout()
        Me.Relay3.ResumeLayout(False)
        Me.Relay3.PerformLayout()
        Me.Relay2.ResumeLayout(False)
        Me.Relay2.PerformLayout()
        Me.Relay1.ResumeLayout(False)
        Me.Relay1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Relay8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Relay7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Relay6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Relay5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Relay4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Relay3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Relay2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Relay1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Group7 As System.Windows.Forms.ComboBox
    Friend WithEvents Group6 As System.Windows.Forms.ComboBox
    Friend WithEvents Group5 As System.Windows.Forms.ComboBox
    Friend WithEvents Group4 As System.Windows.Forms.ComboBox
    Friend WithEvents Group3 As System.Windows.Forms.ComboBox
    Friend WithEvents Group2 As System.Windows.Forms.ComboBox
    Friend WithEvents Group1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSpecifiedBanks As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SetBank As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
