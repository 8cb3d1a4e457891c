''' <summary>
''' Flashes one image from a folder under the saved firmware path on the first programmer (" -A64") with the saved
''' programmer (meProg): frmBurnendNode and frmBurnSensors of frmNcdAdmin2's "In Development" group.
''' </summary>
Public Class frmBurnFirmware
    Inherits System.Windows.Forms.Form

    Protected Folder As String
    Friend Images As New ListBox With {.Location = New Point(12, 12), .Size = New Size(260, 160)}
    Friend CPU As New TextBox With {.Location = New Point(12, 180), .Width = 150}
    Friend WithEvents Program As New Button With {.Text = "Program", .Location = New Point(197, 178)}
    Private Settings As New frmNcdAdmin.AdminInformation

    Public Sub New(Title As String, Folder As String, CPUName As String)
        Text = Title
        Me.Folder = Folder
        CPU.Text = CPUName
        ClientSize = New Size(284, 212)
        Controls.AddRange({Images, CPU, Program})
        Settings.Load()
        If IO.Directory.Exists(Settings.FirmwarePath & Folder) Then
            For Each Image As String In IO.Directory.GetFiles(Settings.FirmwarePath & Folder, "*.HEX")
                Images.Items.Add(IO.Path.GetFileNameWithoutExtension(Image))
            Next
        End If
    End Sub

    ''' <summary>The meProg arguments for the selected image, as frmNcdAdmin builds them for programmer 1.</summary>
    Public Function Arguments() As String
        Return Settings.FirmwarePath & Folder & Images.SelectedItem & ".HEX -D" & CPU.Text & " -A64 -P"
    End Function

    Private Sub Program_Click(sender As Object, e As EventArgs) Handles Program.Click
        If Images.SelectedItem Is Nothing Then Exit Sub
        Process.Start(New ProcessStartInfo(Settings.ProgrammerPath, Arguments()) With {.UseShellExecute = False, .CreateNoWindow = True})
    End Sub
End Class
