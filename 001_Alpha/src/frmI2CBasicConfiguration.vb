Partial Public Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This method has no Handles clause, so it runs only where it is attached to the Load event
    ''' with AddHandler.
    ''' </summary>
    Private Sub StartupConfiguration_Load(sender As Object, e As EventArgs)
        LoadDeviceSettings()
    End Sub

End Class
