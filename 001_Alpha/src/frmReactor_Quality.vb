''' <summary>
''' The "Reactor Series" test of frmNcdAdmin and frmNcdAdmin2 (frmRelaySeries_Quality).
''' </summary>
Public Class frmReactor_Quality
    Inherits frmRelaySeries_Quality

    Public Sub New()
        Text = "Reactor Series Quality Control and Diagnostics"
    End Sub
End Class
