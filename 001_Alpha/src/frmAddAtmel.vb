''' <summary>
''' Asks for the serial number of one Atmel-ICE programmer (Setup tab, "Add Atmel ICE Programmer" of frmNcdAdmin
''' and frmNcdAdmin2). On OK the caller adds txtID.Text to its list.
''' </summary>
Public Class frmAddAtmel
    Inherits System.Windows.Forms.Form

    Friend txtID As New TextBox With {.Location = New Point(12, 30), .Width = 260}
    Friend btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(116, 62)}
    Friend btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(197, 62)}

    Public Sub New()
        Text = "Add Atmel ICE Programmer"
        ClientSize = New Size(284, 97)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.Add(New Label With {.Text = "Atmel-ICE serial number:", .Location = New Point(12, 9), .AutoSize = True})
        Controls.AddRange({txtID, btnOK, btnCancel})
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub
End Class
