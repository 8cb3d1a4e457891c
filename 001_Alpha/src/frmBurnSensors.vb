''' <summary>
''' frmNcdAdmin2 "Sensors (Battery Powered)": an image from Firmware\Sensors; the operator names the sensor's CPU.
''' </summary>
Public Class frmBurnSensors
    Inherits frmBurnFirmware

    Public Sub New()
        MyBase.New("Sensors (Battery Powered)", "Sensors\", "")
    End Sub
End Class
