' A data-entry form that adds or edits one row of the _Direct table in SQL Server, steered by the
' shared mode V_variable.add_edit_show and the row key V_variable.P_Number. On load, Ini_get
' clears the fields for "ADD" and otherwise fills them from the row whose Runrecno matches
' P_Number. The save button requires a name, then Savedata runs an INSERT or an UPDATE over the
' form's one shared connection.
Imports DevExpress.Skins
Imports System.Data.SqlClient

Public Class FrmAddEditDirect
    Dim M As New _MySql
    Dim V As New Vfunction
    ''' <summary>
    ''' Shared by Ini_get and Savedata; each replaces it with a new SqlConnection when it is closed,
    ''' and Savedata closes it after both success and failure.
    ''' </summary>
    Dim _Mysqlcon As New SqlConnection
    Private Sub FrmAddEditDirect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ini_get()
    End Sub
    Sub Ini_get()
        ' Any mode other than "ADD" is loaded as an edit, keyed by V_variable.P_Number.
        If V_variable.add_edit_show = "ADD" Then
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
            Dim sSql As String = ""
            sSql = "Select * From _Direct"
            sSql += " Where Runrecno=@Runrecno"
            Dim Da As New SqlDataAdapter(sSql, _Mysqlcon)
            Da.SelectCommand.Parameters.AddWithValue("@Runrecno", V_variable.P_Number)
            ' Fill still works after Close because SqlDataAdapter opens a closed connection for
            ' the query and closes it again.
            _Mysqlcon.Close()
            Dim objDt As New DataTable
            Da.Fill(objDt)
            If objDt.Rows.Count > 0 Then
                With objDt.Rows(0)
                    TextEdit99.Text = V.null2string(.Item("Direct_Id"))
                    TextEdit18.Text = V.null2string(.Item("Direct_Name"))
                    MemoEdit1.Text = V.null2string(.Item("Direct_Note"))
                End With
            Else
                ' With no matching row all three fields are blanked, so a later EDIT save matches
                ' and updates no rows.
                TextEdit18.Text = ""
                TextEdit99.Text = ""
                MemoEdit1.Text = ""
            End If
        End If
    End Sub

 
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        DxErrorProvider1.ClearErrors()
        ' A null or empty name stops the save; Direct_Id and the note may be left empty.
        If String.IsNullOrEmpty(TextEdit18.EditValue) Then
            DxErrorProvider1.SetError(TextEdit18, "โปรดใส่ข้อมูล")
            Exit Sub
        End If
        Call Savedata(V_variable.add_edit_show)
    End Sub
    Sub Savedata(vari As String)

        ' Saveform is set before any database work and is not reset in the Catch, so it stays True
        ' even when the save fails.
        V_variable.Saveform = True
        w.CreateWaitDialog("", "")
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If
        w.CloseWaitDialog()
        Dim sSql As String = ""
        Try
            If V_variable.add_edit_show = "ADD" Then
                ' In ADD mode the id comes from V.BillNo("Direct_Id") and replaces whatever was
                ' typed; that same value is written to BillRec before the insert.
                TextEdit99.Text = V.BillNo("Direct_Id")
                sSql = "Update BillRec Set Direct_Id=@Direct_Id"
                Dim Sqlcom As SqlCommand = Nothing
                Sqlcom = New SqlCommand(sSql, _Mysqlcon)
                Sqlcom.Parameters.AddWithValue("@Direct_Id", V.null2string(TextEdit99.Text))
                Sqlcom.ExecuteNonQuery()
                sSql = "Insert into _Direct("
                sSql = sSql + "Direct_Id,Direct_Name,Direct_Note"
                sSql = sSql + ") values("
                sSql = sSql + "@Direct_Id,@Direct_Name,@Direct_Note"
                sSql = sSql + ");"
            ElseIf V_variable.add_edit_show = "EDIT" Then
                sSql = "Update _Direct Set "
                sSql = sSql + "Direct_Id=@Direct_Id,Direct_Name=@Direct_Name,Direct_Note=@Direct_Note"
                sSql = sSql + " Where Runrecno=@Runrecno"
            End If
            ' If the mode is neither "ADD" nor "EDIT", sSql stays empty, so ExecuteNonQuery throws
            ' and the Catch reports it.
            Dim Sqlcom2 As SqlCommand = Nothing
            Sqlcom2 = New SqlCommand(sSql, _Mysqlcon)
            Sqlcom2.Parameters.Clear()
            With Sqlcom2.Parameters
                .AddWithValue("@Direct_Id", V.null2string(TextEdit99.Text))
                .AddWithValue("@Direct_Name", V.null2string(TextEdit18.Text))
                .AddWithValue("@Direct_Note", V.null2string(MemoEdit1.Text))
            End With
            ' Only the UPDATE refers to @Runrecno, so the INSERT is given just the three field
            ' parameters.
            If V_variable.add_edit_show = "EDIT" Then
                Sqlcom2.Parameters.AddWithValue("@Runrecno", V_variable.P_Number)
            End If
            Sqlcom2.ExecuteNonQuery()
            If _Mysqlcon.State = ConnectionState.Open Then _Mysqlcon.Close()
            ' Only edits show a confirmation; an add closes the form without a message.
            If V_variable.add_edit_show = "EDIT" Then
                DevExpress.XtraEditors.XtraMessageBox.Show("แก้ไขรายการเรียบร้อยแล้ว", "Edit", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Me.Close()
        Catch ex As Exception
            ' On any error the connection is closed and the message shown, and the form stays open
            ' with its entries.
            If _Mysqlcon.State <> ConnectionState.Closed Then _Mysqlcon.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

   
End Class
