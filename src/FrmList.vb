''' <summary>
''' A list of the rows that its Select returns, for an add/edit form that a menu opens: the add
''' button opens the form to add; a double-click opens it to edit the focused row, whose keyField
''' value goes into P_Number. The list reloads when the form closes.
''' </summary>
Public Class FrmList

    Dim v As New Vfunction
    Private ReadOnly Sql As String
    Private ReadOnly KeyField As String
    Private ReadOnly EditForm As Func(Of Form)

    ''' <param name="editForm">Gives the form's default instance; the list disposes it when it closes, so each opening gets a new one.</param>
    Public Sub New(title As String, sql As String, keyField As String, editForm As Func(Of Form), Optional canAdd As Boolean = True)
        InitializeComponent()
        Text = title
        Me.Sql = sql
        Me.KeyField = keyField
        Me.EditForm = editForm
        SimpleButton1.Visible = canAdd
    End Sub

    Private Sub FrmList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub

    Public Sub RefreshData()
        GridControl1.DataSource = v.GetDataTable(Sql)
    End Sub

    Private Sub ShowEditForm(mode As String)
        add_edit_show = mode
        Using f As Form = EditForm()
            f.ShowDialog()
        End Using
        RefreshData()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ShowEditForm("ADD")
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim _Dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If IsNothing(_Dr) Then Exit Sub
        P_Number = _Dr.Item(KeyField)
        ShowEditForm("EDIT")
    End Sub
End Class
