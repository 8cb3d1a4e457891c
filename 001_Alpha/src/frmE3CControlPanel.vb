' Windows form whose buttons send enable and disable commands through E3C on NCDComponent1, then
' show the library's last transmitted and received strings.
Imports NCDLib.Enterprise
Public Class frmE3CControlPanel
    ''' <summary>
    ''' Not assigned in this form, so the opener sets it before any button is used.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    Private Sub frmE3CControlPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HWE3C.Text = frmMain.E3CDeviceNumber.ToString
    End Sub
    Private Sub EnableSelectedDevice_Click(sender As Object, e As EventArgs) Handles EnableSelectedDevice.Click
        ' Convert.ToByte throws if SelectedDevice.Value is outside 0 to 255.
        Dim reply As Byte() = E3C.EnableSelectedDevice(NCDComponent1, Convert.ToByte(SelectedDevice.Value))
        GetTXRXData()
    End Sub
    Private Sub DisableAllDevices_Click(sender As Object, e As EventArgs) Handles DisableAllDevices.Click
        E3C.DisableAllDevices(NCDComponent1)
        GetTXRXData()
    End Sub
    Private Sub EnableAllDevices_Click(sender As Object, e As EventArgs) Handles EnableAllDevices.Click
        E3C.EnableAllDevices(NCDComponent1)
        GetTXRXData()
    End Sub
    ''' <summary>
    ''' Reads the library's most recent exchange, so it is called after each command.
    ''' </summary>
    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub
End Class
