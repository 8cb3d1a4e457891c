' Keeps the settings, device-test and label-printing handlers of the admin form. AdminInformation
' writes the firmware folder, programmer path, per-port check flags and AtmelICE serial numbers to
' NCDConfig.cfg with XmlSerializer; FillAdminInfo loads that file into the controls and
' btnSave_Click writes the controls back. For testing, each checked or clicked TestList row opens
' NcdController1 on its port and runs the quality form named by TestApplication, then writes the
' result into column 2 and closes the port. The print handlers render one text box onto the shared
' img bitmap, which PrintDocument1_PrintPage draws, so img must be built before Print is called.
Imports System
Imports System.Diagnostics
Imports System.IO
Imports System.Drawing
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports System.Windows.Forms


Partial Public Class frmNcdAdmin
    Inherits System.Windows.Forms.Form

    Partial Public Class AdminInformation
        ''' <summary>
        ''' Folder holding firmware files. The constructor and SetFirmwarePath_Click both end it
        ''' with a backslash, so a file name can be appended directly.
        ''' </summary>
        Public FirmwarePath As String
        ''' <summary>
        ''' Full path of the programmer executable, chosen through OpenFileDialog1 or typed into
        ''' txtProgrammer.
        ''' </summary>
        Public ProgrammerPath As String
        ''' <summary>
        ''' One entry per port in ExcludedUSBPorts, with Selected mirroring that port's check box.
        ''' It stays Nothing when no port list was saved, which FillAdminInfo checks for.
        ''' </summary>
        Public ComPorts() As PortInfo
        ''' <summary>
        ''' Serial numbers collected through frmAddAtmel. It stays Nothing when none were saved.
        ''' </summary>
        Public AtmelICE() As String

        ''' <summary>
        ''' XmlSerializer needs this parameterless constructor and runs it before reading, so these
        ''' defaults remain for any element missing from the file. They also stand when
        ''' NCDConfig.cfg does not exist.
        ''' </summary>
        Public Sub New()
            FirmwarePath = GetConfigureInfoPath() & "\Firmware\"
            ProgrammerPath = "C:\Program Files (x86)\melabs Programmer\meProg.exe"
        End Sub

        ''' <summary>
        ''' Reads NCDConfig.cfg from the GetConfigureInfoPath folder into a fresh AdminInformation
        ''' and copies its values onto this instance. When the file is missing, nothing changes. A
        ''' malformed file makes Deserialize throw, and the Finally block still closes the reader
        ''' before the exception leaves.
        ''' </summary>
        Public Sub Load()

            Dim strPath As String

            strPath = GetConfigureInfoPath() & "\NCDConfig.cfg"

            If File.Exists(strPath) Then


                'read into admininfo

                Dim xmls As XmlSerializer

                xmls = New XmlSerializer(GetType(AdminInformation))
                Dim sr As IO.StreamReader
                sr = New IO.StreamReader(strPath)
                Dim xResult As AdminInformation

                Try
                    ' Deserialize returns Object, and the assignment to the typed variable depends
                    ' on implicit narrowing, which is allowed only with Option Strict off.
                    xResult = xmls.Deserialize(sr)
                Finally
                    sr.Close()
                End Try

                ' XmlSerializer builds a new object and cannot replace Me, so each field is copied
                ' across; the loop below copies the rest (frmNcdAdmin.AdminInformationForAdmin2.vb).
                FirmwarePath = xResult.FirmwarePath
                ProgrammerPath = xResult.ProgrammerPath
                ComPorts = xResult.ComPorts
                AtmelICE = xResult.AtmelICE
                ' GetFields() with no flags returns every public field, static or instance,
                ' including those declared in the other partial parts of the class. Each is copied
                ' from the loaded object.
                For Each Field In GetType(AdminInformation).GetFields()
                    Field.SetValue(Me, Field.GetValue(xResult))
                Next
                sr.Close()

            End If

        End Sub

        ''' <summary>
        ''' Serializes every public field of this instance as XML to the same path Load reads from.
        ''' XmlWriter.Create replaces any existing file there.
        ''' </summary>
        Public Sub Save()
            Dim xw As XmlWriter
            Dim xms As XmlSerializer

            xw = XmlWriter.Create(GetConfigureInfoPath() & "\NCDConfig.cfg")
            xms = New XmlSerializer(GetType(AdminInformation))
            xms.Serialize(xw, Me)

            ' Closing flushes the buffered XML to disk; before this call the file can be
            ' incomplete.
            xw.Close()


        End Sub
    End Class

    ''' <summary>
    ''' Rescans the serial ports and rebuilds ExcludedUSBPorts. A port that was checked before the
    ''' rescan and is still present stays checked. A checked port that has disappeared is dropped.
    ''' TestList is emptied as well.
    ''' </summary>
    Private Sub ExcludeScanPorts_Click(sender As System.Object, e As System.EventArgs) Handles ExcludeScanPorts.Click

        Dim p As NCDEnterprise.SerialDeviceInfo

        ' The scan is kept in mSerialPortInfos. If it returns Nothing, both lists stay empty after
        ' the Clear calls below.
        mSerialPortInfos = NCDEnterprise.ListPorts.EnumPorts()

        Dim lst As ArrayList
        lst = New ArrayList()


        ' Snapshot of the checked port names, taken before the list is cleared.
        Dim ex As New ArrayList()

        For Each checkedItem In ExcludedUSBPorts.CheckedItems
            Dim p2 As New AdminInformation.PortInfo

            p2.PortName = checkedItem.ToString

            p2.Selected = True

            ex.Add(p2)
        Next

        TestList.Rows.Clear()
        ExcludedUSBPorts.Items.Clear()

        If mSerialPortInfos IsNot Nothing Then
            For Each p In mSerialPortInfos

                Dim p2 As New AdminInformation.PortInfo
                p2.PortName = p.PortName

                lst.Add(p2)
            Next

            ' Matches by PortName. For example, a scan of COM3 and COM5 with COM5 checked before
            ' gives COM3 unchecked and COM5 checked. The lowercase "selected" still binds because
            ' VB late binding ignores case.
            For Each ls1 In lst
                For Each ls2 In ex
                    If ls1.PortName = ls2.PortName Then
                        ls1.selected = True
                    End If

                Next
            Next

            For Each ls In lst

                ExcludedUSBPorts.Items.Add(ls.PortName, ls.Selected)

            Next
            ' PortName2 reads ExcludedUSBPorts.Text, so this checks the list's own current text.
            ' Comparing a String with Nothing is also true for an empty string. And does not
            ' short-circuit, so both sides are always evaluated.
            If ExcludedUSBPorts.Items.Count > 0 And PortName2 = Nothing Then
                ExcludedUSBPorts.SelectedIndex = 0
            Else
                ExcludedUSBPorts.Text = PortName2
            End If

        End If

    End Sub

    ''' <summary>
    ''' A pass-through to ExcludedUSBPorts.Text with no storage of its own.
    ''' </summary>
    Public Property PortName2() As String
        Get
            Return ExcludedUSBPorts.Text
        End Get

        Set(value As String)
            ExcludedUSBPorts.Text = value
        End Set

    End Property

    ''' <summary>
    ''' Checks column 0 in every row. TestSelectedDevices_Click reads that column to decide which
    ''' devices to test.
    ''' </summary>
    Private Sub SelectAll_Click(sender As System.Object, e As System.EventArgs) Handles SelectAll.Click
        Dim tot As Integer = TestList.Rows.Count
        Dim i As Integer
        For i = 0 To tot - 1
            TestList.Item(0, i).Value = True
        Next


    End Sub


    ''' <summary>
    ''' Copies the controls into adminInfo in list order, saves the file, then mirrors the paths and
    ''' serial numbers onto the form-level fields of the same names.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        Dim i As Integer
        Dim tempList As New ArrayList

        ' The loop counts from 1 to Count, and each list index is shifted down by one.
        For i = 1 To ExcludedUSBPorts.Items.Count
            Dim p2 As New AdminInformation.PortInfo

            p2.PortName = ExcludedUSBPorts.Items.Item(i - 1).ToString
            p2.Selected = ExcludedUSBPorts.GetItemChecked(i - 1)

            tempList.Add(p2)

        Next

        ' ToArray(Type) returns an Array of PortInfo, assigned through implicit conversion. An
        ' empty list gives an empty array rather than Nothing, so after a reload FillAdminInfo
        ' simply adds nothing.
        adminInfo.ComPorts = tempList.ToArray(GetType(AdminInformation.PortInfo))


        tempList = New ArrayList

        For Each Items In AtmelICESerialNumbers.Items
            tempList.Add(Items.ToString)
        Next


        adminInfo.AtmelICE = tempList.ToArray(GetType(String))


        adminInfo.FirmwarePath = txtFirmware.Text
        adminInfo.ProgrammerPath = txtProgrammer.Text

        adminInfo.Save()

        ' These unqualified names are form members separate from adminInfo. They are updated only
        ' after Save has written the file.
        FirmwarePath = adminInfo.FirmwarePath
        ProgrammerPath = adminInfo.ProgrammerPath
        AtmelICE = adminInfo.AtmelICE


    End Sub

    Private Sub ExcludedUSBPorts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ExcludedUSBPorts.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Adds frmAddAtmel's txtID text as typed, and only when the dialog returns OK. Duplicates and
    ''' empty text are accepted.
    ''' </summary>
    Private Sub btnAddAtmel_Click(sender As System.Object, e As System.EventArgs) Handles btnAddAtmel.Click
        Dim frmAdd As frmAddAtmel

        frmAdd = New frmAddAtmel()

        Dim result As System.Windows.Forms.DialogResult

        result = frmAdd.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            AtmelICESerialNumbers.Items.Add(frmAdd.txtID.Text)
        End If


    End Sub

    Private Sub SetFirmwarePath_Click(sender As System.Object, e As System.EventArgs) Handles SetFirmwarePath.Click

        Dim result As System.Windows.Forms.DialogResult

        ' Opens the browser at the folder currently shown in txtFirmware.
        FolderBrowserDialog1.SelectedPath = txtFirmware.Text

        result = FolderBrowserDialog1.ShowDialog

        If result = DialogResult.OK Then
            ' SelectedPath carries no trailing separator, so one is appended to keep the
            ' FirmwarePath format. For example, C:\Fw becomes C:\Fw\.
            txtFirmware.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If

    End Sub

    Private Sub SetProgrammerPath_Click(sender As System.Object, e As System.EventArgs) Handles SetProgrammerPath.Click
        Dim result As System.Windows.Forms.DialogResult
        ' Pre-fills the dialog with the current programmer path.
        OpenFileDialog1.FileName = txtProgrammer.Text


        result = OpenFileDialog1.ShowDialog

        If result = DialogResult.OK Then
            txtProgrammer.Text = OpenFileDialog1.FileName
        End If


    End Sub

    ''' <summary>
    ''' Does nothing without a selection. Items.Remove deletes the first item equal to the selected
    ''' one.
    ''' </summary>
    Private Sub chkDeleteAtmel_Click(sender As System.Object, e As System.EventArgs) Handles chkDeleteAtmel.Click
        If AtmelICESerialNumbers.SelectedItem Is Nothing Then
            Exit Sub
        End If

        AtmelICESerialNumbers.Items.Remove(AtmelICESerialNumbers.SelectedItem)
    End Sub

    ''' <summary>
    ''' Clears the column-0 check in every row.
    ''' </summary>
    Private Sub SelectNone_Click(sender As System.Object, e As System.EventArgs) Handles SelectNone.Click
        Dim tot As Integer = TestList.Rows.Count
        Dim i As Integer
        For i = 0 To tot - 1
            TestList.Item(0, i).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Tests each row whose column-0 check is set, one row at a time, because every test form is
    ''' modal. Column 1 holds the port name and column 2 receives the result. A row that passes is
    ''' unchecked, so a second run tests only the rows that did not pass.
    ''' </summary>
    Private Sub TestSelectedDevices_Click(sender As System.Object, e As System.EventArgs) Handles TestSelectedDevices.Click

        Dim tot As Integer = TestList.Rows.Count
        Dim i As Integer
        For i = 1 To tot
            ' Value is Object, so this is a late-bound comparison. An unset cell holds Nothing,
            ' which converts to False and skips the row.
            If TestList.Item(0, i - 1).Value = True Then

                Dim Port As String

                Port = GetCellData(1, i - 1)

                Debug.Print(Port)

                ' Highlights the row's check cell while its test runs.
                TestList.Item(0, i - 1).Selected = True

                Dim tr As String
                ' If no test name matches, LaunchTestApplication returns Nothing. In VB string
                ' comparison that equals "", so column 2 keeps its old text.
                tr = "Untested"
                tr = LaunchTestApplication(Port)

                TestList.Item(0, i - 1).Selected = False

                If tr <> "" Then
                    TestList.Item(2, i - 1).Value = tr
                End If

                If tr = "Pass" Then
                    ' Assigning 0 clears the check box.
                    TestList.Item(0, i - 1).Value = 0
                End If

                ' Closes the port LaunchTestApplication opened, so the next row can reopen
                ' NcdController1 on a different port.
                NcdController1.ClosePort()

            End If

        Next

    End Sub

    ''' <summary>
    ''' Opens NcdController1 on Port at 115200 baud, then shows the modal quality form whose name
    ''' equals TestApplication.SelectedItem and returns its TestResult. The caller must close the
    ''' port. The function is declared without As, so it returns Object, and Nothing when no name
    ''' matches.
    ''' </summary>
    Function LaunchTestApplication(Port As String)

        NcdController1.UsingComPort = True
        NcdController1.PortName = Port
        NcdController1.BaudRate = 115200


        NcdController1.OpenPort()

        ' The test names are all distinct, so at most one of these independent If blocks runs.
        If TestApplication.SelectedItem = "Scan Series" Then
            Dim f As frmSCAN_Quality

            f = New frmSCAN_Quality()
            f.NCDComponent1 = NcdController1

            f.ShowDialog()

            LaunchTestApplication = f.TestResult

        End If

        If TestApplication.SelectedItem = "Reactor AD8 Test" Then
            Dim f As frmReactorAD8_Quality

            f = New frmReactorAD8_Quality()
            f.NCDComponent1 = NcdController1

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        If TestApplication.SelectedItem = "AD8 Port 2 Test" Then
            Dim f As frmAD8_Port2_Quality

            f = New frmAD8_Port2_Quality()
            f.NCDComponent1 = NcdController1

            f.ShowDialog()

            LaunchTestApplication = f.TestResult


        End If


        If TestApplication.SelectedItem = "AD8 Test" Then
            Dim f As frmAD8_Quality

            f = New frmAD8_Quality()
            f.NCDComponent1 = NcdController1

            f.ShowDialog()
            LaunchTestApplication = f.TestResult

        End If

        If TestApplication.SelectedItem = "AD1216 Test" Then
            Dim f As frmAD1216_Quality

            f = New frmAD1216_Quality()
            f.NCDComponent1 = NcdController1

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Channels index 1 to 4 sets RelaysSelected to 1, 2, 4 and 8, and index 0 also gives 4.
        ' Any other index leaves RelaysSelected at the form's own value.
        If TestApplication.SelectedItem = "1 or 2-Channel Low Cost Serial" Then
            Dim f As frmR1xR2x_Quality

            f = New frmR1xR2x_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Uses the same Channels mapping as the serial version above.
        If TestApplication.SelectedItem = "1 or 2-Channel Low Cost ZigBee" Then
            Dim f As frmZR1xZR2x_Quality

            f = New frmZR1xZR2x_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Extends that mapping through index 10: 5 gives 16, 6 gives 24, 7 gives 32, 8 gives 48, 9
        ' gives 56 and 10 gives 64. For example, index 8 runs the form for 48 relays.
        If TestApplication.SelectedItem = "ProXR Series" Then

            Dim f As frmProXR_Quality_V2

            f = New frmProXR_Quality_V2()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If
            If Channels.SelectedIndex = 5 Then
                f.RelaysSelected = 16
            End If
            If Channels.SelectedIndex = 6 Then
                f.RelaysSelected = 24
            End If
            If Channels.SelectedIndex = 7 Then
                f.RelaysSelected = 32
            End If
            If Channels.SelectedIndex = 8 Then
                f.RelaysSelected = 48
            End If
            If Channels.SelectedIndex = 9 Then
                f.RelaysSelected = 56
            End If
            If Channels.SelectedIndex = 10 Then
                f.RelaysSelected = 64
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Uses the same eleven-entry Channels mapping as ProXR Series.
        If TestApplication.SelectedItem = "Fusion Series" Then

            Dim f As frmFusion_Quality

            f = New frmFusion_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If
            If Channels.SelectedIndex = 5 Then
                f.RelaysSelected = 16
            End If
            If Channels.SelectedIndex = 6 Then
                f.RelaysSelected = 24
            End If
            If Channels.SelectedIndex = 7 Then
                f.RelaysSelected = 32
            End If
            If Channels.SelectedIndex = 8 Then
                f.RelaysSelected = 48
            End If
            If Channels.SelectedIndex = 9 Then
                f.RelaysSelected = 56
            End If
            If Channels.SelectedIndex = 10 Then
                f.RelaysSelected = 64
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Uses the same eleven-entry Channels mapping as ProXR Series.
        If TestApplication.SelectedItem = "Taralist Series" Then
            Dim f As frmTaralist_Quality

            f = New frmTaralist_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If
            If Channels.SelectedIndex = 5 Then
                f.RelaysSelected = 16
            End If
            If Channels.SelectedIndex = 6 Then
                f.RelaysSelected = 24
            End If
            If Channels.SelectedIndex = 7 Then
                f.RelaysSelected = 32
            End If
            If Channels.SelectedIndex = 8 Then
                f.RelaysSelected = 48
            End If
            If Channels.SelectedIndex = 9 Then
                f.RelaysSelected = 56
            End If
            If Channels.SelectedIndex = 10 Then
                f.RelaysSelected = 64
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Uses the same eleven-entry Channels mapping as ProXR Series.
        If TestApplication.SelectedItem = "Reactor Series" Then
            Dim f As frmReactor_Quality

            f = New frmReactor_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If
            If Channels.SelectedIndex = 5 Then
                f.RelaysSelected = 16
            End If
            If Channels.SelectedIndex = 6 Then
                f.RelaysSelected = 24
            End If
            If Channels.SelectedIndex = 7 Then
                f.RelaysSelected = 32
            End If
            If Channels.SelectedIndex = 8 Then
                f.RelaysSelected = 48
            End If
            If Channels.SelectedIndex = 9 Then
                f.RelaysSelected = 56
            End If
            If Channels.SelectedIndex = 10 Then
                f.RelaysSelected = 64
            End If

            f.ShowDialog()
            LaunchTestApplication = f.TestResult
        End If

        ' Only indexes 0 to 4 are mapped here, matching the low-cost series.
        If TestApplication.SelectedItem = "4 or 8-Channel Pro Series" Then
            Dim f As frmR8xR4x_Quality

            f = New frmR8xR4x_Quality()
            f.NCDComponent1 = NcdController1

            If Channels.SelectedIndex = 0 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 1 Then
                f.RelaysSelected = 1
            End If
            If Channels.SelectedIndex = 2 Then
                f.RelaysSelected = 2
            End If

            If Channels.SelectedIndex = 3 Then
                f.RelaysSelected = 4
            End If
            If Channels.SelectedIndex = 4 Then
                f.RelaysSelected = 8
            End If
            f.ShowDialog()
            LaunchTestApplication = f.TestResult

        End If

    End Function

    ''' <summary>
    ''' Loads NCDConfig.cfg into adminInfo and fills the path boxes, the port check list and the
    ''' serial list from it. Items are appended to whatever the lists already hold, so this expects
    ''' them to be empty.
    ''' </summary>
    Private Sub FillAdminInfo()

        adminInfo.Load()

        txtFirmware.Text = adminInfo.FirmwarePath
        txtProgrammer.Text = adminInfo.ProgrammerPath
        FirmwarePath = adminInfo.FirmwarePath
        ProgrammerPath = adminInfo.ProgrammerPath

        If adminInfo.ComPorts IsNot Nothing Then
            For Each Item In adminInfo.ComPorts
                ExcludedUSBPorts.Items.Add(Item.PortName, Item.Selected)
            Next
        End If


        If adminInfo.AtmelICE IsNot Nothing Then
            AtmelICE = adminInfo.AtmelICE
            For Each Item In adminInfo.AtmelICE
                AtmelICESerialNumbers.Items.Add(Item)
            Next
        End If

    End Sub


    Private Sub BusScan_Click(sender As System.Object, e As System.EventArgs) Handles BusScan.Click

    End Sub

    ''' <summary>
    ''' Empties I2CList only; nothing else is reset.
    ''' </summary>
    Private Sub ClearList_Click(sender As System.Object, e As System.EventArgs) Handles ClearList.Click
        I2CList.Items.Clear()
    End Sub

    ''' <summary>
    ''' Wired to Testing.Click and rebuilds the COM port list through BuildCOMList.
    ''' </summary>
    Private Sub TestCOM_Click(sender As System.Object, e As System.EventArgs) Handles Testing.Click

        BuildCOMList()
    End Sub

    ''' <summary>
    ''' A click on a column-1 cell whose text begins with "COM" tests just that device. Results are
    ''' handled as in TestSelectedDevices_Click, and the port is closed afterward.
    ''' </summary>
    Private Sub TestList_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TestList.CellClick

        Dim rw As Integer

        rw = e.RowIndex

        If e.ColumnIndex = 1 Then

            ' Mid is 1-based, so this takes the first three characters of the cell text.
            Debug.Print(Mid(GetCellData(1, e.RowIndex), 1, 3))

            If Mid(GetCellData(1, e.RowIndex), 1, 3) = "COM" Then

                Dim Port As String

                Port = GetCellData(1, e.RowIndex)


                Dim tr As String
                tr = LaunchTestApplication(Port)

                TestList.Item(0, rw).Selected = False

                If tr <> "" Then
                    TestList.Item(2, rw).Value = tr
                End If

                If tr = "Pass" Then
                    TestList.Item(0, rw).Value = 0
                End If


                NcdController1.ClosePort()

            End If
        End If

    End Sub

    Private Sub TextEntry_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextEntry.TextChanged

    End Sub


    ''' <summary>
    ''' Draws img at the page's top-left corner. HasMorePages is left False, so exactly one page
    ''' prints.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        Dim b As SolidBrush = New SolidBrush(Color.Black)
        g.DrawImage(img, 0, 0)
        b.Dispose()

    End Sub

    ''' <summary>
    ''' Renders TextEntry onto a 900 x 600 bitmap at 400 dpi, which is 2.25 x 1.5 inches. It prints
    ''' on a custom page of 150 x 100 hundredths of an inch (1.5 x 1 inch) with zero margins, so
    ''' only the top-left 1.5 x 1 inch of the bitmap reaches the label.
    ''' </summary>
    Private Sub Print_Click(sender As System.Object, e As System.EventArgs) Handles Print.Click
        ' Disposes the previous bitmap before replacing the shared img field.
        If img IsNot Nothing Then img.Dispose()
        img = New System.Drawing.Bitmap(900, 600)
        ' The resolution fixes the printed size, because DrawImage scales by the bitmap's DPI.
        img.SetResolution(400, 400)
        Dim g As Graphics = Graphics.FromImage(img)

        g.DrawString(TextEntry.Text, TextEntry.Font, Brushes.Black, New PointF(5, 20))
        g.Dispose()


        Dim custompaper As New PaperSize("First custom size", 150, 100)
        ' The paper size is set both on the printer's defaults and on the document's own page
        ' defaults.
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = custompaper
        PrintDocument1.DefaultPageSettings.PaperSize = custompaper


        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0

        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Same steps as Print_Click, but for TextEntry2 with the text starting at x = 10.
    ''' </summary>
    Private Sub Print2_Click(sender As System.Object, e As System.EventArgs) Handles Print2.Click
        If img IsNot Nothing Then img.Dispose()
        img = New System.Drawing.Bitmap(900, 600)
        img.SetResolution(400, 400)
        Dim g As Graphics = Graphics.FromImage(img)

        g.DrawString(TextEntry2.Text, TextEntry2.Font, Brushes.Black, New PointF(10, 20))
        g.Dispose()


        Dim custompaper As New PaperSize("First custom size", 150, 100)
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = custompaper
        PrintDocument1.DefaultPageSettings.PaperSize = custompaper


        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0

        PrintDocument1.Print()


    End Sub

    ''' <summary>
    ''' Same steps as Print_Click, but for TextEntry3 with the text starting at x = 60.
    ''' </summary>
    Private Sub Print3_Click(sender As System.Object, e As System.EventArgs) Handles Print3.Click
        If img IsNot Nothing Then img.Dispose()
        img = New System.Drawing.Bitmap(900, 600)
        img.SetResolution(400, 400)
        Dim g As Graphics = Graphics.FromImage(img)

        g.DrawString(TextEntry3.Text, TextEntry3.Font, Brushes.Black, New PointF(60, 20))
        g.Dispose()


        Dim custompaper As New PaperSize("First custom size", 150, 100)
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = custompaper
        PrintDocument1.DefaultPageSettings.PaperSize = custompaper


        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0


        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Same steps as Print_Click, but for TextEntry4 with the text at (0, 10).
    ''' </summary>
    Private Sub Print4_Click(sender As System.Object, e As System.EventArgs) Handles Print4.Click
        If img IsNot Nothing Then img.Dispose()
        img = New System.Drawing.Bitmap(900, 600)
        img.SetResolution(400, 400)
        Dim g As Graphics = Graphics.FromImage(img)

        g.DrawString(TextEntry4.Text, TextEntry4.Font, Brushes.Black, New PointF(0, 10))
        g.Dispose()


        Dim custompaper As New PaperSize("First custom size", 150, 100)
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = custompaper
        PrintDocument1.DefaultPageSettings.PaperSize = custompaper


        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0

        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Shared by the label buttons and Print5. A button whose text is not "Print" first copies its
    ''' caption into txtLabel; txtLabel is then printed the same way as in Print_Click. Text is read
    ''' through late binding on sender.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click, Button18.Click, Button19.Click, Button20.Click, button15.Click, button14.Click, button13.Click, button12.Click, button10.Click, button9.Click, button8.Click, button7.Click, Button6.Click, Button11.Click, Button16.Click, Button17.Click, Print5.Click

        If sender.text <> "Print" Then
            txtLabel.Text = sender.Text
        End If

        If img IsNot Nothing Then img.Dispose()
        img = New System.Drawing.Bitmap(900, 600)
        img.SetResolution(400, 400)
        Dim g As Graphics = Graphics.FromImage(img)

        g.DrawString(txtLabel.Text, txtLabel.Font, Brushes.Black, New PointF(0, 20))
        g.Dispose()

        Dim custompaper As New PaperSize("First custom size", 150, 100)
        PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize = custompaper
        PrintDocument1.DefaultPageSettings.PaperSize = custompaper


        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0

        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Print5 is also handled by Button5_Click, where its printing is done.
    ''' </summary>
    Private Sub Print5_Click(sender As System.Object, e As System.EventArgs) Handles Print5.Click

    End Sub

    ''' <summary>
    ''' Opens the fixed port COM182 at 9600 baud and queries the DL setting through GetAPICommand.
    ''' It prints every returned value, then prints the results of GotoAPIMode and GotoATMode before
    ''' closing the port.
    ''' </summary>
    Private Sub ConfigS3BSensors_Click(sender As System.Object, e As System.EventArgs) Handles ConfigS3BSensors.Click

        Dim p As String = "COM182"


        NcdController1.UsingComPort = True
        NcdController1.PortName = p
        NcdController1.BaudRate = 9600

        NcdController1.OpenPort()

        Dim vls As ArrayList

        vls = New ArrayList

        vls.Add(&HAB)
        vls.Add(&HCD)


        Dim x(0 To 1) As Byte
        x(0) = &HAB
        x(1) = &HCD

        Debug.Print("Get DL:")

        Dim v As NCDLib.Wireless.S3B_API.Command.APIReturnValue

        v = NCDLib.Wireless.S3B_API.Command.GetAPICommand(NcdController1, "DL")


        ' Prints only when a reply arrived, reported success and carried values.
        If v IsNot Nothing Then
            If v.Success = True Then
                If v.Values IsNot Nothing Then
                    ' For Each ... As Integer converts each returned element to Integer.
                    For Each n As Integer In v.Values
                        Debug.Print(n.ToString)
                    Next
                End If
            End If
        End If

        Debug.Print("Get SH:")
        Debug.Print(NCDLib.Wireless.S3B_API.Command.GotoAPIMode(NcdController1, False).ToString)

        Debug.Print("AT Mode:")
        Debug.Print(NCDLib.Wireless.S3B_API.Command.GotoATMode(NcdController1, False).ToString)


        NcdController1.ClosePort()

    End Sub


    Private Sub button15_Click(sender As System.Object, e As System.EventArgs) Handles button15.Click

    End Sub

End Class
