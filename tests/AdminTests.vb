Imports Admin = Alpha.frmNcdAdmin

''' <summary>The production programmer's rules: its saved settings, the programmer command line, the test each list entry opens.</summary>
Public Class AdminTests

    ''' <summary>
    ''' Values written by one AdminInformation must come back in a fresh one; the configuration file
    ''' is the one normal use reads, so its prior content is kept and put back.
    ''' </summary>
    <Fact>
    Public Sub SettingsAreSavedAndLoaded()
        Dim Saved As New Admin.AdminInformation
        Dim File As String = Saved.GetConfigureInfoPath() & "\NCDConfig.cfg"
        ' Nothing marks that no file existed, so Finally deletes the test's file instead of
        ' writing content back.
        Dim Before As String = If(IO.File.Exists(File), IO.File.ReadAllText(File), Nothing)
        Try
            Saved.FirmwarePath = "D:\Images\"
            Saved.AtmelICE = {"2700003903"}
            Saved.LastProg = 12
            Saved.Prog5 = True
            Saved.ComPort7 = 44
            Saved.ATMEL3 = True
            Saved.Save()
            Dim Loaded As New Admin.AdminInformation
            Loaded.Load()
            Assert.Equal("D:\Images\", Loaded.FirmwarePath)
            Assert.Equal({"2700003903"}, Loaded.AtmelICE)
            Assert.Equal(12, Loaded.LastProg)
            Assert.True(Loaded.Prog5)
            ' Prog6 was never set, so it must load as False; one station's flag must not spill
            ' into its neighbour.
            Assert.False(Loaded.Prog6)
            Assert.Equal(44, Loaded.ComPort7)
            Assert.True(Loaded.ATMEL3)
        Finally
            ' Runs even when an assert fails, so the test's values never stay in the real
            ' configuration.
            If Before Is Nothing Then IO.File.Delete(File) Else IO.File.WriteAllText(File, Before)
        End Try
    End Sub

    ''' <summary>ProgrammerPath points at a script that records its arguments in place of the programmer tool.</summary>
    <Fact>
    Public Sub ProgramMEStartsTheProgrammerOfEachCheckedStationOnlyWithAutoProgram()
        ' A unique temporary folder (a Guid in "N" form, 32 hex digits) keeps runs from appending
        ' to each other's args file.
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "meprog-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Dir)
        Dim Script As String = IO.Path.Combine(Dir, "meProg")
        ' The script appends its whole argument line to args, so each start of the programmer
        ' leaves one line.
        IO.File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & Dir & "/args""" & vbLf)
        ' The script must be executable before the form starts it; waiting makes sure the mode is
        ' set first.
        Process.Start("chmod", "+x " & Script).WaitForExit()
        Using F As New Admin()
            ' ProgrammerPath is a private instance field, so it is set through reflection.
            F.GetType().GetField("ProgrammerPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(F, Script)
            CType(Part(F, "Programmer1"), CheckBox).Checked = True
            CType(Part(F, "Programmer3"), CheckBox).Checked = True
            CType(Part(F, "AutoClose"), CheckBox).Checked = True
            CType(Part(F, "AutoProgram"), CheckBox).Checked = False
            ' With AutoProgram off this call must start nothing: only the two lines of the second
            ' call are expected.
            RunMethod(F, "ProgramME", "/fw/R4x_PRO.HEX -DPIC16F628A")
            CType(Part(F, "AutoProgram"), CheckBox).Checked = True
            RunMethod(F, "ProgramME", "/fw/R4x_PRO.HEX -DPIC16F628A")
            ' The CPU label takes the part name given after -D.
            Assert.Equal("PIC16F628A", Part(F, "CPU").Text)
        End Using
        Dim Args As String = IO.Path.Combine(Dir, "args")
        ' The programmer runs as a separate process, so this polls up to 50 × 100 ms = 5 seconds
        ' for the first start to create the file.
        For Wait As Integer = 1 To 50
            If IO.File.Exists(Args) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' A further 300 ms lets the second station's process append its line.
        Threading.Thread.Sleep(300)
        ' The two processes may finish in either order, so the lines are sorted; they differ only
        ' in -A64 for station 1 and -A66 for station 3.
        Assert.Equal({"/fw/R4x_PRO.HEX -DPIC16F628A -A64 -P -X", "/fw/R4x_PRO.HEX -DPIC16F628A -A66 -P -X"}, IO.File.ReadAllLines(Args).OrderBy(Function(L) L))
    End Sub

    ''' <summary>The PR33-18 button of both programmers flashes the PR33-18 image, not the PR33-17 one.</summary>
    <Fact>
    Public Sub PR3318ButtonFlashesThePR3318Image()
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "meprog-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Dir)
        Dim Script As String = IO.Path.Combine(Dir, "meProg")
        IO.File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & Dir & "/args""" & vbLf)
        Process.Start("chmod", "+x " & Script).WaitForExit()
        ' Both forms are built before the loop runs; Using disposes each after its click.
        For Each F As Form In {New Admin(), New Alpha.frmNcdAdmin2()}
            Using F
                F.GetType().GetField("ProgrammerPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(F, Script)
                CType(Part(F, "Programmer1"), CheckBox).Checked = True
                CType(Part(F, "AutoProgram"), CheckBox).Checked = True
                RaiseClick(Part(F, "PR3318"))
            End Using
        Next
        Dim Args As String = IO.Path.Combine(Dir, "args")
        For Wait As Integer = 1 To 50
            ' Waits, at most 5 seconds, until both forms' starts have written their lines.
            If IO.File.Exists(Args) AndAlso IO.File.ReadAllLines(Args).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(2, IO.File.ReadAllLines(Args).Length)
        ' Every line must name the PR33-18 image and its PIC12F1840 part.
        Assert.All(IO.File.ReadAllLines(Args), Sub(L) Assert.Contains("PR33-18_HW-I2C.hex -DPIC12F1840", L))
    End Sub

    <Fact>
    Public Sub EachTestListEntryLaunchesItsTest()
        ' Maps each list entry to the type name of the test form it must open.
        Dim Expected As New Dictionary(Of String, String) From {
            {"1 or 2-Channel Low Cost Serial", "frmR1xR2x_Quality"}, {"1 or 2-Channel Low Cost ZigBee", "frmZR1xZR2x_Quality"},
            {"4 or 8-Channel Pro Series", "frmR8xR4x_Quality"}, {"Fusion Series", "frmFusion_Quality"},
            {"ProXR Series", "frmProXR_Quality_V2"}, {"Reactor Series", "frmReactor_Quality"}, {"Scan Series", "frmSCAN_Quality"},
            {"Taralist Series", "frmTaralist_Quality"}, {"AD8 Test", "frmAD8_Quality"}, {"AD1216 Test", "frmAD1216_Quality"},
            {"AD8 Port 2 Test", "frmAD8_Port2_Quality"}, {"Reactor AD8 Test", "frmReactorAD8_Quality"}}
        Using F As New Admin()
            Dim List As ComboBox = CType(Part(F, "TestApplication"), ComboBox)
            ' Equal counts mean the list holds nothing beyond these twelve; an unexpected entry
            ' would also throw at the dictionary lookup below.
            Assert.Equal(Expected.Count, List.Items.Count)
            For Each Entry As String In List.Items
                List.SelectedItem = Entry
                ' Selecting an item alone decides which form LaunchTestApplication opens.
                Assert.Equal(Expected(Entry), Launched(F).GetType().Name)
            Next
        End Using
    End Sub

    ''' <summary>frmNcdAdmin2 loads its saved settings, builds meProg's and atprogram's arguments from them and uses a path it saves.</summary>
    <Fact>
    Public Sub Admin2BuildsTheProgrammerCommandLinesFromItsSettings()
        Dim Saved As New Admin.AdminInformation
        Dim File As String = Saved.GetConfigureInfoPath() & "\NCDConfig.cfg"
        Dim Before As String = If(IO.File.Exists(File), IO.File.ReadAllText(File), Nothing)
        ' Ends with the separator so file names join straight onto it, as the expected strings
        ' below do.
        Dim Firmware As String = IO.Path.Combine(IO.Path.GetTempPath(), "fw-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        For Each Folder As String In {"Enterprise\", "endNode\", "PIC18F14K22\"}
            IO.Directory.CreateDirectory(Firmware & Folder)
        Next
        ' Only the file's presence and path matter; the ATMEL arguments below point at it under
        ' Enterprise.
        IO.File.WriteAllText(Firmware & "Enterprise\PR55-20.elf", "")
        Try
            Saved.FirmwarePath = Firmware
            Saved.AutoClose = True
            Saved.ATMEL3 = True
            Saved.Save()
            Using F As New Alpha.frmNcdAdmin2()
                ' Show runs the load, which reads the saved settings, FirmwarePath among them,
                ' into the form.
                F.Show()
                CType(Part(F, "FirmwareList"), ListBox).SelectedItem = "PR55-20"
                ' Station 3 gives -A66, as with the first programmer.
                Assert.Equal(Firmware & "R4x_PRO.HEX -DPIC16F628A -A66 -X", F.ProgramMEArguments(F.FirmwarePath & "R4x_PRO.HEX -DPIC16F628A", 3))
                Dim ICE As CheckedListBox = CType(Part(F, "ATMELDevices"), CheckedListBox)
                ' The .elf path comes from the selected firmware name under Enterprise; the device
                ' serial comes from the first checked entry of ATMELDevices.
                Assert.Equal(" -t  atmelice -s J42700004384 -i ISP -d atmega328p chiperase  program -fl -f " & Firmware & "Enterprise\PR55-20.elf --verify -fs --verify -lb --verify",
                             F.ProgramATMELArguments("PR55-20", F.AtmelCPU, ICE.CheckedItems(0)))
                Part(F, "txtFirmware").Text = "D:\Images\"
                ' Saving through the button must also update the form's own FirmwarePath, not only
                ' the file.
                RaiseClick(Part(F, "btnSave"))
                Assert.Equal("D:\Images\", F.FirmwarePath)
            End Using
        Finally
            If Before Is Nothing Then IO.File.Delete(File) Else IO.File.WriteAllText(File, Before)
            ' Removes the temporary firmware tree with its files.
            IO.Directory.Delete(Firmware, True)
        End Try
    End Sub

    ''' <summary>frmNcdAdmin2's Lite and Reactor buttons select the test (and relay count) it then launches; no station is checked.</summary>
    <Fact>
    Public Sub Admin2ButtonsSelectTheTestItLaunches()
        Using F As New Alpha.frmNcdAdmin2()
            ' R2xPL_WebI chooses the ProXR test with two relays.
            RaiseClick(Part(F, "R2xPL_WebI"))
            ' Declared as Object so RelaysSelected can be read late-bound.
            Dim Opened As Object = Launched(F)
            Assert.Equal("frmProXR_Quality_V2", Opened.GetType().Name)
            Assert.Equal(2, Opened.RelaysSelected)
            RaiseClick(Part(F, "LRR4x0"))
            Assert.Equal("frmReactor_Quality", Launched(F).GetType().Name)
        End Using
    End Sub

    ''' <summary>Runs the form's LaunchTestApplication (result "Skip") and returns the test form it showed, closed at once.</summary>
    Private Function Launched(F As Object) As Form
        Dim Opened As Form = Nothing
        ' Application.Idle is raised while the dialog's modal loop waits, so this handler can
        ' close a test form that LaunchTestApplication is blocked on.
        Dim Closer As EventHandler = Sub()
                                         ' ToList copies OpenForms first, because closing a form
                                         ' changes that collection while it is walked.
                                         For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             ' Only the first modal form is taken and cancelled;
                                             ' later Idle events leave things alone.
                                             If Open.Modal AndAlso Opened Is Nothing Then
                                                 Opened = Open
                                                 ' Setting DialogResult on a modal form ends its
                                                 ' ShowDialog, which lets LaunchTestApplication
                                                 ' return.
                                                 Open.DialogResult = DialogResult.Cancel
                                             End If
                                         Next
                                     End Sub
        ' Attached before the launch, since ShowDialog blocks until the form closes.
        AddHandler Application.Idle, Closer
        Try
            ' F is Object, so this call is late-bound and serves either admin form.
            Assert.Equal("Skip", F.LaunchTestApplication("COM250"))
        Finally
            ' Removed in Finally so the handler never outlives this call and closes dialogs of
            ' later tests.
            RemoveHandler Application.Idle, Closer
        End Try
        Return Opened
    End Function

End Class
