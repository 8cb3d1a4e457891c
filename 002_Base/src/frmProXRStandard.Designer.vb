<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRStandard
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSpecifiedBanks = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SetBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnReverse = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.SetRelays = New System.Windows.Forms.HScrollBar()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.btnAllOff = New System.Windows.Forms.Button()
        Me.btnInvert = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnAllOn = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TRead8 = New System.Windows.Forms.TextBox()
        Me.Read8 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TRead7 = New System.Windows.Forms.TextBox()
        Me.Read7 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TRead6 = New System.Windows.Forms.TextBox()
        Me.Read6 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TRead5 = New System.Windows.Forms.TextBox()
        Me.Read5 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TRead4 = New System.Windows.Forms.TextBox()
        Me.Read4 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TRead3 = New System.Windows.Forms.TextBox()
        Me.Read3 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TRead2 = New System.Windows.Forms.TextBox()
        Me.Read2 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.ReadAll8 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TRead1 = New System.Windows.Forms.TextBox()
        Me.Read1 = New System.Windows.Forms.Button()
        Me.btnDisplayRelayStatusMap = New System.Windows.Forms.Button()
        Me.btnIndividualRelays = New System.Windows.Forms.Button()
        Me.btnRelayTimers = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.btnManualRefresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReadRefreshing = New System.Windows.Forms.Button()
        Me.btnManualRefreshing = New System.Windows.Forms.Button()
        Me.btnAutomaticRefeshing = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSpecifiedBanks)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.SetBank)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(882, 54)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a Relay Bank to Control"
        '
        'chkSpecifiedBanks
        '
        Me.chkSpecifiedBanks.AutoSize = True
        Me.chkSpecifiedBanks.Checked = True
        Me.chkSpecifiedBanks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSpecifiedBanks.Location = New System.Drawing.Point(631, 21)
        Me.chkSpecifiedBanks.Name = "chkSpecifiedBanks"
        Me.chkSpecifiedBanks.Size = New System.Drawing.Size(245, 20)
        Me.chkSpecifiedBanks.TabIndex = 52
        Me.chkSpecifiedBanks.Text = "Include Bank Number with Command"
        Me.chkSpecifiedBanks.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(484, 18)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(142, 26)
        Me.TextBox3.TabIndex = 47
        Me.TextBox3.Text = "0 (All Banks)"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetBank
        '
        Me.SetBank.LargeChange = 1
        Me.SetBank.Location = New System.Drawing.Point(16, 18)
        Me.SetBank.Name = "SetBank"
        Me.SetBank.Size = New System.Drawing.Size(456, 26)
        Me.SetBank.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnReverse)
        Me.GroupBox2.Controls.Add(Me.GroupBox21)
        Me.GroupBox2.Controls.Add(Me.btnAllOff)
        Me.GroupBox2.Controls.Add(Me.btnInvert)
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.btnAllOn)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(882, 126)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Individual Relays in Selected Bank"
        '
        'btnReverse
        '
        Me.btnReverse.Location = New System.Drawing.Point(324, 91)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(97, 26)
        Me.btnReverse.TabIndex = 61
        Me.btnReverse.Text = "Reverse"
        Me.btnReverse.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.SetRelays)
        Me.GroupBox21.Controls.Add(Me.TextBox12)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(632, 16)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(244, 69)
        Me.GroupBox21.TabIndex = 58
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Set the Status of all 8 Relays at Once"
        '
        'SetRelays
        '
        Me.SetRelays.LargeChange = 1
        Me.SetRelays.Location = New System.Drawing.Point(6, 16)
        Me.SetRelays.Maximum = 255
        Me.SetRelays.Name = "SetRelays"
        Me.SetRelays.Size = New System.Drawing.Size(232, 21)
        Me.SetRelays.TabIndex = 51
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(6, 41)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(232, 22)
        Me.TextBox12.TabIndex = 50
        Me.TextBox12.Text = "000 = 00000000"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAllOff
        '
        Me.btnAllOff.Location = New System.Drawing.Point(119, 91)
        Me.btnAllOff.Name = "btnAllOff"
        Me.btnAllOff.Size = New System.Drawing.Size(97, 26)
        Me.btnAllOff.TabIndex = 59
        Me.btnAllOff.Text = "All Off"
        Me.btnAllOff.UseVisualStyleBackColor = True
        '
        'btnInvert
        '
        Me.btnInvert.Location = New System.Drawing.Point(222, 91)
        Me.btnInvert.Name = "btnInvert"
        Me.btnInvert.Size = New System.Drawing.Size(97, 26)
        Me.btnInvert.TabIndex = 60
        Me.btnInvert.Text = "Invert"
        Me.btnInvert.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button8)
        Me.GroupBox10.Location = New System.Drawing.Point(555, 21)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox10.TabIndex = 57
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Relay 8"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(6, 16)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(62, 42)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "OFF"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button7)
        Me.GroupBox9.Location = New System.Drawing.Point(478, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox9.TabIndex = 56
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Relay 7"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(3, 16)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(62, 42)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "OFF"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnAllOn
        '
        Me.btnAllOn.Location = New System.Drawing.Point(16, 91)
        Me.btnAllOn.Name = "btnAllOn"
        Me.btnAllOn.Size = New System.Drawing.Size(97, 26)
        Me.btnAllOn.TabIndex = 58
        Me.btnAllOn.Text = "All On"
        Me.btnAllOn.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button6)
        Me.GroupBox8.Location = New System.Drawing.Point(401, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox8.TabIndex = 55
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Relay 6"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(3, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 42)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "OFF"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Location = New System.Drawing.Point(324, 21)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox7.TabIndex = 54
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Relay 5"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(3, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(62, 42)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "OFF"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button4)
        Me.GroupBox6.Location = New System.Drawing.Point(247, 21)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox6.TabIndex = 53
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Relay 4"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(3, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(62, 42)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "OFF"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Location = New System.Drawing.Point(170, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox5.TabIndex = 52
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Relay 3"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(3, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 42)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "OFF"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Location = New System.Drawing.Point(93, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relay 2"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(3, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 42)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "OFF"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(71, 64)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relay 1"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 42)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OFF"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox18)
        Me.GroupBox11.Controls.Add(Me.GroupBox17)
        Me.GroupBox11.Controls.Add(Me.GroupBox16)
        Me.GroupBox11.Controls.Add(Me.GroupBox15)
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.GroupBox20)
        Me.GroupBox11.Controls.Add(Me.GroupBox19)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(7, 214)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(882, 109)
        Me.GroupBox11.TabIndex = 49
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Read Status of Individual Relays in Selected Bank"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TRead8)
        Me.GroupBox18.Controls.Add(Me.Read8)
        Me.GroupBox18.Location = New System.Drawing.Point(555, 21)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox18.TabIndex = 55
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Relay 8"
        '
        'TRead8
        '
        Me.TRead8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead8.Location = New System.Drawing.Point(6, 46)
        Me.TRead8.Name = "TRead8"
        Me.TRead8.Size = New System.Drawing.Size(59, 22)
        Me.TRead8.TabIndex = 48
        Me.TRead8.Text = "0FF"
        Me.TRead8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read8
        '
        Me.Read8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read8.Location = New System.Drawing.Point(6, 21)
        Me.Read8.Name = "Read8"
        Me.Read8.Size = New System.Drawing.Size(59, 21)
        Me.Read8.TabIndex = 0
        Me.Read8.Text = "READ"
        Me.Read8.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TRead7)
        Me.GroupBox17.Controls.Add(Me.Read7)
        Me.GroupBox17.Location = New System.Drawing.Point(478, 21)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox17.TabIndex = 54
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Relay 7"
        '
        'TRead7
        '
        Me.TRead7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead7.Location = New System.Drawing.Point(6, 46)
        Me.TRead7.Name = "TRead7"
        Me.TRead7.Size = New System.Drawing.Size(59, 22)
        Me.TRead7.TabIndex = 48
        Me.TRead7.Text = "0FF"
        Me.TRead7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read7
        '
        Me.Read7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read7.Location = New System.Drawing.Point(6, 21)
        Me.Read7.Name = "Read7"
        Me.Read7.Size = New System.Drawing.Size(59, 21)
        Me.Read7.TabIndex = 0
        Me.Read7.Text = "READ"
        Me.Read7.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TRead6)
        Me.GroupBox16.Controls.Add(Me.Read6)
        Me.GroupBox16.Location = New System.Drawing.Point(401, 21)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox16.TabIndex = 53
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Relay 6"
        '
        'TRead6
        '
        Me.TRead6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead6.Location = New System.Drawing.Point(6, 46)
        Me.TRead6.Name = "TRead6"
        Me.TRead6.Size = New System.Drawing.Size(59, 22)
        Me.TRead6.TabIndex = 48
        Me.TRead6.Text = "0FF"
        Me.TRead6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read6
        '
        Me.Read6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read6.Location = New System.Drawing.Point(6, 21)
        Me.Read6.Name = "Read6"
        Me.Read6.Size = New System.Drawing.Size(59, 21)
        Me.Read6.TabIndex = 0
        Me.Read6.Text = "READ"
        Me.Read6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TRead5)
        Me.GroupBox15.Controls.Add(Me.Read5)
        Me.GroupBox15.Location = New System.Drawing.Point(324, 21)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox15.TabIndex = 53
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Relay 5"
        '
        'TRead5
        '
        Me.TRead5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead5.Location = New System.Drawing.Point(6, 46)
        Me.TRead5.Name = "TRead5"
        Me.TRead5.Size = New System.Drawing.Size(59, 22)
        Me.TRead5.TabIndex = 48
        Me.TRead5.Text = "0FF"
        Me.TRead5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read5
        '
        Me.Read5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read5.Location = New System.Drawing.Point(6, 21)
        Me.Read5.Name = "Read5"
        Me.Read5.Size = New System.Drawing.Size(59, 21)
        Me.Read5.TabIndex = 0
        Me.Read5.Text = "READ"
        Me.Read5.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TRead4)
        Me.GroupBox14.Controls.Add(Me.Read4)
        Me.GroupBox14.Location = New System.Drawing.Point(247, 21)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox14.TabIndex = 53
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Relay 4"
        '
        'TRead4
        '
        Me.TRead4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead4.Location = New System.Drawing.Point(6, 46)
        Me.TRead4.Name = "TRead4"
        Me.TRead4.Size = New System.Drawing.Size(59, 22)
        Me.TRead4.TabIndex = 48
        Me.TRead4.Text = "0FF"
        Me.TRead4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read4
        '
        Me.Read4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read4.Location = New System.Drawing.Point(6, 21)
        Me.Read4.Name = "Read4"
        Me.Read4.Size = New System.Drawing.Size(59, 21)
        Me.Read4.TabIndex = 0
        Me.Read4.Text = "READ"
        Me.Read4.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TRead3)
        Me.GroupBox13.Controls.Add(Me.Read3)
        Me.GroupBox13.Location = New System.Drawing.Point(170, 21)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox13.TabIndex = 52
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Relay 3"
        '
        'TRead3
        '
        Me.TRead3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead3.Location = New System.Drawing.Point(6, 46)
        Me.TRead3.Name = "TRead3"
        Me.TRead3.Size = New System.Drawing.Size(59, 22)
        Me.TRead3.TabIndex = 48
        Me.TRead3.Text = "0FF"
        Me.TRead3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read3
        '
        Me.Read3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read3.Location = New System.Drawing.Point(6, 21)
        Me.Read3.Name = "Read3"
        Me.Read3.Size = New System.Drawing.Size(59, 21)
        Me.Read3.TabIndex = 0
        Me.Read3.Text = "READ"
        Me.Read3.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TRead2)
        Me.GroupBox12.Controls.Add(Me.Read2)
        Me.GroupBox12.Location = New System.Drawing.Point(93, 21)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox12.TabIndex = 51
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Relay 2"
        '
        'TRead2
        '
        Me.TRead2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead2.Location = New System.Drawing.Point(6, 46)
        Me.TRead2.Name = "TRead2"
        Me.TRead2.Size = New System.Drawing.Size(59, 22)
        Me.TRead2.TabIndex = 48
        Me.TRead2.Text = "0FF"
        Me.TRead2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read2
        '
        Me.Read2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read2.Location = New System.Drawing.Point(6, 21)
        Me.Read2.Name = "Read2"
        Me.Read2.Size = New System.Drawing.Size(59, 21)
        Me.Read2.TabIndex = 0
        Me.Read2.Text = "READ"
        Me.Read2.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox10)
        Me.GroupBox20.Controls.Add(Me.ReadAll8)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(632, 21)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(244, 77)
        Me.GroupBox20.TabIndex = 51
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Read the Status of All Relays at Once"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(6, 46)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(232, 22)
        Me.TextBox10.TabIndex = 49
        Me.TextBox10.Text = "000 = 00000000"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReadAll8
        '
        Me.ReadAll8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadAll8.Location = New System.Drawing.Point(6, 21)
        Me.ReadAll8.Name = "ReadAll8"
        Me.ReadAll8.Size = New System.Drawing.Size(232, 21)
        Me.ReadAll8.TabIndex = 49
        Me.ReadAll8.Text = "READ Status of all 8 Relays"
        Me.ReadAll8.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TRead1)
        Me.GroupBox19.Controls.Add(Me.Read1)
        Me.GroupBox19.Location = New System.Drawing.Point(16, 21)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(71, 77)
        Me.GroupBox19.TabIndex = 50
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Relay 1"
        '
        'TRead1
        '
        Me.TRead1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead1.Location = New System.Drawing.Point(6, 46)
        Me.TRead1.Name = "TRead1"
        Me.TRead1.Size = New System.Drawing.Size(59, 22)
        Me.TRead1.TabIndex = 48
        Me.TRead1.Text = "0FF"
        Me.TRead1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read1
        '
        Me.Read1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read1.Location = New System.Drawing.Point(6, 21)
        Me.Read1.Name = "Read1"
        Me.Read1.Size = New System.Drawing.Size(59, 21)
        Me.Read1.TabIndex = 0
        Me.Read1.Text = "READ"
        Me.Read1.UseVisualStyleBackColor = True
        '
        'btnDisplayRelayStatusMap
        '
        Me.btnDisplayRelayStatusMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplayRelayStatusMap.Location = New System.Drawing.Point(430, 345)
        Me.btnDisplayRelayStatusMap.Name = "btnDisplayRelayStatusMap"
        Me.btnDisplayRelayStatusMap.Size = New System.Drawing.Size(108, 49)
        Me.btnDisplayRelayStatusMap.TabIndex = 50
        Me.btnDisplayRelayStatusMap.Text = "Relay Status and Powerup"
        Me.btnDisplayRelayStatusMap.UseVisualStyleBackColor = True
        '
        'btnIndividualRelays
        '
        Me.btnIndividualRelays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualRelays.Location = New System.Drawing.Point(544, 345)
        Me.btnIndividualRelays.Name = "btnIndividualRelays"
        Me.btnIndividualRelays.Size = New System.Drawing.Size(108, 49)
        Me.btnIndividualRelays.TabIndex = 52
        Me.btnIndividualRelays.Text = "Controlling Individual Relays"
        Me.btnIndividualRelays.UseVisualStyleBackColor = True
        '
        'btnRelayTimers
        '
        Me.btnRelayTimers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelayTimers.Location = New System.Drawing.Point(658, 345)
        Me.btnRelayTimers.Name = "btnRelayTimers"
        Me.btnRelayTimers.Size = New System.Drawing.Size(73, 49)
        Me.btnRelayTimers.TabIndex = 55
        Me.btnRelayTimers.Text = "Relay Timers"
        Me.btnRelayTimers.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.btnManualRefresh)
        Me.GroupBox22.Controls.Add(Me.Label1)
        Me.GroupBox22.Controls.Add(Me.btnReadRefreshing)
        Me.GroupBox22.Controls.Add(Me.btnManualRefreshing)
        Me.GroupBox22.Controls.Add(Me.btnAutomaticRefeshing)
        Me.GroupBox22.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(412, 74)
        Me.GroupBox22.TabIndex = 59
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Relay Refreshing"
        '
        'btnManualRefresh
        '
        Me.btnManualRefresh.Location = New System.Drawing.Point(179, 16)
        Me.btnManualRefresh.Name = "btnManualRefresh"
        Me.btnManualRefresh.Size = New System.Drawing.Size(81, 49)
        Me.btnManualRefresh.TabIndex = 66
        Me.btnManualRefresh.Text = "Manually Refresh All Relay Banks Now"
        Me.btnManualRefresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(266, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "---"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadRefreshing
        '
        Me.btnReadRefreshing.Location = New System.Drawing.Point(266, 16)
        Me.btnReadRefreshing.Name = "btnReadRefreshing"
        Me.btnReadRefreshing.Size = New System.Drawing.Size(140, 21)
        Me.btnReadRefreshing.TabIndex = 63
        Me.btnReadRefreshing.Text = "Read Refreshing Mode"
        Me.btnReadRefreshing.UseVisualStyleBackColor = True
        '
        'btnManualRefreshing
        '
        Me.btnManualRefreshing.Location = New System.Drawing.Point(6, 16)
        Me.btnManualRefreshing.Name = "btnManualRefreshing"
        Me.btnManualRefreshing.Size = New System.Drawing.Size(81, 49)
        Me.btnManualRefreshing.TabIndex = 61
        Me.btnManualRefreshing.Text = "Turn Off Automatic Refreshing"
        Me.btnManualRefreshing.UseVisualStyleBackColor = True
        '
        'btnAutomaticRefeshing
        '
        Me.btnAutomaticRefeshing.Location = New System.Drawing.Point(92, 16)
        Me.btnAutomaticRefeshing.Name = "btnAutomaticRefeshing"
        Me.btnAutomaticRefeshing.Size = New System.Drawing.Size(81, 49)
        Me.btnAutomaticRefeshing.TabIndex = 60
        Me.btnAutomaticRefeshing.Text = "Turn On Automatic Refeshing"
        Me.btnAutomaticRefeshing.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(5, 525)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(171, 13)
        Me.LinkLabel1.TabIndex = 460
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ProXR Standard Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label8)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(7, 416)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(882, 106)
        Me.GroupBox23.TabIndex = 459
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(795, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 15)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 15)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(795, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(795, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(795, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.Location = New System.Drawing.Point(826, 3)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 475
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = True
        '
        'frmProXRStandard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 409)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDisplayRelayStatusMap)
        Me.Controls.Add(Me.btnRelayTimers)
        Me.Controls.Add(Me.btnIndividualRelays)
        Me.Name = "frmProXRStandard"
        Me.Text = "ProXR Standard Command Set"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents SetRelays As HScrollBar
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Button8 As Button
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Button7 As Button
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Button6 As Button
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Button5 As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents TRead8 As TextBox
    Friend WithEvents Read8 As Button
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents TRead7 As TextBox
    Friend WithEvents Read7 As Button
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents TRead6 As TextBox
    Friend WithEvents Read6 As Button
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents TRead5 As TextBox
    Friend WithEvents Read5 As Button
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents TRead4 As TextBox
    Friend WithEvents Read4 As Button
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents TRead3 As TextBox
    Friend WithEvents Read3 As Button
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents TRead2 As TextBox
    Friend WithEvents Read2 As Button
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents TRead1 As TextBox
    Friend WithEvents Read1 As Button
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents ReadAll8 As Button
    Friend WithEvents btnDisplayRelayStatusMap As Button
    Friend WithEvents chkSpecifiedBanks As CheckBox
    Friend WithEvents btnIndividualRelays As Button
    Friend WithEvents btnRelayTimers As Button
    Friend WithEvents SetBank As HScrollBar
    Friend WithEvents btnReverse As Button
    Friend WithEvents btnInvert As Button
    Friend WithEvents btnAllOff As Button
    Friend WithEvents btnAllOn As Button
    Friend WithEvents GroupBox22 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnReadRefreshing As Button
    Friend WithEvents btnManualRefreshing As Button
    Friend WithEvents btnAutomaticRefeshing As Button
    Friend WithEvents btnManualRefresh As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents CMD_Description As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CMD_Method As TextBox
    Friend WithEvents CMD_Transmit As TextBox
    Friend WithEvents CMD_Receive As TextBox
    Friend WithEvents MORE As Button
End Class
