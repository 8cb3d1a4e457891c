Imports Setup = Base.NCDLib.Enterprise.Setup

''' <summary>Device Configuration (frmControlPanels), against the stand-in.</summary>
Public Class ControlPanelsTests
    Inherits DevicePerTest

    ''' <summary>
    ''' Shows the screen so its load runs; the tests expect the controls to reflect the controller's
    ''' stored configuration as soon as this returns, and each caller disposes the form.
    ''' </summary>
    Private Function Opened() As Alpha.frmControlPanels
        Dim F As New Alpha.frmControlPanels With {.NCDComponent1 = Ncd}
        F.Show()
        Return F
    End Function

    <Fact>
    Public Sub ConfigurationIsReadIntoThePortsTheMultiplexersCallFor()
        Dim Cfg As Byte() = Setup.GetConfiguration(Ncd)
        Cfg(0) = 1 ' 4 ports on A
        Cfg(1) = 2 ' 4 ports on B
        ' From byte 2 on, each port gets one I2C speed, A's four first, so B1's is at index 6: 10
        ' + 4 = 14.
        For i = 0 To 7
            Cfg(2 + i) = 10 + i
        Next
        Cfg(49) = 2 ' Com2
        Setup.PutConfiguration(Ncd, Cfg)
        Using F = Opened()
            Assert.True(Part(F, "LPortA4").Visible)
            Assert.False(Part(F, "LPortA5").Visible)
            ' B's ports are numbered after A's four, so B1 is labelled Port 5.
            Assert.Equal("Port 5", Part(F, "LPortB1").Text)
            Assert.Equal(14D, CType(Part(F, "I2C_Speed_B1"), NumericUpDown).Value)
            Assert.Equal(Setup.LookupI2CSpeed(14), Part(F, "I2CB1_Label").Text)
            Assert.False(Part(F, "LPortB5").Visible)
            Assert.True(CType(Part(F, "Com2"), CheckBox).Checked)
            ' A re-read clears what the controller no longer holds.
            Cfg(49) = 0
            Setup.PutConfiguration(Ncd, Cfg)
            ' Read must clear a box the new configuration no longer marks, not only set the ones
            ' it does.
            CType(Part(F, "Read"), Button).PerformClick()
            Assert.False(CType(Part(F, "Com2"), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub StoreReturnsTheControllersSingleReplyByte()
        ' The screen's Store writes the configuration and the key through Alpha's Setup; each write has one reply (55).
        Dim Cfg As Byte() = Setup.GetConfiguration(Ncd)
        ' Three writes in a row each get 55, so a call that left its reply unread would show up in
        ' the next result.
        Assert.Equal(&H55, CInt(Alpha.NCDLib.Enterprise.Setup.PutConfiguration(Ncd, Cfg)))
        Assert.Equal(&H55, CInt(Alpha.NCDLib.Enterprise.Setup.PutEncryption(Ncd, New Byte(16) {})))
        Assert.Equal(&H55, CInt(Setup.PutConfiguration(Ncd, Cfg)))
    End Sub

    <Fact>
    Public Sub ChangedSpeedIsStoredAndReadBack()
        Using F = Opened()
            CType(Part(F, "I2C_Speed_A1"), NumericUpDown).Value = 7
            ' Changing the value rewrites the label at once, before any store.
            Assert.Equal("708KHz", Part(F, "I2CA1_Label").Text)
            CType(Part(F, "Store"), Button).PerformClick()
        End Using
        ' A fresh form reads 7 back, so Store wrote it to the controller.
        Using F = Opened()
            Assert.Equal(7D, CType(Part(F, "I2C_Speed_A1"), NumericUpDown).Value)
        End Using
    End Sub

    <Fact>
    Public Sub StoredNetworkIDSurvivesAStoreOfAnotherSetting()
        Dim Cfg As Byte() = Setup.GetConfiguration(Ncd)
        Cfg(50) = 2 ' 32-channel PCA9685 controller
        Cfg(51) = &H12
        Cfg(52) = &H34
        Setup.PutConfiguration(Ncd, Cfg)
        Using F = Opened()
            ' Bytes 12 and 34 hex read high first: 12 × 256 + 34 hex = 1234 hex (4660).
            Assert.Equal(&H1234, CInt(CType(Part(F, "NetID"), NumericUpDown).Value))
            CType(Part(F, "I2C_Speed_A1"), NumericUpDown).Value = 7
            CType(Part(F, "Store"), Button).PerformClick()
        End Using
        Cfg = Setup.GetConfiguration(Ncd)
        ' Bytes 50 to 52 must be unchanged after a store that only changed a speed.
        Assert.Equal(New Byte() {2, &H12, &H34}, Cfg.Skip(50).Take(3).ToArray)
    End Sub

    <Fact>
    Public Sub TypedKeyStaysMarkedForStoreAfterOtherChanges()
        Using F = Opened()
            CType(Part(F, "Port2Interface"), ComboBox).SelectedIndex = 5
            Part(F, "EncryptionKey").Text = New String("A"c, 32)
            CType(Part(F, "NetID"), NumericUpDown).Value = 5
            ' The key typed before the other changes must still be flagged, so Store will write
            ' it.
            Assert.True(F.EncryptionChanged)
        End Using
    End Sub

    <Fact>
    Public Sub CheckModeShowsTheControllersMode()
        Using F = Opened()
            Assert.StartsWith("Run Mode", Part(F, "btnChangeMode").Text)
            ' Switches the controller's mode without the form knowing; CheckMode must ask the
            ' controller again.
            Setup.ConfigurationMode(Ncd, 120)
            F.CheckMode()
            Assert.StartsWith("Configuration Mode", Part(F, "btnChangeMode").Text)
            Assert.Equal(Color.LightPink, Part(F, "btnChangeMode").BackColor)
        End Using
    End Sub

End Class
