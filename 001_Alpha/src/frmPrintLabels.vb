''' <summary>
''' frmNcdAdmin2 "Print More Labels": prints the typed text on as many 1.5 x 1 inch labels as asked, drawn as
''' frmNcdAdmin2's Quick Print draws it (900 x 600 pixels at 400 dpi, text at 60, 20).
''' </summary>
Public Class frmPrintLabels
    Inherits System.Windows.Forms.Form

    Friend LabelText As New TextBox With {.Multiline = True, .Location = New Point(12, 12), .Size = New Size(260, 80), .Font = New Font("Arial", 10)}
    Friend Copies As New NumericUpDown With {.Location = New Point(12, 100), .Width = 60, .Minimum = 1, .Maximum = 100}
    Friend WithEvents Print As New Button With {.Text = "Print", .Location = New Point(197, 98)}
    Friend WithEvents Labels As New PrintDocument

    Public Sub New()
        Text = "Print Labels"
        ClientSize = New Size(284, 133)
        Controls.AddRange({LabelText, Copies, Print})
    End Sub

    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click
        Dim PaperSize As New PaperSize("First custom size", 150, 100)
        Labels.DefaultPageSettings.PaperSize = PaperSize
        Labels.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
        Labels.PrinterSettings.Copies = CShort(Copies.Value)
        Labels.Print()
    End Sub

    Private Sub Labels_PrintPage(sender As Object, e As PrintPageEventArgs) Handles Labels.PrintPage
        Dim Img As New Bitmap(900, 600)
        Img.SetResolution(400, 400)
        Dim G As Graphics = Graphics.FromImage(Img)
        G.DrawString(LabelText.Text, LabelText.Font, Brushes.Black, New PointF(60, 20))
        G.Dispose()
        e.Graphics.DrawImage(Img, 0, 0)
        Img.Dispose()
    End Sub
End Class
