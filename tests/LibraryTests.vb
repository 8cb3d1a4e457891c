Imports BaseLib = Base.NCDLib
Imports Menu = Base.NCDLib.Enterprise.ProXR.Menu

''' <summary>Rules of the controller library, and the memory map's labels.</summary>
Public Class LibraryTests

    <Fact>
    Public Sub ToSigned16GivesNegativeValues()
        Assert.Equal(CShort(-2), BaseLib.Math.ToSigned16(&HFF, &HFE))
    End Sub

    <Fact>
    Public Sub ToSigned24TreatsTheSignBitAsNegative()
        Assert.Equal(-8388608, BaseLib.Math.ToSigned24(&H80, 0, 0))
    End Sub

    <Fact>
    Public Sub MSBLSB32PutsTheTopByteAtBit24()
        Assert.Equal(&H1020304L, BaseLib.Math.MSBLSB32(1, 2, 3, 4))
    End Sub

    <Fact>
    Public Sub WriteBytesAPIKeepsTheTransmitString()
        ' A controller that is not open drops the bytes; the library still records what it sent.
        BaseLib.Enterprise.Setup.Test2Way(New NCDController())
        Assert.Equal("254 33 ", BaseLib.GetLastTransmitString())
    End Sub

    <Fact>
    Public Sub PR53_7ReadInputsSendsItsOwnId()
        BaseLib.Enterprise.Device.PR53_7.ReadInputs(New NCDController(), 1, 4, 0)
        Assert.Equal("53 7 1 4 0 ", BaseLib.GetLastTransmitString())
    End Sub

    ''' <summary>
    ''' Moves one listed sensor and the modem to a PAN ID of their own, so the stand-in's modem
    ''' sends only that sensor's readings, and returns the first one SensorDataCapture decodes.
    ''' </summary>
    Private Function OnlySensor(D As Device, Last As Byte) As BaseLib.Wireless.S3B_API.SensorData
        Dim Address As Byte() = {0, &H13, &HA2, 0, &H41, 0, 0, Last}
        BaseLib.Wireless.S3B_API.SensorConfiguration.SetPanID(D.Controller, Address, 3, &H1234)
        BaseLib.Wireless.S3B_API.ModemConfiguration.SetPanID(D.Controller, &H1234)
        Dim Until As Date = Now.AddSeconds(10)
        Do
            Dim Reading = BaseLib.Wireless.S3B_API.SensorDataCapture(D.Controller, "0013A200-410000" & Hex(Last).PadLeft(2, "0"c))
            If Reading.Valid Then Return Reading
        Loop Until Now > Until
        Return Nothing
    End Function

    <Fact>
    Public Sub Type25AndType37ReadingsGoToTheirOwnFields()
        Using D As New Device(True)
            ' The stand-in's type-25 sensor reports X 16, Y 32, Z 1000 and 24 C.
            Assert.NotNull(OnlySensor(D, &H19))
            Assert.Equal(16D, BaseLib.Wireless.S3B_API.SensorData.TypeData.Type25.Acceleration_Xg)
            Assert.Equal(1000D, BaseLib.Wireless.S3B_API.SensorData.TypeData.Type25.Acceleration_Zg)
            ' Its type-37 sensor reports ADC values 512 and 256, at 3.3 V / 1024 per count.
            Assert.NotNull(OnlySensor(D, &H25))
            Assert.Equal(1.65D, BaseLib.Wireless.S3B_API.SensorData.TypeData.Type37.Voltage1)
            Assert.Equal(0.825D, BaseLib.Wireless.S3B_API.SensorData.TypeData.Type37.Voltage2)
            ' The program's own wireless library keeps them in its own Type37 fields too.
            Dim Until As Date = Now.AddSeconds(10)
            Do Until Alpha.NCDLib.Wireless.S3B_API.SensorDataCapture(D.Controller, "0013A200-41000025").Valid OrElse Now > Until
            Loop
            Assert.Equal(1.65D, Alpha.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type37.Voltage1)
        End Using
    End Sub

    ''' <summary>A sensor's calibration and change-detection reads store the bytes of a valid reply without failing.</summary>
    <Fact>
    Public Sub CalibrationAndChangeDetectionReadsKeepTheReplysBytes()
        Using D As New Device(True)
            Dim Address As Byte() = {0, &H13, &HA2, 0, &H41, 0, 0, &H19}
            BaseLib.Wireless.S3B_API.SensorConfiguration.GetCalibration(D.Controller, Address, 3)
            Assert.True(BaseLib.Wireless.S3B_API.SensorConfiguration.ResponseData.Valid)
            BaseLib.Wireless.S3B_API.SensorConfiguration.GetChangeDetection(D.Controller, Address, 3)
            Assert.True(BaseLib.Wireless.S3B_API.SensorConfiguration.ResponseData.Valid)
        End Using
    End Sub

    <Fact>
    Public Sub GetDescriptionLabelsEachRange()
        Assert.Equal("Relay Request: Port 1 Bank 1 Relays 9-16", Menu.GetDescription(0))
        Assert.Equal("Relay Address: Port 2 Bank 2 I2C Address", Menu.GetDescription(530))
        Assert.Equal("Relay Record: Port 16 Bank 8 Number of Relays", Menu.GetDescription(511))
        Assert.Equal("Error Flags 4", Menu.GetDescription(1027))
        Assert.Equal("Timer 2: Command Byte 8", Menu.GetDescription(1071))
        Assert.Equal("Macro 2: Line 2 Byte 2", Menu.GetDescription(1625))
        Assert.Equal("Relay Power-Up Status: Port 1 Bank 1 Relays 9-16", Menu.GetDescription(2576))
        ' The screens pass the address as a Double.
        Assert.Equal("Limiter 2: Lower Event Macro", Menu.GetDescription(3117.0))
        Assert.Equal("Macro 17: Line 1 Byte 1", Menu.GetDescription(3600))
        Assert.Equal("Bit Trigger 2: I2C Data Input Port", Menu.GetDescription(4682))
        Assert.Equal("Bit Trigger 8: Macro 16", Menu.GetDescription(5007))
        Assert.Equal("", Menu.GetDescription(6000))
    End Sub

End Class
