''' <summary>frmKFX's memory check and store, and frmI2CBasicConfiguration's boot sequences.</summary>
Public Class KfxTests

    <Fact>
    Public Sub MemoryCheckMarksEveryCellThatIsNoByte()
        Using Kfx As New frmKFX
            ' Each test calls BuildArrays before touching cells or reading and writing memory.
            Kfx.BuildArrays()
            ' 256 is one past a byte's range, "x" is no number, and 0 is the low end and must
            ' pass.
            Part(Kfx, "M1C1").Text = "256"
            Part(Kfx, "M8O9").Text = "x"
            Part(Kfx, "M4C5").Text = "0"
            Assert.False(Kfx.ValidateMemoryCheck())
            Assert.Equal(Color.Red, Part(Kfx, "M1C1").BackColor)
            Assert.Equal(Color.Red, Part(Kfx, "M8O9").BackColor)
            Assert.NotEqual(Color.Red, Part(Kfx, "M4C5").BackColor)
            ' Clearing returns every cell to SystemColors.Window.
            Kfx.ValidateMemoryCheckClear()
            Assert.Equal(SystemColors.Window, Part(Kfx, "M1C1").BackColor)
            Part(Kfx, "M1C1").Text = "255"
            ' A leading space is still accepted.
            Part(Kfx, "M8O9").Text = " 7"
            Assert.True(Kfx.ValidateMemoryCheck())
        End Using
    End Sub

    ''' <summary>The sixteen command blocks and the settings block written to the scratchpad, read back by a new form.</summary>
    <Fact>
    Public Sub StoredCommandsAndSettingsReadBack()
        ' One Device serves both forms, so the second reads what the first wrote.
        Using D As New Device()
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.BuildArrays()
                Part(Kfx, "TX1C").Value = 3
                Part(Kfx, "M1C1").Text = "254"
                Part(Kfx, "M1C3").Text = "1"
                Part(Kfx, "TX8O").Value = 9
                Part(Kfx, "M8O9").Text = "17"
                Part(Kfx, "API").Checked = True
                Part(Kfx, "KeyFobButtons").SelectedIndex = 2
                Part(Kfx, "ADValues").Value = 200
                Part(Kfx, "Ref3").Checked = True
                Part(Kfx, "Ref8").Checked = True
                ' The form is disposed after the write, so nothing asserted below can come from
                ' its controls.
                Kfx.WriteMemory()
            End Using
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.BuildArrays()
                ' ReadMemory must fill a blank form's controls.
                Kfx.ReadMemory()
                Assert.Equal(3D, Part(Kfx, "TX1C").Value)
                Assert.Equal("254", Part(Kfx, "M1C1").Text)
                Assert.Equal("1", Part(Kfx, "M1C3").Text)
                Assert.Equal(9D, Part(Kfx, "TX8O").Value)
                Assert.Equal("17", Part(Kfx, "M8O9").Text)
                Assert.True(Part(Kfx, "API").Checked)
                Assert.Equal(2, Part(Kfx, "KeyFobButtons").SelectedIndex)
                Assert.Equal(200D, Part(Kfx, "ADValues").Value)
                Assert.True(Part(Kfx, "Ref3").Checked And Part(Kfx, "Ref8").Checked)
                ' Ref1 was never checked, so its bit must stay clear.
                Assert.False(Part(Kfx, "Ref1").Checked)
            End Using
        End Using
    End Sub

    ''' <summary>A read clears the Ref boxes whose bit the stored mask (settings byte 13) lacks, so a store writes that mask back.</summary>
    <Fact>
    Public Sub ReadMemoryClearsRefBoxesTheStoredMaskLacks()
        Using D As New Device()
            ' Writes the settings block straight into the scratchpad; its last byte, the mask, is
            ' 4, binary 00000100, so only the third Ref bit is set.
            Alpha.NCDLib.WriteBytesAPI(D.Controller, True, 254, 54, 176, 1, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 200, 4)
            ' The controller answers 55 hex; reading it here keeps that byte from being taken as
            ' part of the form's reply.
            Assert.Equal(&H55, Alpha.NCDLib.ReadByteAPI(D.Controller, True))
            Using Kfx As New frmKFX With {.NCDComponent1 = D.Controller}
                Kfx.BuildArrays()
                ' Ref1 and Ref8 are checked first, so the read must clear them and not only set
                ' Ref3.
                Part(Kfx, "Ref1").Checked = True
                Part(Kfx, "Ref8").Checked = True
                Kfx.ReadMemory()
                Assert.True(Part(Kfx, "Ref3").Checked)
                Assert.False(Part(Kfx, "Ref1").Checked Or Part(Kfx, "Ref8").Checked)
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
                ' Show runs the load, which reads byte 9 and locks the controls.
                Kfx.Show()
                Assert.True(Part(Kfx, "RAW").Checked)
                Assert.False(Part(Kfx, "API").Enabled)
                Assert.False(Part(Kfx, "GroupBox9").Enabled)
                Assert.Equal("Run Mode:                                     Configuration Settings are Locked", Part(Kfx, "btnChangeMode").Text)
                ' Closes the form before Using disposes it.
                Kfx.Close()
            End Using
        End Using
    End Sub

    ''' <summary>frmI2CBasicConfiguration stores its boot sequences, settings and relay boxes; a reload on version 6 reads them all back.</summary>
    <Fact>
    Public Sub BootSequencesStoreAndReadBack()
        Using D As New Device()
            ' Marks the controller as firmware version 6 before either form opens.
            Alpha.NCDLib.WriteBytesAPI(D.Controller, True, 254, 54, &HF5, 6)
            ' Takes the reply byte so the form's first read does not get it.
            Alpha.NCDLib.ReadByteAPI(D.Controller, True)
            Using F As New frmI2CBasicConfiguration With {.NCDComponent1 = D.Controller}
                ' Sequence A is three bytes with the second left at 0; sequence L is seven bytes
                ' ending in 255.
                Part(F, "LengthA").Value = 3
                Part(F, "ByteA1").Value = 254
                Part(F, "ByteA3").Value = 7
                Part(F, "LengthL").Value = 7
                Part(F, "ByteL7").Value = 255
                Part(F, "Baud").SelectedIndex = 2
                Part(F, "UI").SelectedIndex = 1
                Part(F, "PortSpeed").SelectedIndex = 3
                Part(F, "CheckBox9").Checked = True
                Part(F, "CheckBox19").Checked = True
                F.SaveDeviceSettings()
            End Using
            Using F As New frmI2CBasicConfiguration With {.NCDComponent1 = D.Controller}
                ' CheckBox1 is checked before the load, so the load must clear it.
                Part(F, "CheckBox1").Checked = True
                F.LoadDeviceSettings()
                ' ByteA2 was never set, so it reads 0.
                Assert.Equal(New Decimal() {3, 254, 0, 7, 7, 255}, {Part(F, "LengthA").Value, Part(F, "ByteA1").Value, Part(F, "ByteA2").Value, Part(F, "ByteA3").Value, Part(F, "LengthL").Value, Part(F, "ByteL7").Value})
                Assert.Equal(2, Part(F, "Baud").SelectedIndex)
                Assert.Equal(3, Part(F, "PortSpeed").SelectedIndex)
                ' After the load the byte fields show hexadecimal.
                Assert.True(Part(F, "ByteA1").Hexadecimal)
                Assert.True(Part(F, "CheckBox9").Checked And Part(F, "CheckBox19").Checked)
                Assert.False(Part(F, "CheckBox1").Checked)
                Assert.Equal("Firmware Version 6", Part(F, "Version").Text)
            End Using
        End Using
    End Sub

End Class
