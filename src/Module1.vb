Module Module1
    ''' <summary>The wait window that long jobs show.</summary>
    Public w As New WaitDialog
    ''' <summary>The logged-in user's row (userpassword with group and division), rights u_1 to u_11 among it.</summary>
    Public drSit As DataRow

    Public Class WaitDialog
        Private form As DevExpress.Utils.WaitDialogForm

        Public Sub CreateWaitDialog(Optional ByVal caption As String = "", Optional ByVal title As String = "")
            CloseWaitDialog()
            form = New DevExpress.Utils.WaitDialogForm(caption, title)
        End Sub

        Public Sub CloseWaitDialog()
            If form IsNot Nothing Then form.Close() : form = Nothing
        End Sub
    End Class
End Module
