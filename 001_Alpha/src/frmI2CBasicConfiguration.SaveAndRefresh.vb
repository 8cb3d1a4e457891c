' Lets the user edit a device's settings and write them to it over the NCDComponent1 connection,
' and offers a bus scan and soft, hard and factory resets. SaveDeviceSettings is the core: it
' reads twelve groups of numeric fields (A to L), three list selections and twenty checkboxes, and
' sends them as five packets. Each packet is followed by a one-byte read before the next one goes
' out. RefreshUI switches the 96 numeric fields between decimal and hexadecimal display according
' to the UI list, and the UI list's position is itself one of the saved values. The factory reset
' changes three controls and then reuses the same save path.
Partial Public Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''Load, Save, And  Refresh Commands''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub SaveDeviceSettings()
        ' The whole form is disabled so no other button can start a second exchange on the same
        ' connection while the five write-and-read pairs are running.
        Me.Enabled = False
        ' Four groups (A to D) go out here, each as a length field followed by seven byte fields,
        ' so each packet carries 4 × 8 = 32 values after its three leading bytes.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 0, LengthA.Value, ByteA1.Value, ByteA2.Value, ByteA3.Value, ByteA4.Value, ByteA5.Value, ByteA6.Value, ByteA7.Value, LengthB.Value, ByteB1.Value, ByteB2.Value, ByteB3.Value, ByteB4.Value, ByteB5.Value, ByteB6.Value, ByteB7.Value, LengthC.Value, ByteC1.Value, ByteC2.Value, ByteC3.Value, ByteC4.Value, ByteC5.Value, ByteC6.Value, ByteC7.Value, LengthD.Value, ByteD1.Value, ByteD2.Value, ByteD3.Value, ByteD4.Value, ByteD5.Value, ByteD6.Value, ByteD7.Value})
        ' A one-byte reply is read after every write, before the next write is sent, so each
        ' packet is paired with its own reply and not left in the buffer for a later read.
        Dim FirstResponse As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Groups E to H use the same 32-value layout, and the third byte moves from 0 to 32. That
        ' step equals the number of values in the previous packet.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 32, LengthE.Value, ByteE1.Value, ByteE2.Value, ByteE3.Value, ByteE4.Value, ByteE5.Value, ByteE6.Value, ByteE7.Value, LengthF.Value, ByteF1.Value, ByteF2.Value, ByteF3.Value, ByteF4.Value, ByteF5.Value, ByteF6.Value, ByteF7.Value, LengthG.Value, ByteG1.Value, ByteG2.Value, ByteG3.Value, ByteG4.Value, ByteG5.Value, ByteG6.Value, ByteG7.Value, LengthH.Value, ByteH1.Value, ByteH2.Value, ByteH3.Value, ByteH4.Value, ByteH5.Value, ByteH6.Value, ByteH7.Value})
        Dim SecondResponse As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 64, LengthI.Value, ByteI1.Value, ByteI2.Value, ByteI3.Value, ByteI4.Value, ByteI5.Value, ByteI6.Value, ByteI7.Value, LengthJ.Value, ByteJ1.Value, ByteJ2.Value, ByteJ3.Value, ByteJ4.Value, ByteJ5.Value, ByteJ6.Value, ByteJ7.Value, LengthK.Value, ByteK1.Value, ByteK2.Value, ByteK3.Value, ByteK4.Value, ByteK5.Value, ByteK6.Value, ByteK7.Value, LengthL.Value, ByteL1.Value, ByteL2.Value, ByteL3.Value, ByteL4.Value, ByteL5.Value, ByteL6.Value, ByteL7.Value})
        Dim ThirdResponse As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' List positions are sent rather than the shown text, so reordering the items in Baud, UI
        ' or PortSpeed changes the values written to the device.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 240, Baud.SelectedIndex, UI.SelectedIndex, PortSpeed.SelectedIndex})
        Dim FourthResponse As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Three bit masks are built from the checkboxes. Each checked box adds its power of two,
        ' so every box owns exactly one bit.
        Dim Relay1 As Integer = 0
        Dim Relay2 As Integer = 0
        Dim Relay3 As Integer = 0
        ' CheckBox1 to CheckBox8 fill bits 0 to 7 of Relay1 in order. For example, if only boxes 1
        ' and 3 are checked, Relay1 = 1 + 4 = 5.
        If CheckBox1.Checked = True Then Relay1 = Relay1 + 1
        If CheckBox2.Checked = True Then Relay1 = Relay1 + 2
        If CheckBox3.Checked = True Then Relay1 = Relay1 + 4
        If CheckBox4.Checked = True Then Relay1 = Relay1 + 8
        If CheckBox5.Checked = True Then Relay1 = Relay1 + 16
        If CheckBox6.Checked = True Then Relay1 = Relay1 + 32
        If CheckBox7.Checked = True Then Relay1 = Relay1 + 64
        If CheckBox8.Checked = True Then Relay1 = Relay1 + 128
        ' Relay2 is filled in reverse order: CheckBox16 is bit 0 and CheckBox9 is bit 7. With only
        ' boxes 16 and 9 checked, Relay2 = 1 + 128 = 129.
        If CheckBox16.Checked = True Then Relay2 = Relay2 + 1
        If CheckBox15.Checked = True Then Relay2 = Relay2 + 2
        If CheckBox14.Checked = True Then Relay2 = Relay2 + 4
        If CheckBox13.Checked = True Then Relay2 = Relay2 + 8
        If CheckBox12.Checked = True Then Relay2 = Relay2 + 16
        If CheckBox11.Checked = True Then Relay2 = Relay2 + 32
        If CheckBox10.Checked = True Then Relay2 = Relay2 + 64
        If CheckBox9.Checked = True Then Relay2 = Relay2 + 128
        ' Only four boxes feed Relay3, again in reverse (CheckBox20 is bit 0, CheckBox17 is bit
        ' 3), so Relay3 stays within 0 to 15.
        If CheckBox20.Checked = True Then Relay3 = Relay3 + 1
        If CheckBox19.Checked = True Then Relay3 = Relay3 + 2
        If CheckBox18.Checked = True Then Relay3 = Relay3 + 4
        If CheckBox17.Checked = True Then Relay3 = Relay3 + 8
        ' The three masks travel in one short packet, which is sent last after the numeric fields
        ' and list selections.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 208, Relay1, Relay2, Relay3})
        Dim FifthResponse As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' The form is re-enabled only after the fifth reply has been read.
        Me.Enabled = True
    End Sub
    Private Sub LoadSettings_Click(sender As Object, e As EventArgs) Handles LoadSettings.Click
        ' Loading is handed entirely to LoadDeviceSettings.
        LoadDeviceSettings()
    End Sub
    Private Sub SaveSettings_Click(sender As Object, e As EventArgs) Handles SaveSettings.Click
        ' The button and FactoryReset_Click share this one save routine.
        SaveDeviceSettings()
    End Sub
    Private Sub UI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UI.SelectedIndexChanged
        ' Changing the display mode reformats the fields at once. It does not write to the device
        ' until Save is pressed.
        RefreshUI()
    End Sub
    ''' <summary>
    ''' Position 0 of the UI list means decimal display and position 1 means hexadecimal. Any other
    ''' position, including no selection, leaves every field as it was. Only the display format
    ''' changes; the numbers later sent by SaveDeviceSettings are not changed.
    ''' </summary>
    Public Sub RefreshUI()
        ' All 96 fields, the length and seven bytes of each group A to L, are set together so that
        ' no group is left in a different format.
        If UI.SelectedIndex = 0 Then
            LengthA.Hexadecimal = False
            ByteA1.Hexadecimal = False
            ByteA2.Hexadecimal = False
            ByteA3.Hexadecimal = False
            ByteA4.Hexadecimal = False
            ByteA5.Hexadecimal = False
            ByteA6.Hexadecimal = False
            ByteA7.Hexadecimal = False
            LengthB.Hexadecimal = False
            ByteB1.Hexadecimal = False
            ByteB2.Hexadecimal = False
            ByteB3.Hexadecimal = False
            ByteB4.Hexadecimal = False
            ByteB5.Hexadecimal = False
            ByteB6.Hexadecimal = False
            ByteB7.Hexadecimal = False
            LengthC.Hexadecimal = False
            ByteC1.Hexadecimal = False
            ByteC2.Hexadecimal = False
            ByteC3.Hexadecimal = False
            ByteC4.Hexadecimal = False
            ByteC5.Hexadecimal = False
            ByteC6.Hexadecimal = False
            ByteC7.Hexadecimal = False
            LengthD.Hexadecimal = False
            ByteD1.Hexadecimal = False
            ByteD2.Hexadecimal = False
            ByteD3.Hexadecimal = False
            ByteD4.Hexadecimal = False
            ByteD5.Hexadecimal = False
            ByteD6.Hexadecimal = False
            ByteD7.Hexadecimal = False
            LengthE.Hexadecimal = False
            ByteE1.Hexadecimal = False
            ByteE2.Hexadecimal = False
            ByteE3.Hexadecimal = False
            ByteE4.Hexadecimal = False
            ByteE5.Hexadecimal = False
            ByteE6.Hexadecimal = False
            ByteE7.Hexadecimal = False
            LengthF.Hexadecimal = False
            ByteF1.Hexadecimal = False
            ByteF2.Hexadecimal = False
            ByteF3.Hexadecimal = False
            ByteF4.Hexadecimal = False
            ByteF5.Hexadecimal = False
            ByteF6.Hexadecimal = False
            ByteF7.Hexadecimal = False
            LengthG.Hexadecimal = False
            ByteG1.Hexadecimal = False
            ByteG2.Hexadecimal = False
            ByteG3.Hexadecimal = False
            ByteG4.Hexadecimal = False
            ByteG5.Hexadecimal = False
            ByteG6.Hexadecimal = False
            ByteG7.Hexadecimal = False
            LengthH.Hexadecimal = False
            ByteH1.Hexadecimal = False
            ByteH2.Hexadecimal = False
            ByteH3.Hexadecimal = False
            ByteH4.Hexadecimal = False
            ByteH5.Hexadecimal = False
            ByteH6.Hexadecimal = False
            ByteH7.Hexadecimal = False
            LengthI.Hexadecimal = False
            ByteI1.Hexadecimal = False
            ByteI2.Hexadecimal = False
            ByteI3.Hexadecimal = False
            ByteI4.Hexadecimal = False
            ByteI5.Hexadecimal = False
            ByteI6.Hexadecimal = False
            ByteI7.Hexadecimal = False
            LengthJ.Hexadecimal = False
            ByteJ1.Hexadecimal = False
            ByteJ2.Hexadecimal = False
            ByteJ3.Hexadecimal = False
            ByteJ4.Hexadecimal = False
            ByteJ5.Hexadecimal = False
            ByteJ6.Hexadecimal = False
            ByteJ7.Hexadecimal = False
            LengthK.Hexadecimal = False
            ByteK1.Hexadecimal = False
            ByteK2.Hexadecimal = False
            ByteK3.Hexadecimal = False
            ByteK4.Hexadecimal = False
            ByteK5.Hexadecimal = False
            ByteK6.Hexadecimal = False
            ByteK7.Hexadecimal = False
            LengthL.Hexadecimal = False
            ByteL1.Hexadecimal = False
            ByteL2.Hexadecimal = False
            ByteL3.Hexadecimal = False
            ByteL4.Hexadecimal = False
            ByteL5.Hexadecimal = False
            ByteL6.Hexadecimal = False
            ByteL7.Hexadecimal = False
        End If
        ' This mirrors the block above for hexadecimal display, and it covers the same 96 fields.
        If UI.SelectedIndex = 1 Then
            LengthA.Hexadecimal = True
            ByteA1.Hexadecimal = True
            ByteA2.Hexadecimal = True
            ByteA3.Hexadecimal = True
            ByteA4.Hexadecimal = True
            ByteA5.Hexadecimal = True
            ByteA6.Hexadecimal = True
            ByteA7.Hexadecimal = True
            LengthB.Hexadecimal = True
            ByteB1.Hexadecimal = True
            ByteB2.Hexadecimal = True
            ByteB3.Hexadecimal = True
            ByteB4.Hexadecimal = True
            ByteB5.Hexadecimal = True
            ByteB6.Hexadecimal = True
            ByteB7.Hexadecimal = True
            LengthC.Hexadecimal = True
            ByteC1.Hexadecimal = True
            ByteC2.Hexadecimal = True
            ByteC3.Hexadecimal = True
            ByteC4.Hexadecimal = True
            ByteC5.Hexadecimal = True
            ByteC6.Hexadecimal = True
            ByteC7.Hexadecimal = True
            LengthD.Hexadecimal = True
            ByteD1.Hexadecimal = True
            ByteD2.Hexadecimal = True
            ByteD3.Hexadecimal = True
            ByteD4.Hexadecimal = True
            ByteD5.Hexadecimal = True
            ByteD6.Hexadecimal = True
            ByteD7.Hexadecimal = True
            LengthE.Hexadecimal = True
            ByteE1.Hexadecimal = True
            ByteE2.Hexadecimal = True
            ByteE3.Hexadecimal = True
            ByteE4.Hexadecimal = True
            ByteE5.Hexadecimal = True
            ByteE6.Hexadecimal = True
            ByteE7.Hexadecimal = True
            LengthF.Hexadecimal = True
            ByteF1.Hexadecimal = True
            ByteF2.Hexadecimal = True
            ByteF3.Hexadecimal = True
            ByteF4.Hexadecimal = True
            ByteF5.Hexadecimal = True
            ByteF6.Hexadecimal = True
            ByteF7.Hexadecimal = True
            LengthG.Hexadecimal = True
            ByteG1.Hexadecimal = True
            ByteG2.Hexadecimal = True
            ByteG3.Hexadecimal = True
            ByteG4.Hexadecimal = True
            ByteG5.Hexadecimal = True
            ByteG6.Hexadecimal = True
            ByteG7.Hexadecimal = True
            LengthH.Hexadecimal = True
            ByteH1.Hexadecimal = True
            ByteH2.Hexadecimal = True
            ByteH3.Hexadecimal = True
            ByteH4.Hexadecimal = True
            ByteH5.Hexadecimal = True
            ByteH6.Hexadecimal = True
            ByteH7.Hexadecimal = True
            LengthI.Hexadecimal = True
            ByteI1.Hexadecimal = True
            ByteI2.Hexadecimal = True
            ByteI3.Hexadecimal = True
            ByteI4.Hexadecimal = True
            ByteI5.Hexadecimal = True
            ByteI6.Hexadecimal = True
            ByteI7.Hexadecimal = True
            LengthJ.Hexadecimal = True
            ByteJ1.Hexadecimal = True
            ByteJ2.Hexadecimal = True
            ByteJ3.Hexadecimal = True
            ByteJ4.Hexadecimal = True
            ByteJ5.Hexadecimal = True
            ByteJ6.Hexadecimal = True
            ByteJ7.Hexadecimal = True
            LengthK.Hexadecimal = True
            ByteK1.Hexadecimal = True
            ByteK2.Hexadecimal = True
            ByteK3.Hexadecimal = True
            ByteK4.Hexadecimal = True
            ByteK5.Hexadecimal = True
            ByteK6.Hexadecimal = True
            ByteK7.Hexadecimal = True
            LengthL.Hexadecimal = True
            ByteL1.Hexadecimal = True
            ByteL2.Hexadecimal = True
            ByteL3.Hexadecimal = True
            ByteL4.Hexadecimal = True
            ByteL5.Hexadecimal = True
            ByteL6.Hexadecimal = True
            ByteL7.Hexadecimal = True
        End If
    End Sub
    Private Sub BusScan_Click(sender As Object, e As EventArgs) Handles BusScan.Click
        ' The button is disabled while the scan runs so that a second scan cannot start on top of
        ' the first.
        BusScan.Enabled = False
        ' The scan returns one byte per entry, or Nothing.
        Dim Data() As Byte = NCDLib.I2CBasic.Scan(NCDComponent1)
        ' When the scan returns Nothing, the list keeps its previous entries. An empty array still
        ' clears the list and leaves it empty.
        If Not Data Is Nothing Then
            I2CList.Items.Clear()
            For Each byt As Byte In Data
                ' Each found value is added as its hexadecimal string with a leading "  &H", in
                ' the order the scan returned them.
                I2CList.Items.Add("  &H" & NCDLib.Math.DecToHexString(byt))
            Next
        End If
        BusScan.Enabled = True
    End Sub
    Private Sub SoftReboot_Click(sender As Object, e As EventArgs) Handles SoftReboot.Click
        ' The reset commands go straight to the library. Unlike saving and scanning, they do not
        ' disable any control.
        NCDLib.I2CBasic.SoftReset(NCDComponent1)
    End Sub
    Private Sub HardReboot_Click(sender As Object, e As EventArgs) Handles HardReboot.Click
        NCDLib.I2CBasic.HardReset(NCDComponent1)
    End Sub
    Private Sub FactoryReset_Click(sender As Object, e As EventArgs) Handles FactoryReset.Click
        ' Only three controls are changed here. Every other field and checkbox is saved exactly as
        ' it is currently shown.
        Baud.SelectedIndex = 4
        PortSpeed.SelectedIndex = 0
        ' CheckBox19 adds 2 to Relay3 when saved. Checking it does not clear any other checkbox.
        CheckBox19.Checked = True
        ' The reset values reach the device through the normal five-packet save, so the same
        ' write-then-read order applies.
        SaveDeviceSettings()
    End Sub
End Class
