' Handles the attachment and history parts of the stock record form: it picks a local file,
' uploads it by FTP under a generated name, stores that name with a description in Stock_File,
' saves description edits from the grid, and loads Stock_History rows into a grid. Attaching needs
' two clicks in order: PictureEdit7 fills the path and extension boxes, then PictureEdit6 uploads
' and inserts. AddFileOnweb passes the generated remote name back through the shared field
' CreatFile, which the insert reads and then clears. Tab changes, F5 and CheckSit decide whether
' SimpleButton1 and the layout stay enabled.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports System.Net
Partial Public Class FrmAdd_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PictureEdit7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureEdit7.Click
        ' A stock id shorter than 4 characters counts as a record that has not been saved yet, so
        ' no file can be attached to it.
        If v.null2string(TextEdit99.Text).Length < 4 Then
            XtraMessageBox.Show("ไม่สามารถ Add File ได้ เพราะคุณยังไม่ได้บันทึกรายการนี้", "Add File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Using opf As New OpenFileDialog
                opf.Filter = "* files (*.jpg;*.pdf)|*.jpg;*.pdf|All files (*.*)|*.*"
                opf.FilterIndex = 1
                opf.InitialDirectory = "C:\"
                opf.Title = "Open File"
                ' Typed names are accepted without an existence check, so a missing file only
                ' fails later in UploadP's ReadAllBytes, and the Catch in PictureEdit6_Click
                ' reports it.
                opf.CheckFileExists = False
                Dim dRusult As DialogResult = opf.ShowDialog()
                Dim filePath As String = ""
                If (dRusult = Windows.Forms.DialogResult.OK) Then
                    Try
                        filePath = opf.FileName
                        TextEdit26.Text = filePath
                        ' The extension keeps its leading dot, so "scan.pdf" gives ".pdf", which
                        ' AddFileOnweb appends to the remote name.
                        TextEdit27.Text = Path.GetExtension(TextEdit26.Text)
                    Catch ex As Exception
                        MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
                    Finally
                    End Try

                End If
            End Using
        End If
    End Sub

    Private Sub PictureEdit6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureEdit6.Click

        ' The path and the description must each have at least 5 characters before any upload
        ' starts.
        If v.null2string(TextEdit26.Text).Length < 5 Then
            XtraMessageBox.Show("โปรดตรวจสอบชื่อไฟล์แนบบ", "ไฟล์แนบ", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf v.null2string(TextEdit28.Text).Length < 5 Then
            XtraMessageBox.Show("โปรดใส่คำอธิบายไฟล์", "ไฟล์แนบ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextEdit28.Focus()
        Else
            w.CreateWaitDialog()
            ' The upload runs before the database insert, so a failed transfer exits here and
            ' writes no Stock_File row.
            Try
                Call AddFileOnweb(TextEdit26, TextEdit27.Text)
            Catch ex As Exception
                w.CloseWaitDialog()
                XtraMessageBox.Show(ex.Message, "แนบไฟล์", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            Dim P As String = ""
            ' CreatFile holds the remote name that AddFileOnweb just built, and the row is
            ' inserted only when it is longer than 5 characters.
            If CreatFile.Length > 5 Then
                Dim MySQLConn = New SqlConnection
                If MySQLConn.State = ConnectionState.Closed Then
                    MySQLConn.ConnectionString = Nothing
                    MySQLConn = New SqlConnection
                    MySQLConn.ConnectionString = M._MySqlConnectiongString
                    MySQLConn.Open()
                End If

                Dim Sql = ""
                Dim Cmd As SqlCommand
                Sql = "Insert Into Stock_File(Stock_Id,Stock_Filename,Stock_Descrip)"
                Sql += " values(@Stock_Id,@Stock_Filename,@Stock_Descrip);"
                Cmd = Nothing
                Cmd = New SqlCommand(Sql, MySQLConn)
                With Cmd.Parameters
                    .Clear()
                    .AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                    .AddWithValue("@Stock_Filename", CreatFile)
                    .AddWithValue("@Stock_Descrip", v.null2string(TextEdit28.Text))
                End With
                ' The Finally block disposes the command and the local connection on success and
                ' also on the early Exit Sub.
                Try
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception
                    w.CloseWaitDialog()
                    XtraMessageBox.Show(ex.Message, "แนบไฟล์", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Finally
                    Cmd.Dispose()
                    MySQLConn.Close()
                    MySQLConn.Dispose()
                End Try
                CreatFile = ""
            End If

            ' _Mysqlcon is the form's shared connection, separate from the local one used for the
            ' insert.
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If
            w.CloseWaitDialog()
            XtraMessageBox.Show("แนบไฟล์รายการเรียบร้อยแล้ว", "แนบไฟล์", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Clearing the path and extension makes the next PictureEdit6 click fail the length
            ' check, so the same file is not uploaded twice.
            TextEdit26.Text = ""
            TextEdit27.Text = ""
            RefreshData()

        End If

    End Sub
    ''' <summary>
    ''' Builds the remote name from the stock id, an underscore, and a time stamp whose format
    ''' string starts with its own underscore. The stamp uses day, month, two-digit year, 12-hour
    ''' hour, minute and second, and the extension comes from TextEdit27. For example, id "A100" and
    ''' ".jpg" give "A100__" followed by twelve digits and then ".jpg".
    ''' </summary>
    Sub AddFileOnweb(ByVal TextEdit As Object, ByVal NamePictuer As String)

        If v.null2string(TextEdit.Text).Length > 0 Then
            CreatFile = TextEdit99.Text & "_" & Date.Now.ToString("_ddMMyyhhmmss") & TextEdit27.Text

            ' The destination is Ipftp text joined directly to the name, so that text must already
            ' end with a separator for the file to land inside the folder.
            UploadP(MainMenu.Ipftp.Text, CreatFile, v.null2string(TextEdit.Text))
            Dim Path As String = ""
        End If
    End Sub
    ''' <summary>
    ''' Reads the whole source file into memory and writes it to the FTP request stream with the
    ''' configured credentials. Any failure propagates to the caller.
    ''' </summary>
    Sub UploadP(ByVal iPaddress As String, ByVal FileNameDestination As String, ByVal FileNameSource As String)
        ' WebRequest.Create returns an FtpWebRequest only for ftp URIs, and the implicit cast
        ' needs that scheme.
        Dim M As FtpWebRequest = WebRequest.Create(iPaddress & FileNameDestination)
        M.Credentials = New NetworkCredential(My.Settings.FtpUser, My.Settings.FtpPassword)
        M.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        Dim bFile() As Byte = System.IO.File.ReadAllBytes(FileNameSource)
        Using mStream As System.IO.Stream = M.GetRequestStream()
            mStream.Write(bFile, 0, bFile.Length)
        End Using
        ' Getting the response completes the upload, and a server refusal surfaces here as an
        ' exception.
        M.GetResponse().Close()
    End Sub

    Private Sub PictureEdit6_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit6.EditValueChanged

    End Sub
    ''' <summary>
    ''' Writes a changed description straight back to Stock_File, keyed by the row's Runrecno, with
    ''' single quotes doubled.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        Dim ColumnName As String = e.Column.FieldName.ToUpper


        ' Both sides are upper-cased, so the field name's letter case does not matter.
        If ColumnName = "Stock_Descrip".ToUpper Then
            Dim _Dr As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
            OpenConnection()
            v.IsActionData("Update Stock_File Set Stock_Descrip='" & v.null2string(_Dr.Item("Stock_Descrip")).Replace("'", "''") & "' Where Runrecno=" & _Dr.Item("Runrecno"), False)
            CloseConnection()
        End If


    End Sub
    ''' <summary>
    ''' On the second tab SimpleButton1 is disabled, and returning to the first tab restores the
    ''' state kept in Old_button.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        Select Case e.Page.Name
            Case "XtraTabPage1"
                SimpleButton1.Enabled = Old_button
            Case "XtraTabPage2"
                SimpleButton1.Enabled = False
        End Select
    End Sub


    Private Sub PictureEdit8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit8.Click
        Dim ck As String = XtraInputBox.Show("ใส่รหัสผ่านเพื่อเปิดการแก้ไข คำอธิบาย", "Password", "").ToString 'InputBox
        ' Only an exact match with the stored edit password makes GridColumn27 editable, and a
        ' wrong entry leaves the column unchanged.
        If My.Settings.EditPassword = ck Then
            MessageBox.Show("ระบบเปิดเรียบร้อยแล้ว")
            GridColumn27.OptionsColumn.AllowEdit = True
            Exit Sub
        Else
            XtraMessageBox.Show("รหัสไม่ถูกต้อง")
        End If
    End Sub

    ''' <summary>
    ''' F5 starts a new record only while SimpleButton1 is enabled and after the user confirms. It
    ''' clears the stock id, so attaching is refused until the record is saved.
    ''' </summary>
    Private Sub FrmAdd_Edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                If SimpleButton1.Enabled = False Then
                    Exit Sub
                End If
                If System.Windows.Forms.MessageBox.Show("คุณต้องการเพิ่มรายการใหม่", "เพิ่มรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                add_edit_show = "ADD"
                Call Ini_get()
                TextEdit99.Text = ""
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                RefreshData()
                ComboBoxEdit1.Focus()
        End Select
    End Sub

    Private Sub PictureEdit3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit3.EditValueChanged

    End Sub
    ''' <summary>
    ''' Unless _Drsit's u_10 is "1", the record is made read-only when the selected lookup row's
    ''' Direct_Id differs from MainMenu's. With no selection nothing changes, and nothing here
    ''' re-enables the controls.
    ''' </summary>
    Sub CheckSit()
        If v.null2string(_Drsit.Item("u_10")) <> "1" Then
            Dim Rowview As DataRowView
            Dim Datarow As DataRow
            Rowview = GridLookUpEdit1.GetSelectedDataRow()
            If IsNothing(Rowview) = True Then
                Exit Sub
            End If
            Datarow = Rowview.Row
            If IsNothing(Datarow) = True Then
                Exit Sub
            End If
            If v.null2string(Datarow.Item("Direct_Id")) <> v.null2string(MainMenu.Direct_Id.Text) Then
                SimpleButton1.Enabled = False
                LayoutControlItem48.Enabled = False
                LayoutControlItem40.Enabled = False
                LayoutControl1.Enabled = False
            End If
        End If

    End Sub

    Private Sub GridView3_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView3.CustomDrawRowIndicator
        ' Negative handles are non-data rows and get the column caption, while data rows show
        ' 1-based numbers with grouping, so handle 1233 shows "1,234".
        If (e.RowHandle < 0) Then
            e.Info.DisplayText = "ลำดับ"
        Else
            e.Info.DisplayText = (e.RowHandle + 1).ToString("#,###")
        End If

    End Sub

    Private Sub GridView3_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView3.RowCellStyle
        Dim View As GridView = CType(sender, GridView)
        ' The focused row copies the focused-row appearance but keeps each column's alignment,
        ' then shows red background with yellow text.
        If e.RowHandle = View.FocusedRowHandle Then
            e.Appearance.Assign(View.GetViewInfo.PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Loads this stock id's history joined through _SubDirect to _Direct, ordered by the four
    ''' listed columns. It reopens the shared connection only when it is closed, and it closes the
    ''' connection after the fill and on error.
    ''' </summary>
    Sub RefreshData_1()
        w.CreateWaitDialog()
        Dim Sql As String = "", Sqlstr As String = ""
        Try

            If _Mysqlcon.State = ConnectionState.Closed Then
                _Mysqlcon = New SqlConnection
                _Mysqlcon.ConnectionString = M._MySqlConnectiongString
                _Mysqlcon.Open()
            End If

            ' The history table's Runrecno is added explicitly beside the joined columns.
            Sql = "Select *,S.Runrecno As Runrecno "
            Sql += "From Stock_History As S,_SubDirect As Sd,_Direct As D"
            Sql += " Where S.SubDirect_Id=Sd.SubDirect_Id And Sd.Direct_Id=D.Direct_Id"
            Sql += " And Stock_Id=@Stock_Id"
            Sql += Sqlstr
            Sql += " Order by S.Stock_pee,S.DataFrom,S.Stock_Kind,S.Computer_kind"

            Dim _Da As New SqlDataAdapter(Sql, _Mysqlcon)
            _Da.SelectCommand.Parameters.AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
            Dim _Dt As New DataTable
            _Da.Fill(_Dt)
            _Mysqlcon.Close()
            GridControl1.DataSource = _Dt
            ' Expands the detail of the first row after binding.
            GridView3.SetMasterRowExpanded(0, True)
            w.CloseWaitDialog()
        Catch ex As Exception
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If
            w.CloseWaitDialog()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens FrmShow_History modally with P_Number set to the row's _Runrecno. It restores the
    ''' previous P_Number afterwards, so the value in use before the click survives.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView3.RowCount = 0 Then Exit Sub
        Dim _Dr As DataRow = GridView3.GetDataRow(GridView3.FocusedRowHandle)
        Dim P_Save As Long = P_Number
        P_Number = _Dr.Item("_Runrecno")
        Dim ff As New System.Windows.Forms.Form
        ff = FrmShow_History
        ff.ShowDialog()
        ff = Nothing
        P_Number = P_Save
    End Sub

End Class
