''' <summary>
''' The "Fusion Series" test of frmNcdAdmin and frmNcdAdmin2 (frmRelaySeries_Quality).
''' </summary>
Public Class frmFusion_Quality
    Inherits frmRelaySeries_Quality

    Public Sub New()
        Text = "Fusion Series Quality Control and Diagnostics"
    End Sub
End Class
