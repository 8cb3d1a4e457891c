Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

End Class
