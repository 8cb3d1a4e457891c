Imports System.Windows.Forms
Imports Admin = Alpha.frmNcdAdmin

''' <summary>The production programmer's rules: its saved settings, the programmer command line, the test each list entry opens.</summary>
Public Class AdminTests

    <Fact>
    Public Sub SettingsAreSavedAndLoaded()
        Dim Saved As New Admin.AdminInformation
        Dim File As String = Saved.GetConfigureInfoPath() & "\NCDConfig.cfg"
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
            Assert.False(Loaded.Prog6)
            Assert.Equal(44, Loaded.ComPort7)
            Assert.True(Loaded.ATMEL3)
        Finally
            If Before Is Nothing Then IO.File.Delete(File) Else IO.File.WriteAllText(File, Before)
        End Try
    End Sub

    ''' <summary>ProgrammerPath points at a script that records its arguments in place of the programmer tool.</summary>
    <Fact>
    Public Sub ProgramMEStartsTheProgrammerOfEachCheckedStationWithOrWithoutAutoProgram()
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "meprog-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Dir)
        Dim Script As String = IO.Path.Combine(Dir, "meProg")
        IO.File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & Dir & "/args""" & vbLf)
        Process.Start("chmod", "+x " & Script).WaitForExit()
        Using F As New Admin()
            F.GetType().GetField("ProgrammerPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(F, Script)
            CType(F.Controls.Find("Programmer1", True)(0), CheckBox).Checked = True
            CType(F.Controls.Find("Programmer3", True)(0), CheckBox).Checked = True
            CType(F.Controls.Find("AutoClose", True)(0), CheckBox).Checked = True
            CType(F.Controls.Find("AutoProgram", True)(0), CheckBox).Checked = False
            F.GetType().GetMethod("ProgramME", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, {"/fw/R4x_PRO.HEX -DPIC16F628A"})
            Assert.Equal("PIC16F628A", F.Controls.Find("CPU", True)(0).Text)
        End Using
        Dim Args As String = IO.Path.Combine(Dir, "args")
        For Wait As Integer = 1 To 50
            If IO.File.Exists(Args) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Threading.Thread.Sleep(300)
        Assert.Equal({"/fw/R4x_PRO.HEX -DPIC16F628A -A64 -X", "/fw/R4x_PRO.HEX -DPIC16F628A -A66 -X"}, IO.File.ReadAllLines(Args).OrderBy(Function(L) L))
    End Sub

    <Fact>
    Public Sub EachTestListEntryLaunchesItsTest()
        Dim Expected As New Dictionary(Of String, String) From {
            {"1 or 2-Channel Low Cost Serial", "frmR1xR2x_Quality"}, {"1 or 2-Channel Low Cost ZigBee", "frmZR1xZR2x_Quality"},
            {"4 or 8-Channel Pro Series", "frmR8xR4x_Quality"}, {"Fusion Series", "frmFusion_Quality"},
            {"ProXR Series", "frmProXR_Quality_V2"}, {"Reactor Series", "frmReactor_Quality"}, {"Scan Series", "frmSCAN_Quality"},
            {"Taralist Series", "frmTaralist_Quality"}, {"AD8 Test", "frmAD8_Quality"}, {"AD1216 Test", "frmAD1216_Quality"},
            {"AD8 Port 2 Test", "frmAD8_Port2_Quality"}, {"Reactor AD8 Test", "frmReactorAD8_Quality"}}
        Dim Opened As Form = Nothing
        Dim Closer As EventHandler = Sub()
                                         For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             If Open.Modal AndAlso Opened Is Nothing Then
                                                 Opened = Open
                                                 Open.DialogResult = DialogResult.Cancel
                                             End If
                                         Next
                                     End Sub
        AddHandler Application.Idle, Closer
        Try
            Using F As New Admin()
                Dim List As ComboBox = CType(F.Controls.Find("TestApplication", True)(0), ComboBox)
                Assert.Equal(Expected.Count, List.Items.Count)
                For Each Entry As String In List.Items
                    List.SelectedItem = Entry
                    Opened = Nothing
                    Assert.Equal("Skip", F.LaunchTestApplication("COM250"))
                    Assert.Equal(Expected(Entry), Opened.GetType().Name)
                Next
            End Using
        Finally
            RemoveHandler Application.Idle, Closer
        End Try
    End Sub

End Class
