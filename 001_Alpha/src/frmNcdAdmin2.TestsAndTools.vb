' Loads the saved admin settings into this form's controls and hosts the handlers for the form's
' test and tool buttons. FillAdminInfo calls adminInfo.Load, fills three firmware pickers from
' subfolders of FirmwarePath, and copies saved ports, programmer flags and checkboxes into the
' controls. Other handlers read those same controls and hand their values to modal dialogs, the
' COM test grid, the label printer and the programming routines. Shared fields link the steps:
' choosing in FirmwareList sets AtmelCPU, which AtmelProgram_Click later reads, and QuickPrint
' builds the bitmap img that the PrintPage handler draws when PrintDocument1.Print runs.
Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the stored admin settings into the controls. Lists are appended to and never cleared,
    ''' so a second call adds every file name and port again.
    ''' </summary>
    Private Sub FillAdminInfo()
        ' Load must run first, because every later line reads adminInfo's fields.
        adminInfo.Load()
        FirmwarePath = adminInfo.FirmwarePath
        ProgrammerPath = adminInfo.ProgrammerPath

        '----------- Populate the Firmware Picker for the Atmel targets ----------------------
        Dim nameLength As Integer = (FirmwarePath & "Enterprise\").Length + 1

        ' Worked example: FirmwarePath "C:\fw\" gives the prefix "C:\fw\Enterprise\" of length 17,
        ' so nameLength is 18. The file "C:\fw\Enterprise\abc.elf" has length 24, so
        ' filenameLength is 24 - 18 - 3 = 3, and Mid(file, 18, 3) returns "abc".
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(FirmwarePath & "Enterprise\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.elf")

            Dim fullLength As Integer = foundFile.Length
            ' Subtracting 3 on top of the +1 already in nameLength removes four characters. That
            ' drops the dot and a three-letter extension, leaving only the bare file name.
            Dim filenameLength As Integer = fullLength - nameLength - 3
            Dim fileName As String = Mid(foundFile, nameLength, filenameLength)

            ' The picker holds bare names. FirmwareList_SelectedIndexChanged compares them against
            ' fixed names to choose a CPU.
            Me.FirmwareList.Items.Add(fileName)
        Next

        '----------------------------- Populate Firmware List for endNode ---------------------
        Dim nameLength2 As Integer = (FirmwarePath & "endNode\").Length + 1

        ' Same trimming as above, applied to the .HEX files in the endNode subfolder.
        For Each foundFile2 As String In My.Computer.FileSystem.GetFiles(FirmwarePath & "endNode\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.HEX")

            Dim fullLength2 As Integer = foundFile2.Length
            Dim filenameLength2 As Integer = fullLength2 - nameLength2 - 3
            Dim fileName2 As String = Mid(foundFile2, nameLength2, filenameLength2)

            Me.FirmwareList2.Items.Add(fileName2)
        Next

        '----------------------------- Populate Firmware List for PIC18F14K22 ---------------------
        Dim nameLength3 As Integer = (FirmwarePath & "PIC18F14K22\").Length + 1

        ' Same trimming again, for the .HEX files in the third subfolder.
        For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(FirmwarePath & "PIC18F14K22\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.HEX")

            Dim fullLength3 As Integer = foundFile3.Length
            Dim filenameLength3 As Integer = fullLength3 - nameLength3 - 3
            Dim fileName3 As String = Mid(foundFile3, nameLength3, filenameLength3)

            Me.FirmwareList3.Items.Add(fileName3)
        Next


        '------------------------------------------------------------------------------------
        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the saved number lies
        ' outside the control's Minimum and Maximum. The same applies to every XBCOM box and to
        ' COMSw.
        FirstProgrammer.Value = adminInfo.FirstProg
        LastProgrammer.Value = adminInfo.LastProg

        ' This refresh runs before the path text boxes and the port lists are filled. A second
        ' refresh happens at the end only if no ATMELDevices entry is checked.
        RefreshMyPage()
        txtFirmware.Text = adminInfo.FirmwarePath
        txtProgrammer.Text = adminInfo.ProgrammerPath
        ' ComPorts may be Nothing when no ports were saved. Each saved port is added with its
        ' Selected flag as its initial check state.
        If (Not adminInfo.ComPorts Is Nothing) Then
            For Each Portinfo As frmNcdAdmin.AdminInformation.PortInfo In adminInfo.ComPorts
                Me.ExcludedUSBPorts.Items.Add(Portinfo.PortName, Portinfo.Selected)
            Next
        End If
        ' AtmelICE may also be Nothing. Each saved serial string becomes one item, in stored
        ' order.
        If (Not adminInfo.AtmelICE Is Nothing) Then
            For Each SerialNum As String In adminInfo.AtmelICE
                Me.AtmelICESerialNumbers.Items.Add(SerialNum)
            Next
        End If

        ' XBCOM1 to XBCOM32 receive ComPort1 to ComPort32 one for one. ConfigS3BButton_Click and
        ' ConfigKFX_Click later read these boxes back.
        XBCOM1.Value = adminInfo.ComPort1
        XBCOM2.Value = adminInfo.ComPort2
        XBCOM3.Value = adminInfo.ComPort3
        XBCOM4.Value = adminInfo.ComPort4
        XBCOM5.Value = adminInfo.ComPort5
        XBCOM6.Value = adminInfo.ComPort6
        XBCOM7.Value = adminInfo.ComPort7
        XBCOM8.Value = adminInfo.ComPort8
        XBCOM9.Value = adminInfo.ComPort9
        XBCOM10.Value = adminInfo.ComPort10
        XBCOM11.Value = adminInfo.ComPort11
        XBCOM12.Value = adminInfo.ComPort12
        XBCOM13.Value = adminInfo.ComPort13
        XBCOM14.Value = adminInfo.ComPort14
        XBCOM15.Value = adminInfo.ComPort15
        XBCOM16.Value = adminInfo.ComPort16
        XBCOM17.Value = adminInfo.ComPort17
        XBCOM18.Value = adminInfo.ComPort18
        XBCOM19.Value = adminInfo.ComPort19
        XBCOM20.Value = adminInfo.ComPort20
        XBCOM21.Value = adminInfo.ComPort21
        XBCOM22.Value = adminInfo.ComPort22
        XBCOM23.Value = adminInfo.ComPort23
        XBCOM24.Value = adminInfo.ComPort24
        XBCOM25.Value = adminInfo.ComPort25
        XBCOM26.Value = adminInfo.ComPort26
        XBCOM27.Value = adminInfo.ComPort27
        XBCOM28.Value = adminInfo.ComPort28
        XBCOM29.Value = adminInfo.ComPort29
        XBCOM30.Value = adminInfo.ComPort30
        XBCOM31.Value = adminInfo.ComPort31
        XBCOM32.Value = adminInfo.ComPort32

        ' Programmer1 to Programmer32 mirror Prog1 to Prog32. These check states are what the S3B
        ' and KFX dialogs receive as PGM1 to PGM32.
        Programmer1.Checked = adminInfo.Prog1
        Programmer2.Checked = adminInfo.Prog2
        Programmer3.Checked = adminInfo.Prog3
        Programmer4.Checked = adminInfo.Prog4
        Programmer5.Checked = adminInfo.Prog5
        Programmer6.Checked = adminInfo.Prog6
        Programmer7.Checked = adminInfo.Prog7
        Programmer8.Checked = adminInfo.Prog8
        Programmer9.Checked = adminInfo.Prog9
        Programmer10.Checked = adminInfo.Prog10
        Programmer11.Checked = adminInfo.Prog11
        Programmer12.Checked = adminInfo.Prog12
        Programmer13.Checked = adminInfo.Prog13
        Programmer14.Checked = adminInfo.Prog14
        Programmer15.Checked = adminInfo.Prog15
        Programmer16.Checked = adminInfo.Prog16
        Programmer17.Checked = adminInfo.Prog17
        Programmer18.Checked = adminInfo.Prog18
        Programmer19.Checked = adminInfo.Prog19
        Programmer20.Checked = adminInfo.Prog20
        Programmer21.Checked = adminInfo.Prog21
        Programmer22.Checked = adminInfo.Prog22
        Programmer23.Checked = adminInfo.Prog23
        Programmer24.Checked = adminInfo.Prog24
        Programmer25.Checked = adminInfo.Prog25
        Programmer26.Checked = adminInfo.Prog26
        Programmer27.Checked = adminInfo.Prog27
        Programmer28.Checked = adminInfo.Prog28
        Programmer29.Checked = adminInfo.Prog29
        Programmer30.Checked = adminInfo.Prog30
        Programmer31.Checked = adminInfo.Prog31
        Programmer32.Checked = adminInfo.Prog32


        AutoProgram.Checked = adminInfo.AutoProgram
        AutoClose.Checked = adminInfo.AutoClose
        QuickLaunch.Checked = adminInfo.QuickLaunch

        COMSw.Value = adminInfo.COMSwitchSetting

        ' ATMELDevices must already hold at least eight items, or SetItemChecked with these
        ' indexes throws.
        ATMELDevices.SetItemChecked(0, adminInfo.ATMEL0)
        ATMELDevices.SetItemChecked(1, adminInfo.ATMEL1)
        ATMELDevices.SetItemChecked(2, adminInfo.ATMEL2)
        ATMELDevices.SetItemChecked(3, adminInfo.ATMEL3)
        ATMELDevices.SetItemChecked(4, adminInfo.ATMEL4)
        ATMELDevices.SetItemChecked(5, adminInfo.ATMEL5)
        ATMELDevices.SetItemChecked(6, adminInfo.ATMEL6)
        ATMELDevices.SetItemChecked(7, adminInfo.ATMEL7)

        ' Indexes are scanned from 0 upward, so only the lowest checked index sets ICE.Text. For
        ' example, with items 2 and 5 both checked, ICE gets the string for case 2.
        For i As Integer = 0 To 7
            If ATMELDevices.GetItemChecked(i) = True Then
                Select Case i
                    Case 0
                        ICE.Text = "1800089453"
                    Case 1
                        ICE.Text = "2700003903"
                    Case 2
                        ICE.Text = "2700004358"
                    Case 3
                        ICE.Text = "2700004384"
                    Case 4
                        ICE.Text = "2700004379"
                    Case 5
                        ICE.Text = "2700004391"
                    Case 6
                        ICE.Text = "1800089357"
                    Case 7
                        ICE.Text = "2700003767"
                End Select
                ' Leaving here skips the final RefreshMyPage whenever any device is checked.
                Exit Sub
            End If
        Next

        ' Reached only when none of the eight ATMELDevices items is checked.
        RefreshMyPage()
    End Sub

    '============================================ COM Box =========================================
    Private Sub TestCOM_Click(sender As Object, e As EventArgs) Handles Testing.Click

        BuildCOMList()

    End Sub

    ''' <summary>
    ''' Acts only on clicks in column 1. Column 0 holds a value that is reset to 0 on a pass, and
    ''' column 2 receives the test result.
    ''' </summary>
    Private Sub TestList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles TestList.CellClick
        Dim row As Integer = e.RowIndex

        If e.ColumnIndex = 1 Then
            Debug.Print(Mid(GetCellData(1, e.RowIndex), 1, 3))
            ' Only cells whose text starts with "COM" are treated as ports. For example, "COM7"
            ' runs the test, while a header or an empty cell does nothing.
            If Mid(GetCellData(1, e.RowIndex), 1, 3) = "COM" Then
                Dim port As String
                Dim test As String
                port = GetCellData(1, e.RowIndex)
                test = LaunchTestApplication(port)
                ' Clears the highlight on the row's first cell before the result is written.
                TestList(0, row).Selected = False
                ' An empty result leaves the previous column 2 text in place.
                If Not test = "" Then
                    TestList(2, row).Value = test
                End If
                ' Only the exact string "Pass" resets column 0. Any other non-empty result is
                ' shown but leaves column 0 unchanged.
                If test = "Pass" Then
                    TestList(0, row).Value = 0
                End If
                ' The port is closed after every test run, whatever the result.
                NcdController1.ClosePort()

            End If
        End If

    End Sub
    '===================================== End COM Box ========================================

    '====================================== PRINTER comes last ====================================
    Private Sub LabelPrinter_Click(sender As Object, e As EventArgs) Handles LabelPrinter.Click
        ' Opened modally, so this form waits until the label dialog closes.
        Dim frm As frmPrintLabels
        frm = New frmPrintLabels
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Draws the bitmap that QuickPrint built, at the page origin. It depends on img having been
    ''' created before PrintDocument1.Print raises this event.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim graphics As Graphics = e.Graphics
        Dim fillBrush = New SolidBrush(Color.Black)
        graphics.DrawImage(img, 0, 0)
        fillBrush.Dispose()
    End Sub

    Private Sub Print3_Click(sender As Object, e As EventArgs) Handles Print3.Click
        QuickPrint(QuickPrintBox.Text)
    End Sub

    ''' <summary>
    ''' Renders the text into a bitmap, sets a small borderless page size and prints. The text is
    ''' also copied into QuickPrintBox, so a caller passing a string sees it shown there.
    ''' </summary>
    Sub QuickPrint(StringToPrint As String)
        Dim yPaperSize As Integer
        Dim xPaperSize As Integer

        QuickPrintBox.Text = StringToPrint
        yPaperSize = 600
        xPaperSize = 900
        ' The previous bitmap is disposed before it is replaced, so repeated prints do not keep
        ' old bitmaps alive.
        If img IsNot Nothing Then img.Dispose()
        ' 900 by 600 pixels at the 400 dpi set below covers 2.25 by 1.5 inches.
        img = New Bitmap(xPaperSize, yPaperSize)
        'Gets or sets the resolution of the bitmap, in dots per inch, in the horizontal and vertical directions. 
        img.SetResolution(400, 400)
        ' The Graphics object is disposed before printing, so all drawing is done once Print is
        ' called.
        Dim myg As Graphics = Graphics.FromImage(img)
        Using textBrush As New SolidBrush(Color.Black)
            ' The text starts 60 pixels in from the left and 20 down, using the text box's own
            ' font.
            myg.DrawString(QuickPrintBox.Text, QuickPrintBox.Font, textBrush, New PointF(60, 20))
        End Using
        myg.Dispose()
        ' PaperSize takes hundredths of an inch, so 150 by 100 is 1.5 by 1 inch.
        Dim PaperSize As New Printing.PaperSize("First custom size", 150, 100)
        ' The size is set on both the printer settings and the document defaults, and all four
        ' margins are then set to zero.
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = PaperSize
        PrintDocument1.DefaultPageSettings.PaperSize = PaperSize
        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0
        ' Print raises PrintDocument1.PrintPage, which draws img.
        PrintDocument1.Print()
    End Sub
    '================================= End PRINTER comes last =========================================

    '=========================== Part of endNode FirmwareList2 and FirmwareList3 =========================================
    Private Sub Burn_endNode_Click(sender As Object, e As EventArgs) Handles Burn_endNode.Click
        Dim frm As frmBurnendNode
        frm = New frmBurnendNode
        frm.ShowDialog()
    End Sub

    Private Sub Burn_Sensors_Click(sender As Object, e As EventArgs) Handles Burn_Sensors.Click
        Dim frm As frmBurnSensors
        frm = New frmBurnSensors
        frm.ShowDialog()
    End Sub
    '============================ End endNode =============================================

    '======================================== I2C Quick Scan ===============================================
    Private Sub I2CScanButton_Click(sender As Object, e As EventArgs) Handles I2CScanButton.Click
        ' The scanner opens only when the target reports at least one I2C port. It receives the
        ' same I2CBasic, I2CPorts and NCDComponent1 this form uses.
        If I2CPorts > 0 Then
            Dim frm As New frmI2CQuickScanner
            frm.I2CBasic = I2CBasic
            frm.I2CPorts = I2CPorts
            frm.NCDComponent1 = NCDComponent1
            frm.ShowDialog()
        Else
            MsgBox("Target Device does not have any I2C Ports Available.")
        End If
    End Sub
    '========================================= End I2C Quick Scan ==========================================

    '====================================== Config S3B ============================================
    Private Sub ConfigS3BButton_Click(sender As Object, e As EventArgs) Handles ConfigS3BButton.Click

        Try
            ' Closes NCDComponent1 before the dialog opens. Any error from the close is ignored,
            ' so a port that is already closed does not stop the dialog.
            NCDComponent1.ClosePort()


        Catch
        End Try

        Dim S3BConfigForm As frmS3BConfig
        S3BConfigForm = New frmS3BConfig

        With S3BConfigForm

            ' The dialog gets NcdController1, not the NCDComponent1 that was just closed.
            .NCDComponent1 = NcdController1

            .PGM1 = Programmer1.Checked
            .PGM2 = Programmer2.Checked
            .PGM3 = Programmer3.Checked
            .PGM4 = Programmer4.Checked
            .PGM5 = Programmer5.Checked
            .PGM6 = Programmer6.Checked
            .PGM7 = Programmer7.Checked
            .PGM8 = Programmer8.Checked
            .PGM9 = Programmer9.Checked
            .PGM10 = Programmer10.Checked
            .PGM11 = Programmer11.Checked
            .PGM12 = Programmer12.Checked
            .PGM13 = Programmer13.Checked
            .PGM14 = Programmer14.Checked
            .PGM15 = Programmer15.Checked
            .PGM16 = Programmer16.Checked
            .PGM17 = Programmer17.Checked
            .PGM18 = Programmer18.Checked
            .PGM19 = Programmer19.Checked
            .PGM20 = Programmer20.Checked
            .PGM21 = Programmer21.Checked
            .PGM22 = Programmer22.Checked
            .PGM23 = Programmer23.Checked
            .PGM24 = Programmer24.Checked
            .PGM25 = Programmer25.Checked
            .PGM26 = Programmer26.Checked
            .PGM27 = Programmer27.Checked
            .PGM28 = Programmer28.Checked
            .PGM29 = Programmer29.Checked
            .PGM30 = Programmer30.Checked
            .PGM31 = Programmer31.Checked
            .PGM32 = Programmer32.Checked

            ' XBCOM1 to XBCOM16 map in order to COMA through COMP.
            .COMA = XBCOM1.Value
            .COMB = XBCOM2.Value
            .COMC = XBCOM3.Value
            .COMD = XBCOM4.Value
            .COME = XBCOM5.Value
            .COMF = XBCOM6.Value
            .COMG = XBCOM7.Value
            .COMH = XBCOM8.Value
            .COMI = XBCOM9.Value
            .COMJ = XBCOM10.Value
            .COMK = XBCOM11.Value
            .COML = XBCOM12.Value
            .COMM = XBCOM13.Value
            .COMN = XBCOM14.Value
            .COMO = XBCOM15.Value
            .COMP = XBCOM16.Value

            ' XBCOM17 to XBCOM32 map in order to COM2A through COM2P.
            .COM2A = XBCOM17.Value
            .COM2B = XBCOM18.Value
            .COM2C = XBCOM19.Value
            .COM2D = XBCOM20.Value
            .COM2E = XBCOM21.Value
            .COM2F = XBCOM22.Value
            .COM2G = XBCOM23.Value
            .COM2H = XBCOM24.Value
            .COM2I = XBCOM25.Value
            .COM2J = XBCOM26.Value
            .COM2K = XBCOM27.Value
            .COM2L = XBCOM28.Value
            .COM2M = XBCOM29.Value
            .COM2N = XBCOM30.Value
            .COM2O = XBCOM31.Value
            .COM2P = XBCOM32.Value


            .ShowDialog()
        End With
        ' Reopens NCDComponent1 after the dialog closes, again ignoring any failure.
        Try
            NCDComponent1.OpenPort()
        Catch
        End Try
    End Sub
    '====================================== End Config S3B ========================================

    Private Sub QuickLaunch_CheckedChanged(sender As Object, e As EventArgs) Handles QuickLaunch.CheckedChanged
    End Sub

    '================================= Config KFX buttom =================================
    Private Sub ConfigKFX_Click(sender As Object, e As EventArgs) Handles ConfigKFX.Click

        Dim KFXconfigform As frmKFX
        KFXconfigform = New frmKFX

        With KFXconfigform

            ' Unlike the S3B path, NCDComponent1 is passed without closing it first.
            .NCDComponent1 = NCDComponent1

            .PGM1 = Programmer1.Checked
            .PGM2 = Programmer2.Checked
            .PGM3 = Programmer3.Checked
            .PGM4 = Programmer4.Checked
            .PGM5 = Programmer5.Checked
            .PGM6 = Programmer6.Checked
            .PGM7 = Programmer7.Checked
            .PGM8 = Programmer8.Checked
            .PGM9 = Programmer9.Checked
            .PGM10 = Programmer10.Checked
            .PGM11 = Programmer11.Checked
            .PGM12 = Programmer12.Checked
            .PGM13 = Programmer13.Checked
            .PGM14 = Programmer14.Checked
            .PGM15 = Programmer15.Checked
            .PGM16 = Programmer16.Checked
            .PGM17 = Programmer17.Checked
            .PGM18 = Programmer18.Checked
            .PGM19 = Programmer19.Checked
            .PGM20 = Programmer20.Checked
            .PGM21 = Programmer21.Checked
            .PGM22 = Programmer22.Checked
            .PGM23 = Programmer23.Checked
            .PGM24 = Programmer24.Checked
            .PGM25 = Programmer25.Checked
            .PGM26 = Programmer26.Checked
            .PGM27 = Programmer27.Checked
            .PGM28 = Programmer28.Checked
            .PGM29 = Programmer29.Checked
            .PGM30 = Programmer30.Checked
            .PGM31 = Programmer31.Checked
            .PGM32 = Programmer32.Checked

            ' The 32 box values pass one for one to properties of the same names.
            .XBCOM1 = XBCOM1.Value
            .XBCOM2 = XBCOM2.Value
            .XBCOM3 = XBCOM3.Value
            .XBCOM4 = XBCOM4.Value
            .XBCOM5 = XBCOM5.Value
            .XBCOM6 = XBCOM6.Value
            .XBCOM7 = XBCOM7.Value
            .XBCOM8 = XBCOM8.Value
            .XBCOM9 = XBCOM9.Value
            .XBCOM10 = XBCOM10.Value
            .XBCOM11 = XBCOM11.Value
            .XBCOM12 = XBCOM12.Value
            .XBCOM13 = XBCOM13.Value
            .XBCOM14 = XBCOM14.Value
            .XBCOM15 = XBCOM15.Value
            .XBCOM16 = XBCOM16.Value
            .XBCOM17 = XBCOM17.Value
            .XBCOM18 = XBCOM18.Value
            .XBCOM19 = XBCOM19.Value
            .XBCOM20 = XBCOM20.Value
            .XBCOM21 = XBCOM21.Value
            .XBCOM22 = XBCOM22.Value
            .XBCOM23 = XBCOM23.Value
            .XBCOM24 = XBCOM24.Value
            .XBCOM25 = XBCOM25.Value
            .XBCOM26 = XBCOM26.Value
            .XBCOM27 = XBCOM27.Value
            .XBCOM28 = XBCOM28.Value
            .XBCOM29 = XBCOM29.Value
            .XBCOM30 = XBCOM30.Value
            .XBCOM31 = XBCOM31.Value
            .XBCOM32 = XBCOM32.Value


            .ShowDialog()
        End With

    End Sub
    '================================ End Config KFX ==================================

    Private Sub KFX_endNode_Click(sender As Object, e As EventArgs) Handles KFX_endNode.Click
        ' One string carries both the file path and a trailing option, separated by a space. The
        ' file is taken from the FirmwarePath root, not from the endNode subfolder that
        ' FirmwareList2 reads.
        ProgramME(FirmwarePath & "KFX_V2_endNode.HEX -DPIC18F14K22")
    End Sub

    Private Sub Programmer1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
    '=====================================  Programming ATMELS  =================================
    Private Sub AtmelProgram_Click(sender As Object, e As EventArgs) Handles AtmelProgram.Click
        ' Uses the AtmelCPU value set when the firmware was selected. The button is enabled only
        ' by that selection handler.
        ProgramATMEL(FirmwareList.SelectedItem, AtmelCPU)
    End Sub

    Private Sub FirmwareList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FirmwareList.SelectedIndexChanged
        AtmelProgram.Enabled = True

        ' Every name starts with the default part. The exact-match lines below replace it for the
        ' listed firmware names, and since those names differ, at most one of them applies.
        AtmelCPU = "atmega168pa"
        If FirmwareList.SelectedItem = "PR49-24H" Then AtmelCPU = "atmega328p"
        If FirmwareList.SelectedItem = "PR55-20" Then AtmelCPU = "atmega328p"
        If FirmwareList.SelectedItem = "PR52-33N" Then AtmelCPU = "atmega328p"
        If FirmwareList.SelectedItem = "PR55-17C_Autoencoder" Then AtmelCPU = "atiny841"
        If FirmwareList.SelectedItem = "PR55-17C_Emulator" Then AtmelCPU = "atiny841"
        If FirmwareList.SelectedItem = "Unity" Then AtmelCPU = "atiny841"

        ' Shows the chosen part so the operator can check it before programming.
        CPU.Text = AtmelCPU
    End Sub


    '=========================================== ATMEL ICE =================================
    Private Sub ATMELDevices_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ATMELDevices.SelectedIndexChanged

    End Sub
    '===========================================================================================

    '==================================== Test Relay Button =============================================
    Private Sub TestRelay_Click(sender As Object, e As EventArgs) Handles TestRelay.Click
        ' Steps through channels 1 to 24 in turn, then finishes by setting channel 0.
        For i = 1 To 24
            SetProgrammerChannel(i)
        Next
        SetProgrammerChannel(0)

    End Sub
    '=========================================== End Test Relay Button ======================================

End Class
