Partial Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

End Class
