' Windows form that shows the E3C device number from frmMain and forwards enable and disable
' commands through NCDLib.Enterprise.E3C, using the controller held in NCDComponent1.
Imports NCDEnterprise
Public Class frmE3CControlPanel
    ''' <summary>
    ''' Must be assigned before any button is clicked, because every handler passes it to the E3C
    ''' calls.
    ''' </summary>
    Public NCDComponent1 As NCDController

    Private Sub frmE3CControlPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HWE3C.Text = frmMain.E3CDeviceNumber.ToString
    End Sub

    Private Sub EnableSelectedDevice_Click(sender As Object, e As EventArgs) Handles EnableSelectedDevice.Click
        Dim RxBuf As Byte()
        ' CByte throws an OverflowException if the selected value lies outside 0 to 255.
        RxBuf = NCDLib.Enterprise.E3C.EnableSelectedDevice(NCDComponent1, CByte(SelectedDevice.Value))
    End Sub

    Private Sub DisableAllDevices_Click(sender As Object, e As EventArgs) Handles DisableAllDevices.Click
        NCDLib.Enterprise.E3C.DisableAllDevices(NCDComponent1)
    End Sub

    Private Sub EnableAllDevices_Click(sender As Object, e As EventArgs) Handles EnableAllDevices.Click
        NCDLib.Enterprise.E3C.EnableAllDevices(NCDComponent1)
    End Sub
End Class
