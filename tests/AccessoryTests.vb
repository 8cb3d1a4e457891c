Imports AlphaLib = Alpha.NCDLib

''' <summary>The rules of 001_Alpha's I2C accessory chips, PR53 boards and controller diagnostics.</summary>
Public Class AccessoryTests

    ' PR53 boards -----------------------------------------------------------------------------

    <Fact>
    Public Sub Pr53_7CalibrationSetsTheMilliampsPerCount()
        Assert.Equal("12.37 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 0, 6184))
        Assert.Equal("6.18 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 1, 6184))
        Assert.Equal("14 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 0))
    End Sub

End Class
