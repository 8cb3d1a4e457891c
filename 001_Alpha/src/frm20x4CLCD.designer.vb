<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm20x4CLCD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm20x4CLCD))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BacklightOff = New System.Windows.Forms.Button()
        Me.btnScrollDisplayRight = New System.Windows.Forms.Button()
        Me.BacklightOn = New System.Windows.Forms.Button()
        Me.btnSetCursorToUnderscore = New System.Windows.Forms.Button()
        Me.btnScrollDisplayLeft = New System.Windows.Forms.Button()
        Me.btnUnblankDisplay = New System.Windows.Forms.Button()
        Me.btnMoveCursorToRight = New System.Windows.Forms.Button()
        Me.btnBlankDisplay = New System.Windows.Forms.Button()
        Me.btnMoveCursorToLeft = New System.Windows.Forms.Button()
        Me.btnSetCursorToBlinkingBlock = New System.Windows.Forms.Button()
        Me.btnHomeCursor = New System.Windows.Forms.Button()
        Me.btnClearScreen = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SendText = New System.Windows.Forms.Button()
        Me.L4 = New System.Windows.Forms.Button()
        Me.L3 = New System.Windows.Forms.Button()
        Me.L2 = New System.Windows.Forms.Button()
        Me.L1 = New System.Windows.Forms.Button()
        Me.btnCursorLine4 = New System.Windows.Forms.Button()
        Me.btnCursorLine3 = New System.Windows.Forms.Button()
        Me.btnCursorLine2 = New System.Windows.Forms.Button()
        Me.btnCursorLine1 = New System.Windows.Forms.Button()
        Me.btnInitializeLcdDisplay = New System.Windows.Forms.Button()
        Me.btnSendLine4 = New System.Windows.Forms.Button()
        Me.btnSendLine3 = New System.Windows.Forms.Button()
        Me.btnSendLine2 = New System.Windows.Forms.Button()
        Me.btnSendLine1 = New System.Windows.Forms.Button()
        Me.TextBoxLine4 = New System.Windows.Forms.TextBox()
        Me.TextBoxLine3 = New System.Windows.Forms.TextBox()
        Me.TextBoxLine2 = New System.Windows.Forms.TextBox()
        Me.TextBoxLine1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.I2CPortGroup = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HardwareLCD = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.I2CPortGroup.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BacklightOff)
        Me.GroupBox2.Controls.Add(Me.btnScrollDisplayRight)
        Me.GroupBox2.Controls.Add(Me.BacklightOn)
        Me.GroupBox2.Controls.Add(Me.btnSetCursorToUnderscore)
        Me.GroupBox2.Controls.Add(Me.btnScrollDisplayLeft)
        Me.GroupBox2.Controls.Add(Me.btnUnblankDisplay)
        Me.GroupBox2.Controls.Add(Me.btnMoveCursorToRight)
        Me.GroupBox2.Controls.Add(Me.btnBlankDisplay)
        Me.GroupBox2.Controls.Add(Me.btnMoveCursorToLeft)
        Me.GroupBox2.Controls.Add(Me.btnSetCursorToBlinkingBlock)
        Me.GroupBox2.Controls.Add(Me.btnHomeCursor)
        Me.GroupBox2.Controls.Add(Me.btnClearScreen)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 272)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(752, 120)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hardware LCD Commands: Commands Built Into the Character Display"
        '
        'BacklightOff
        '
        Me.BacklightOff.Location = New System.Drawing.Point(612, 70)
        Me.BacklightOff.Name = "BacklightOff"
        Me.BacklightOff.Size = New System.Drawing.Size(110, 34)
        Me.BacklightOff.TabIndex = 676
        Me.BacklightOff.Text = "Backlight Off"
        Me.BacklightOff.UseVisualStyleBackColor = True
        '
        'btnScrollDisplayRight
        '
        Me.btnScrollDisplayRight.Location = New System.Drawing.Point(380, 70)
        Me.btnScrollDisplayRight.Name = "btnScrollDisplayRight"
        Me.btnScrollDisplayRight.Size = New System.Drawing.Size(110, 34)
        Me.btnScrollDisplayRight.TabIndex = 0
        Me.btnScrollDisplayRight.Text = "Scroll Display Right (All Lines)"
        Me.btnScrollDisplayRight.UseVisualStyleBackColor = True
        '
        'BacklightOn
        '
        Me.BacklightOn.Location = New System.Drawing.Point(612, 30)
        Me.BacklightOn.Name = "BacklightOn"
        Me.BacklightOn.Size = New System.Drawing.Size(110, 34)
        Me.BacklightOn.TabIndex = 675
        Me.BacklightOn.Text = "Backlight On"
        Me.BacklightOn.UseVisualStyleBackColor = True
        '
        'btnSetCursorToUnderscore
        '
        Me.btnSetCursorToUnderscore.Location = New System.Drawing.Point(496, 30)
        Me.btnSetCursorToUnderscore.Name = "btnSetCursorToUnderscore"
        Me.btnSetCursorToUnderscore.Size = New System.Drawing.Size(110, 34)
        Me.btnSetCursorToUnderscore.TabIndex = 0
        Me.btnSetCursorToUnderscore.Text = "Unblank Display Underscore Cursor"
        Me.btnSetCursorToUnderscore.UseVisualStyleBackColor = True
        '
        'btnScrollDisplayLeft
        '
        Me.btnScrollDisplayLeft.Location = New System.Drawing.Point(264, 70)
        Me.btnScrollDisplayLeft.Name = "btnScrollDisplayLeft"
        Me.btnScrollDisplayLeft.Size = New System.Drawing.Size(110, 34)
        Me.btnScrollDisplayLeft.TabIndex = 0
        Me.btnScrollDisplayLeft.Text = "Scroll Display Left (All Lines)"
        Me.btnScrollDisplayLeft.UseVisualStyleBackColor = True
        '
        'btnUnblankDisplay
        '
        Me.btnUnblankDisplay.Location = New System.Drawing.Point(380, 30)
        Me.btnUnblankDisplay.Name = "btnUnblankDisplay"
        Me.btnUnblankDisplay.Size = New System.Drawing.Size(110, 34)
        Me.btnUnblankDisplay.TabIndex = 0
        Me.btnUnblankDisplay.Text = "Unblank Display Turn Off Cursor"
        Me.btnUnblankDisplay.UseVisualStyleBackColor = True
        '
        'btnMoveCursorToRight
        '
        Me.btnMoveCursorToRight.Location = New System.Drawing.Point(148, 70)
        Me.btnMoveCursorToRight.Name = "btnMoveCursorToRight"
        Me.btnMoveCursorToRight.Size = New System.Drawing.Size(110, 34)
        Me.btnMoveCursorToRight.TabIndex = 0
        Me.btnMoveCursorToRight.Text = "Move Cursor to the Right"
        Me.btnMoveCursorToRight.UseVisualStyleBackColor = True
        '
        'btnBlankDisplay
        '
        Me.btnBlankDisplay.Location = New System.Drawing.Point(264, 30)
        Me.btnBlankDisplay.Name = "btnBlankDisplay"
        Me.btnBlankDisplay.Size = New System.Drawing.Size(110, 34)
        Me.btnBlankDisplay.TabIndex = 0
        Me.btnBlankDisplay.Text = "Blank Display"
        Me.btnBlankDisplay.UseVisualStyleBackColor = True
        '
        'btnMoveCursorToLeft
        '
        Me.btnMoveCursorToLeft.Location = New System.Drawing.Point(32, 70)
        Me.btnMoveCursorToLeft.Name = "btnMoveCursorToLeft"
        Me.btnMoveCursorToLeft.Size = New System.Drawing.Size(110, 34)
        Me.btnMoveCursorToLeft.TabIndex = 0
        Me.btnMoveCursorToLeft.Text = "Move Cursor to the Left"
        Me.btnMoveCursorToLeft.UseVisualStyleBackColor = True
        '
        'btnSetCursorToBlinkingBlock
        '
        Me.btnSetCursorToBlinkingBlock.Location = New System.Drawing.Point(496, 70)
        Me.btnSetCursorToBlinkingBlock.Name = "btnSetCursorToBlinkingBlock"
        Me.btnSetCursorToBlinkingBlock.Size = New System.Drawing.Size(110, 34)
        Me.btnSetCursorToBlinkingBlock.TabIndex = 0
        Me.btnSetCursorToBlinkingBlock.Text = "Unblank Display Block Cursor"
        Me.btnSetCursorToBlinkingBlock.UseVisualStyleBackColor = True
        '
        'btnHomeCursor
        '
        Me.btnHomeCursor.Location = New System.Drawing.Point(148, 30)
        Me.btnHomeCursor.Name = "btnHomeCursor"
        Me.btnHomeCursor.Size = New System.Drawing.Size(110, 34)
        Me.btnHomeCursor.TabIndex = 0
        Me.btnHomeCursor.Text = "Home Cursor"
        Me.btnHomeCursor.UseVisualStyleBackColor = True
        '
        'btnClearScreen
        '
        Me.btnClearScreen.Location = New System.Drawing.Point(32, 30)
        Me.btnClearScreen.Name = "btnClearScreen"
        Me.btnClearScreen.Size = New System.Drawing.Size(110, 34)
        Me.btnClearScreen.TabIndex = 0
        Me.btnClearScreen.Text = "Clear Screen"
        Me.btnClearScreen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SendText)
        Me.GroupBox1.Controls.Add(Me.L4)
        Me.GroupBox1.Controls.Add(Me.L3)
        Me.GroupBox1.Controls.Add(Me.L2)
        Me.GroupBox1.Controls.Add(Me.L1)
        Me.GroupBox1.Controls.Add(Me.btnCursorLine4)
        Me.GroupBox1.Controls.Add(Me.btnCursorLine3)
        Me.GroupBox1.Controls.Add(Me.btnCursorLine2)
        Me.GroupBox1.Controls.Add(Me.btnCursorLine1)
        Me.GroupBox1.Controls.Add(Me.btnInitializeLcdDisplay)
        Me.GroupBox1.Controls.Add(Me.btnSendLine4)
        Me.GroupBox1.Controls.Add(Me.btnSendLine3)
        Me.GroupBox1.Controls.Add(Me.btnSendLine2)
        Me.GroupBox1.Controls.Add(Me.btnSendLine1)
        Me.GroupBox1.Controls.Add(Me.TextBoxLine4)
        Me.GroupBox1.Controls.Add(Me.TextBoxLine3)
        Me.GroupBox1.Controls.Add(Me.TextBoxLine2)
        Me.GroupBox1.Controls.Add(Me.TextBoxLine1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(752, 202)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "20 x 4 Text To Display"
        '
        'SendText
        '
        Me.SendText.Location = New System.Drawing.Point(659, 153)
        Me.SendText.Name = "SendText"
        Me.SendText.Size = New System.Drawing.Size(75, 23)
        Me.SendText.TabIndex = 681
        Me.SendText.Text = "Send Text"
        Me.SendText.UseVisualStyleBackColor = True
        '
        'L4
        '
        Me.L4.Location = New System.Drawing.Point(0, 125)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(31, 23)
        Me.L4.TabIndex = 680
        Me.L4.Text = "L4"
        Me.L4.UseVisualStyleBackColor = True
        '
        'L3
        '
        Me.L3.Location = New System.Drawing.Point(0, 94)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(31, 23)
        Me.L3.TabIndex = 679
        Me.L3.Text = "L3"
        Me.L3.UseVisualStyleBackColor = True
        '
        'L2
        '
        Me.L2.Location = New System.Drawing.Point(0, 60)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(31, 23)
        Me.L2.TabIndex = 678
        Me.L2.Text = "L2"
        Me.L2.UseVisualStyleBackColor = True
        '
        'L1
        '
        Me.L1.Location = New System.Drawing.Point(0, 28)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(31, 23)
        Me.L1.TabIndex = 677
        Me.L1.Text = "L1"
        Me.L1.UseVisualStyleBackColor = True
        '
        'btnCursorLine4
        '
        Me.btnCursorLine4.Location = New System.Drawing.Point(454, 153)
        Me.btnCursorLine4.Name = "btnCursorLine4"
        Me.btnCursorLine4.Size = New System.Drawing.Size(84, 23)
        Me.btnCursorLine4.TabIndex = 2
        Me.btnCursorLine4.Text = "Cursor Line 4"
        Me.btnCursorLine4.UseVisualStyleBackColor = True
        '
        'btnCursorLine3
        '
        Me.btnCursorLine3.Location = New System.Drawing.Point(361, 153)
        Me.btnCursorLine3.Name = "btnCursorLine3"
        Me.btnCursorLine3.Size = New System.Drawing.Size(87, 23)
        Me.btnCursorLine3.TabIndex = 2
        Me.btnCursorLine3.Text = "Cursor Line 3"
        Me.btnCursorLine3.UseVisualStyleBackColor = True
        '
        'btnCursorLine2
        '
        Me.btnCursorLine2.Location = New System.Drawing.Point(272, 153)
        Me.btnCursorLine2.Name = "btnCursorLine2"
        Me.btnCursorLine2.Size = New System.Drawing.Size(83, 23)
        Me.btnCursorLine2.TabIndex = 2
        Me.btnCursorLine2.Text = "Cursor Line 2"
        Me.btnCursorLine2.UseVisualStyleBackColor = True
        '
        'btnCursorLine1
        '
        Me.btnCursorLine1.Location = New System.Drawing.Point(182, 153)
        Me.btnCursorLine1.Name = "btnCursorLine1"
        Me.btnCursorLine1.Size = New System.Drawing.Size(82, 23)
        Me.btnCursorLine1.TabIndex = 2
        Me.btnCursorLine1.Text = "Cursor Line 1"
        Me.btnCursorLine1.UseVisualStyleBackColor = True
        '
        'btnInitializeLcdDisplay
        '
        Me.btnInitializeLcdDisplay.Location = New System.Drawing.Point(29, 153)
        Me.btnInitializeLcdDisplay.Name = "btnInitializeLcdDisplay"
        Me.btnInitializeLcdDisplay.Size = New System.Drawing.Size(147, 23)
        Me.btnInitializeLcdDisplay.TabIndex = 2
        Me.btnInitializeLcdDisplay.Text = "Initialize LCD Display"
        Me.btnInitializeLcdDisplay.UseVisualStyleBackColor = True
        '
        'btnSendLine4
        '
        Me.btnSendLine4.Location = New System.Drawing.Point(659, 124)
        Me.btnSendLine4.Name = "btnSendLine4"
        Me.btnSendLine4.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLine4.TabIndex = 1
        Me.btnSendLine4.Text = "Send Line 4"
        Me.btnSendLine4.UseVisualStyleBackColor = True
        '
        'btnSendLine3
        '
        Me.btnSendLine3.Location = New System.Drawing.Point(659, 92)
        Me.btnSendLine3.Name = "btnSendLine3"
        Me.btnSendLine3.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLine3.TabIndex = 1
        Me.btnSendLine3.Text = "Send Line 3"
        Me.btnSendLine3.UseVisualStyleBackColor = True
        '
        'btnSendLine2
        '
        Me.btnSendLine2.Location = New System.Drawing.Point(659, 60)
        Me.btnSendLine2.Name = "btnSendLine2"
        Me.btnSendLine2.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLine2.TabIndex = 1
        Me.btnSendLine2.Text = "Send Line 2"
        Me.btnSendLine2.UseVisualStyleBackColor = True
        '
        'btnSendLine1
        '
        Me.btnSendLine1.Location = New System.Drawing.Point(659, 28)
        Me.btnSendLine1.Name = "btnSendLine1"
        Me.btnSendLine1.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLine1.TabIndex = 1
        Me.btnSendLine1.Text = "Send Line 1"
        Me.btnSendLine1.UseVisualStyleBackColor = True
        '
        'TextBoxLine4
        '
        Me.TextBoxLine4.Font = New System.Drawing.Font("Courier New", 15.75!)
        Me.TextBoxLine4.Location = New System.Drawing.Point(29, 121)
        Me.TextBoxLine4.Name = "TextBoxLine4"
        Me.TextBoxLine4.Size = New System.Drawing.Size(613, 31)
        Me.TextBoxLine4.TabIndex = 0
        Me.TextBoxLine4.Text = " Est. October 1995"
        '
        'TextBoxLine3
        '
        Me.TextBoxLine3.Font = New System.Drawing.Font("Courier New", 15.75!)
        Me.TextBoxLine3.Location = New System.Drawing.Point(29, 89)
        Me.TextBoxLine3.Name = "TextBoxLine3"
        Me.TextBoxLine3.Size = New System.Drawing.Size(613, 31)
        Me.TextBoxLine3.TabIndex = 0
        Me.TextBoxLine3.Text = "   https://lcd.example"
        '
        'TextBoxLine2
        '
        Me.TextBoxLine2.Font = New System.Drawing.Font("Courier New", 15.75!)
        Me.TextBoxLine2.Location = New System.Drawing.Point(29, 57)
        Me.TextBoxLine2.Name = "TextBoxLine2"
        Me.TextBoxLine2.Size = New System.Drawing.Size(613, 31)
        Me.TextBoxLine2.TabIndex = 0
        Me.TextBoxLine2.Text = "       Company   "
        '
        'TextBoxLine1
        '
        Me.TextBoxLine1.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLine1.Location = New System.Drawing.Point(29, 25)
        Me.TextBoxLine1.Name = "TextBoxLine1"
        Me.TextBoxLine1.Size = New System.Drawing.Size(613, 31)
        Me.TextBoxLine1.TabIndex = 0
        Me.TextBoxLine1.Text = "  Example Hardware "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(642, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 672
        Me.Label3.Text = "Address (Hex)"
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Hexadecimal = True
        Me.Address.Location = New System.Drawing.Point(580, 30)
        Me.Address.Maximum = New Decimal(New Integer() {39, 0, 0, 0})
        Me.Address.Minimum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(56, 26)
        Me.Address.TabIndex = 671
        Me.Address.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'I2CPortGroup
        '
        Me.I2CPortGroup.Controls.Add(Me.Label1)
        Me.I2CPortGroup.Controls.Add(Me.HardwareLCD)
        Me.I2CPortGroup.Controls.Add(Me.GroupBox7)
        Me.I2CPortGroup.Controls.Add(Me.Port)
        Me.I2CPortGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CPortGroup.Location = New System.Drawing.Point(12, 9)
        Me.I2CPortGroup.Name = "I2CPortGroup"
        Me.I2CPortGroup.Size = New System.Drawing.Size(339, 53)
        Me.I2CPortGroup.TabIndex = 678
        Me.I2CPortGroup.TabStop = False
        Me.I2CPortGroup.Text = "I2C Port"
        Me.I2CPortGroup.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(163, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 13)
        Me.Label1.TabIndex = 679
        Me.Label1.Text = "Requires Firmware V1.2 or Later"
        '
        'HardwareLCD
        '
        Me.HardwareLCD.AutoSize = True
        Me.HardwareLCD.Enabled = False
        Me.HardwareLCD.Location = New System.Drawing.Point(148, 12)
        Me.HardwareLCD.Name = "HardwareLCD"
        Me.HardwareLCD.Size = New System.Drawing.Size(173, 20)
        Me.HardwareLCD.TabIndex = 488
        Me.HardwareLCD.Text = "Hardware LCD Driver"
        Me.HardwareLCD.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox7.TabIndex = 487
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        '
        'Port
        '
        Me.Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port.Location = New System.Drawing.Point(9, 21)
        Me.Port.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Port.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(108, 20)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Port.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frm20x4CLCD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(778, 403)
        Me.Controls.Add(Me.I2CPortGroup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm20x4CLCD"
        Me.Text = "20 x 4 Character LCD Display Driver"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.I2CPortGroup.ResumeLayout(False)
        Me.I2CPortGroup.PerformLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnScrollDisplayRight As Button
    Friend WithEvents btnSetCursorToUnderscore As Button
    Friend WithEvents btnScrollDisplayLeft As Button
    Friend WithEvents btnUnblankDisplay As Button
    Friend WithEvents btnMoveCursorToRight As Button
    Friend WithEvents btnBlankDisplay As Button
    Friend WithEvents btnMoveCursorToLeft As Button
    Friend WithEvents btnSetCursorToBlinkingBlock As Button
    Friend WithEvents btnHomeCursor As Button
    Friend WithEvents btnClearScreen As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnCursorLine4 As Button
    Friend WithEvents btnCursorLine3 As Button
    Friend WithEvents btnCursorLine2 As Button
    Friend WithEvents btnCursorLine1 As Button
    Friend WithEvents btnInitializeLcdDisplay As Button
    Friend WithEvents btnSendLine4 As Button
    Friend WithEvents btnSendLine3 As Button
    Friend WithEvents btnSendLine2 As Button
    Friend WithEvents btnSendLine1 As Button
    Friend WithEvents TextBoxLine4 As TextBox
    Friend WithEvents TextBoxLine3 As TextBox
    Friend WithEvents TextBoxLine2 As TextBox
    Friend WithEvents TextBoxLine1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Address As NumericUpDown
    Friend WithEvents BacklightOn As Button
    Friend WithEvents BacklightOff As Button
    Friend WithEvents L1 As Button
    Friend WithEvents L2 As Button
    Friend WithEvents L4 As Button
    Friend WithEvents L3 As Button
    Friend WithEvents SendText As Button
    Friend WithEvents I2CPortGroup As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Port As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents HardwareLCD As CheckBox
End Class
