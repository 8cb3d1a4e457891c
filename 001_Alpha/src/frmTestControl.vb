Public Class frmTestControl
    ''' <summary>
    ''' Must be assigned before LEDPortTest is clicked, since every Display call passes it.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public formloading As Boolean = True
    Private Sub frmTestControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LEDPortTest_Click(sender As Object, e As EventArgs) Handles LEDPortTest.Click
        ' Sends 1 through 9 with third argument 0, using the same number as first and last
        ' argument.
        For i As Integer = 1 To 9
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.Display(NCDComponent1, i, 0, 0, i)
        Next i
        For i As Integer = 0 To 6 'maps 10 - 16 to 0 - 6 of the display
            ' Uses third argument 1; for example, i = 2 sends 12 as the first argument and 2 as
            ' the last.
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.Display(NCDComponent1, i + 10, 0, 1, i)
        Next i
    End Sub
End Class
