''' <summary>
''' The production test forms' pass/fail rules, driven as frmNcdAdmin's LaunchTestApplication drives them: the form gets
''' the connected controller (and relay count), its poll timer ticks, the result is read back.
''' </summary>
Public Class QualityTests

    ''' <summary>The stand-in's eight inputs read with the channels in Low grounded and the others pulled up, then one tick.</summary>
    Private Shared Sub Inputs(D As Device, F As Form, ParamArray Low As Integer())
        For I = 0 To 7
            D.Server.AD(I) = If(Low.Contains(I), 0, 1023)
        Next
        Tick(F)
    End Sub

    ''' <summary>Scan series (frmAD8_Quality's rule): all up, all down, then each input grounded alone before it closes itself.</summary>
    <Fact>
    Public Sub ScanSeriesClosesItselfOnlyOnceEachInputWasGroundedAlone()
        Using D As New Device(), F As New Alpha.frmSCAN_Quality With {.NCDComponent1 = D.Controller}
            F.Show()
            Inputs(D, F)
            Inputs(D, F, 0, 1, 2, 3, 4, 5, 6, 7)
            For I = 0 To 5
                Inputs(D, F, I)
            Next
            Inputs(D, F, 6, 7)
            Assert.Equal(DialogResult.None, F.DialogResult)
            Assert.Equal("FAIL", Part(F, "Label20").Text)
            Inputs(D, F, 6)
            Inputs(D, F, 7)
            Assert.Equal("PASS", Part(F, "Label20").Text)
            Assert.Equal(DialogResult.Cancel, F.DialogResult)
            Assert.Equal("Skip", F.TestResult)
        End Using
    End Sub

    ''' <summary>AD1216 looping reads (8 and 12-bit, B and C): unchecking Loop while they run ends them.</summary>
    <Fact>
    Public Sub AD1216LoopingReadsEndWhenLoopIsUnchecked()
        Using D As New Device(), F As New Alpha.frmAD1216_Quality With {.NCDComponent1 = D.Controller}
            F.Show()
            CType(Part(F, "Timer1"), System.Windows.Forms.Timer).Enabled = False
            Dim Looping As CheckBox = CType(Part(F, "chkLoop"), CheckBox)
            Dim Passes As Integer
            ' Each pass repaints the form; a read that never sees the click is ended here after 20 passes.
            AddHandler F.Paint, Sub()
                                    Passes += 1
                                    If Passes >= 20 Then Looping.Checked = False
                                End Sub
            For Each Read As String In {"BIT8B", "BIT12B", "BIT8C", "BIT12C"}
                Passes = 0
                Looping.Checked = True
                F.BeginInvoke(Sub() Looping.Checked = False)
                RaiseClick(Part(F, Read))
                Assert.InRange(Passes, 1, 19)
            Next
        End Using
    End Sub

    ''' <summary>Low cost relay tests with 4 relays: the step wraps after relay 4, so the sixth tick switches relay 1 again.</summary>
    <Fact>
    Public Sub LowCostRelayTestsStepThroughTheRelaysAgain()
        For Each F As Object In {New Alpha.frmR1xR2x_Quality(), New Alpha.frmZR1xZR2x_Quality()}
            Dim Out As IO.TextWriter = Console.Out
            Dim Log As New IO.StringWriter()
            Using D As New Device()
                F.NCDComponent1 = D.Controller
                F.RelaysSelected = 4
                F.Show()
                Console.SetOut(Log)
                Try
                    For I = 1 To 6
                        Tick(F)
                    Next
                    Threading.Thread.Sleep(500)
                Finally
                    Console.SetOut(Out)
                    F.Dispose()
                End Try
            End Using
            Assert.Equal(2, Log.ToString().Split({vbLf}, StringSplitOptions.None).Count(Function(L) L.Contains("<- FE 06 01 ")))
        Next
    End Sub

    ''' <summary>Relay and PWM tests: a tick while paused stops the timer, and Resume starts it again.</summary>
    <Fact>
    Public Sub RelayTestsRunAgainAfterResume()
        Using D As New Device()
            For Each F As Form In {New Alpha.frmR1xR2x_Quality(), New Alpha.frmZR1xZR2x_Quality(), New Alpha.frmR8xR4x_Quality(), New Alpha.frmPWM8x_Quality()}
                Using F
                    CObj(F).NCDComponent1 = D.Controller
                    F.Show()
                    RaiseClick(Part(F, "Pause"))
                    Tick(F)
                    RaiseClick(Part(F, "Pause"))
                    Assert.True(CType(Part(F, "Timer1"), System.Windows.Forms.Timer).Enabled, F.Name)
                End Using
            Next
        End Using
    End Sub

    ''' <summary>ProXR, Fusion, Taralist and Reactor series share one rule: the 2-way test answered in run and in program mode.</summary>
    <Fact>
    Public Sub RelaySeriesJumperTestPassesOnceAnsweredInRunAndProgramMode()
        Using D As New Device(), F As New Alpha.frmProXR_Quality_V2 With {.NCDComponent1 = D.Controller, .RelaysSelected = 8}
            F.Show()
            Tick(F)
            Tick(F)
            Assert.Equal("FAIL", Part(F, "Label3").Text)
            ' The operator moves the jumper: the controller now answers in configuration (program) mode.
            D.Controller.WriteBytesAPI({&HFE, &H21, &H8C, &H56, 255})
            D.Controller.ReadBytesApi()
            Tick(F)
            Assert.Equal("PASS", Part(F, "Label3").Text)
        End Using
    End Sub

End Class
