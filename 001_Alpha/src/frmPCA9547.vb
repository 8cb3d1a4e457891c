''' <summary>
''' Each button on the form sends one fixed channel number, 1 to 8, to the library's PCA9547
''' ChannelSelect call. The call also gets the controller in NCDComponent1 and the address currently
''' in the Address control. The form keeps no channel state of its own, and NCDComponent1 is a
''' public field that the caller must assign before any button is clicked.
''' </summary>
Public Class frmPCA9547

    Public NCDComponent1 As NCDEnterprise.NCDController
    Public formloading As Boolean = True

    Private Sub Channel1_Click(sender As Object, e As EventArgs) Handles Channel1.Click

        ' CInt rounds the Address value to the nearest integer and sends halves to the even
        ' neighbour, so 2.5 becomes 2 and 3.5 becomes 4.
        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 1)

    End Sub

    Private Sub Channel2_Click(sender As Object, e As EventArgs) Handles Channel2.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 2)

    End Sub

    Private Sub Channel3_Click(sender As Object, e As EventArgs) Handles Channel3.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 3)

    End Sub

    Private Sub Channel4_Click(sender As Object, e As EventArgs) Handles Channel4.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 4)

    End Sub

    Private Sub Channel5_Click(sender As Object, e As EventArgs) Handles Channel5.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 5)

    End Sub

    Private Sub Channel6_Click(sender As Object, e As EventArgs) Handles Channel6.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 6)

    End Sub

    Private Sub Channel7_Click(sender As Object, e As EventArgs) Handles Channel7.Click

        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 7)

    End Sub

    Private Sub Channel8_Click(sender As Object, e As EventArgs) Handles Channel8.Click

        ' Channel numbers are passed starting at 1, so Channel8 sends 8, the highest value any
        ' handler here uses.
        NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, CInt(Address.Value), 8)

    End Sub

    Private Sub frmPCA9547_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
