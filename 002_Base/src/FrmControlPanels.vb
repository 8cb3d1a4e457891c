Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public UsingAPI As Boolean = True
    Public HelpDecimal As Boolean = True
    Public formloading As Boolean = True
    Public EncryptionChanged As Boolean = False
    Public TotalI2CPorts As Integer = 1 'max number of i2c ports in use
    Public readAlready As Boolean = False

    ''' <summary>
    ''' Shared, so every instance of this window sees one value.
    ''' </summary>
    Public Shared FusionClassController As Boolean = False
    '====================================on screen offsets=======================================================
    Public Shared OSOffset As Integer = 54

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are only released when disposing is True, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form dispose even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
