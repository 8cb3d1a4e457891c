Partial Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    Private WithEvents GroupBox11 As GroupBox
End Class
