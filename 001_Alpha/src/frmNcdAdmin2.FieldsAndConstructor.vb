' Holds the admin form's shared state (admin information, a loading flag, firmware, log and
' programmer paths, a fixed string list) and disposes designer components.
Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    Public adminInfo As New frmNcdAdmin.AdminInformation
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Ends with a backslash, so a file name can be appended directly.
    ''' </summary>
    Public FirmwarePath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NCDAdmin\Firmware\"
    ''' <summary>
    ''' No trailing separator, so appended text extends the "log" file name rather than naming a
    ''' file in a folder.
    ''' </summary>
    Public LogPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Logs\log"
    Private ProgrammerPath As String = "C:\Program Files (x86)\melabs Programmer\meProg.exe"
    Private AtmelICE() As String = {"1800089453", "2700003903", "2700004358", "2700004384", "2700004379", "2700004391", "1800089357", "2700003767"}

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
            ' Inside Finally so base disposal still runs if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
