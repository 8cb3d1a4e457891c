''' <summary>
''' The "Taralist Series" test of frmNcdAdmin and frmNcdAdmin2 (frmRelaySeries_Quality).
''' </summary>
Public Class frmTaralist_Quality
    Inherits frmRelaySeries_Quality

    Public Sub New()
        Text = "Taralist Series Quality Control and Diagnostics"
    End Sub
End Class
