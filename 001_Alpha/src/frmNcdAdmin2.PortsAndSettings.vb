' Runs the port-scan, bench-test and settings-save parts of the admin form. BuildCOMList gets port
' names from GetUsableComPorts, which enumerates serial ports into mSerialPortInfos and filters
' them through adminInfo, then fills TestList with a check box, port name and status per port.
' TestSelectedDevices walks the checked rows and calls LaunchTestApplication for each port; that
' opens NcdController1, shows the quality dialog picked by TestApplication's text, and hands back
' its result for the grid. ExcludeScanPorts rebuilds the exclusion checklist from a fresh
' enumeration, and btnSave copies that list and the other controls into adminInfo before calling
' Save.
Imports System.Data.OleDb
Imports NCDEnterprise

Partial Public Class frmNcdAdmin2
    Inherits Form

    ''' <summary>
    ''' Within the FirstProgrammer to LastProgrammer range, checks boxes 1, 5, 9 … 29 (every fourth,
    ''' starting at 1) and unchecks the rest. Boxes outside the range are left as they are. For
    ''' example, N = 3 and L = 6 unchecks 3, 4 and 6 and checks 5. If N is greater than L the loop
    ''' body never runs, and any value above 32 matches no box.
    ''' </summary>
    Private Sub Fourths_Click(sender As Object, e As EventArgs)
        Dim I As Integer
        Dim N As Integer = CType(FirstProgrammer.Value, Integer)
        Dim L As Integer = CType(LastProgrammer.Value, Integer)

        For I = N To L
            If I = 1 Then Programmer1.Checked = True
            If I = 2 Then Programmer2.Checked = False
            If I = 3 Then Programmer3.Checked = False
            If I = 4 Then Programmer4.Checked = False
            If I = 5 Then Programmer5.Checked = True
            If I = 6 Then Programmer6.Checked = False
            If I = 7 Then Programmer7.Checked = False
            If I = 8 Then Programmer8.Checked = False
            If I = 9 Then Programmer9.Checked = True
            If I = 10 Then Programmer10.Checked = False
            If I = 11 Then Programmer11.Checked = False
            If I = 12 Then Programmer12.Checked = False
            If I = 13 Then Programmer13.Checked = True
            If I = 14 Then Programmer14.Checked = False
            If I = 15 Then Programmer15.Checked = False
            If I = 16 Then Programmer16.Checked = False
            If I = 17 Then Programmer17.Checked = True
            If I = 18 Then Programmer18.Checked = False
            If I = 19 Then Programmer19.Checked = False
            If I = 20 Then Programmer20.Checked = False
            If I = 21 Then Programmer21.Checked = True
            If I = 22 Then Programmer22.Checked = False
            If I = 23 Then Programmer23.Checked = False
            If I = 24 Then Programmer24.Checked = False
            If I = 25 Then Programmer25.Checked = True
            If I = 26 Then Programmer26.Checked = False
            If I = 27 Then Programmer27.Checked = False
            If I = 28 Then Programmer28.Checked = False
            If I = 29 Then Programmer29.Checked = True
            If I = 30 Then Programmer30.Checked = False
            If I = 31 Then Programmer31.Checked = False
            If I = 32 Then Programmer32.Checked = False
        Next
    End Sub

    Private Sub R124PL_Standard_Click(sender As Object, e As EventArgs) Handles R124PL_Standard.Click
        ' ProgramMe gets one string: the hex file's full path followed by a " -DPIC16F690"
        ' argument. The plain concatenation works because SetFirmwarePath stores the folder with a
        ' trailing backslash. SelectTest(4) follows once ProgramMe returns.
        ProgramMe(FirmwarePath & "ProXR-AD8-Lite124.hex -DPIC16F690")
        SelectTest(4)
    End Sub

    Private Sub R8PL_Standard_Click(sender As Object, e As EventArgs) Handles R8PL_Standard.Click
        ProgramMe(FirmwarePath & "ProXR-AD8-Lite8.hex -DPIC16F690")
        SelectTest(4)
    End Sub

    Private Sub UPOT8PROXR_Click(sender As Object, e As EventArgs) Handles UPOT8PROXR.Click
        ProgramMe(FirmwarePath & "ProXR-POT-USB.hex -DPIC16F690")
        SelectTest(4)
    End Sub

    ''' <summary>
    ''' If EnumPorts yields Nothing, the function result is never assigned, so it returns Nothing.
    ''' BuildCOMList checks for that case. The enumeration is also kept in mSerialPortInfos, which
    ''' ExcludeScanPorts reloads and uses as well.
    ''' </summary>
    Private Function GetUsableComPorts() As String()
        Dim tempArr As New ArrayList
        mSerialPortInfos = ListPorts.EnumPorts
        If mSerialPortInfos IsNot Nothing Then
            For Each item In mSerialPortInfos
                tempArr.Add(item.PortName)
            Next
            'remove excluded entries
            GetUsableComPorts = CType(tempArr.ToArray(GetType(String)), String())
            ' The full name array goes to adminInfo.GetUnselectedPorts, and whatever array comes
            ' back replaces it as the function result.
            GetUsableComPorts = adminInfo.GetUnselectedPorts(GetUsableComPorts)
        End If
    End Function

    Private Sub ScanPorts_Click(sender As Object, e As EventArgs) Handles ScanPorts.Click
        BuildCOMList()
    End Sub
    ''' <summary>
    ''' Clearing the grid first makes a rescan replace the rows instead of adding to them. Each port
    ''' gets a row whose column 0 is checked, column 1 holds the name and column 2 reads "Untested".
    ''' The three buttons are shown even when no ports were found.
    ''' </summary>
    Public Sub BuildCOMList()
        TestList.Rows.Clear()
        Dim ports As String() = GetUsableComPorts()
        Dim Iports As Integer = 0
        If ports IsNot Nothing Then
            For Each item In ports
                ' The grid was just cleared, so the row added here sits at index Iports - 1 once
                ' Iports is incremented. Ports "COM3" and "COM5" become rows 0 and 1.
                TestList.Rows.Add()
                Iports += 1
                TestList.Item(0, Iports - 1).Value = True
                PutCellData(1, Iports - 1, item)
                PutCellData(2, Iports - 1, "Untested")
            Next
        End If
        SelectAll.Visible = True
        SelectNone.Visible = True
        TestSelectedDevices.Visible = True
    End Sub

    ''' <summary>
    ''' x is the column index and Y the row index, which is the DataGridView Item(column, row)
    ''' order.
    ''' </summary>
    Public Sub PutCellData(ByVal x As Integer, ByVal Y As Integer, ByVal Dat As String)
        TestList.Item(x, Y).Value = Dat
    End Sub
    Public Function GetCellData(ByVal x As Integer, ByVal Y As Integer) As String
        ' A cell whose Value is Nothing comes back as Nothing, not as an empty string.
        Return CType(TestList.Item(x, Y).Value, String)
    End Function
    ''' <summary>
    ''' Rebuilds the exclusion checklist while keeping the check marks by port name. Names checked
    ''' before the rescan are captured first, the list is cleared, and every port now enumerated is
    ''' re-added, checked only if its name was captured. Ports that have vanished drop out, and
    ''' newly seen ports start unchecked. The test grid is cleared as well.
    ''' </summary>
    Private Sub ExcludeScanPorts_Click(sender As Object, e As EventArgs) Handles ExcludeScanPorts.Click
        mSerialPortInfos = ListPorts.EnumPorts
        Dim tempArr As New ArrayList
        Dim tempExclArr As New ArrayList
        ' This must run before Items.Clear, or the checked names are lost.
        For Each z In ExcludedUSBPorts.CheckedItems
            Dim t As New frmNcdAdmin.AdminInformation.PortInfo
            t.PortName = z.ToString()
            t.Selected = True
            tempExclArr.Add(t)
        Next
        TestList.Rows.Clear()
        ExcludedUSBPorts.Items.Clear()
        If mSerialPortInfos IsNot Nothing Then
            For Each Port As SerialDeviceInfo In mSerialPortInfos
                Dim pi As New frmNcdAdmin.AdminInformation.PortInfo
                pi.PortName = Port.PortName
                tempArr.Add(pi)
            Next

            For Each Port In tempArr
                For Each p In tempExclArr
                    ' Port and p come from ArrayLists without a declared type, so their members
                    ' are resolved late-bound at run time. VB name lookup ignores case, which is
                    ' why the lower-case "selected" reaches the Selected member.
                    If Port.PortName = p.PortName Then Port.selected = True
                Next
            Next

            For Each Port In tempArr
                ExcludedUSBPorts.Items.Add(Port.PortName, Port.Selected)
            Next
            ' PortName2 reads ExcludedUSBPorts.Text, so this branch tests the control's own
            ' current text. When the rebuilt list has items and no text, the first item is
            ' selected; otherwise the text is written back to the control. The And evaluates both
            ' operands.
            If ExcludedUSBPorts.Items.Count > 0 And PortName2 = String.Empty Then
                ExcludedUSBPorts.SelectedIndex = 0
            Else
                ExcludedUSBPorts.Text = PortName2

            End If
        End If
    End Sub
    ''' <summary>
    ''' Has no backing field of its own; it reads and writes the checklist's Text directly.
    ''' </summary>
    Public Property PortName2 As String
        Get
            Return ExcludedUSBPorts.Text
        End Get
        Set(value As String)
            ExcludedUSBPorts.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Ticks column 0 on every row, so TestSelectedDevices will test all listed ports.
    ''' </summary>
    Private Sub SelectAll_Click(sender As Object, e As EventArgs) Handles SelectAll.Click
        Dim i As Integer
        For i = 0 To TestList.Rows.Count - 1
            TestList.Item(0, i).Value = True
        Next
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        'ports
        Dim temp As New ArrayList
        ' Items are walked in list order with 1-based i and 0-based access at i - 1. Each one
        ' becomes a PortInfo that records the name and whether it is checked, so unchecked ports
        ' are saved too.
        For i As Integer = 1 To ExcludedUSBPorts.Items.Count
            Dim t As New frmNcdAdmin.AdminInformation.PortInfo
            t.PortName = ExcludedUSBPorts.Items(i - 1).ToString
            t.Selected = ExcludedUSBPorts.GetItemChecked(i - 1)
            temp.Add(t)
        Next
        adminInfo.ComPorts = CType(temp.ToArray(GetType(frmNcdAdmin.AdminInformation.PortInfo)), frmNcdAdmin.AdminInformation.PortInfo())

        'atmels
        temp = New ArrayList
        ' Every serial number in the list is saved, selected or not, in display order.
        For Each z In AtmelICESerialNumbers.Items
            temp.Add(z.ToString)
        Next
        adminInfo.AtmelICE = CType(temp.ToArray(GetType(String)), String())

        ' The paths are copied exactly as typed. Only SetFirmwarePath adds the trailing backslash
        ' that ProgramMe's concatenation depends on.
        adminInfo.FirmwarePath = txtFirmware.Text
        adminInfo.ProgrammerPath = txtProgrammer.Text
        'Save Com Port numbers
        adminInfo.ComPort1 = CType(XBCOM1.Value, Integer)
        adminInfo.ComPort2 = CType(XBCOM2.Value, Integer)
        adminInfo.ComPort3 = CType(XBCOM3.Value, Integer)
        adminInfo.ComPort4 = CType(XBCOM4.Value, Integer)
        adminInfo.ComPort5 = CType(XBCOM5.Value, Integer)
        adminInfo.ComPort6 = CType(XBCOM6.Value, Integer)
        adminInfo.ComPort7 = CType(XBCOM7.Value, Integer)
        adminInfo.ComPort8 = CType(XBCOM8.Value, Integer)
        adminInfo.ComPort9 = CType(XBCOM9.Value, Integer)
        adminInfo.ComPort10 = CType(XBCOM10.Value, Integer)
        adminInfo.ComPort11 = CType(XBCOM11.Value, Integer)
        adminInfo.ComPort12 = CType(XBCOM12.Value, Integer)
        adminInfo.ComPort13 = CType(XBCOM13.Value, Integer)
        adminInfo.ComPort14 = CType(XBCOM14.Value, Integer)
        adminInfo.ComPort15 = CType(XBCOM15.Value, Integer)
        adminInfo.ComPort16 = CType(XBCOM16.Value, Integer)
        adminInfo.ComPort17 = CType(XBCOM17.Value, Integer)
        adminInfo.ComPort18 = CType(XBCOM18.Value, Integer)
        adminInfo.ComPort19 = CType(XBCOM19.Value, Integer)
        adminInfo.ComPort20 = CType(XBCOM20.Value, Integer)
        adminInfo.ComPort21 = CType(XBCOM21.Value, Integer)
        adminInfo.ComPort22 = CType(XBCOM22.Value, Integer)
        adminInfo.ComPort23 = CType(XBCOM23.Value, Integer)
        adminInfo.ComPort24 = CType(XBCOM24.Value, Integer)
        adminInfo.ComPort25 = CType(XBCOM25.Value, Integer)
        adminInfo.ComPort26 = CType(XBCOM26.Value, Integer)
        adminInfo.ComPort27 = CType(XBCOM27.Value, Integer)
        adminInfo.ComPort28 = CType(XBCOM28.Value, Integer)
        adminInfo.ComPort29 = CType(XBCOM29.Value, Integer)
        adminInfo.ComPort30 = CType(XBCOM30.Value, Integer)
        adminInfo.ComPort31 = CType(XBCOM31.Value, Integer)
        adminInfo.ComPort32 = CType(XBCOM32.Value, Integer)
        'Save Programmer Boxes
        adminInfo.Prog1 = Programmer1.Checked
        adminInfo.Prog2 = Programmer2.Checked
        adminInfo.Prog3 = Programmer3.Checked
        adminInfo.Prog4 = Programmer4.Checked
        adminInfo.Prog5 = Programmer5.Checked
        adminInfo.Prog6 = Programmer6.Checked
        adminInfo.Prog7 = Programmer7.Checked
        adminInfo.Prog8 = Programmer8.Checked
        adminInfo.Prog9 = Programmer9.Checked
        adminInfo.Prog10 = Programmer10.Checked
        adminInfo.Prog11 = Programmer11.Checked
        adminInfo.Prog12 = Programmer12.Checked
        adminInfo.Prog13 = Programmer13.Checked
        adminInfo.Prog14 = Programmer14.Checked
        adminInfo.Prog15 = Programmer15.Checked
        adminInfo.Prog16 = Programmer16.Checked
        adminInfo.Prog17 = Programmer17.Checked
        adminInfo.Prog18 = Programmer18.Checked
        adminInfo.Prog19 = Programmer19.Checked
        adminInfo.Prog20 = Programmer20.Checked
        adminInfo.Prog21 = Programmer21.Checked
        adminInfo.Prog22 = Programmer22.Checked
        adminInfo.Prog23 = Programmer23.Checked
        adminInfo.Prog24 = Programmer24.Checked
        adminInfo.Prog25 = Programmer25.Checked
        adminInfo.Prog26 = Programmer26.Checked
        adminInfo.Prog27 = Programmer27.Checked
        adminInfo.Prog28 = Programmer28.Checked
        adminInfo.Prog29 = Programmer29.Checked
        adminInfo.Prog30 = Programmer30.Checked
        adminInfo.Prog31 = Programmer31.Checked
        adminInfo.Prog32 = Programmer32.Checked
        ' Save the Programmer Range
        adminInfo.FirstProg = CType(FirstProgrammer.Value, Integer)
        adminInfo.LastProg = CType(LastProgrammer.Value, Integer)
        adminInfo.AutoProgram = AutoProgram.Checked
        adminInfo.AutoClose = AutoClose.Checked
        adminInfo.QuickLaunch = QuickLaunch.Checked
        adminInfo.COMSwitchSetting = CType(COMSw.Value, Integer)

        ' Reads check marks at indexes 0 to 7 only, so ATMELDevices must hold at least eight items
        ' or GetItemChecked throws ArgumentOutOfRangeException. Any items beyond the eighth are
        ' not saved.
        adminInfo.ATMEL0 = ATMELDevices.GetItemChecked(0)
        adminInfo.ATMEL1 = ATMELDevices.GetItemChecked(1)
        adminInfo.ATMEL2 = ATMELDevices.GetItemChecked(2)
        adminInfo.ATMEL3 = ATMELDevices.GetItemChecked(3)
        adminInfo.ATMEL4 = ATMELDevices.GetItemChecked(4)
        adminInfo.ATMEL5 = ATMELDevices.GetItemChecked(5)
        adminInfo.ATMEL6 = ATMELDevices.GetItemChecked(6)
        adminInfo.ATMEL7 = ATMELDevices.GetItemChecked(7)
        ' Save runs only after every adminInfo field has been set here, so the stored settings
        ' match the form as a whole.
        adminInfo.Save()
        ' Copying the saved paths back into the form's FirmwarePath and ProgrammerPath makes later
        ' ProgramMe calls use them without reloading.
        FirmwarePath = adminInfo.FirmwarePath
        ProgrammerPath = adminInfo.ProgrammerPath
    End Sub

    ''' <summary>
    ''' The ID is added only when the dialog returns OK. Nothing here checks for duplicates, so a
    ''' repeated ID is listed and saved again.
    ''' </summary>
    Private Sub btnAddAtmel_Click(sender As Object, e As EventArgs) Handles btnAddAtmel.Click
        Dim f As New frmAddAtmel()
        If f.ShowDialog = DialogResult.OK Then
            AtmelICESerialNumbers.Items.Add(f.txtID.Text)
        End If
    End Sub

    Private Sub SetFirmwarePath_Click(sender As Object, e As EventArgs) Handles SetFirmwarePath.Click
        ' Seeding the dialog with the current text opens the browser at the folder already
        ' configured.
        FolderBrowserDialog1.SelectedPath = txtFirmware.Text
        Dim dr As DialogResult = FolderBrowserDialog1.ShowDialog
        If dr = DialogResult.OK Then
            ' The trailing backslash lets file names be appended straight onto FirmwarePath, as
            ' the R124PL_Standard handler does.
            txtFirmware.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub

    Private Sub SetProgrammerPath_Click(sender As Object, e As EventArgs) Handles SetProgrammerPath.Click
        ' The current programmer path is preloaded so the dialog opens on the existing file.
        OpenFileDialog1.FileName = txtProgrammer.Text
        Dim dr As DialogResult = OpenFileDialog1.ShowDialog()
        If dr = DialogResult.OK Then
            txtProgrammer.Text = OpenFileDialog1.FileName
        End If
    End Sub
    Private Sub chkDeleteAtmel_Click(sender As Object, e As EventArgs) Handles chkDeleteAtmel.Click
        ' With nothing selected there is nothing to remove, so the handler returns early.
        If AtmelICESerialNumbers.SelectedItem Is Nothing Then Exit Sub
        AtmelICESerialNumbers.Items.Remove(AtmelICESerialNumbers.SelectedItem)
    End Sub

    ''' <summary>
    ''' Clears column 0 on every row, so TestSelectedDevices skips all of them until some are
    ''' checked again.
    ''' </summary>
    Private Sub SelectNone_Click(sender As Object, e As EventArgs) Handles SelectNone.Click
        Dim i As Integer
        For i = 0 To TestList.Rows.Count - 1
            TestList.Item(0, i).Value = False
        Next
    End Sub
    ''' <summary>
    ''' Tests each checked row in grid order, one port at a time. Each test blocks on a modal dialog
    ''' inside LaunchTestApplication. A non-empty result goes into column 2, and a "Pass" clears the
    ''' row's check, so running again tests only the rows that did not pass. The controller port is
    ''' closed after each checked row, whatever the result.
    ''' </summary>
    Private Sub TestSelectedDevices_Click(sender As Object, e As EventArgs) Handles TestSelectedDevices.Click
        Dim i As Integer
        For i = 1 To TestList.Rows.Count
            ' This is a late-bound comparison. A cell holding True matches. A cell set to 0 by a
            ' previous pass does not, because True compares numerically as -1. A Nothing value
            ' converts to False and does not match either.
            If TestList.Item(0, i - 1).Value = True Then
                Dim PortNumber As String = GetCellData(1, i - 1)
                Debug.Print(PortNumber)
                ' Marking the check cell as selected while the modal test runs shows which row is
                ' under test.
                TestList.Item(0, i - 1).Selected = True
                'Testfile
                Dim TestResult As String = "Untested"
                ' If TestApplication matches no known test, LaunchTestApplication returns Nothing
                ' and TestResult becomes Nothing. In VB, Nothing <> "" is False, so column 2 keeps
                ' its previous status.
                TestResult = CType(LaunchTestApplication(PortNumber), String)
                TestList.Item(0, i - 1).Selected = False
                If TestResult <> "" Then
                    TestList.Item(2, i - 1).Value = TestResult
                End If
                ' Setting 0 instead of False still reads as unchecked in the test at the top of
                ' this loop, since 0 never equals True there.
                If TestResult = "Pass" Then TestList.Item(0, i - 1).Value = 0


                'End TestFile
                'Turn off the serial Port
                NcdController1.ClosePort()
            End If

        Next


    End Sub

    ''' <summary>
    ''' Has no As clause, so it returns Object, left as Nothing when no branch matches. The
    ''' controller is set to the given port at 115200 baud and opened before any test is picked, so
    ''' the port is opened even when nothing matches. The caller closes it afterwards. Each branch
    ''' creates a new dialog, passes it NcdController1, shows it modally and reads TestResult once
    ''' it closes. The test names are all different, so at most one If matches.
    ''' </summary>
    Public Function LaunchTestApplication(ByVal Port As String)
        NcdController1.UsingComPort = True
        NcdController1.PortName = Port
        NcdController1.BaudRate = 115200
        NcdController1.OpenPort()
        'Scan Series
        If TestApplication.SelectedItem = "Scan Series" Then
            Dim f As New frmSCAN_Quality()
            f.NCDComponent1 = NcdController1
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'Reactor Series
        If TestApplication.SelectedItem = "Reactor AD8 Test" Then
            Dim f As New frmReactorAD8_Quality()
            f.NCDComponent1 = NcdController1
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        'Old AD8
        If TestApplication.SelectedItem = "AD8 Port 2 Test" Then
            Dim f As New frmAD8_Port2_Quality()
            f.NCDComponent1 = NcdController1
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If


        'AD8 Board
        If TestApplication.SelectedItem = "AD8 Test" Then
            Dim f As New frmAD8_Quality()
            f.NCDComponent1 = NcdController1
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'AD 1216 Board
        If TestApplication.SelectedItem = "AD1216 Test" Then
            Dim f As New frmAD1216_Quality()
            f.NCDComponent1 = NcdController1
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'Old R2c
        If TestApplication.SelectedItem = "1 or 2-Channel Low Cost Serial" Then
            Dim f As New frmR1xR2x_Quality()
            f.NCDComponent1 = NcdController1

            ' Channels index to relay count for this test: 0 gives 4, 1 gives 1, 2 gives 2, 3
            ' gives 4 and 4 gives 8. Any other index, including -1 when nothing is selected,
            ' leaves RelaysSelected at the dialog's own value.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'Old ZigBee Board
        If TestApplication.SelectedItem = "1 or 2-Channel Low Cost ZigBee" Then
            Dim f As New frmZR1xZR2x_Quality()
            f.NCDComponent1 = NcdController1

            ' Uses the same five-entry index map as the serial low-cost test.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'PROXR Series
        If TestApplication.SelectedItem = "ProXR Series" Then
            Dim f As New frmProXR_Quality_V2()
            f.NCDComponent1 = NcdController1

            ' Extended map: indexes 0 to 4 match the low-cost tests, then 5 gives 16, 6 gives 24,
            ' 7 gives 32, 8 gives 48, 9 gives 56 and 10 gives 64. For example, choosing the eighth
            ' entry (index 7) tests 32 relays. Indexes outside 0 to 10 set nothing.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            If Channels.SelectedIndex = 5 Then f.RelaysSelected = 16
            If Channels.SelectedIndex = 6 Then f.RelaysSelected = 24
            If Channels.SelectedIndex = 7 Then f.RelaysSelected = 32
            If Channels.SelectedIndex = 8 Then f.RelaysSelected = 48
            If Channels.SelectedIndex = 9 Then f.RelaysSelected = 56
            If Channels.SelectedIndex = 10 Then f.RelaysSelected = 64

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If
        'Fusion Series
        If TestApplication.SelectedItem = "Fusion Series" Then
            Dim f As New frmFusion_Quality()
            f.NCDComponent1 = NcdController1

            ' Same eleven-entry map as the ProXR branch.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            If Channels.SelectedIndex = 5 Then f.RelaysSelected = 16
            If Channels.SelectedIndex = 6 Then f.RelaysSelected = 24
            If Channels.SelectedIndex = 7 Then f.RelaysSelected = 32
            If Channels.SelectedIndex = 8 Then f.RelaysSelected = 48
            If Channels.SelectedIndex = 9 Then f.RelaysSelected = 56
            If Channels.SelectedIndex = 10 Then f.RelaysSelected = 64

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        'Taralist Series
        If TestApplication.SelectedItem = "Taralist Series" Then
            Dim f As New frmTaralist_Quality()
            f.NCDComponent1 = NcdController1

            ' Same eleven-entry map as the ProXR branch.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            If Channels.SelectedIndex = 5 Then f.RelaysSelected = 16
            If Channels.SelectedIndex = 6 Then f.RelaysSelected = 24
            If Channels.SelectedIndex = 7 Then f.RelaysSelected = 32
            If Channels.SelectedIndex = 8 Then f.RelaysSelected = 48
            If Channels.SelectedIndex = 9 Then f.RelaysSelected = 56
            If Channels.SelectedIndex = 10 Then f.RelaysSelected = 64

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        'Reactor Series
        If TestApplication.SelectedItem = "Reactor Series" Then
            Dim f As New frmReactor_Quality()
            f.NCDComponent1 = NcdController1

            ' Same eleven-entry map as the ProXR branch.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            If Channels.SelectedIndex = 5 Then f.RelaysSelected = 16
            If Channels.SelectedIndex = 6 Then f.RelaysSelected = 24
            If Channels.SelectedIndex = 7 Then f.RelaysSelected = 32
            If Channels.SelectedIndex = 8 Then f.RelaysSelected = 48
            If Channels.SelectedIndex = 9 Then f.RelaysSelected = 56
            If Channels.SelectedIndex = 10 Then f.RelaysSelected = 64

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        'Pro Series
        If TestApplication.SelectedItem = "4 or 8-Channel Pro Series" Then
            Dim f As New frmR8xR4x_Quality()
            f.NCDComponent1 = NcdController1
            ' Only indexes 0 to 4 are mapped here, so a Channels choice of 16 relays or more
            ' leaves RelaysSelected at the dialog's own value.
            If Channels.SelectedIndex = 0 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 1 Then f.RelaysSelected = 1
            If Channels.SelectedIndex = 2 Then f.RelaysSelected = 2
            If Channels.SelectedIndex = 3 Then f.RelaysSelected = 4
            If Channels.SelectedIndex = 4 Then f.RelaysSelected = 8
            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

    End Function

End Class
