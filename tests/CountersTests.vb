''' <summary>ProXR counters (frmCounters) and the PR53-8 transmitter (frmPR53_8), against the stand-in.</summary>
Public Class CountersTests
    Implements IDisposable

    Private ReadOnly Stand As New Device()

    Public Sub Dispose() Implements IDisposable.Dispose
        Stand.Dispose()
    End Sub

    Private Shared Sub Click(F As Form, Name As String)
        CType(F.Controls.Find(Name, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub CounterIncreasedDecreasedAndResetIsReadBack()
        Using F As New Alpha.frmCounters With {.NCDComponent1 = Stand.Controller}
            F.Show()
            Dim List = CType(F.Controls.Find("CounterList", True)(0), ListBox)
            Assert.Equal(16, List.Items.Count)
            CType(F.Controls.Find("CounterNumber", True)(0), NumericUpDown).Value = 3
            Click(F, "IncreaseCounter")
            Click(F, "IncreaseCounter")
            Assert.Equal("Counter 3: 2", List.Items(2))
            Click(F, "DecreaseCounter")
            Assert.Equal("Counter 3: 1", List.Items(2))
            Assert.Equal("Counter 4: 0", List.Items(3))
            Click(F, "ResetCounter")
            Assert.Equal("Counter 3: 0", List.Items(2))
        End Using
    End Sub

    <Fact>
    Public Sub Pr53_8OutputSetIsReadBack()
        Using F As New Base.frmPR53_8 With {.NCDComponent1 = Stand.Controller}
            F.Show()
            GetType(Base.frmPR53_8).GetMethod("Channel2_Scroll", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(F, {Nothing, New ScrollEventArgs(ScrollEventType.EndScroll, 4096)})
        End Using
        Using F As New Base.frmPR53_8 With {.NCDComponent1 = Stand.Controller}
            F.Show() ' Load reads the outputs
            Assert.Equal(4096, CType(F.Controls.Find("Channel2", True)(0), HScrollBar).Value)
            Assert.Equal("4096", F.Controls.Find("Channel2Raw", True)(0).Text)
            Assert.Equal("10.00mA", F.Controls.Find("Channel2Real", True)(0).Text)
        End Using
    End Sub

End Class
