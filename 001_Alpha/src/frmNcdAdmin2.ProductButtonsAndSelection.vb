Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 1x Lite ZigBee button. Nothing ProgramME returns is checked, so SelectTest and
    ''' the index change run whatever it did, unless it throws. FirmwarePath is joined to the
    ''' relative path with no separator added, so it must end in a backslash or the folder name runs
    ''' into its last segment.
    ''' </summary>
    Private Sub R1xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R1xPL_ZigBee.Click
        ' Each handler passes one string: the firmware path, a space, then -D and the chip type.
        ' The 1x, 2x and 4x Lite ZigBee buttons load the same file, so the Channels index set
        ' below (1, 2 or 3) is the only thing that differs between them. The 8x board uses its own
        ' file.
        ProgramME(FirmwarePath & "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        ' The ProXR handlers set the test and channel after ProgramME returns. The Mirror, PR33
        ' and Push handlers touch neither, so those keep whatever was last selected.
        SelectTest(4)
        ' On the standard list controls SelectedIndex is zero-based, so 1 picks the second entry
        ' of Channels. The 2x, 4x and 8x handlers raise this to 2, 3 and 4. Assigning the index
        ' the list already holds raises no SelectedIndexChanged, so a second click of the same
        ' button leaves that event unraised.
        Channels.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Same firmware file and chip option as the 1x handler, and only the channel index below
    ''' differs.
    ''' </summary>
    Private Sub R2xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R2xPL_ZigBee.Click
        ProgramME(FirmwarePath & "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        ' The standard list controls throw ArgumentOutOfRangeException when the index is at or
        ' past the item count, so Channels must hold at least three entries for this line to
        ' succeed.
        Channels.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' The 4x board also takes the shared ProXR_Lite124 file and moves Channels to index 3.
    ''' </summary>
    Private Sub R4xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R4xPL_ZigBee.Click
        ProgramME(FirmwarePath & "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub


    ''' <summary>
    ''' The 8x Lite board loads ProXR_Lite8 rather than ProXR_Lite124 but keeps the same chip option
    ''' and test number.
    ''' </summary>
    Private Sub R8xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R8xPL_ZigBee.Click
        ProgramME(FirmwarePath & "ProXR_Lite\ProXR_Lite8_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        ' Index 4 needs at least five entries in Channels. Every handler from here through
        ' ProXRAD1216 sets this same index, so all of them leave Channels on one entry.
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_USB_Click(sender As Object, e As EventArgs) Handles ProXRAD8_USB.Click
        ' All the AD8 and UXP variants set index 4, the same as the 8x Lite board. Only the file
        ' name tells the interface variants apart.
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_USB.HEX -DPIC18F14K22")
        ' Every ProXR handler in this file passes 4 to SelectTest, so changing the test for one
        ' board group means editing each handler in that group.
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The AD8 files all sit in ProXR_Enhanced and share the _312_ part of the name, and only the
    ''' interface suffix after it changes from one handler to the next.
    ''' </summary>
    Private Sub ProXR_AD8_Bluetooth_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_Bluetooth.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The 802154 suffix in the file name matches the one in the button name, and the chip option,
    ''' test and index are the same as for USB and Bluetooth.
    ''' </summary>
    Private Sub ProXR_AD8_802154_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_802154.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXR_AD8_Ethernet_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_Ethernet.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' RS232 and RS485 are separate files that differ only in their suffix, and each is loaded by
    ''' exactly one button.
    ''' </summary>
    Private Sub ProXRAD8_RS232_Click(sender As Object, e As EventArgs) Handles ProXRAD8_RS232.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_RS485_Click(sender As Object, e As EventArgs) Handles ProXRAD8_RS485.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The WebI file follows the same pattern, with the interface word as the only change in the
    ''' string.
    ''' </summary>
    Private Sub ProXRAD8_WebI_Click(sender As Object, e As EventArgs) Handles ProXRAD8_WebI.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_WiFi_Click(sender As Object, e As EventArgs) Handles ProXRAD8_WiFi.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' This AD8 ZigBee file is under ProXR_Enhanced, apart from the ProXR_Lite ZigBee files the
    ''' first four handlers load, though all of them pass the same chip option.
    ''' </summary>
    Private Sub ProXRAD8_ZigBee_Click(sender As Object, e As EventArgs) Handles ProXRAD8_ZigBee.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD8_312_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The UXP group matches the AD8 group interface for interface, with V3_5 in place of _312_ in
    ''' each file name.
    ''' </summary>
    Private Sub ProXRUXP_USB_Click(sender As Object, e As EventArgs) Handles ProXRUXP_USB.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_Bluetooth_Click(sender As Object, e As EventArgs) Handles ProXRUXP_Bluetooth.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The 802154 UXP file mirrors the AD8 802154 handler above except for the UXP part of the
    ''' name.
    ''' </summary>
    Private Sub ProXRUXP_802154_Click(sender As Object, e As EventArgs) Handles ProXRUXP_802154.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_Ethernet_Click(sender As Object, e As EventArgs) Handles ProXRUXP_Ethernet.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' Serial UXP variants, like the AD8 ones, have one file per interface rather than one file
    ''' shared by RS232 and RS485.
    ''' </summary>
    Private Sub ProXRUXP_RS232_Click(sender As Object, e As EventArgs) Handles ProXRUXP_RS232.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_RS485_Click(sender As Object, e As EventArgs) Handles ProXRUXP_RS485.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' WebI variant, which has the same chip option, test and index as the other UXP handlers.
    ''' </summary>
    Private Sub ProXRUXP_WebI_Click(sender As Object, e As EventArgs) Handles ProXRUXP_WebI.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_WiFi_Click(sender As Object, e As EventArgs) Handles ProXRUXP_WiFi.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' This is the last UXP interface. A new UXP interface would need both a file with its suffix
    ''' and a handler shaped like these.
    ''' </summary>
    Private Sub ProXRUXP_ZigBee_Click(sender As Object, e As EventArgs) Handles ProXRUXP_ZigBee.Click
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The method name ends in _1, but the Handles clause, not the name, ties it to
    ''' ProXRAD1216.Click.
    ''' </summary>
    Private Sub ProXRAD1216_Click_1(sender As Object, e As EventArgs) Handles ProXRAD1216.Click
        ' This board has one file for all interfaces, unlike the AD8 and UXP groups above.
        ProgramME(FirmwarePath & "ProXR_Enhanced\ProXR_ENH_AD1216.HEX -DPIC18F14K22")
        ' Test and index match the AD8 and UXP groups, so after programming this board the form
        ' shows the same selections as for them.
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub MIRCC1x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC1x_S3B_Sender.Click
        ' The 1x, 2x and 4x senders share the 124 file, and only the 8x has a separate one. The
        ' same split holds for each Mirror group below. Every one of these targets PIC16F690, and
        ' none calls SelectTest or changes Channels.
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Identical string to the 1x sender, so the 2x board gets no file of its own.
    ''' </summary>
    Private Sub MIRCC2x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC2x_S3B_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 4x sender also takes the shared MIRC-S124-SENDER file.
    ''' </summary>
    Private Sub MIRCC4x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC4x_S3B_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Within the S3B senders, only the 8x board takes its own file, MIRC-S8-SENDER.
    ''' </summary>
    Private Sub MIRCC8x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC8x_S3B_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S8-SENDER.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR1x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_S3B_Receiver.Click
        ' Receivers use their own R files, split the same way: one file for 1x, 2x and 4x, and
        ' another for 8x.
        ProgramME(FirmwarePath & "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The string matches the 1x receiver, so these two buttons program the same image.
    ''' </summary>
    Private Sub MirCR2x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_S3B_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 4x receiver is the last of the three that share MIRC-R124.
    ''' </summary>
    Private Sub MirCR4x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_S3B_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x receiver takes MIRC-R8 in place of MIRC-R124, with the same chip option.
    ''' </summary>
    Private Sub MirCR8x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_S3B_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R8.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC1x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC1x_Etherent_Sender.Click
        ' Ethernet senders and receivers load the same MXNET file, so editing it here changes what
        ' both kinds of board receive.
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC2x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC2x_Etherent_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC4x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC4x_Etherent_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' MXNET-8-Channel serves the 8x Ethernet sender and both 8x Ethernet receivers, the MirC one
    ''' and the MirX one further down.
    ''' </summary>
    Private Sub MirCC8x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC8x_Etherent_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-8-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' This receiver handler loads exactly the string the 1x Ethernet sender loads.
    ''' </summary>
    Private Sub MirCR1x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 2x Ethernet receiver also loads MXNET-124-Channel.
    ''' </summary>
    Private Sub MirCR2x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR4x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x Ethernet receiver matches the 8x Ethernet sender's file.
    ''' </summary>
    Private Sub MirCR8x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-8-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC1x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC1x_Wired_Sender.Click
        ' The wired group uses the files ending in -9600, which are separate from the S3B files of
        ' the same base name.
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC2x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC2x_Wired_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC4x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC4x_Wired_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x wired sender takes MIRC-S8-SENDER-9600, the -9600 form of the S3B 8x sender file.
    ''' </summary>
    Private Sub MirCC8x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC8x_Wired_Sender.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-S8-SENDER-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Wired receivers take MIRC-R124-9600 and MIRC-R8-9600, split by channel count like the S3B
    ''' receivers.
    ''' </summary>
    Private Sub MirCR1x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_Wired_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR2x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_Wired_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 4x wired receiver shares the 124 -9600 file with the 1x and 2x.
    ''' </summary>
    Private Sub MirCR4x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_Wired_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x wired receiver is the only one that loads MIRC-R8-9600.
    ''' </summary>
    Private Sub MirCR8x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_Wired_Receiver.Click
        ProgramME(FirmwarePath & "Mirror\MIRC-R8-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR1x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR1x_S3B.Click
        ' MirX receivers follow the MirC split, with one 124 file and one 8 file, under MIRX
        ' names.
        ProgramME(FirmwarePath & "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR2x_S3B.Click
        ProgramME(FirmwarePath & "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 4x MirX receiver loads the same MIRX-R124 file as the 1x and 2x.
    ''' </summary>
    Private Sub MirXR4x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR4x_S3B.Click
        ProgramME(FirmwarePath & "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR8x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR8x_S3B.Click
        ProgramME(FirmwarePath & "Mirror\MIRX-R8.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' MirX Ethernet receivers load the same MXNET files as the MirC Ethernet boards, so
    ''' MXNET-124-Channel is loaded by nine buttons in this file and MXNET-8-Channel by three.
    ''' </summary>
    Private Sub MirXR1x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR1x_Ethernet.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR2x_Ethernet.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR4x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR4x_Ethernet.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR8x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR8x_Ethernet.Click
        ProgramME(FirmwarePath & "Mirror\MXNET-8-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' MirX wired receivers use the -9600 forms of the MIRX files, split between a 124 file and an
    ''' 8 file like the other MirX receivers.
    ''' </summary>
    Private Sub MirXR1x_Wired_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_Wired_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR4x_Wired_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x MirX wired receiver has its own MIRX-R8-9600 file.
    ''' </summary>
    Private Sub MirXR8x_Wired_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MIRX-R8-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The four 802154 handlers in this group load files straight under FirmwarePath, outside the
    ''' Mirror folder. The 1x, 2x and 4x share one file, and the 8x takes another.
    ''' </summary>
    Private Sub MirCCR1x_802154_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The string is identical to the 1x handler above.
    ''' </summary>
    Private Sub MirCCR2x_802154_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    Private Sub MirCCR4x_802154_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x variant of this group loads the Lite8 file instead of Lite124.
    ''' </summary>
    Private Sub MirCCR8x_802154_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "ProXR-AD8-Lite8.hex -DPIC16F690")
    End Sub

    Private Sub MirM_Inputs_Click(sender As Object, e As EventArgs)
        ' This one file serves the input board, with no channel-count variants.
        ProgramME(FirmwarePath & "Mirror\MirM_Sender_V2.HEX -DPIC16F690")
    End Sub

    Private Sub MIRCC1x_S3B_MirW_Click(sender As Object, e As EventArgs)
        ' MirW sender files target PIC18F14K22, unlike the PIC16F690 used by the other Mirror
        ' files. Each channel count also has its own file here.
        ProgramME(FirmwarePath & "Mirror\MirW_Sender_1-Channel_S3B.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' The 2-Channel MirW file, with the same chip option as the 1-Channel one.
    ''' </summary>
    Private Sub MIRCC2x_S3B_MirW_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MirW_Sender_2-Channel_S3B.HEX -DPIC18F14K22")
    End Sub

    Private Sub MIRCC4x_S3B_MirW_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MirW_Sender_4-Channel_S3B.HEX -DPIC18F14K22")
    End Sub

    Private Sub MIRCC8x_S3B_MirW_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Mirror\MirW_Sender_8-Channel_S3B.HEX -DPIC18F14K22")
    End Sub

    Private Sub PR3317_Click(sender As Object, e As EventArgs) Handles PR3317.Click
        ' This file sits directly under FirmwarePath, not in a subfolder, and targets PIC12F1840.
        ProgramME(FirmwarePath & "PR33-17_HW-I2C.hex -DPIC12F1840")
    End Sub

    ''' <summary>
    ''' Same folder level and chip option as PR33-17, with only the number in the file name changed.
    ''' </summary>
    Private Sub PR3318_Click(sender As Object, e As EventArgs) Handles PR3318.Click
        ProgramME(FirmwarePath & "PR33-18_HW-I2C.hex -DPIC12F1840")
    End Sub

    Private Sub MirCC1x_WiFi_Push_Click_1(sender As Object, e As EventArgs)
        ' Push files are split by both interface and channel count (1, 2, 4, 8), and all of them
        ' target PIC18F14K22.
        ProgramME(FirmwarePath & "Push\PushAlert_WIFI_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_WiFi_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_WIFI_2-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' The 4-Channel WIFI file completes the 1, 2, 4, 8 set for WiFi with the 8x handler below.
    ''' </summary>
    Private Sub MirCC4x_WiFi_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_WIFI_4-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC8x_WiFi_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_WIFI_8-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' Ethernet Push files use the same naming as the WIFI ones with the interface word swapped:
    ''' PushAlert, the interface, then the channel count with -Channel.
    ''' </summary>
    Private Sub MirCC1x_Ethernet_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_Ethernet_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_2-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC4x_Ethernet_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_4-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC8x_Ethernet_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_8-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' These S3B Push files sit in the Push folder, apart from the S3B files under Mirror, and
    ''' target PIC18F14K22 rather than PIC16F690.
    ''' </summary>
    Private Sub MirCC1x_S3B_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_S3B_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_S3B_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_S3B_2-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC4x_S3B_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_S3B_4-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC8x_S3B_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_S3B_8-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' Serial Push variants follow the same per-count split as the other interfaces.
    ''' </summary>
    Private Sub MirCC1x_Serial_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Serial_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_Serial_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Serial_2-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC4x_Serial_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Serial_4-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' The 8-Channel Serial file is used only by this handler.
    ''' </summary>
    Private Sub MirCC8x_Serial_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_Serial_8-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' USB Push files are the last interface group, named in the same pattern.
    ''' </summary>
    Private Sub MirCC1x_USB_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_USB_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_USB_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_USB_2-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC4x_USB_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_USB_4-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' The 8-Channel USB Push file closes out the Push handlers, none of which touch SelectTest or
    ''' Channels.
    ''' </summary>
    Private Sub MirCC8x_USB_Push_Click_1(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath & "Push\PushAlert_USB_8-Channel.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' Handles MyBase.Load despite the Form1 in its name, so it runs once when frmNcdAdmin2 loads.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' FillAdminInfo runs first, and FirmwarePath is printed after it. Debug.Print is compiled
        ' only into builds with DEBUG defined, so release builds skip the print.
        FillAdminInfo()
        Debug.Print(FirmwarePath)
        UpdateZOrder()
        RefreshMyPage
        ' Set last, so the flag stays True through every call above, and anything those calls
        ' trigger, such as change events, still sees the form as loading.
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Clears the Programmer boxes numbered First to Last. With First above Last the For loop,
    ''' stepping by 1, runs zero times and nothing changes. With First 30 and Last 40, boxes 30 to
    ''' 32 are cleared and 33 to 40 match no If.
    ''' </summary>
    Private Sub None_Click(sender As Object, e As EventArgs)
        ' Convert.ToInt32 rounds a Decimal to the nearest integer with halves going to even, so a
        ' fractional 2.5 becomes 2. Values outside 1 to 32 match no If and are skipped.
        Dim cFirst as Integer =Convert.ToInt32(FirstProgrammer.Value)
        Dim cLast as Integer =Convert.ToInt32(LastProgrammer.Value)
        ' VB evaluates the For bounds once before the first pass, so a CheckedChanged handler that
        ' changed FirstProgrammer or LastProgrammer during the loop would not move the range.
        Dim i as Integer
        ' Only boxes inside the range are cleared, and those outside keep their state. Each
        ' assignment that changes a box raises that box's CheckedChanged.
        For i = cFirst to cLast
            ' Each pass tests all 32 conditions, though at most one can match a given i.
            If i = 1 Then Programmer1.Checked = false
            If i = 2 Then Programmer2.Checked = false
            If i = 3 Then Programmer3.Checked = false
            If i = 4 Then Programmer4.Checked = false
            If i = 5 Then Programmer5.Checked = false
            If i = 6 Then Programmer6.Checked = false
            If i = 7 Then Programmer7.Checked = false
            If i = 8 Then Programmer8.Checked = false
            If i = 9 Then Programmer9.Checked = false
            If i = 10 Then Programmer10.Checked = false
            If i = 11 Then Programmer11.Checked = false
            If i = 12 Then Programmer12.Checked = false
            If i = 13 Then Programmer13.Checked = false
            If i = 14 Then Programmer14.Checked = false
            If i = 15 Then Programmer15.Checked = false
            If i = 16 Then Programmer16.Checked = false
            If i = 17 Then Programmer17.Checked = false
            If i = 18 Then Programmer18.Checked = false
            If i = 19 Then Programmer19.Checked = false
            If i = 20 Then Programmer20.Checked = false
            If i = 21 Then Programmer21.Checked = false
            If i = 22 Then Programmer22.Checked = false
            If i = 23 Then Programmer23.Checked = false
            If i = 24 Then Programmer24.Checked = false
            If i = 25 Then Programmer25.Checked = false
            If i = 26 Then Programmer26.Checked = false
            If i = 27 Then Programmer27.Checked = false
            If i = 28 Then Programmer28.Checked = false
            If i = 29 Then Programmer29.Checked = false
            If i = 30 Then Programmer30.Checked = false
            If i = 31 Then Programmer31.Checked = false
            If i = 32 Then Programmer32.Checked = false
        Next
    End Sub

    ''' <summary>
    ''' Writes every box in range by parity, ticking even numbers. Over the full range 1 to 32 that
    ''' ticks 16 boxes. With First equal to Last, only that one box is written, ticked if its number
    ''' is even and cleared if odd.
    ''' </summary>
    Private Sub Even_Click(sender As Object, e As EventArgs)
        Dim cFirst as Integer =Convert.ToInt32(FirstProgrammer.Value)
        Dim cLast as Integer =Convert.ToInt32(LastProgrammer.Value)
        Dim i as Integer
        ' Parity comes from the absolute programmer number, not the offset from First. A range of
        ' 3 to 7 ticks 4 and 6 and clears 3, 5 and 7. Odd boxes in range are actively cleared, not
        ' left as they were.
        For i = cFirst to cLast
            ' Odd boxes in range are set to false rather than skipped, so running Even after Odd
            ' on the same range fully replaces Odd's pattern inside that range.
            If i = 1 Then Programmer1.Checked = false
            If i = 2 Then Programmer2.Checked = true
            If i = 3 Then Programmer3.Checked = false
            If i = 4 Then Programmer4.Checked = true
            If i = 5 Then Programmer5.Checked = false
            If i = 6 Then Programmer6.Checked = true
            If i = 7 Then Programmer7.Checked = false
            If i = 8 Then Programmer8.Checked = true
            If i = 9 Then Programmer9.Checked = false
            If i = 10 Then Programmer10.Checked = true
            If i = 11 Then Programmer11.Checked = false
            If i = 12 Then Programmer12.Checked = true
            If i = 13 Then Programmer13.Checked = false
            If i = 14 Then Programmer14.Checked = true
            If i = 15 Then Programmer15.Checked = false
            If i = 16 Then Programmer16.Checked = true
            If i = 17 Then Programmer17.Checked = false
            If i = 18 Then Programmer18.Checked = true
            If i = 19 Then Programmer19.Checked = false
            If i = 20 Then Programmer20.Checked = true
            If i = 21 Then Programmer21.Checked = false
            If i = 22 Then Programmer22.Checked = true
            If i = 23 Then Programmer23.Checked = false
            If i = 24 Then Programmer24.Checked = true
            If i = 25 Then Programmer25.Checked = false
            If i = 26 Then Programmer26.Checked = true
            If i = 27 Then Programmer27.Checked = false
            If i = 28 Then Programmer28.Checked = true
            If i = 29 Then Programmer29.Checked = false
            If i = 30 Then Programmer30.Checked = true
            If i = 31 Then Programmer31.Checked = false
            If i = 32 Then Programmer32.Checked = true
        Next
    End Sub

    ''' <summary>
    ''' Over 1 to 32 this ticks the 16 boxes 1, 3 and so on up to 31. Like Even, it writes every box
    ''' in range, so the result there does not depend on what was checked before. None, by contrast,
    ''' only ever clears.
    ''' </summary>
    Private Sub Odd_Click(sender As Object, e As EventArgs)
        Dim cFirst as Integer =Convert.ToInt32(FirstProgrammer.Value)
        Dim cLast as Integer =Convert.ToInt32(LastProgrammer.Value)
        Dim i as Integer
        ' This is the reverse of Even: a range of 2 to 6 ticks 3 and 5 and clears 2, 4 and 6.
        ' Boxes outside the range are untouched.
        For i = cFirst to cLast
            If i = 1 Then Programmer1.Checked = true
            If i = 2 Then Programmer2.Checked = false
            If i = 3 Then Programmer3.Checked = true
            If i = 4 Then Programmer4.Checked = false
            If i = 5 Then Programmer5.Checked = true
            If i = 6 Then Programmer6.Checked = false
            If i = 7 Then Programmer7.Checked = true
            If i = 8 Then Programmer8.Checked = false
            If i = 9 Then Programmer9.Checked = true
            If i = 10 Then Programmer10.Checked = false
            If i = 11 Then Programmer11.Checked = true
            If i = 12 Then Programmer12.Checked = false
            If i = 13 Then Programmer13.Checked = true
            If i = 14 Then Programmer14.Checked = false
            If i = 15 Then Programmer15.Checked = true
            If i = 16 Then Programmer16.Checked = false
            If i = 17 Then Programmer17.Checked = true
            If i = 18 Then Programmer18.Checked = false
            If i = 19 Then Programmer19.Checked = true
            If i = 20 Then Programmer20.Checked = false
            If i = 21 Then Programmer21.Checked = true
            If i = 22 Then Programmer22.Checked = false
            If i = 23 Then Programmer23.Checked = true
            If i = 24 Then Programmer24.Checked = false
            If i = 25 Then Programmer25.Checked = true
            If i = 26 Then Programmer26.Checked = false
            If i = 27 Then Programmer27.Checked = true
            If i = 28 Then Programmer28.Checked = false
            If i = 29 Then Programmer29.Checked = true
            If i = 30 Then Programmer30.Checked = false
            If i = 31 Then Programmer31.Checked = true
            ' Programmer32 is even, so Odd clears it whenever 32 falls in the range.
            If i = 32 Then Programmer32.Checked = false
        Next
    End Sub

    ''' <summary>
    ''' Over the full range 1 to 32 this ticks 11 boxes, 1 through 31 in steps of 3, since (31 - 1)
    ''' / 3 + 1 = 11. With First above Last nothing is written.
    ''' </summary>
    Private Sub Thirds_Click(sender As Object, e As EventArgs)
        Dim cFirst as Integer =Convert.ToInt32(FirstProgrammer.Value)
        Dim cLast as Integer =Convert.ToInt32(LastProgrammer.Value)
        Dim i as Integer
        ' Ticks numbers where i Mod 3 = 1 (1, 4, 7 ... 31) and clears the rest in range. The count
        ' starts from programmer 1, not from First, so a range of 5 to 12 ticks only 7 and 10.
        For i = cFirst to cLast
            ' The ticked pattern is written out box by box rather than computed from i, so
            ' changing the spacing means editing each of these lines.
            If i = 1 Then Programmer1.Checked = true
            If i = 2 Then Programmer2.Checked = false
            If i = 3 Then Programmer3.Checked = false
            If i = 4 Then Programmer4.Checked = true
            If i = 5 Then Programmer5.Checked = false
            If i = 6 Then Programmer6.Checked = false
            If i = 7 Then Programmer7.Checked = true
            If i = 8 Then Programmer8.Checked = false
            If i = 9 Then Programmer9.Checked = false
            If i = 10 Then Programmer10.Checked = true
            If i = 11 Then Programmer11.Checked = false
            If i = 12 Then Programmer12.Checked = false
            If i = 13 Then Programmer13.Checked = true
            If i = 14 Then Programmer14.Checked = false
            If i = 15 Then Programmer15.Checked = false
            If i = 16 Then Programmer16.Checked = true
            If i = 17 Then Programmer17.Checked = false
            If i = 18 Then Programmer18.Checked = false
            If i = 19 Then Programmer19.Checked = true
            If i = 20 Then Programmer20.Checked = false
            If i = 21 Then Programmer21.Checked = false
            If i = 22 Then Programmer22.Checked = true
            If i = 23 Then Programmer23.Checked = false
            If i = 24 Then Programmer24.Checked = false
            If i = 25 Then Programmer25.Checked = true
            If i = 26 Then Programmer26.Checked = false
            If i = 27 Then Programmer27.Checked = false
            If i = 28 Then Programmer28.Checked = true
            If i = 29 Then Programmer29.Checked = false
            If i = 30 Then Programmer30.Checked = false
            If i = 31 Then Programmer31.Checked = true
            ' 32 Mod 3 is 2, so the last box is cleared. A range of 30 to 32 ticks only 31.
            If i = 32 Then Programmer32.Checked = false
        Next
    End Sub
End Class
