''' <summary>
''' The program's jobs, run on its own screens against the controller stand-in:
''' frmMain is started as the program starts it, the other screens are created as frmMain creates them and their
''' event handlers are run as a click or change would run them.
''' </summary>
Public Class ProgramTests
    Implements IClassFixture(Of ClassDevice)

    Private ReadOnly Dev As ClassDevice

    Public Sub New(Dev As ClassDevice)
        Me.Dev = Dev
    End Sub

    ''' <summary>Runs Trigger, which opens a modal window of type T; Inspect runs on that window, which then closes.</summary>
    Private Shared Sub OpenFrom(Of T As Form)(Trigger As Action, Inspect As Action(Of T))
        ' The tick handler runs inside the modal window's message loop. An exception thrown there
        ' is kept and rethrown only after Trigger has returned, so it fails the test.
        Dim Failure As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread. It keeps ticking inside the nested message
        ' loop that ShowDialog runs, which is why it can reach a window that blocks Trigger.
        Using Watch As New Timer With {.Interval = 50}
            AddHandler Watch.Tick, Sub()
                                       ' The newest visible T is taken, and frmMain is excluded.
                                       ' With T = Form, frmMain would otherwise match before the
                                       ' new screen appears, and a form that is created but not
                                       ' yet shown is skipped.
                                       Dim Open = Application.OpenForms.OfType(Of T).LastOrDefault(Function(X) X.Visible AndAlso Not TypeOf X Is frmMain)
                                       If Open Is Nothing Then Exit Sub
                                       ' The timer stops before Inspect runs, so a slow Inspect
                                       ' cannot get a second tick on the same window.
                                       Watch.Stop()
                                       Try
                                           Inspect(Open)
                                       Catch ex As Exception
                                           Failure = ex
                                       Finally
                                           ' The window is closed even when Inspect throws, so
                                           ' ShowDialog returns and Trigger does not hang. If
                                           ' Trigger returns without ever opening a T, Inspect
                                           ' never runs and nothing is thrown.
                                           Open.Close()
                                       End Try
                                   End Sub
            Watch.Start()
            Trigger()
        End Using
        If Failure IsNot Nothing Then Throw Failure
    End Sub

    ''' <summary>
    ''' frmMain's default instance (other screens read it), started as the program starts it: the connection
    ''' dialog opens with the last saved settings (here the stand-in's address) and is confirmed with OK.
    ''' </summary>
    Private Function Main() As frmMain
        ' MyProject and its Forms property are Friend in the program's assembly, so reflection is
        ' used to read them. Reading frmMain on that collection gives VB's default instance and
        ' creates it if none exists yet.
        Dim Forms = GetType(frmMain).Assembly.GetType("Alpha.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim F As frmMain = Forms.GetType.GetProperty("frmMain").GetValue(Forms)
        ' Only the first call in a run shows and connects frmMain. Later calls get the same
        ' connected instance back, because it stays visible.
        If Not F.Visible Then
            Dim Last As New NCDController With {.UsingComPort = False, .IPAddress = "127.0.0.1", .Port = Dev.Server.Port}
            Last.SaveLastSetting()
            ' Show opens the connection dialog modally, and OpenFrom confirms it with its accept
            ' (OK) button.
            OpenFrom(Of frmSelectConnection)(AddressOf F.Show, Sub(Dialog) Dialog.AcceptButton.PerformClick())
        End If
        Return F
    End Function

    Private Function Entries() As String()
        ' Each item's ToString is taken, so the entries compare as plain text.
        Return CType(Part(Main(), "Controller"), ListBox).Items.Cast(Of Object).Select(Function(X) X.ToString).ToArray
    End Function

    <Fact>
    Public Sub StartConnectsWithTheLastSettings()
        ' The fact that the connection exists at all proves the dialog was confirmed with the
        ' saved network settings, not a COM port.
        Dim Ncd As NCDController = Part(Main(), "NcdComponent1")
        Assert.True(Ncd.IsOpen)
        Assert.Equal(Dev.Server.Port, Ncd.Port)
        Assert.False(Ncd.UsingComPort)
    End Sub

    <Fact>
    Public Sub ReadListsTheHardwareAndPanelsOfTheIdentity()
        Dim F = Main()
        Handle(F, "Read_Click")
        Assert.Equal(4, F.TotalI2CPorts)
        ' The four panel names must appear in exactly this order.
        Assert.Equal({"PR53-6", "PR53-7", "PR53-8", "PR53-11"}, CType(Part(F, "PRList"), ListBox).Items.Cast(Of String).ToArray)
        Assert.Contains("PR53-11   4-Channel AC Current Monitoring", Entries)
        Assert.Contains("ProXR Enterprise", Entries)
        Assert.DoesNotContain("PR54-11     8-Channel Multiplexer", Entries)
    End Sub

    <Fact>
    Public Sub EveryEntryOpensItsScreen()
        Dim List As ListBox = Part(Main(), "Controller")
        Dim Opened As New List(Of String)
        ' The loop works by index rather than For Each, because selecting an entry runs handlers
        ' while the list is being walked.
        For I = 0 To List.Items.Count - 1
            Dim Entry As String = List.Items(I).ToString
            ' Blank lines and "---" separators are skipped, because they never open a screen.
            If Entry.Trim.Length = 0 OrElse Entry.StartsWith("---") Then Continue For
            ' Setting SelectedIndex raises the change handler, which is expected to open a modal
            ' screen. OpenFrom records the entry only if a window actually appears.
            OpenFrom(Of Form)(Sub() List.SelectedIndex = I, Sub(Screen) Opened.Add(Entry))
            ' The selection is cleared, so the list has no selection between entries.
            List.SelectedIndex = -1
        Next
        ' The expected list is every entry that is not blank or a separator, minus the PR54
        ' entries and "I2C Boot Commands", which are expected not to open a window. The comparison
        ' is ordered, so the entries that open windows must also follow the list's order.
        Assert.Equal(Entries.Where(Function(X) X.Trim.Length > 0 AndAlso Not X.StartsWith("---") AndAlso
                                               Not X.StartsWith("PR54") AndAlso X <> "I2C Boot Commands"), Opened)
    End Sub

    <Fact>
    Public Sub PR53_6And7ShowTheirOwnBoardsInputs()
        ' Both screens share one controller. Different values in the same channel position show
        ' that each screen reads its own board.
        Using Six As New frmPR53_6 With {.NCDComponent1 = Dev.Controller}, Seven As New frmPR53_7 With {.NCDComponent1 = Dev.Controller}
            Six.RefreshUI()
            Seven.RefreshUI()
            Assert.Equal(16000, CType(Part(Six, "Channel4"), ProgressBar).Value)
            Assert.Equal(3277, CType(Part(Seven, "Channel1"), ProgressBar).Value)
        End Using
    End Sub

    <Fact>
    Public Sub PR53_11KeepsReadingTheCurrents()
        Using F As New frmPR53_11 With {.NCDComponent1 = Dev.Controller}
            F.Show()
            ' Exactly one poll is run here, without waiting for the real interval.
            Tick(F)
            Assert.Equal("1.5 Amps", CType(Part(F, "ACC1"), Control).Text)
            ' The timer must stay enabled after a tick, so the screen keeps polling instead of
            ' reading once.
            Assert.True(CType(Part(F, "Timer1"), Timer).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ProXREnterpriseSwitchesARelayAndShowsIt()
        Using F As New frmProXREnterprise With {.NCDComponent1 = Dev.Controller}
            F.Show()
            ' The load must have finished and cleared FormLoading before any relay button is
            ' clicked.
            Assert.False(F.FormLoading)
            Handle(F, "On1_Click")
            Assert.Equal(Color.Cyan, CType(Part(F, "On1"), Button).BackColor)
            ' Index 1 of the status array that GetRelayStatus returns for argument 1 must have its
            ' lowest bit set, checked directly on the controller rather than on the screen.
            Assert.Equal(1, Base.NCDLib.Enterprise.ProXR.GetRelayStatus(Dev.Controller, 1)(1) And 1)
            Handle(F, "Off1_Click")
            Assert.Equal(Color.Cyan, CType(Part(F, "Off1"), Button).BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub RelayStatusMapShowsTheRelaysOfThePort()
        Using F As New frmProXREnterprise With {.NCDComponent1 = Dev.Controller}
            F.Show()
            Handle(F, "On3_Click")
            Dim Shown As String = Nothing
            ' The cell is read inside Inspect while the map is still open. OpenFrom closes the map
            ' before the assertion runs.
            OpenFrom(Of frmRelayStatusMap)(Sub() Handle(F, "Status_Click"), Sub(Map) Shown = Map.GetCellData(2, 1))
            Assert.Equal("4", Shown)
            Handle(F, "Off3_Click")
        End Using
    End Sub

    <Fact>
    Public Sub LimiterKeepsMacroEventsAbove16()
        Using F As New frmLimiterConfiguration With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "SetLimiter"), NumericUpDown).Value = 2
            CType(Part(F, "UpperEvent"), NumericUpDown).Value = 25
            Handle(F, "SaveLimiter_Click")
            ' The control is zeroed before reloading, so a 25 seen afterwards can only have come
            ' from the device.
            CType(Part(F, "UpperEvent"), NumericUpDown).Value = 0
            F.FillTableA()
            Assert.Equal(25D, CType(Part(F, "UpperEvent"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub LimiterRaisesTheUpperLimitAboveALowerLimitMovedPastIt()
        Using F As New frmLimiterConfiguration With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "LimiterType"), ComboBox).SelectedIndex = 2
            CType(Part(F, "LimiterResolution"), ComboBox).SelectedIndex = 4
            CType(Part(F, "UpperLimit"), NumericUpDown).Value = 100
            ' Moving the lower limit past the upper one raises the upper limit to one above it,
            ' for example lower 60000 gives upper 60001.
            CType(Part(F, "LowerLimit"), NumericUpDown).Value = 60000
            Assert.Equal(60001D, CType(Part(F, "UpperLimit"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub LimiterSaveKeepsTheFedReadingAndAnUpperLimitFarBelowTheLowerOneIsRaised()
        Using F As New frmLimiterConfiguration With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "SetLimiter"), NumericUpDown).Value = 5
            CType(Part(F, "TestFeedActual"), NumericUpDown).Value = 500
            Handle(F, "FeedActual_Click")
            Handle(F, "SaveLimiter_Click")
            ' 500 is expected as two bytes, high byte first: 1 × 256 + 244 = 500.
            Assert.Equal(New Byte() {1, 244}, CType(Base.NCDLib.Enterprise.Setup.EEPROM_Read(Dev.Controller, True, 3152, 2), Byte()))
            CType(Part(F, "LimiterType"), ComboBox).SelectedIndex = 2
            CType(Part(F, "LimiterResolution"), ComboBox).SelectedIndex = 4
            ' The order here is the reverse of the previous test: the lower limit is set first,
            ' and then an upper limit of 100 that lies below it is raised to 60001.
            CType(Part(F, "LowerLimit"), NumericUpDown).Value = 60000
            CType(Part(F, "UpperLimit"), NumericUpDown).Value = 100
            Assert.Equal(60001D, CType(Part(F, "UpperLimit"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub BitTriggerMacroIsStoredAndReadBack()
        Using F As New frmBitTriggerConfiguration With {.NCDComponent1 = Dev.Controller}
            F.Show()
            F.CellData(2, 5, "9")
            Handle(F, "SaveBitTrigger_Click")
            ' The cell is overwritten before FillTableA, so the "9" read afterwards comes from the
            ' stored macro.
            F.CellData(2, 5, "0")
            F.FillTableA()
            Assert.Equal("9", F.GetCellData(2, 5))
        End Using
    End Sub

    <Fact>
    Public Sub BitTriggerEditOpensOnAnErasedMacroByte()
        ' The 16 bytes at 4784 are filled with 255, the erased state, before the form reads them.
        Base.NCDLib.Enterprise.Setup.EEPROM_Write(Dev.Controller, True, 4784, Enumerable.Repeat(CByte(255), 16).ToArray)
        Using F As New frmBitTriggerConfiguration With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "SetLimiter"), NumericUpDown).Value = 4
            ' The event arguments are (column 3, row 20). The click must open Panel1, with
            ' MacroSelection at 32 even though the stored bytes are all 255.
            Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(3, 20))
            Assert.True(CType(Part(F, "Panel1"), Panel).Visible)
            Assert.Equal(32D, CType(Part(F, "MacroSelection"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub MacroLineIsStoredAndReadBack()
        Using F As New frmMacros With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "Macro"), NumericUpDown).Value = 20
            ' "FE" is entered as hex text, and after saving and reloading it must read back as
            ' 254.
            F.CellData(1, 7, "FE")
            Handle(F, "SaveMacro_Click")
            F.FillTable()
            Assert.Equal(254, Base.NCDLib.Math.HexStringToDec(F.GetCellData(1, 7)))
        End Using
    End Sub

    <Fact>
    Public Sub CommandBuilderBuildsARelayCommand()
        ' No controller is assigned, so the command is only assembled from the list selections.
        Using F As New frmCommandBuilder
            F.Show()
            CType(Part(F, "I2CPort"), ListBox).SelectedIndex = 2
            CType(Part(F, "SelectCommand"), ListBox).SelectedIndex = 2
            CType(Part(F, "SelectBank"), ListControl).SelectedIndex = 1
            CType(Part(F, "SelectRelay"), ListControl).SelectedIndex = 4
            Handle(F, "GenerateCommand_Click")
            Handle(F, "btnOK_Click")
            ' The check is made after OK, because CommandArray is read from the builder itself.
            Assert.Equal(New Byte() {6, &HBD, 3, &HFD, 2, 2, 5}, F.CommandArray.Take(7).ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateIsOffOnAnEmptyMacroLine()
        Using F As New frmMacros With {.NCDComponent1 = Dev.Controller}
            F.Show()
            ' Column 9 of row 0 opens the command builder modally. The assertions run inside
            ' Inspect, so OpenFrom rethrows any failure after the builder closes.
            OpenFrom(Of frmCommandBuilder)(Sub() Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(9, 0)),
                                           Sub(Builder)
                                               Assert.Equal(0, Builder.CommandArray(0))
                                               Assert.False(CType(Part(Builder, "GenerateCommand"), Button).Enabled)
                                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderClicksOfTheButtonColumnsAreIgnored()
        Using F As New frmMacros With {.NCDComponent1 = Dev.Controller}
            F.Show()
            ' Row -1 is the header. MethodInfo.Invoke wraps any exception from the handler in
            ' TargetInvocationException, so the test passes only if the handler ignores header
            ' clicks.
            Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(9, -1))
        End Using
        Using F As New frmFRAM_Editor With {.NCDComponent1 = Dev.Controller}
            F.Show()
            Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(4, -1))
            Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(6, -1))
        End Using
    End Sub

    <Fact>
    Public Sub RelayTimerIsStoredAndReadBack()
        Using F As New frmRelayTimers With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "SetTimer"), NumericUpDown).Value = 3
            ' The value entered at (2, 2) is expected to show at (2, 5) once it is saved and
            ' executed.
            F.CellData(2, 2, "30")
            Handle(F, "SaveExecute_Click")
            Assert.Equal("30", F.GetCellData(2, 5))
        End Using
    End Sub

    <Fact>
    Public Sub RelayTimerShowsAnErasedTimerBlock()
        ' The timer block at &H470 is erased to 255 before the form loads, so timer 7 is shown
        ' from erased data.
        Base.NCDLib.Enterprise.Setup.EEPROM_Write(Dev.Controller, True, &H470, Enumerable.Repeat(CByte(255), 16).ToArray)
        Using F As New frmRelayTimers With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "SetTimer"), NumericUpDown).Value = 7
            ' An erased block must still load the NumericUpDown controls within their ranges: 59
            ' minutes and a command length of 8.
            Assert.Equal(59D, CType(Part(F, "SetMinutes"), NumericUpDown).Value)
            Assert.Equal(8D, CType(Part(F, "CommandLength"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub OLEDManagerSendsAndStoresBothPictures()
        Using F As New frmOLED_Manager With {.NCDComponent1 = Dev.Controller}
            F.Show()
            Handle(F, "SendImage_Click")
            Handle(F, "StoreImage2_Click")
            ' StoreImage2 must be enabled again after storing, ready for another store.
            Assert.True(CType(Part(F, "StoreImage2"), Button).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FRAMEditorEditsOneByteBitwise()
        Using F As New frmFRAM_Editor With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "StartAddress"), NumericUpDown).Value = 4096
            ' Row 3 of a table starting at 4096 is address 4096 + 3 = 4099, the byte that is read
            ' back below.
            OpenFrom(Of frmBinaryEditor)(Sub() Handle(F, "DataTable_CellContentClick", New DataGridViewCellEventArgs(4, 3)),
                                         Sub(Bits)
                                             Handle(Bits, "GPIO2_Click")
                                             CType(Part(Bits, "btnOK"), Button).PerformClick()
                                         End Sub)
            ' The bit edit reaches the device only through Save, not through closing the bit
            ' editor.
            Handle(F, "Save_Click")
            Assert.Equal(4, Base.NCDLib.Enterprise.Setup.EEPROM_Read(Dev.Controller, True, 4099, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub BusScanListsTheDevicesAndTheDriversWrittenAndDeepScanAddsRows()
        ' Main() runs first, so frmMain's default instance exists and is connected for the scanner
        ' to read.
        Main()
        Using F As New I2CBusScanner With {.NCDComponent1 = Dev.Controller}
            F.Show()
            Handle(F, "ScanBus_Click")
            Dim Grid As DataGridView = Part(F, "DataTable")
            ' The row count of the plain scan is kept, so that the rows added by the deep scan
            ' start at this index.
            Dim Scanned = Grid.RowCount
            Assert.Equal("0x3C", F.GetCellData(2, 2))
            Dim Drivers = {"MCP23008 8-Channel Driver", "MCP23017 12-Channel Driver + 4 GPIO"}
            For Row = 0 To 1
                ' The lambdas run before the loop moves on, so each one sees the current value of
                ' Row.
                OpenFrom(Of frmRelayMapSetting)(Sub() Handle(F, "DataTable_CellClick", New DataGridViewCellEventArgs(3, Row)),
                                                Sub(Map)
                                                    CType(Part(Map, "BankDriver"), ComboBox).SelectedItem = Drivers(Row)
                                                    CType(Part(Map, "btnOK"), Button).PerformClick()
                                                End Sub)
            Next
            Handle(F, "RebuildSummary_Click")
            ' Rescanning after RebuildSummary shows the drivers as they were written to the
            ' device, not as they were chosen in the dialog.
            Handle(F, "ScanBus_Click")
            Assert.Equal(Drivers, {F.GetCellData(4, 0), F.GetCellData(4, 1)})
            Handle(F, "DeepScan_Click")
            Assert.Equal("0x3C", F.GetCellData(2, 2))
            ' The deep scan keeps the earlier rows and appends rows at index Scanned and beyond.
            Assert.Equal("0x20", F.GetCellData(2, Scanned))
        End Using
    End Sub

    <Fact>
    Public Sub PortSelectorSelectsAndReadsThePort()
        Using F As New frmI2CChannelSelector With {.NCDComponent1 = Dev.Controller}
            F.Show()
            CType(Part(F, "Port"), NumericUpDown).Value = 3
            Handle(F, "SelectPort_Click")
            Handle(F, "ReadPort_Click")
            Assert.EndsWith("= 3", CType(Part(F, "SetI2CPort"), Control).Text)
        End Using
    End Sub

    <Fact>
    Public Sub E3CPanelShowsTheDeviceNumberAndTheReplyToAnEnable()
        ' The number frmMain read from the hardware is what the E3C panel must show.
        Dim Number = Main().E3CDeviceNumber.ToString
        Using F As New frmE3CControlPanel With {.NCDComponent1 = Dev.Controller}
            F.Show()
            Assert.Equal(Number, CType(Part(F, "HWE3C"), Control).Text)
            CType(Part(F, "SelectedDevice"), NumericUpDown).Value = 7
            Handle(F, "EnableSelectedDevice_Click")
            ' Part returns Object, so .Text is bound late. The exact spaced byte strings sent and
            ' received are compared.
            Assert.Equal("254 252 7 ", Part(F, "txtTransmitString").Text)
            Assert.Equal("85 7 ", Part(F, "txtRecString").Text)
            Handle(F, "DisableAllDevices_Click")
        End Using
    End Sub

End Class

''' <summary>One stand-in for all of ProgramTests, so frmMain's default instance keeps its connection between tests.</summary>
Public Class ClassDevice
    Inherits Device
End Class
