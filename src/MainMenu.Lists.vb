Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors

Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs after each COM object is done with: ReleaseComObject drops this program's reference,
    ''' and the Finally block forces a garbage collection whether the release succeeded or threw.
    ''' </summary>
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
        ' Every process named Excel is ended, not only the one the import started, so any other
        ' open workbook closes without saving. The import calls this before opening the workbook
        ' and again after finishing or failing.
        oProcess = System.Diagnostics.Process.GetProcessesByName("Excel")
        For Each foundProcess In oProcess
            foundProcess.Kill()
        Next
    End Sub

    Public Sub CloseMsword()
        ' To avoid getting error be careful with last s - WINWORD
        Dim oProcess As System.Diagnostics.Process()
        ' As with Excel, every running Word process is ended, unsaved documents included.
        oProcess = System.Diagnostics.Process.GetProcessesByName("WINWORD")
        For Each foundProcess In oProcess
            foundProcess.Kill()
        Next
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Runs the same import as clicking the picture. The import never reads sender or e, so
        ' passing Nothing is harmless.
        PictureEdit1_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Setting the default instance to Nothing makes the next access create a fresh form. The
        ' second assignment drops the closed one, so every click starts from a new dashboard.
        Xtradashborad = Nothing
        Xtradashborad.ShowDialog()
        Xtradashborad = Nothing
    End Sub

    ''' <summary>Shows the list of rows that sql returns; the list opens editForm to add, or on a double-click to edit the row whose keyField is P_Number.</summary>
    Private Sub ShowList(title As String, sql As String, keyField As String, editForm As Func(Of Form), Optional canAdd As Boolean = True)
        ' The Using block disposes the list when its dialog closes. The list in turn disposes the
        ' edit form it opened.
        Using ListForm As New FrmList(title, sql, keyField, editForm, canAdd)
            ListForm.ShowDialog()
        End Using
        ' This runs after every list closes, so the menu reappears whichever list was shown.
        Show() ' the order form hides the main menu when it loads
    End Sub

    Private Sub ToolStripMenuItem_4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_4.Click
        ' Lists user accounts. The lambda returns Admin_1's default instance each time the list
        ' needs a form.
        ShowList(ToolStripMenuItem_4.Text, "Select Runrecno,email,username,status,active,SubDirect_Id From userpassword Order by Runrecno", "Runrecno", Function() Admin_1)
    End Sub

    Private Sub กองToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles กองToolStripMenuItem.Click
        ShowList(กองToolStripMenuItem.Text, "Select Runrecno,Direct_Id,Direct_Name,Direct_Note From _Direct Order by Runrecno", "Runrecno", Function() FrmAddEditDirect)
    End Sub

    Private Sub กลมToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles กลมToolStripMenuItem.Click
        ShowList(กลมToolStripMenuItem.Text, "Select S.Runrecno,S.SubDirect_Id,S.SubDirect_Name,D.Direct_Name From _SubDirect As S Left Join _Direct As D On S.Direct_Id=D.Direct_Id Order by S.Runrecno", "Runrecno", Function() FrmAddEditSubDirect)
    End Sub

    Private Sub สมาชกToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles สมาชกToolStripMenuItem.Click
        ShowList(สมาชกToolStripMenuItem.Text, "Select Runrecno,Id_member,Id_card,Id_Barcode,name,Tel,DateCardExpire From Member Order by Runrecno", "Runrecno", Function() Member_1)
    End Sub

    ''' <summary>Orders are only edited (XtraAddEdit has no insert), so the list has no add button.</summary>
    Private Sub แบบดำเนนการToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles แบบดำเนนการToolStripMenuItem.Click
        ' Orders are keyed by auto_no rather than Runrecno, so P_Number receives that column on a
        ' double-click.
        ShowList(แบบดำเนนการToolStripMenuItem.Text, "Select auto_no,order_refer,trader_name,order_invoice,order_surveillance_group,order_status_isclose From tb10_nsw_lite_order Order by auto_no", "auto_no", Function() XtraAddEdit, False)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Uses the same reset, show, reset pattern as the dashboard, so the stock list always
        ' reloads from scratch.
        FrmChangShow = Nothing
        FrmChangShow.ShowDialog()
        FrmChangShow = Nothing
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        PrivotG_1 = Nothing
        PrivotG_1.ShowDialog()
        PrivotG_1 = Nothing
    End Sub

    ''' <summary>Shows or hides the panel of the session's environment (user, division, FTP address).</summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Each click flips the panel, so two clicks restore its original state.
        GroupBox1.Visible = Not GroupBox1.Visible
    End Sub

    ''' <summary>Shows the import page, which starts hidden.</summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' The page is made visible first and then selected, bringing the import controls to the
        ' front.
        XtraTabPage3.PageVisible = True
        XtraTabControl1.SelectedTabPage = XtraTabPage3
    End Sub

    ''' <summary>Picks the workbook that the import (PictureEdit1) reads from TextEdit6.</summary>
    Private Sub PictureEdit3_Click(sender As Object, e As EventArgs) Handles PictureEdit3.Click
        Using opf As New OpenFileDialog
            opf.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            opf.Title = "Open File"
            ' The path changes only on OK. Cancelling keeps the workbook chosen before.
            If opf.ShowDialog() = Windows.Forms.DialogResult.OK Then TextEdit6.Text = opf.FileName
        End Using
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Only an explicit No stops here. The dialog offers nothing else, so Yes continues.
        If XtraMessageBox.Show("คุณต้องการ Update UpdateDipVersion.exe", "Update", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub


        Dim cn As New SqlConnection
        cn.ConnectionString = M._MySqlConnectiongString
        Try
            ' The connection is opened only to test that the database is reachable. A failure
            ' shows the message and skips the download entirely.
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
        ' The executable is downloaded into the program's own startup folder. The source path,
        ' user name and password all come from application settings.
        Template_Path = Application.StartupPath
        Download_Path = My.Settings.UpdatePath
        UserDownload = My.Settings.UpdateUser
        PassDownload = My.Settings.UpdatePassword

        w.CreateWaitDialog("", "")
        ' The wait dialog covers only the download itself, and is closed before the success
        ' message appears.
        v.WebDownloadFile(Template_Path, "UpdateDipVersion.exe", Download_Path, UserDownload, PassDownload)
        w.CloseWaitDialog()

        MessageBox.Show("Update โปรแกรม UpdateDipVersion เรียบร้อยแล้ว", "UpdateDipVersion", MessageBoxButtons.OK)

        ' The test connection stays open throughout the download and is closed only after the
        ' message is dismissed.
        cn.Close()

    End Sub

End Class
