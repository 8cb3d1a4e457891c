' Wires the admin form's product buttons to firmware programming. Each bound product handler
' builds one string and passes it to ProgramME. The string is FirmwarePath, a subfolder and hex
' file name, a space, and a -D option naming the target part. The ProXR Lite, Enhanced and
' Standard USB handlers then call SelectTest(4), and all of these except Standard USB then preset
' Channels.SelectedIndex from the relay count in the control name. The Enterprise click instead
' refills FirmwareList with .elf names read from disk. Every path is joined to FirmwarePath by
' plain concatenation, so FirmwarePath must already end with a backslash.
Partial Public Class frmNcdAdmin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the other bound handlers in this class, this one starts no programming run. It only
    ''' rebuilds the firmware choice list from disk each time the Enterprise control is clicked.
    ''' </summary>
    Private Sub EnterpriseSensors_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Enterprise.Click
        ' Debug.Print calls are compiled only when the DEBUG constant is defined, so these trace
        ' lines do nothing in a release build.
        Debug.Print("Enterprise Tab")

        Dim dir As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        ' Only the Enterprise folder itself is searched, not its subfolders, and only names
        ' matching *.elf come back. With FirmwarePath "C:\FW\", the folder read is
        ' "C:\FW\Enterprise\". If that folder does not exist, GetFiles throws
        ' DirectoryNotFoundException before the list is touched.
        dir = My.Computer.FileSystem.GetFiles(FirmwarePath + "Enterprise\", FileIO.SearchOption.SearchTopLevelOnly, "*.elf")
        ' The list is cleared only after the directory read succeeds, so a failed read leaves the
        ' previous entries showing. An empty folder leaves the list empty rather than half filled.
        FirmwareList.Items.Clear()

        ' Files are added in the order GetFiles returns them, and this loop applies no sorting of
        ' its own.
        For Each foundFile As String In dir
            Debug.Print("FILE: " + foundFile)
            Dim item As String
            ' Folder and extension are both dropped. For example "C:\FW\Enterprise\Sensor_A.elf"
            ' becomes "Sensor_A", so the full path is not kept anywhere in the list.
            item = IO.Path.GetFileNameWithoutExtension(foundFile)
            ' Each entry is the bare file name, as Form1_Load lists it: the CPU lookup and ProgramATMEL use it.
            FirmwareList.Items.Add(item)
        Next

    End Sub

    ''' <summary>
    ''' This is the only handler here that passes the PIC18F46K22 part option. It does no test
    ''' selection and sets no channel index after programming.
    ''' </summary>
    Private Sub Fusion_S3B_MirW_Receiver_Click(sender As Object, e As EventArgs) Handles Fusion_S3B_MirW_Receiver.Click
        ' With FirmwarePath "C:\FW\", the single argument becomes
        ' "C:\FW\Fusion\MirW_Receiver_S3B.HEX -DPIC18F46K22". ProgramME receives the file path and
        ' part option together in one string.
        ProgramME(FirmwarePath + "Fusion\MirW_Receiver_S3B.HEX -DPIC18F46K22")
    End Sub


    Private Sub MirCC1x_S3B_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC2x_S3B_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC4x_S3B_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC8x_S3B_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC1x_Serial_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC2x_Serial_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC4x_Serial_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC8x_Serial_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC1x_USB_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC2x_USB_Push_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MirCC4x_USB_Push_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub MirCC8x_USB_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC1x_WiFi_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC2x_WiFi_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC4x_WiFi_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC8x_WiFi_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC1x_Ethernet_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC2x_Ethernet_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC4x_Ethernet_Push_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MirCC8x_Ethernet_Push_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The KFX image sits directly in FirmwarePath with no subfolder, and it uses the PIC18F14K22
    ''' option. No follow-up call is made.
    ''' </summary>
    Private Sub KFX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KFX.Click
        ProgramME(FirmwarePath + "KFX_V2.HEX -DPIC18F14K22")
    End Sub

    ''' <summary>
    ''' This is the only ProXR Standard handler that calls SelectTest. It sets no channel index, so
    ''' Channels keeps whatever selection it already had.
    ''' </summary>
    Private Sub ProXRStandardAD8USB_Click(sender As Object, e As EventArgs) Handles ProXRStandardAD8USB.Click
        ' The ProXR Standard images are passed the PIC16F690 option, while the ProXR Lite and
        ' Enhanced handlers pass PIC18F14K22.
        ProgramME(FirmwarePath + "ProXR_Standard\ProXR-AD8-USB_V2.HEX -DPIC16F690")
        ' SelectTest is called only after ProgramME returns, so the test choice follows the
        ' programming step rather than preceding it.
        SelectTest(4)
    End Sub

    ''' <summary>
    ''' Unlike its USB sibling, this handler only programs the board. It makes no SelectTest call
    ''' and sets no channel index.
    ''' </summary>
    Private Sub ProXRStandardAD8ZigBee_Click(sender As Object, e As EventArgs) Handles ProXRStandardAD8ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Standard\ProXR-AD8-Zigbee_V2.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Every ProXR Lite handler follows the same pattern. The interface in the name (USB,
    ''' Bluetooth, 802154, Ethernet, RS232, RS485, WebI, WiFi, ZigBee) picks the file name suffix.
    ''' The relay count picks between the Lite124 and Lite8 images and sets the channel index.
    ''' </summary>
    Private Sub R1xPL_USB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles R1xPL_USB.Click
        ' The 1x, 2x and 4x handlers of one interface load the identical ProXR_Lite124 image.
        ' Within these handlers, those boards differ only in the channel index set afterwards.
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_USB.HEX -DPIC18F14K22")
        ' The argument 4 is the same in every ProXR Lite and Enhanced handler, so all of those
        ' boards share one test selection.
        SelectTest(4)
        ' Relay count maps to channel position as 1x→1, 2x→2, 4x→3, 8x→4, and no handler in this
        ' class selects index 0. Channels must therefore hold at least five entries, and
        ' reordering its items would shift every preset below.
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_USB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles R2xPL_USB.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        ' For a 2x board, the same 124 image as 1x is loaded and only the index changes, to 2.
        Channels.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' A 4x board still uses the 124 image. Its channel index is 3, not 4, because positions count
    ''' boards by their order in the 1/2/4/8 sequence.
    ''' </summary>
    Private Sub R4xPL_USB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles R4xPL_USB.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_USB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles R8xPL_USB.Click
        ' Only the 8x handler switches to the ProXR_Lite8 image. It pairs that image with the last
        ' channel position, 4.
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The Bluetooth group repeats the USB group exactly. Only the interface suffix in the two file
    ''' names changes.
    ''' </summary>
    Private Sub R1xPL_Bluetooth_Click(sender As Object, e As EventArgs) Handles R1xPL_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_Bluetooth_Click(sender As Object, e As EventArgs) Handles R2xPL_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_Bluetooth_Click(sender As Object, e As EventArgs) Handles R4xPL_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' The 8x Bluetooth handler uses the Lite8 Bluetooth image with index 4, matching the 8x rule
    ''' of every Lite group.
    ''' </summary>
    Private Sub R8xPL_Bluetooth_Click(sender As Object, e As EventArgs) Handles R8xPL_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The 802154 group keeps the same four-handler layout: three handlers share the Lite124 image
    ''' and one loads the Lite8 image.
    ''' </summary>
    Private Sub R1xPL_802154_Click(sender As Object, e As EventArgs) Handles R1xPL_802154.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_802154_Click(sender As Object, e As EventArgs) Handles R2xPL_802154.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_802154_Click(sender As Object, e As EventArgs) Handles R4xPL_802154.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_802154_Click(sender As Object, e As EventArgs) Handles R8xPL_802154.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' Adding another interface to the Lite family means copying four handlers like these. The
    ''' suffix must then be changed in both the Lite124 and Lite8 file names, leaving the channel
    ''' indexes untouched.
    ''' </summary>
    Private Sub R1xPL_Ethernet_Click(sender As Object, e As EventArgs) Handles R1xPL_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_Ethernet_Click(sender As Object, e As EventArgs) Handles R2xPL_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_Ethernet_Click(sender As Object, e As EventArgs) Handles R4xPL_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_Ethernet_Click(sender As Object, e As EventArgs) Handles R8xPL_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' In the RS232 handlers, only the file suffix differs from the other Lite groups. The part
    ''' option, test number and index mapping are the same.
    ''' </summary>
    Private Sub R1xPL_RS232_Click(sender As Object, e As EventArgs) Handles R1xPL_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_RS232_Click(sender As Object, e As EventArgs) Handles R2xPL_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_RS232_Click(sender As Object, e As EventArgs) Handles R4xPL_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_RS232_Click(sender As Object, e As EventArgs) Handles R8xPL_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' RS485 follows the same rule: 1x, 2x and 4x get Lite124 with indexes 1 to 3, and 8x gets
    ''' Lite8 with index 4.
    ''' </summary>
    Private Sub R1xPL_RS485_Click(sender As Object, e As EventArgs) Handles R1xPL_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_RS485_Click(sender As Object, e As EventArgs) Handles R2xPL_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_RS485_Click(sender As Object, e As EventArgs) Handles R4xPL_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_RS485_Click(sender As Object, e As EventArgs) Handles R8xPL_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The WebI group is another copy of the Lite pattern, with WebI as the file suffix.
    ''' </summary>
    Private Sub R1xPL_WebI_Click(sender As Object, e As EventArgs) Handles R1xPL_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_WebI_Click(sender As Object, e As EventArgs) Handles R2xPL_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_WebI_Click(sender As Object, e As EventArgs) Handles R4xPL_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_WebI_Click(sender As Object, e As EventArgs) Handles R8xPL_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The WiFi handlers load the ProXR_Lite124_ENH_WiFi or ProXR_Lite8_ENH_WiFi image according to
    ''' relay count.
    ''' </summary>
    Private Sub R1xPL_WiFi_Click(sender As Object, e As EventArgs) Handles R1xPL_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_WiFi_Click(sender As Object, e As EventArgs) Handles R2xPL_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_WiFi_Click(sender As Object, e As EventArgs) Handles R4xPL_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_WiFi_Click(sender As Object, e As EventArgs) Handles R8xPL_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' ZigBee is the last ProXR Lite group in this class and follows the same mapping.
    ''' </summary>
    Private Sub R1xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R1xPL_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 1
    End Sub

    Private Sub R2xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R2xPL_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 2
    End Sub

    Private Sub R4xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R4xPL_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite124_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 3
    End Sub

    Private Sub R8xPL_ZigBee_Click(sender As Object, e As EventArgs) Handles R8xPL_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Lite\ProXR_Lite8_ENH_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The ProXR Enhanced AD8 handlers have one image per interface and no relay-count variants.
    ''' Each of them sets channel index 4 whatever the interface.
    ''' </summary>
    Private Sub ProXRAD8_USB_Click(sender As Object, e As EventArgs) Handles ProXRAD8_USB.Click
        ' Enhanced AD8 file names follow the form ProXR_ENH_AD8_312_<interface>.HEX inside the
        ' ProXR_Enhanced subfolder.
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXR_AD8_Bluetooth_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The 802154 AD8 image follows the same naming form and the same SelectTest(4) and index 4
    ''' follow-up.
    ''' </summary>
    Private Sub ProXR_AD8_802154_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_802154.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXR_AD8_Ethernet_Click(sender As Object, e As EventArgs) Handles ProXR_AD8_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' RS232 AD8 is handled identically to the other Enhanced AD8 interfaces, apart from its file
    ''' suffix.
    ''' </summary>
    Private Sub ProXRAD8_RS232_Click(sender As Object, e As EventArgs) Handles ProXRAD8_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_RS485_Click(sender As Object, e As EventArgs) Handles ProXRAD8_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_WebI_Click(sender As Object, e As EventArgs) Handles ProXRAD8_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_WiFi_Click(sender As Object, e As EventArgs) Handles ProXRAD8_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRAD8_ZigBee_Click(sender As Object, e As EventArgs) Handles ProXRAD8_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD8_312_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The UXP handlers mirror the AD8 set. Their file names use the form
    ''' ProXR_ENH_UXP_V3_5_&lt;interface&gt;.HEX, and each sets channel index 4.
    ''' </summary>
    Private Sub ProXRUXP_USB_Click(sender As Object, e As EventArgs) Handles ProXRUXP_USB.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_USB.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_Bluetooth_Click(sender As Object, e As EventArgs) Handles ProXRUXP_Bluetooth.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_Bluetooth.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_802154_Click(sender As Object, e As EventArgs) Handles ProXRUXP_802154.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_802154.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_Ethernet_Click(sender As Object, e As EventArgs) Handles ProXRUXP_Ethernet.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_Ethernet.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' RS232 UXP differs from the other UXP handlers only in its file suffix.
    ''' </summary>
    Private Sub ProXRUXP_RS232_Click(sender As Object, e As EventArgs) Handles ProXRUXP_RS232.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_RS232.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_RS485_Click(sender As Object, e As EventArgs) Handles ProXRUXP_RS485.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_RS485.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_WebI_Click(sender As Object, e As EventArgs) Handles ProXRUXP_WebI.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_WebI.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    Private Sub ProXRUXP_WiFi_Click(sender As Object, e As EventArgs) Handles ProXRUXP_WiFi.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_WiFi.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' ZigBee UXP is the last of the nine UXP interface handlers.
    ''' </summary>
    Private Sub ProXRUXP_ZigBee_Click(sender As Object, e As EventArgs) Handles ProXRUXP_ZigBee.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_UXP_V3_5_ZigBee.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The AD1216 image has no interface suffix, but it still gets SelectTest(4) and index 4. The
    ''' Handles clause, not the _1 at the end of the method name, is what binds this method to
    ''' ProXRAD1216.Click.
    ''' </summary>
    Private Sub ProXRAD1216_Click_1(sender As Object, e As EventArgs) Handles ProXRAD1216.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_AD1216.HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' From here on, the Mirror handlers all read from the Mirror subfolder and pass PIC16F690.
    ''' None of them calls SelectTest or touches Channels.
    ''' </summary>
    Private Sub MIRCC1x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC1x_S3B_Sender.Click
        ' The 1x, 2x and 4x senders all load MIRC-S124-SENDER, and only the 8x sender switches to
        ' MIRC-S8-SENDER. This is the same 124-versus-8 split used by every Mirror group.
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    Private Sub MIRCC2x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC2x_S3B_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    Private Sub MIRCC4x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC4x_S3B_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER.HEX -DPIC16F690")
    End Sub

    Private Sub MIRCC8x_S3B_Sender_Click(sender As Object, e As EventArgs) Handles MIRCC8x_S3B_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S8-SENDER.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Receivers use MIRC-R124 for 1x to 4x and MIRC-R8 for 8x, keeping receiver images separate
    ''' from sender images in this radio group.
    ''' </summary>
    Private Sub MirCR1x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_S3B_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR2x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_S3B_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR4x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_S3B_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR8x_S3B_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_S3B_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R8.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' For a given relay count, the Ethernet sender and receiver handlers load the same MXNET file,
    ''' so both ends of an Ethernet pair receive identical firmware.
    ''' </summary>
    Private Sub MirCC1x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC1x_Etherent_Sender.Click
        ' MXNET-124-Channel is loaded by nine handlers in this class: the 1x, 2x and 4x Ethernet
        ' senders, the Ethernet receivers and the MirXR Ethernet handlers. Renaming that file
        ' affects all nine.
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC2x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC2x_Etherent_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC4x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC4x_Etherent_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC8x_Etherent_Sender_Click(sender As Object, e As EventArgs) Handles MirCC8x_Etherent_Sender.Click
        ' MXNET-8-Channel serves the three 8x Ethernet handlers: sender, receiver and MirXR.
        ProgramME(FirmwarePath + "Mirror\MXNET-8-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' These receiver handlers are interchangeable with the matching sender handlers above, because
    ''' both call ProgramME with the same string.
    ''' </summary>
    Private Sub MirCR1x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR2x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR4x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR8x_Ethernet_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_Ethernet_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-8-Channel.HEX -DPIC16F690")

    End Sub

    ''' <summary>
    ''' The wired handlers use the -9600 variants of the sender and receiver images. The names
    ''' without that suffix belong to the S3B handlers.
    ''' </summary>
    Private Sub MirCC1x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC1x_Wired_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC2x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC2x_Wired_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC4x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC4x_Wired_Sender.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-S124-SENDER-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCC8x_Wired_Sender_Click(sender As Object, e As EventArgs) Handles MirCC8x_Wired_Sender.Click
        ' The 8x wired sender switches to MIRC-S8-SENDER-9600, following the same 8x split as the
        ' S3B senders.
        ProgramME(FirmwarePath + "Mirror\MIRC-S8-SENDER-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Wired receivers load MIRC-R124-9600 for 1x to 4x and MIRC-R8-9600 for 8x.
    ''' </summary>
    Private Sub MirCR1x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR1x_Wired_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR2x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR2x_Wired_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR4x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR4x_Wired_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirCR8x_Wired_Receiver_Click(sender As Object, e As EventArgs) Handles MirCR8x_Wired_Receiver.Click
        ProgramME(FirmwarePath + "Mirror\MIRC-R8-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' MirXR handlers draw from their own MIRX-R files, so changing a MIRC receiver image does not
    ''' affect them.
    ''' </summary>
    Private Sub MirXR1x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR1x_S3B.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR2x_S3B.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR4x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR4x_S3B.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR8x_S3B_Click(sender As Object, e As EventArgs) Handles MirXR8x_S3B.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R8.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' For Ethernet, MirXR does not use a MIRX image; it loads the shared MXNET files, the same as
    ''' the MirCC and MirCR Ethernet handlers.
    ''' </summary>
    Private Sub MirXR1x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR1x_Ethernet.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR2x_Ethernet.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR4x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR4x_Ethernet.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-124-Channel.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR8x_Ethernet_Click(sender As Object, e As EventArgs) Handles MirXR8x_Ethernet.Click
        ProgramME(FirmwarePath + "Mirror\MXNET-8-Channel.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' Wired MirXR handlers use the -9600 MIRX-R images: MIRX-R124-9600 for 1x to 4x and
    ''' MIRX-R8-9600 for 8x.
    ''' </summary>
    Private Sub MirXR1x_Wired_Click(sender As Object, e As EventArgs) Handles MirXR1x_Wired.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR2x_Wired_Click(sender As Object, e As EventArgs) Handles MirXR2x_Wired.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR4x_Wired_Click(sender As Object, e As EventArgs) Handles MirXR4x_Wired.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R124-9600.HEX -DPIC16F690")
    End Sub

    Private Sub MirXR8x_Wired_Click(sender As Object, e As EventArgs) Handles MirXR8x_Wired.Click
        ProgramME(FirmwarePath + "Mirror\MIRX-R8-9600.HEX -DPIC16F690")
    End Sub

    ''' <summary>
    ''' These four handlers read files from the root of FirmwarePath rather than a subfolder.
    ''' Windows file name lookup ignores case, so the lowercase .hex extension still matches. They
    ''' share ProXR-AD8-Lite124 for 1x to 4x.
    ''' </summary>
    Private Sub MirCCR1x_802154_Click(sender As Object, e As EventArgs) Handles MirCCR1x_802154.Click
        ProgramME(FirmwarePath + "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    Private Sub MirCCR2x_802154_Click(sender As Object, e As EventArgs) Handles MirCCR2x_802154.Click
        ProgramME(FirmwarePath + "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    Private Sub MirCCR4x_802154_Click(sender As Object, e As EventArgs) Handles MirCCR4x_802154.Click
        ProgramME(FirmwarePath + "ProXR-AD8-Lite124.hex -DPIC16F690")
    End Sub

    ''' <summary>
    ''' The 8x variant alone loads ProXR-AD8-Lite8. Like the other Mirror handlers, it neither
    ''' selects a test nor presets a channel.
    ''' </summary>
    Private Sub MirCCR8x_802154_Click(sender As Object, e As EventArgs) Handles MirCCR8x_802154.Click
        ProgramME(FirmwarePath + "ProXR-AD8-Lite8.hex -DPIC16F690")
    End Sub
End Class
