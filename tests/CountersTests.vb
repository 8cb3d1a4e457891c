''' <summary>ProXR counters (frmCounters) and the PR53-8 transmitter (frmPR53_8), against the stand-in.</summary>
Public Class CountersTests
    Inherits DevicePerTest

    <Fact>
    Public Sub CounterIncreasedDecreasedAndResetIsReadBack()
        Using F As New Alpha.frmCounters With {.NCDComponent1 = Ncd}
            F.Show()
            Dim List = CType(Part(F, "CounterList"), ListBox)
            ' One entry per counter, sixteen in all.
            Assert.Equal(16, List.Items.Count)
            CType(Part(F, "CounterNumber"), NumericUpDown).Value = 3
            CType(Part(F, "IncreaseCounter"), Button).PerformClick()
            CType(Part(F, "IncreaseCounter"), Button).PerformClick()
            ' Counter 3 is the third entry, index 2.
            Assert.Equal("Counter 3: 2", List.Items(2))
            CType(Part(F, "DecreaseCounter"), Button).PerformClick()
            Assert.Equal("Counter 3: 1", List.Items(2))
            ' Counter 4 is untouched by counter 3's buttons.
            Assert.Equal("Counter 4: 0", List.Items(3))
            CType(Part(F, "ResetCounter"), Button).PerformClick()
            Assert.Equal("Counter 3: 0", List.Items(2))
        End Using
    End Sub

    <Fact>
    Public Sub Pr53_8OutputSetIsReadBack()
        Using F As New Base.frmPR53_8 With {.NCDComponent1 = Ncd}
            F.Show()
            ' Sets channel 2 to 4096 through the scroll handler; this form is disposed before the
            ' next opens, so the next can only learn the value from the controller.
            Handle(F, "Channel2_Scroll", New ScrollEventArgs(ScrollEventType.EndScroll, 4096))
        End Using
        Using F As New Base.frmPR53_8 With {.NCDComponent1 = Ncd}
            F.Show() ' Load reads the outputs
            Assert.Equal(4096, CType(Part(F, "Channel2"), HScrollBar).Value)
            Assert.Equal("4096", Part(F, "Channel2Raw").Text)
            ' 4096 counts show as 10.00mA.
            Assert.Equal("10.00mA", Part(F, "Channel2Real").Text)
        End Using
    End Sub

End Class
