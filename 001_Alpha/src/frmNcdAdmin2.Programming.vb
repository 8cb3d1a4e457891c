Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Atmel Studio's command-line programmer, at the fixed place frmNcdAdmin starts it from.
    ''' </summary>
    Private ATMELStudio As String = "C:\Program Files (x86)\Atmel\Studio\7.0\atbackend\atprogram.exe"

    ''' <summary>
    ''' The product buttons that frmNcdAdmin handles: the image under FirmwarePath with its " -D" CPU, and the
    ''' test they select (-1: the selection stays).
    ''' </summary>
    Private Shared ReadOnly Products As New Dictionary(Of String, String()) From {
        {"BeanaVision", {"WIOADR16x.HEX -DPIC16F877", "-1"}},
        {"Fusion", {"Fusion\FUSION_FULL.HEX -DPIC18F46K22", "3"}},
        {"FusionMirW", {"Fusion\MirW_Receiver_S3B.HEX -DPIC18F46K22", "-1"}},
        {"FusionS3B", {"Fusion\BRIDGEX2.HEX -DPIC18F46K22", "3"}},
        {"KFX", {"KFX_V2.HEX -DPIC18F14K22", "-1"}},
        {"LRR1x", {"ReactorLIVE_V49.HEX -DPIC16F690", "5"}},
        {"LRR2x", {"ReactorLIVE_V49.HEX -DPIC16F690", "5"}},
        {"LRR4x", {"ReactorLIVE_V49.HEX -DPIC16F690", "5"}},
        {"LRR4x0", {"Reactor_V49_R4x0.HEX -DPIC16F690", "5"}},
        {"LRR8x", {"ReactorLIVE_V49.HEX -DPIC16F690", "5"}},
        {"ProXRStandardAD8USB", {"ProXR_Standard\ProXR-AD8-USB_V2.HEX -DPIC16F690", "4"}},
        {"ProXRStandardAD8ZigBee", {"ProXR_Standard\ProXR-AD8-Zigbee_V2.HEX -DPIC16F690", "-1"}},
        {"R1x", {"R2X_12F683.hex -DPIC12F683", "0"}},
        {"R2x", {"R2X_12F683.hex -DPIC12F683", "0"}},
        {"R4xPRO", {"R4x_PRO.HEX -DPIC16F628A", "2"}},
        {"R8xPRO", {"R8x_PRO.HEX -DPIC16F628A", "2"}},
        {"Taralist_ENH", {"ProXR_Enhanced\ProXR_ENH_TAR_C.HEX -DPIC18F14K22", "7"}},
        {"ZR1x", {"ZR1x_ZR2x_2014.HEX -DPIC12F683", "1"}},
        {"ZR2x", {"ZR1x_ZR2x_2014.HEX -DPIC12F683", "1"}}}

    Private Sub Product_Click(sender As Object, e As EventArgs) Handles BeanaVision.Click, Fusion.Click, FusionMirW.Click, FusionS3B.Click, KFX.Click, LRR1x.Click,
            LRR2x.Click, LRR4x.Click, LRR4x0.Click, LRR8x.Click, ProXRStandardAD8USB.Click,
            ProXRStandardAD8ZigBee.Click, R1x.Click, R2x.Click, R4xPRO.Click, R8xPRO.Click,
            Taralist_ENH.Click, ZR1x.Click, ZR2x.Click
        Dim Product As String() = Products(CType(sender, Control).Name)
        ProgramME(FirmwarePath & Product(0))
        If Product(1) <> "-1" Then SelectTest(Product(1))
    End Sub

    ''' <summary>
    ''' ProXR Lite buttons (R1xPL_USB ... R8xPL_WiFi): the 1x, 2x and 4x boards of an interface share its Lite124
    ''' image, the 8x board has a Lite8 image; all select the ProXR test with their relay count.
    ''' </summary>
    Private Sub ProXRLite_Click(sender As Object, e As EventArgs) Handles R1xPL_802154.Click, R1xPL_Bluetooth.Click, R1xPL_Ethernet.Click, R1xPL_RS232.Click,
            R1xPL_RS485.Click, R1xPL_USB.Click, R1xPL_WebI.Click, R1xPL_WiFi.Click, R2xPL_802154.Click,
            R2xPL_Bluetooth.Click, R2xPL_Ethernet.Click, R2xPL_RS232.Click, R2xPL_RS485.Click,
            R2xPL_USB.Click, R2xPL_WebI.Click, R2xPL_WiFi.Click, R4xPL_802154.Click, R4xPL_Bluetooth.Click,
            R4xPL_Ethernet.Click, R4xPL_RS232.Click, R4xPL_RS485.Click, R4xPL_USB.Click, R4xPL_WebI.Click,
            R4xPL_WiFi.Click, R8xPL_802154.Click, R8xPL_Bluetooth.Click, R8xPL_Ethernet.Click,
            R8xPL_RS232.Click, R8xPL_RS485.Click, R8xPL_USB.Click, R8xPL_WebI.Click, R8xPL_WiFi.Click
        Dim Name As String = CType(sender, Control).Name
        Dim Relays As String = Name.Substring(1, 1)
        ProgramME(FirmwarePath & "ProXR_Lite\ProXR_Lite" & If(Relays = "8", "8", "124") & "_ENH_" & Name.Substring(6) & ".HEX -DPIC18F14K22")
        SelectTest(4)
        Channels.SelectedIndex = "1248".IndexOf(Relays) + 1
    End Sub

    ''' <summary>
    ''' The meProg arguments for one station (1 to 32): config ("image -DCPU"), the programmer " -A" 63 + station,
    ''' then " -P" with Auto Program CPU and " -X" with Auto Close Programmer, as frmNcdAdmin builds them.
    ''' </summary>
    Public Function ProgramMEArguments(config As String, Station As Integer) As String
        Return config & " -A" & CStr(63 + Station) & If(AutoProgram.Checked, " -P", "") & If(AutoClose.Checked, " -X", "")
    End Function

    ''' <summary>
    ''' Starts the programmer at ProgrammerPath once for every checked station; the CPU label shows config's CPU.
    ''' </summary>
    Public Sub ProgramME(config As String)
        Dim At As Integer = config.IndexOf(" -D")
        If At >= 0 Then CPU.Text = config.Substring(At + 3)
        For Station As Integer = 1 To 32
            If CType(Controls.Find("Programmer" & Station, True)(0), CheckBox).Checked Then
                StartProgrammer(ProgrammerPath, ProgramMEArguments(config, Station))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The atprogram arguments that erase, flash and verify File.elf (FirmwarePath\Enterprise) on Processor through
    ''' the Atmel-ICE whose serial follows "J4", as frmNcdAdmin builds them.
    ''' </summary>
    Public Function ProgramATMELArguments(File As String, Processor As String, ICEName As String) As String
        Return " -t  atmelice -s J4" & ICEName & " -i ISP -d " & Processor & " chiperase  program -fl -f " & FirmwarePath & "Enterprise\" & File & ".elf --verify -fs --verify -lb --verify"
    End Function

    ''' <summary>
    ''' Starts atprogram once for every Atmel-ICE checked in ATMELDevices.
    ''' </summary>
    Public Sub ProgramATMEL(File As String, Processor As String)
        For I As Integer = 0 To ATMELDevices.Items.Count - 1
            If ATMELDevices.GetItemChecked(I) Then StartProgrammer(ATMELStudio, ProgramATMELArguments(File, Processor, ATMELDevices.Items(I)))
        Next
    End Sub

    Private Sub StartProgrammer(FileName As String, Arguments As String)
        Debug.Print("Flashing: " & FileName & Arguments)
        Process.Start(New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = False, .CreateNoWindow = True})
    End Sub

    ''' <summary>
    ''' Test is the index of the entry in TestApplication, as numeric text.
    ''' </summary>
    Public Sub SelectTest(Test As String)
        TestApplication.SelectedIndex = Test
    End Sub

    ''' <summary>
    ''' After the settings are loaded or changed: the ICE label shows the first Atmel-ICE checked.
    ''' </summary>
    Public Sub RefreshMyPage()
        ICE.Text = ""
        If ATMELDevices.CheckedItems.Count > 0 Then ICE.Text = ATMELDevices.CheckedItems(0)
    End Sub
End Class
