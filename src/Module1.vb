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

        ''' <summary>Disposed, not only closed: under Mono, with a window manager, a closed window shown during a modal dialog stays on the screen.</summary>
        Public Sub CloseWaitDialog()
            If form IsNot Nothing Then form.Dispose() : form = Nothing
        End Sub
    End Class
End Module
