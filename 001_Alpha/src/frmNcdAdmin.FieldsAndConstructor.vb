' Declares the admin form's shared state (admin settings object, loading flag, firmware folder and
' programmer path) plus construction and disposal of its designer components.
Partial Public Class frmNcdAdmin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public adminInfo As New AdminInformation
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Resolved per user under Documents; the trailing backslash lets file names be appended
    ''' directly.
    ''' </summary>
    Private FirmwarePath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\NCDAdmin\Firmware\"
    Private ProgrammerPath As String = "C:\Program Files (x86)\melabs Programmer\meProg.exe"
    Dim AtmelICE As String() = {"1800090522", "1800089357", "1800089453"}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base cleanup happens even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
