' Reads the I2C adapter's stored settings and shows them in this form's controls.
' LoadDeviceSettings disables the form, reads the firmware version to decide whether the version 6
' controls are shown, and then runs five request/reply exchanges over NCDComponent1. Each exchange
' writes a four-byte request beginning &HFE, &H34 and immediately reads a fixed-length reply.
' Three 32-byte replies fill twelve groups of a length and seven bytes, a six-byte reply sets the
' baud, UI, port speed and release version, and an eight-byte reply sets the startup checkboxes
' from bit masks. A reply that comes back as Nothing is skipped, leaving those controls as they
' were.
Imports NCDEnterprise
Imports System.IO.Ports
Imports NCDLib

Partial Public Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Depends on NCDComponent1 and UsingAPI already being set. Every request must be followed by
    ''' its read before the next request is sent, because each read takes the reply to the write
    ''' just before it.
    ''' </summary>
    Public Sub LoadDeviceSettings()


        ' Blocks user input while the exchanges run. It is set back only at the end, after all
        ' five exchanges, including any whose reply was Nothing.
        Enabled = False

        ' The version is kept in DeviceVersion so the port speed step further down can test it
        ' again.
        DeviceVersion = NCDLib.I2CBasic.GetVersion(NCDComponent1)
        Version.Text = "Firmware Version " & DeviceVersion.ToString
        ' The controls are only ever made visible here, never hidden. On a version below 6 they
        ' keep whatever visibility they already had.
        If DeviceVersion >= 6 Then
            ' Bus Scan function supported in Version 6 of the firmware
            BusScan.Visible = True
            I2CList.Visible = True
            PortSpeedLabel.Visible = True
            HardReboot.Visible = True
            SoftReboot.Visible = True
        End If

        ' In each of the five requests, the fourth byte is one less than the number of bytes read
        ' right after it. Here &H1F pairs with a 32-byte read.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H34, &H0, &H1F})

        ' The 32 bytes form four 8-byte records, each a length byte followed by seven value bytes.
        ' For example, A(8) feeds LengthB and A(9) through A(15) feed ByteB1 through ByteB7.
        Dim A() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If A IsNot Nothing Then

            ' Lengths are given bounds 0 to 7, matching the seven value controls in each group.
            LengthA.Value = NCDLib.Safe.Limit_Value(A(0), 0, 7)
            ' The value bytes are given the full byte range, 0 to 255.
            ByteA1.Value = NCDLib.Safe.Limit_Value(A(1), 0, 255)
            ByteA2.Value = NCDLib.Safe.Limit_Value(A(2), 0, 255)
            ByteA3.Value = NCDLib.Safe.Limit_Value(A(3), 0, 255)
            ByteA4.Value = NCDLib.Safe.Limit_Value(A(4), 0, 255)
            ByteA5.Value = NCDLib.Safe.Limit_Value(A(5), 0, 255)
            ByteA6.Value = NCDLib.Safe.Limit_Value(A(6), 0, 255)
            ByteA7.Value = NCDLib.Safe.Limit_Value(A(7), 0, 255)

            LengthB.Value = NCDLib.Safe.Limit_Value(A(8), 0, 7)
            ByteB1.Value = NCDLib.Safe.Limit_Value(A(9), 0, 255)
            ByteB2.Value = NCDLib.Safe.Limit_Value(A(10), 0, 255)
            ByteB3.Value = NCDLib.Safe.Limit_Value(A(11), 0, 255)
            ByteB4.Value = NCDLib.Safe.Limit_Value(A(12), 0, 255)
            ByteB5.Value = NCDLib.Safe.Limit_Value(A(13), 0, 255)
            ByteB6.Value = NCDLib.Safe.Limit_Value(A(14), 0, 255)
            ByteB7.Value = NCDLib.Safe.Limit_Value(A(15), 0, 255)

            LengthC.Value = NCDLib.Safe.Limit_Value(A(16), 0, 7)
            ByteC1.Value = NCDLib.Safe.Limit_Value(A(17), 0, 255)
            ByteC2.Value = NCDLib.Safe.Limit_Value(A(18), 0, 255)
            ByteC3.Value = NCDLib.Safe.Limit_Value(A(19), 0, 255)
            ByteC4.Value = NCDLib.Safe.Limit_Value(A(20), 0, 255)
            ByteC5.Value = NCDLib.Safe.Limit_Value(A(21), 0, 255)
            ByteC6.Value = NCDLib.Safe.Limit_Value(A(22), 0, 255)
            ByteC7.Value = NCDLib.Safe.Limit_Value(A(23), 0, 255)

            LengthD.Value = NCDLib.Safe.Limit_Value(A(24), 0, 7)
            ByteD1.Value = NCDLib.Safe.Limit_Value(A(25), 0, 255)
            ByteD2.Value = NCDLib.Safe.Limit_Value(A(26), 0, 255)
            ByteD3.Value = NCDLib.Safe.Limit_Value(A(27), 0, 255)
            ByteD4.Value = NCDLib.Safe.Limit_Value(A(28), 0, 255)
            ByteD5.Value = NCDLib.Safe.Limit_Value(A(29), 0, 255)
            ByteD6.Value = NCDLib.Safe.Limit_Value(A(30), 0, 255)
            ByteD7.Value = NCDLib.Safe.Limit_Value(A(31), 0, 255)

        End If

        ' The second block differs from the first only in its third request byte, &H20 instead of
        ' &H00. Its four records fill groups E to H.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H34, &H20, &H1F})

        Dim B() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If B IsNot Nothing Then

            LengthE.Value = NCDLib.Safe.Limit_Value(B(0), 0, 7)
            ByteE1.Value = NCDLib.Safe.Limit_Value(B(1), 0, 255)
            ByteE2.Value = NCDLib.Safe.Limit_Value(B(2), 0, 255)
            ByteE3.Value = NCDLib.Safe.Limit_Value(B(3), 0, 255)
            ByteE4.Value = NCDLib.Safe.Limit_Value(B(4), 0, 255)
            ByteE5.Value = NCDLib.Safe.Limit_Value(B(5), 0, 255)
            ByteE6.Value = NCDLib.Safe.Limit_Value(B(6), 0, 255)
            ByteE7.Value = NCDLib.Safe.Limit_Value(B(7), 0, 255)

            LengthF.Value = NCDLib.Safe.Limit_Value(B(8), 0, 7)
            ByteF1.Value = NCDLib.Safe.Limit_Value(B(9), 0, 255)
            ByteF2.Value = NCDLib.Safe.Limit_Value(B(10), 0, 255)
            ByteF3.Value = NCDLib.Safe.Limit_Value(B(11), 0, 255)
            ByteF4.Value = NCDLib.Safe.Limit_Value(B(12), 0, 255)
            ByteF5.Value = NCDLib.Safe.Limit_Value(B(13), 0, 255)
            ByteF6.Value = NCDLib.Safe.Limit_Value(B(14), 0, 255)
            ByteF7.Value = NCDLib.Safe.Limit_Value(B(15), 0, 255)

            LengthG.Value = NCDLib.Safe.Limit_Value(B(16), 0, 7)
            ByteG1.Value = NCDLib.Safe.Limit_Value(B(17), 0, 255)
            ByteG2.Value = NCDLib.Safe.Limit_Value(B(18), 0, 255)
            ByteG3.Value = NCDLib.Safe.Limit_Value(B(19), 0, 255)
            ByteG4.Value = NCDLib.Safe.Limit_Value(B(20), 0, 255)
            ByteG5.Value = NCDLib.Safe.Limit_Value(B(21), 0, 255)
            ByteG6.Value = NCDLib.Safe.Limit_Value(B(22), 0, 255)
            ByteG7.Value = NCDLib.Safe.Limit_Value(B(23), 0, 255)

            LengthH.Value = NCDLib.Safe.Limit_Value(B(24), 0, 7)
            ByteH1.Value = NCDLib.Safe.Limit_Value(B(25), 0, 255)
            ByteH2.Value = NCDLib.Safe.Limit_Value(B(26), 0, 255)
            ByteH3.Value = NCDLib.Safe.Limit_Value(B(27), 0, 255)
            ByteH4.Value = NCDLib.Safe.Limit_Value(B(28), 0, 255)
            ByteH5.Value = NCDLib.Safe.Limit_Value(B(29), 0, 255)
            ByteH6.Value = NCDLib.Safe.Limit_Value(B(30), 0, 255)
            ByteH7.Value = NCDLib.Safe.Limit_Value(B(31), 0, 255)

        End If

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H34, &H40, &H1F})

        Dim C() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If C IsNot Nothing Then

            LengthI.Value = NCDLib.Safe.Limit_Value(C(0), 0, 7)
            ByteI1.Value = NCDLib.Safe.Limit_Value(C(1), 0, 255)
            ByteI2.Value = NCDLib.Safe.Limit_Value(C(2), 0, 255)
            ByteI3.Value = NCDLib.Safe.Limit_Value(C(3), 0, 255)
            ByteI4.Value = NCDLib.Safe.Limit_Value(C(4), 0, 255)
            ByteI5.Value = NCDLib.Safe.Limit_Value(C(5), 0, 255)
            ByteI6.Value = NCDLib.Safe.Limit_Value(C(6), 0, 255)
            ByteI7.Value = NCDLib.Safe.Limit_Value(C(7), 0, 255)

            LengthJ.Value = NCDLib.Safe.Limit_Value(C(8), 0, 7)
            ByteJ1.Value = NCDLib.Safe.Limit_Value(C(9), 0, 255)
            ByteJ2.Value = NCDLib.Safe.Limit_Value(C(10), 0, 255)
            ByteJ3.Value = NCDLib.Safe.Limit_Value(C(11), 0, 255)
            ByteJ4.Value = NCDLib.Safe.Limit_Value(C(12), 0, 255)
            ByteJ5.Value = NCDLib.Safe.Limit_Value(C(13), 0, 255)
            ByteJ6.Value = NCDLib.Safe.Limit_Value(C(14), 0, 255)
            ByteJ7.Value = NCDLib.Safe.Limit_Value(C(15), 0, 255)

            LengthK.Value = NCDLib.Safe.Limit_Value(C(16), 0, 7)
            ByteK1.Value = NCDLib.Safe.Limit_Value(C(17), 0, 255)
            ByteK2.Value = NCDLib.Safe.Limit_Value(C(18), 0, 255)
            ByteK3.Value = NCDLib.Safe.Limit_Value(C(19), 0, 255)
            ByteK4.Value = NCDLib.Safe.Limit_Value(C(20), 0, 255)
            ByteK5.Value = NCDLib.Safe.Limit_Value(C(21), 0, 255)
            ByteK6.Value = NCDLib.Safe.Limit_Value(C(22), 0, 255)
            ByteK7.Value = NCDLib.Safe.Limit_Value(C(23), 0, 255)

            LengthL.Value = NCDLib.Safe.Limit_Value(C(24), 0, 7)
            ByteL1.Value = NCDLib.Safe.Limit_Value(C(25), 0, 255)
            ByteL2.Value = NCDLib.Safe.Limit_Value(C(26), 0, 255)
            ByteL3.Value = NCDLib.Safe.Limit_Value(C(27), 0, 255)
            ByteL4.Value = NCDLib.Safe.Limit_Value(C(28), 0, 255)
            ByteL5.Value = NCDLib.Safe.Limit_Value(C(29), 0, 255)
            ByteL6.Value = NCDLib.Safe.Limit_Value(C(30), 0, 255)
            ByteL7.Value = NCDLib.Safe.Limit_Value(C(31), 0, 255)

        End If

        ' Only D(0), D(1), D(2) and D(5) of this six-byte reply are used; D(3) and D(4) are
        ' ignored.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H34, &HF0, &H5})

        Dim D() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 6)

        If D IsNot Nothing Then

            ' Baud takes an index from 0 to 5 and UI an index from 0 to 1. Both come straight from
            ' the reply bytes.
            Baud.SelectedIndex = NCDLib.Safe.Limit_Value(D(0), 0, 5)

            UI.SelectedIndex = NCDLib.Safe.Limit_Value(D(1), 0, 1)

            If DeviceVersion >= 6 Then
                ' Below version 6, PortSpeed is not touched and keeps its current selection.
                PortSpeed.SelectedIndex = NCDLib.Safe.Limit_Value(D(2), 0, 4)
            End If

            ' A nonzero D(5) shows the startup options and its release version. Zero hides the
            ' whole group, including the checkboxes loaded below, which are still set.
            If D(5) > 0 Then
                StartupOptionsGroup.Visible = True
                FirmwareVersion.Text = "Release Firmware Version " & D(5).ToString
            Else
                StartupOptionsGroup.Visible = False
            End If


        End If

        ' Only the first three bytes of this eight-byte reply are read.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H34, &HD0, &H7})

        Dim E() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)

        If E IsNot Nothing Then
            ' A set bit checks its box; every box is cleared first, so a clear bit leaves it
            ' unchecked on a reload too.
            For Each Box As CheckBox In StartupOptionsGroup.Controls.OfType(Of CheckBox)()
                Box.Checked = False
            Next
            ' For bus A, bit weights 1 through 128 map to CheckBox1 through CheckBox8 in ascending
            ' order.
            If ((E(0) And 1) = 1) Then CheckBox1.Checked = True ' I2C Bus A IO 1
            If ((E(0) And 2) = 2) Then CheckBox2.Checked = True ' I2C Bus A IO 2
            If ((E(0) And 4) = 4) Then CheckBox3.Checked = True ' I2C Bus A IO 3
            If ((E(0) And 8) = 8) Then CheckBox4.Checked = True ' I2C Bus A CONTROL
            If ((E(0) And 16) = 16) Then CheckBox5.Checked = True ' I2C Bus A  A0line
            If ((E(0) And 32) = 32) Then CheckBox6.Checked = True ' I2C Bus A  A1 line
            If ((E(0) And 64) = 64) Then CheckBox7.Checked = True ' I2C Bus A  A2 line
            If ((E(0) And 128) = 128) Then CheckBox8.Checked = True ' I2C Bus A  A3 line

            ' Bus B maps in reverse order, from bit 1 to CheckBox16 up to bit 128 to CheckBox9.
            ' For example, E(1) = &H81 (129) checks only CheckBox16 and CheckBox9.
            If ((E(1) And 1) = 1) Then CheckBox16.Checked = True ' I2C Bus B IO 1
            If ((E(1) And 2) = 2) Then CheckBox15.Checked = True ' I2C Bus B IO 2
            If ((E(1) And 4) = 4) Then CheckBox14.Checked = True ' I2C Bus B IO 3
            If ((E(1) And 8) = 8) Then CheckBox13.Checked = True ' I2C Bus B CONTROL
            If ((E(1) And 16) = 16) Then CheckBox12.Checked = True ' I2C Bus B  A0line
            If ((E(1) And 32) = 32) Then CheckBox11.Checked = True ' I2C Bus B  A1 line
            If ((E(1) And 64) = 64) Then CheckBox10.Checked = True ' I2C Bus B  A2 line
            If ((E(1) And 128) = 128) Then CheckBox9.Checked = True ' I2C Bus B  A3 line

            ' Only the low four bits of E(2) are tested, mapped in reverse to CheckBox20 through
            ' CheckBox17. Bits 16 to 128 have no effect.
            If ((E(2) And 1) = 1) Then CheckBox20.Checked = True ' I2C Bus C IO 1
            If ((E(2) And 2) = 2) Then CheckBox19.Checked = True ' I2C Bus C IO 2
            If ((E(2) And 4) = 4) Then CheckBox18.Checked = True ' I2C Bus C IO 3
            If ((E(2) And 8) = 8) Then CheckBox17.Checked = True ' I2C Bus C CONTROL

        End If

        ' Input is enabled again once all the exchanges have finished, whether or not each reply
        ' arrived.
        Enabled = True


    End Sub


End Class
