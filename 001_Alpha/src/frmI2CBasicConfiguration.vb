Partial Public Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, before it is first shown on screen.
    ''' </summary>
    Private Sub StartupConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDeviceSettings()
    End Sub

End Class
