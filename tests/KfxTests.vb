''' <summary>frmKFX's memory check and store, and frmI2CBasicConfiguration's boot sequences.</summary>
Public Class KfxTests

    ''' <summary>A control of the form by its field name.</summary>
    Private Shared Function C(Form As Form, Name As String) As Object
        Return Form.GetType().GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    <Fact>
    Public Sub MemoryCheckMarksEveryCellThatIsNoByte()
        Using Kfx As New frmKFX
            Kfx.BuildArrays()
            C(Kfx, "M1C1").Text = "256"
            C(Kfx, "M8O9").Text = "x"
            C(Kfx, "M4C5").Text = "0"
            Assert.False(Kfx.ValidateMemoryCheck())
            Assert.Equal(Color.Red, C(Kfx, "M1C1").BackColor)
            Assert.Equal(Color.Red, C(Kfx, "M8O9").BackColor)
            Assert.NotEqual(Color.Red, C(Kfx, "M4C5").BackColor)
            Kfx.ValidateMemoryCheckClear()
            Assert.Equal(SystemColors.Window, C(Kfx, "M1C1").BackColor)
            C(Kfx, "M1C1").Text = "255"
            C(Kfx, "M8O9").Text = " 7"
            Assert.True(Kfx.ValidateMemoryCheck())
        End Using
    End Sub

    ''' <summary>The sixteen command blocks and the settings block written to the scratchpad, read back by a new form.</summary>
    <Fact>
    Public Sub StoredCommandsAndSettingsReadBack()
        Using D As New Device()
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.BuildArrays()
                C(Kfx, "TX1C").Value = 3
                C(Kfx, "M1C1").Text = "254"
                C(Kfx, "M1C3").Text = "1"
                C(Kfx, "TX8O").Value = 9
                C(Kfx, "M8O9").Text = "17"
                C(Kfx, "API").Checked = True
                C(Kfx, "KeyFobButtons").SelectedIndex = 2
                C(Kfx, "ADValues").Value = 200
                C(Kfx, "Ref3").Checked = True
                C(Kfx, "Ref8").Checked = True
                Kfx.WriteMemory()
            End Using
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.BuildArrays()
                Kfx.ReadMemory()
                Assert.Equal(3D, C(Kfx, "TX1C").Value)
                Assert.Equal("254", C(Kfx, "M1C1").Text)
                Assert.Equal("1", C(Kfx, "M1C3").Text)
                Assert.Equal(9D, C(Kfx, "TX8O").Value)
                Assert.Equal("17", C(Kfx, "M8O9").Text)
                Assert.True(C(Kfx, "API").Checked)
                Assert.Equal(2, C(Kfx, "KeyFobButtons").SelectedIndex)
                Assert.Equal(200D, C(Kfx, "ADValues").Value)
                Assert.True(C(Kfx, "Ref3").Checked And C(Kfx, "Ref8").Checked)
                Assert.False(C(Kfx, "Ref1").Checked)
            End Using
        End Using
    End Sub

    ''' <summary>Scratchpad byte 9 = 10 marks a board limited to RAW: opening the form locks the protocol choice.</summary>
    <Fact>
    Public Sub RawOnlyBoardLocksTheProtocolOnOpen()
        Using D As New Device()
            Alpha.NCDLib.WriteBytesAPI(D.Controller, True, 254, 54, 9, 10)
            Assert.Equal(&H55, Alpha.NCDLib.ReadByteAPI(D.Controller, True))
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.Show()
                Assert.True(C(Kfx, "RAW").Checked)
                Assert.False(C(Kfx, "API").Enabled)
                Assert.False(C(Kfx, "GroupBox9").Enabled)
                Assert.Equal("Run Mode:                                     Configuration Settings are Locked", C(Kfx, "btnChangeMode").Text)
                Kfx.Close()
            End Using
        End Using
    End Sub

    ''' <summary>frmI2CBasicConfiguration stores its boot sequences, settings and relay boxes; a reload on version 6 reads them all back.</summary>
    <Fact>
    Public Sub BootSequencesStoreAndReadBack()
        Using D As New Device()
            Alpha.NCDLib.WriteBytesAPI(D.Controller, True, 254, 54, &HF5, 6)
            Alpha.NCDLib.ReadByteAPI(D.Controller, True)
            Using F As New frmI2CBasicConfiguration With {.NCDComponent1 = D.Controller}
                C(F, "LengthA").Value = 3
                C(F, "ByteA1").Value = 254
                C(F, "ByteA3").Value = 7
                C(F, "LengthL").Value = 7
                C(F, "ByteL7").Value = 255
                C(F, "Baud").SelectedIndex = 2
                C(F, "UI").SelectedIndex = 1
                C(F, "PortSpeed").SelectedIndex = 3
                C(F, "CheckBox9").Checked = True
                C(F, "CheckBox19").Checked = True
                F.SaveDeviceSettings()
            End Using
            Using F As New frmI2CBasicConfiguration With {.NCDComponent1 = D.Controller}
                C(F, "CheckBox1").Checked = True
                F.LoadDeviceSettings()
                Assert.Equal(New Decimal() {3, 254, 0, 7, 7, 255}, {C(F, "LengthA").Value, C(F, "ByteA1").Value, C(F, "ByteA2").Value, C(F, "ByteA3").Value, C(F, "LengthL").Value, C(F, "ByteL7").Value})
                Assert.Equal(2, C(F, "Baud").SelectedIndex)
                Assert.Equal(3, C(F, "PortSpeed").SelectedIndex)
                Assert.True(C(F, "ByteA1").Hexadecimal)
                Assert.True(C(F, "CheckBox9").Checked And C(F, "CheckBox19").Checked)
                Assert.False(C(F, "CheckBox1").Checked)
                Assert.Equal("Firmware Version 6", C(F, "Version").Text)
            End Using
        End Using
    End Sub

End Class
