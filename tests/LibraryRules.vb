Imports BaseLib = Base.NCDLib

''' <summary>The rules of the controller library that need no device.</summary>
Public Class LibraryRules

    <Fact>
    Public Sub LimitValueClampsToBothBounds()
        Assert.Equal(0, BaseLib.Safe.Limit_Value(-5, 0, 255))
        Assert.Equal(255, BaseLib.Safe.Limit_Value(300, 0, 255))
        Assert.Equal(17, BaseLib.Safe.Limit_Value(17, 0, 255))
    End Sub

    <Fact>
    Public Sub BaudChipValuesRoundTripThroughTheirTexts()
        ' Each chip value from 0 to 17 turns into its text and back into the same value.
        For Chip As Integer = 0 To 17
            Dim Text As String = BaseLib.Enterprise.Setup.Change.BaudChipValueToText(Chip)
            Assert.Equal(Chip, CInt(BaseLib.Enterprise.Setup.Change.BaudTextToChipValue(Text)))
        Next
        ' Text that matches no rate gives chip value 4.
        Assert.Equal(4, CInt(BaseLib.Enterprise.Setup.Change.BaudTextToChipValue("no such rate")))
    End Sub

End Class
