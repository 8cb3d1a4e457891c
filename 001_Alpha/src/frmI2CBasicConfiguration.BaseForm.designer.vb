Partial Class frmI2CBasicConfiguration
    Inherits System.Windows.Forms.Form

End Class
