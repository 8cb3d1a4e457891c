Imports Alpha

''' <summary>frmKFX's memory check and store, and frmI2CBasicConfiguration's boot sequences.</summary>
Public Class KfxTests

    Private Shared Function Find(Form As Form, Name As String) As Object
        Return Form.Controls.Find(Name, True)(0)
    End Function

    <Fact>
    Public Sub MemoryCheckMarksEveryCellThatIsNoByte()
        Using Kfx As New frmKFX
            Kfx.BuildArrays()
            Find(Kfx, "M1C1").Text = "256"
            Find(Kfx, "M8O9").Text = "x"
            Find(Kfx, "M4C5").Text = "0"
            Assert.False(Kfx.ValidateMemoryCheck())
            Assert.Equal(Color.Red, Find(Kfx, "M1C1").BackColor)
            Assert.Equal(Color.Red, Find(Kfx, "M8O9").BackColor)
            Assert.NotEqual(Color.Red, Find(Kfx, "M4C5").BackColor)
            Kfx.ValidateMemoryCheckClear()
            Assert.Equal(SystemColors.Window, Find(Kfx, "M1C1").BackColor)
            Find(Kfx, "M1C1").Text = "255"
            Find(Kfx, "M8O9").Text = " 7"
            Assert.True(Kfx.ValidateMemoryCheck())
        End Using
    End Sub

End Class
