''' <summary>
''' Shows the PDF file whose path is in TextEdit2 when the form opens.
''' </summary>
Public Class PdfViewer_1

    Private Sub PdfViewer_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PdfViewer1.LoadDocument(TextEdit2.Text)
    End Sub
End Class
