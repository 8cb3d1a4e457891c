''' <summary>
''' The "Scan Series" test of frmNcdAdmin and frmNcdAdmin2: the eight-input checks of frmAD8_Quality (all inputs
''' up, all down, each input grounded alone), read with the same 8-bit bulk command.
''' </summary>
Public Class frmSCAN_Quality
    Inherits frmAD8_Quality

    Public Sub New()
        Text = "Scan Series Quality Control and Diagnostics Interface Panel"
    End Sub
End Class
