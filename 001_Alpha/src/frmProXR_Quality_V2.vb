''' <summary>
''' The "ProXR Series" test of frmNcdAdmin and frmNcdAdmin2 (frmRelaySeries_Quality).
''' </summary>
Public Class frmProXR_Quality_V2
    Inherits frmRelaySeries_Quality

    Public Sub New()
        Text = "ProXR Series Quality Control and Diagnostics"
    End Sub
End Class
