' Edits one _SubDirect record: each row has a parent Direct, an id, a name and a note. On load,
' AddCombo fills the Direct picker, then Ini_get either clears the fields or loads the row chosen
' by P_Number, depending on add_edit_show. The save button checks that the two required fields are
' filled, then Savedata inserts or updates. The connection field is shared by all three methods;
' each reopens it only when it is closed.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class FrmAddEditSubDirect

    Dim M As New _MySql
    Dim V As New Vfunction
    Dim _Mysqlcon As New SqlConnection
    Private Sub FrmAddEditSubDirect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddCombo()
        Ini_get()
    End Sub

    ''' <summary>
    ''' Fills the Direct picker from _Direct; it shows Direct_name but stores Direct_Id. Ini_get
    ''' depends on this data source being set first, so an EditValue it loads can match a row.
    ''' </summary>
    Sub AddCombo()
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        Dim Str As String = ""
        Str = "Select * From _Direct"
        Dim Adapter As New SqlDataAdapter(Str, _Mysqlcon)
        ' Closing here does not break the query: SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        _Mysqlcon.Close()
        Dim Table As New DataTable
        Adapter.Fill(Table)
        GridLookUpEdit1.Properties.DataSource = Table
        GridLookUpEdit1.Properties.DisplayMember = "Direct_name"
        GridLookUpEdit1.Properties.ValueMember = "Direct_Id"
        GridLookUpEdit1.Properties.PopupFormSize = New Drawing.Size(GridLookUpEdit1.Width + 200, 350)
        GridLookUpEdit1.Properties.PopupSizeable = True
        GridLookUpEdit1.Properties.AllowMouseWheel = True

    End Sub

    Sub Ini_get()
        ' In ADD mode the id field is blanked because Savedata generates the id.
        If add_edit_show = "ADD" Then
            Me.Text = "เพิ่มรายการ"
            TextEdit99.Text = ""
            TextEdit18.Text = ""

        Else
            Me.Text = "แก้ไขรายการ"
            If _Mysqlcon.State = ConnectionState.Closed Then
                _Mysqlcon = New SqlConnection
                _Mysqlcon.ConnectionString = M._MySqlConnectiongString
                _Mysqlcon.Open()
            End If
            Dim Str As String = ""
            Str = "Select * From _SubDirect"
            Str &= " Where Runrecno=@Runrecno"
            Dim Adapter As New SqlDataAdapter(Str, _Mysqlcon)
            ' P_Number holds the Runrecno key of the row being edited, and Savedata reuses it as
            ' the Where key on update.
            Adapter.SelectCommand.Parameters.AddWithValue("@Runrecno", P_Number)
            _Mysqlcon.Close()
            Dim Table As New DataTable
            Adapter.Fill(Table)
            If Table.Rows.Count > 0 Then
                Dim row As DataRow = Table.Rows(0)
                GridLookUpEdit1.EditValue = V.null2string(row.Item("Direct_Id"))
                TextEdit99.Text = V.null2string(row.Item("SubDirect_Id"))
                TextEdit18.Text = V.null2string(row.Item("SubDirect_Name"))
                MemoEdit1.Text = V.null2string(row.Item("SubDirect_Note"))
                row = Nothing
            Else
                TextEdit18.Text = ""
                TextEdit99.Text = ""
                MemoEdit1.Text = ""
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        DxErrorProvider1.ClearErrors()
        ' The Direct and the name are both required; each empty one is flagged before the check
        ' below stops the save.
        If V.null2string(GridLookUpEdit1.EditValue).Length = 0 Then
            DxErrorProvider1.SetError(GridLookUpEdit1, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(CStr(TextEdit18.EditValue)) Then
            DxErrorProvider1.SetError(TextEdit18, "โปรดใส่ข้อมูล")
        End If
        If DxErrorProvider1.HasErrors Then Exit Sub
        Savedata(add_edit_show)

    End Sub

    Sub Savedata(ByVal vari As String)
        ' Saveform is set before any database work, so it stays True even when the save throws.
        Saveform = True
        w.CreateWaitDialog("", "")

        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If
        w.CloseWaitDialog()
        Dim Str As String = ""

        Try
            If add_edit_show = "ADD" Then
                ' A new id comes from V.BillNo and is written back to BillRec's SubDirect_Id
                ' column before the insert. The insert below then stores the same value.
                TextEdit99.Text = V.BillNo("SubDirect_Id")
                Str = "Update BillRec Set SubDirect_Id=@SubDirect_Id"
                Dim CmdEdit1 As New SqlCommand(Str, _Mysqlcon)
                CmdEdit1.Parameters.AddWithValue("@SubDirect_Id", V.null2string(TextEdit99.Text))
                CmdEdit1.ExecuteNonQuery()

                Str = "Insert into _SubDirect("
                Str &= "Direct_Id,SubDirect_Id,SubDirect_Name,SubDirect_Note"
                Str &= ") values("
                Str &= "@Direct_Id,@SubDirect_Id,@SubDirect_Name,@SubDirect_Note"
                Str &= ");"

            ElseIf add_edit_show = "EDIT" Then
                Str = "Update _SubDirect Set "
                Str &= "Direct_Id=@Direct_Id,SubDirect_Id=@SubDirect_Id,SubDirect_Name=@SubDirect_Name,SubDirect_Note=@SubDirect_Note"
                Str &= " Where Runrecno=@Runrecno"

            End If

            ' Both statements use the same four values. Only the update also needs @Runrecno to
            ' choose its row.
            Dim CmdEdit As New SqlCommand(Str, _Mysqlcon)
            CmdEdit.Parameters.Clear()
            With CmdEdit.Parameters
                .AddWithValue("@Direct_Id", V.null2string(GridLookUpEdit1.EditValue))
                .AddWithValue("@SubDirect_Id", V.null2string(TextEdit99.Text))
                .AddWithValue("@SubDirect_Name", V.null2string(TextEdit18.Text))
                .AddWithValue("@SubDirect_Note", V.null2string(MemoEdit1.Text))
                If add_edit_show = "EDIT" Then
                    .AddWithValue("@Runrecno", P_Number)
                End If
            End With
            CmdEdit.ExecuteNonQuery()
            ' On an exception the catch below closes it instead. The State checks reopen only a closed
            ' connection, so an open one is reused.
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If

            ' Only an edit gets a confirmation message; an add closes the form without one.
            If add_edit_show = "EDIT" Then
                XtraMessageBox.Show("แก้ไขรายการเรียบร้อยแล้ว", "Edit", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Me.Close()
        Catch ex As Exception
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
