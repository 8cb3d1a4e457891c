Imports AlphaLib = Alpha.NCDLib
Imports Chip = Base.NCDLib.Enterprise.Hardware.I2C.Chip

''' <summary>The rules of 001_Alpha's I2C accessory chips, PR53 boards and controller diagnostics, against the stand-in.</summary>
Public Class AccessoryTests
    Inherits DevicePerTest

    ' I2C chips -------------------------------------------------------------------------------

    <Fact>
    Public Sub Mcp23008OutputIsReadBack()
        ' Writes A5 hex to the GPIO register of the MCP23008 at address 20 hex on the basic bus;
        ' the read on the next line must return exactly that one byte from the same address.
        AlphaLib.I2CBasic.Chip.MCP23008.GPIO_Write(Ncd, &H20, &HA5)
        Assert.Equal(New Byte() {&HA5}, AlphaLib.I2CBasic.Chip.MCP23008.GPIO_Read(Ncd, &H20))
    End Sub

    ''' <summary>
    ''' ADS1115 on port 2 at address 48 hex: the library must start a conversion on the requested
    ''' channel and gain, then turn the two-byte result into a signed number.
    ''' </summary>
    <Fact>
    Public Sub Ads1115StartsTheChannelAtItsGainAndReadsASignedResult()
        ' The fourth argument is how many bytes come back (0 here, as the later reads with 1 and 3
        ' show), and the bytes after it are register 0 and then its contents; as a signed 16-bit
        ' value FF38 hex is 65336 − 65536 = −200.
        Chip.Transfer(Ncd, 2, &H48, 0, 0, &HFF, &H38) ' the conversion register holds -200
        ' After the address come channel 2 and gain code 1; the result must come back negative, so
        ' the sign bit of the high byte must not be lost.
        Assert.Equal(-200L, AlphaLib.Enterprise.Hardware.I2C.Chip.ADS1115.Read_Channel(Ncd, 2, &H48, 2, 1))
        ' Configuration: start, AIN2 against ground, PGA code 1, single shot.
        Assert.Equal(CByte(&HE3), Chip.Transfer(Ncd, 2, &H48, 2, 1)(0))
    End Sub

    ''' <summary>
    ''' ADS7828 at address 49 hex on port 2: an odd channel's command byte falls in the upper half
    ''' of the select codes.
    ''' </summary>
    <Fact>
    Public Sub Ads7828SelectsOddChannelsInTheUpperHalf()
        ' Stores 0A BC under command byte CC hex, so only a read that sends CC finds these bytes.
        Chip.Transfer(Ncd, 2, &H49, 0, &HCC, &HA, &HBC) ' channel 1's command byte (select bits 100)
        ' The two bytes combine high first: 0A × 256 + BC = ABC hex (2748).
        Assert.Equal(&HABCL, AlphaLib.Enterprise.Hardware.I2C.Chip.ADS7828.Read_Channel(Ncd, 2, &H49, 1))
    End Sub

    ''' <summary>
    ''' Setup derives the PCA9685 prescale register (FE hex) from the requested frequency; each call
    ''' overwrites the value of the one before.
    ''' </summary>
    <Fact>
    Public Sub Pca9685PrescaleFollowsTheFrequencyWithinTheChipsRange()
        AlphaLib.I2CBasic.Chip.PCA9685.Setup(Ncd, &H40, 200)
        ' 25000000 / 4096 / 200 = 30.52, which rounds to 31, and minus 1 gives 30.
        Assert.Equal(CByte(30), Chip.Transfer(Ncd, 0, &H40, 1, &HFE)(0)) ' round(25 MHz / 4096 / 200) - 1
        AlphaLib.I2CBasic.Chip.PCA9685.Setup(Ncd, &H40, 1600)
        ' 25000000 / 4096 / 1600 = 3.81, which rounds to 4, and minus 1 gives 3.
        Assert.Equal(CByte(3), Chip.Transfer(Ncd, 0, &H40, 1, &HFE)(0))
    End Sub

    ''' <summary>frmPCA9634 on the basic bus drives the 8-channel chip: channel 3's PWM register (04) takes the slider's top 8 bits.</summary>
    <Fact>
    Public Sub Pca9634ScreenOnTheBasicBusSetsTheChannelsPwmRegister()
        ' With I2CBasic set, the screen sends through the basic bus, which is port 0 in the read
        ' below.
        Using F As New Alpha.frmPCA9634 With {.NCDComponent1 = Ncd, .I2CBasic = True}
            CType(Part(F, "Address1"), NumericUpDown).Value = &H20
            CType(Part(F, "Channel3"), HScrollBar).Value = 4095
            ' Calls the scroll handler directly with an EndScroll at 4095, the 12-bit maximum FFF
            ' hex.
            RunMethod(F, "Channel3_Scroll", Nothing, New ScrollEventArgs(ScrollEventType.EndScroll, 4095))
            ' Reads one byte of register 4 at address 20 hex; the top 8 of FFF's 12 bits are FF.
            Assert.Equal(CByte(&HFF), Chip.Transfer(Ncd, 0, &H20, 1, 4)(0))
        End Using
    End Sub

    ' PR53 boards -----------------------------------------------------------------------------

    <Fact>
    Public Sub Pr53_7CalibrationSetsTheMilliampsPerCount()
        ' Bytes 27 10 hex are 10000 counts; with calibration 6184 they read 12.37 mA, about
        ' 0.001237 mA per count.
        Assert.Equal("12.37 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 0, 6184))
        ' A third argument of 1 halves the same reading, 12.37 to 6.18.
        Assert.Equal("6.18 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 1, 6184))
        ' Without a calibration the same 10000 counts read 14 mA (0.0014 mA per count), and the
        ' text carries no trailing zeros.
        Assert.Equal("14 mA", AlphaLib.Enterprise.Device.PR53_7.RealValue(&H27, &H10, 0))
    End Sub

    ''' <summary>A calibration whose two bytes add up past 255 is written with its checksum (low byte of MSB + LSB + 2 * channel).</summary>
    <Fact>
    Public Sub AcCurrentCalibrationWritesValuesWhoseBytesAddPast255()
        ' Six channels at device address 54 hex; the read below goes to 2A hex, which is 54 hex
        ' shifted right one bit.
        Using F As New Alpha.ACCurrentCalibration With {.NCDComponent1 = Ncd, .ACChannels = 6, .DeviceAddress = &H54}
            ' Each byte is F0 (240), so MSB + LSB = 480, past 255.
            CType(Part(F, "CAL6"), NumericUpDown).Value = &HF0F0
            Handle(F, "WriteButton_Click")
            ' The write handler must leave the form enabled when it returns.
            Assert.True(F.Enabled)
            ' Checksum: F0 + F0 + 2 × 6 = 492 = 1EC hex, whose low byte is EC; three bytes are
            ' read from register 150.
            Assert.Equal(New Byte() {&HF0, &HF0, &HEC}, Chip.Transfer(Ncd, 0, &H2A, 3, 150)) ' channel 6's MSB, LSB, checksum
        End Using
    End Sub

    <Fact>
    Public Sub Pr53_9ScreenShowsVoltsAtItsScale()
        Using F As New Alpha.frmPR53_9 With {.NCDComponent1 = Ncd}
            ' RefreshUI reads the board and writes each channel's value as volts with three
            ' decimals.
            F.RefreshUI()
            Assert.Equal("10.000V", Part(F, "Real1").Text)
            F.ScaleSetting = 1
            ' Refreshes again after changing ScaleSetting so the labels are rewritten at the new
            ' scale.
            F.RefreshUI()
            Assert.Equal("2.500V", Part(F, "Real2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Pr53_25PowerUpSettingsAreWhatItsScreenLoads()
        ' Stores 4000 and 100 as the two power-up outputs; options value 2 is what the screen
        ' later selects in Recovery.
        AlphaLib.Enterprise.Device.PR53_25.StorePowerUpDefaultState(Ncd, 4000, 100)
        AlphaLib.Enterprise.Device.PR53_25.StorePowerUpDefaultOptions(Ncd, 2)
        ' A live output write gets the single reply byte 55 hex.
        Assert.Equal(CByte(&H55), CByte(AlphaLib.Enterprise.Device.PR53_25.SetOutputs(Ncd, 1, 1, 4000)))
        Using F As New Alpha.frmPR53_25 With {.NCDComponent1 = Ncd}
            ' Show runs the load, which must fill both sliders and the Recovery list from the
            ' stored power-up settings.
            F.Show()
            Assert.Equal(4000, CType(Part(F, "DAC1"), ScrollBar).Value)
            Assert.Equal(100, CType(Part(F, "DAC2"), ScrollBar).Value)
            Assert.Equal(2, CType(Part(F, "Recovery"), ComboBox).SelectedIndex)
        End Using
    End Sub

    ''' <summary>An output slider shows and sends the value it is scrolled to (a scroll bar raises Scroll before it takes that value).</summary>
    <Fact>
    Public Sub Pr53OutputSlidersSendTheValueScrolledTo()
        Using F As New Alpha.frmPR53_14 With {.NCDComponent1 = Ncd}
            ' Calls the scroll bar's protected OnScroll, which raises Scroll before the bar takes
            ' the new value, so the form must take 2048 from the event arguments rather than from
            ' the bar.
            RunMethod(Part(F, "DAC2"), "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 2048))
            Assert.Equal("2048", Part(F, "RAW2").Text)
            ' 2048 goes out as two bytes, 8 × 256 + 0; every number in the recorded string is
            ' followed by a space.
            Assert.Equal("53 14 2 2 8 0 ", AlphaLib.GetLastTransmitString())
        End Using
        Using F As New Alpha.frmPR53_25 With {.NCDComponent1 = Ncd}
            RunMethod(Part(F, "DAC1"), "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 4000))
            Assert.Equal("4000", Part(F, "RAW3").Text)
            ' 4000 is sent as 15 × 256 + 160.
            Assert.Equal("53 25 1 1 15 160 ", AlphaLib.GetLastTransmitString())
        End Using
    End Sub

    ' Controller diagnostics and number counters ----------------------------------------------

    <Fact>
    Public Sub DiagnosticsScreenShowsTheSelectedI2CPort()
        ' Selects I2C port 3 through the library before the screen opens.
        AlphaLib.Enterprise.Hardware.I2C.PortSet(Ncd, 3)
        Using F As New Alpha.frmDiagnostics With {.NCDComponent1 = Ncd}
            F.Show()
            ' ReadPort asks the controller for its current port and writes the answer into the
            ' label.
            CType(Part(F, "ReadPort"), Button).PerformClick()
            Assert.Equal("Debug Variable SetI2CPort = 3", Part(F, "SetI2CPort").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NumberCountersCountFromTheirStoredValueAndStopAtZero()
        ' Each call returns the counter's new value: set to 41, then one increase gives 42.
        Assert.Equal(41UI, AlphaLib.Enterprise.System.NumberCounters.SetCounter(Ncd, 2, 41))
        Assert.Equal(42UI, AlphaLib.Enterprise.System.NumberCounters.IncreaseCounter(Ncd, 2))
        AlphaLib.Enterprise.System.NumberCounters.ResetCounter(Ncd, 3)
        ' Counter 3 at zero stays at 0 on a decrease instead of wrapping to the largest UInteger.
        Assert.Equal(0UI, AlphaLib.Enterprise.System.NumberCounters.DecreaseCounter(Ncd, 3))
    End Sub

    ' Radio recovery --------------------------------------------------------------------------

    <Fact>
    Public Sub WriteBytesSafeReturnsTheModemAnswerOrNothingAfterItsTimeout()
        ' +++ is the modem's command-mode escape, answered with OK and a carriage return within
        ' the 3000 timeout.
        Assert.Equal("OK" & vbCr, Text.Encoding.ASCII.GetString(AlphaLib.WriteBytesSafe(Ncd, 0, 3000, {Asc("+"), Asc("+"), Asc("+")})))
        ' With no reply inside the 300 timeout the call returns Nothing, not an empty array.
        Assert.Null(AlphaLib.WriteBytesSafe(Ncd, 0, 300, {65, 84})) ' an AT line without its CR gets no answer
    End Sub

End Class
