' Shows which I2C port each COM port of the controller uses, and sends a chosen port number to the
' controller. Both handlers pass the NCDComponent1 field, which this form never sets itself.
Imports NCDEnterprise

Public Class frmI2CChannelSelector
    Public NCDComponent1 As NCDController
    Public FormLoading As Boolean = True

    Private Sub frmI2CChannelSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoading = False
    End Sub

    Private Sub ReadPort_Click(sender As Object, e As EventArgs) Handles ReadPort.Click
        Dim ReturnArray() As Byte = NCDLib.I2C.ReadI2CPortSelection(NCDComponent1)
        If ReturnArray IsNot Nothing Then
            ' Only a six-byte reply is shown: source COM, the ports of COM0–COM2, a debug value,
            ' then the speed code. A missing or other-length reply leaves the labels unchanged.
            If ReturnArray.Length = 6 Then
                DataSource.Text = "Command Came from COM" + ReturnArray(0).ToString
                COM0_I2CPort.Text = "COM0 is Current Set to I2C Port " + ReturnArray(1).ToString
                COM1_I2CPort.Text = "COM1 is Current Set to I2C Port " + ReturnArray(2).ToString
                COM2_I2CPort.Text = "COM2 is Current Set to I2C Port " + ReturnArray(3).ToString
                SetI2CPort.Text = "Debug Variable SetI2CPort = " + ReturnArray(4).ToString
                I2C_Speed_EEPROM.Text = ReturnArray(5).ToString + "      " + NCDLib.Enterprise.Setup.LookupI2CSpeed(ReturnArray(5))
            End If
        End If
    End Sub

    Private Sub SelectPort_Click(sender As Object, e As EventArgs) Handles SelectPort.Click
        ' CInt rounds a fractional Port.Value to the nearest integer, with halves going to even.
        Dim ReturnArray() As Byte = NCDLib.I2C.SetI2CPort(NCDComponent1, CInt(Port.Value))

    End Sub

End Class
