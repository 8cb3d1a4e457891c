Partial Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The plainest layout of the controls the code uses: the twelve boot sequences A-L in rows
    ''' (length 0-7, then seven bytes), the settings and buttons to the right, the relay power-up
    ''' boxes below. The controls shown only from firmware version 6 start hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        LengthA = NewCell(0, 0) : ByteA1 = NewCell(0, 1) : ByteA2 = NewCell(0, 2) : ByteA3 = NewCell(0, 3) : ByteA4 = NewCell(0, 4) : ByteA5 = NewCell(0, 5) : ByteA6 = NewCell(0, 6) : ByteA7 = NewCell(0, 7)
        LengthB = NewCell(1, 0) : ByteB1 = NewCell(1, 1) : ByteB2 = NewCell(1, 2) : ByteB3 = NewCell(1, 3) : ByteB4 = NewCell(1, 4) : ByteB5 = NewCell(1, 5) : ByteB6 = NewCell(1, 6) : ByteB7 = NewCell(1, 7)
        LengthC = NewCell(2, 0) : ByteC1 = NewCell(2, 1) : ByteC2 = NewCell(2, 2) : ByteC3 = NewCell(2, 3) : ByteC4 = NewCell(2, 4) : ByteC5 = NewCell(2, 5) : ByteC6 = NewCell(2, 6) : ByteC7 = NewCell(2, 7)
        LengthD = NewCell(3, 0) : ByteD1 = NewCell(3, 1) : ByteD2 = NewCell(3, 2) : ByteD3 = NewCell(3, 3) : ByteD4 = NewCell(3, 4) : ByteD5 = NewCell(3, 5) : ByteD6 = NewCell(3, 6) : ByteD7 = NewCell(3, 7)
        LengthE = NewCell(4, 0) : ByteE1 = NewCell(4, 1) : ByteE2 = NewCell(4, 2) : ByteE3 = NewCell(4, 3) : ByteE4 = NewCell(4, 4) : ByteE5 = NewCell(4, 5) : ByteE6 = NewCell(4, 6) : ByteE7 = NewCell(4, 7)
        LengthF = NewCell(5, 0) : ByteF1 = NewCell(5, 1) : ByteF2 = NewCell(5, 2) : ByteF3 = NewCell(5, 3) : ByteF4 = NewCell(5, 4) : ByteF5 = NewCell(5, 5) : ByteF6 = NewCell(5, 6) : ByteF7 = NewCell(5, 7)
        LengthG = NewCell(6, 0) : ByteG1 = NewCell(6, 1) : ByteG2 = NewCell(6, 2) : ByteG3 = NewCell(6, 3) : ByteG4 = NewCell(6, 4) : ByteG5 = NewCell(6, 5) : ByteG6 = NewCell(6, 6) : ByteG7 = NewCell(6, 7)
        LengthH = NewCell(7, 0) : ByteH1 = NewCell(7, 1) : ByteH2 = NewCell(7, 2) : ByteH3 = NewCell(7, 3) : ByteH4 = NewCell(7, 4) : ByteH5 = NewCell(7, 5) : ByteH6 = NewCell(7, 6) : ByteH7 = NewCell(7, 7)
        LengthI = NewCell(8, 0) : ByteI1 = NewCell(8, 1) : ByteI2 = NewCell(8, 2) : ByteI3 = NewCell(8, 3) : ByteI4 = NewCell(8, 4) : ByteI5 = NewCell(8, 5) : ByteI6 = NewCell(8, 6) : ByteI7 = NewCell(8, 7)
        LengthJ = NewCell(9, 0) : ByteJ1 = NewCell(9, 1) : ByteJ2 = NewCell(9, 2) : ByteJ3 = NewCell(9, 3) : ByteJ4 = NewCell(9, 4) : ByteJ5 = NewCell(9, 5) : ByteJ6 = NewCell(9, 6) : ByteJ7 = NewCell(9, 7)
        LengthK = NewCell(10, 0) : ByteK1 = NewCell(10, 1) : ByteK2 = NewCell(10, 2) : ByteK3 = NewCell(10, 3) : ByteK4 = NewCell(10, 4) : ByteK5 = NewCell(10, 5) : ByteK6 = NewCell(10, 6) : ByteK7 = NewCell(10, 7)
        LengthL = NewCell(11, 0) : ByteL1 = NewCell(11, 1) : ByteL2 = NewCell(11, 2) : ByteL3 = NewCell(11, 3) : ByteL4 = NewCell(11, 4) : ByteL5 = NewCell(11, 5) : ByteL6 = NewCell(11, 6) : ByteL7 = NewCell(11, 7)
        Version = New TextBox With {.Location = New Point(520, 12), .Size = New Size(220, 20), .ReadOnly = True}
        Baud = NewChoice("9600", "19200", "38400", "57600", "115200", "230400")
        UI = NewChoice("Decimal", "Hexadecimal")
        PortSpeed = NewChoice("0 (default)", "1", "2", "3", "4")
        GroupBox2 = NewGroup("Baud Rate", 520, 40, 220, 48, Baud)
        GroupBox3 = NewGroup("Display", 520, 94, 220, 48, UI)
        PortSpeedLabel = NewGroup("I2C Port Speed", 520, 148, 220, 48, PortSpeed)
        LoadSettings = NewButton("Load", 520, 204, 105)
        SaveSettings = NewButton("Store", 635, 204, 105)
        FactoryReset = NewButton("Factory Defaults", 520, 238, 220)
        SoftReboot = NewButton("Soft Reboot", 520, 272, 105)
        HardReboot = NewButton("Hard Reboot", 635, 272, 105)
        BusScan = NewButton("I2C Bus Scan", 520, 306, 220)
        I2CList = New ListBox With {.Location = New Point(520, 340), .Size = New Size(220, 121)}
        Me.Controls.AddRange(New Control() {Version, GroupBox2, GroupBox3, PortSpeedLabel, LoadSettings, SaveSettings, FactoryReset, SoftReboot, HardReboot, BusScan, I2CList})
        PortSpeedLabel.Visible = False : SoftReboot.Visible = False : HardReboot.Visible = False : BusScan.Visible = False : I2CList.Visible = False
        FirmwareVersion = New Label With {.Location = New Point(10, 18), .Size = New Size(480, 16)}
        CheckBox1 = NewBox(0, 0, "Bus A IO 1")
        CheckBox2 = NewBox(0, 1, "Bus A IO 2")
        CheckBox3 = NewBox(0, 2, "Bus A IO 3")
        CheckBox4 = NewBox(0, 3, "Bus A CONTROL")
        CheckBox5 = NewBox(0, 4, "Bus A A0")
        CheckBox6 = NewBox(0, 5, "Bus A A1")
        CheckBox7 = NewBox(0, 6, "Bus A A2")
        CheckBox8 = NewBox(0, 7, "Bus A A3")
        CheckBox16 = NewBox(1, 0, "Bus B IO 1")
        CheckBox15 = NewBox(1, 1, "Bus B IO 2")
        CheckBox14 = NewBox(1, 2, "Bus B IO 3")
        CheckBox13 = NewBox(1, 3, "Bus B CONTROL")
        CheckBox12 = NewBox(1, 4, "Bus B A0")
        CheckBox11 = NewBox(1, 5, "Bus B A1")
        CheckBox10 = NewBox(1, 6, "Bus B A2")
        CheckBox9 = NewBox(1, 7, "Bus B A3")
        CheckBox20 = NewBox(2, 0, "Bus C IO 1")
        CheckBox19 = NewBox(2, 1, "Bus C IO 2")
        CheckBox18 = NewBox(2, 2, "Bus C IO 3")
        CheckBox17 = NewBox(2, 3, "Bus C CONTROL")
        StartupOptionsGroup = NewGroup("Startup Options", 12, 330, 500, 205, FirmwareVersion, CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20)
        StartupOptionsGroup.Visible = False
        Me.ClientSize = New Size(752, 545)
        Me.Text = "I2C Basic Configuration"
        Me.ResumeLayout(False)
    End Sub

    Private Function NewCell(Row As Integer, Column As Integer) As NumericUpDown
        If Column = 0 Then Me.Controls.Add(New Label With {.Text = "Sequence " & Chr(65 + Row), .Location = New Point(12, 14 + Row * 26), .AutoSize = True})
        NewCell = New NumericUpDown With {.Maximum = If(Column = 0, 7, 255), .Location = New Point(90 + Column * 52, 12 + Row * 26), .Width = 48}
        Me.Controls.Add(NewCell)
    End Function

    Private Function NewChoice(ParamArray Items() As Object) As ComboBox
        NewChoice = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(10, 18), .Width = 200}
        NewChoice.Items.AddRange(Items)
        NewChoice.SelectedIndex = 0
    End Function

    Private Function NewGroup(Text As String, X As Integer, Y As Integer, Width As Integer, Height As Integer, ParamArray Inside() As Control) As GroupBox
        NewGroup = New GroupBox With {.Text = Text, .Location = New Point(X, Y), .Size = New Size(Width, Height)}
        NewGroup.Controls.AddRange(Inside)
    End Function

    Private Function NewButton(Text As String, X As Integer, Y As Integer, Width As Integer) As Button
        Return New Button With {.Text = Text, .Location = New Point(X, Y), .Size = New Size(Width, 28)}
    End Function

    Private Function NewBox(Column As Integer, Row As Integer, Text As String) As CheckBox
        Return New CheckBox With {.Text = Text, .Location = New Point(10 + Column * 160, 38 + Row * 20), .AutoSize = True}
    End Function

End Class
