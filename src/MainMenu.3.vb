Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors

Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    Public Sub CloseExcel()
        ' To avoid getting error be careful with last s 
        Dim oProcess As System.Diagnostics.Process()
        oProcess = System.Diagnostics.Process.GetProcessesByName("Excel")
        For Each foundProcess In oProcess
            foundProcess.Kill()
        Next
    End Sub

    Public Sub CloseMsword()
        ' To avoid getting error be careful with last s - WINWORD
        Dim oProcess As System.Diagnostics.Process()
        oProcess = System.Diagnostics.Process.GetProcessesByName("WINWORD")
        For Each foundProcess In oProcess
            foundProcess.Kill()
        Next
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        PictureEdit1_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Xtradashborad = Nothing
        Xtradashborad.ShowDialog()
        Xtradashborad = Nothing
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If XtraMessageBox.Show("คุณต้องการ Update UpdateDipVersion.exe", "Update", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub


        Dim cn As New SqlConnection
        cn.ConnectionString = M._MySqlConnectiongString
        Try
            cn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        Dim Template_Path As String = ""
        Dim File_Name As String = ""
        Dim Download_Path As String = ""
        Dim UserDownload As String = ""
        Dim PassDownload As String = ""
        Template_Path = Application.StartupPath
        Download_Path = My.Settings.UpdatePath
        UserDownload = "win7"
        PassDownload = "<password>"

        w.CreateWaitDialog("", "")
        v.WebDownloadFile(Template_Path, "UpdateDipVersion.exe", Download_Path, UserDownload, PassDownload)
        w.CloseWaitDialog()

        MessageBox.Show("Update โปรแกรม UpdateDipVersion เรียบร้อยแล้ว", "UpdateDipVersion", MessageBoxButtons.OK)

        cn.Close()

    End Sub

End Class
