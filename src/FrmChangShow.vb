''' <summary>
''' The stock list: every Stock row with its group and division names. The add button opens
''' FrmAdd_Edit to add; a double-click opens the row's Runrecno in FrmAdd_Edit to edit.
''' </summary>
Public Class FrmChangShow

    Dim v As New Vfunction

    Private Sub FrmChangShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub

    Public Sub RefreshData()
        Dim Sql As String = ""
        Sql = "Select S.*,Sd.SubDirect_Name,D.Direct_Name"
        Sql &= " From Stock As S Left Join _SubDirect As Sd On S.SubDirect_Id=Sd.SubDirect_Id"
        Sql &= " Left Join _Direct As D On Sd.Direct_Id=D.Direct_Id"
        Sql &= " Order by S.Runrecno"
        GridControl1.DataSource = v.GetDataTable(Sql)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        add_edit_show = "ADD"
        FrmAdd_Edit = Nothing
        FrmAdd_Edit.ShowDialog()
        FrmAdd_Edit = Nothing
        If Saveform Then RefreshData()
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        If GridView1.RowCount = 0 Then Exit Sub
        Dim _Dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If IsNothing(_Dr) Then Exit Sub
        add_edit_show = "EDIT"
        P_Number = _Dr.Item("Runrecno")
        FrmAdd_Edit = Nothing
        FrmAdd_Edit.ShowDialog()
        FrmAdd_Edit = Nothing
        If Saveform Then RefreshData()
    End Sub
End Class
