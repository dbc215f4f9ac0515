''' <summary>
''' Shows the web address in TextEdit2 (an attachment on the file server) when the form opens.
''' </summary>
Public Class XtraFrmBrower

    Private Sub XtraFrmBrower_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(TextEdit2.Text)
    End Sub

    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown
        If e.KeyCode = Keys.Enter Then WebBrowser1.Navigate(TextEdit2.Text)
    End Sub
End Class
