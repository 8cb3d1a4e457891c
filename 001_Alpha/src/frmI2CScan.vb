''' <summary>
''' Scans the I2C bus through the controller and lists each found device address in hex.
''' </summary>
Public Class frmI2CScan
    Public NCDComponent1 As NCDEnterprise.NCDController


    Private Sub BusScan_Click(sender As Object, e As EventArgs) Handles BusScan.Click
        ' Keeps the button off during the scan so repeated clicks cannot start overlapping scans.
        BusScan.Enabled = False
        Dim I2C_Devices() As Byte = NCDLib.I2CBasic.Scan(NCDComponent1)
        ' If the scan returns Nothing, the previous list stays as it was; only a real result
        ' replaces it.
        If Not I2C_Devices Is Nothing Then
            I2CList.Items.Clear()
            For Each Device As Byte In I2C_Devices
                I2CList.Items.Add("  &H" & NCDLib.Math.DecToHexString(Device))
            Next
        End If
        BusScan.Enabled = True
    End Sub

    Private Sub ClearList_Click(sender As Object, e As EventArgs) Handles ClearList.Click
        I2CList.Items.Clear()
    End Sub

    Private Sub frmI2CScan_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
