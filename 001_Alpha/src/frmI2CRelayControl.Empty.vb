Partial Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

End Class
