' Saves one equipment record from the form's controls into the Stock table and supports the form
' around that save: duplicate checks, the directorate lookup, the list of attached files and small
' settings files. The mode in V_variable.add_edit_show ("ADD" or "EDIT") selects insert or update,
' and V_variable.P_Number holds the Runrecno of the row being edited. The Stock_Id in TextEdit99
' links Stock, Stock_History and Stock_File: UpdateHistory copies rows by it, RefreshData lists
' attachments by it, and Savedata keeps it when switching from ADD to EDIT. Attachments are
' deleted from Stock_File and from the FTP server in one click.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FrmAdd_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Savedata(ByVal vari As String)

        V_variable.Saveform = True

        w.CreateWaitDialog("", "")

        ' A newly created SqlConnection is always Closed, so this block always runs and Savedata
        ' works on its own local connection, separate from the form-level _Mysqlcon used elsewhere
        ' in this class.
        Dim _Mysqlcon As New SqlConnection()
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection()
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        w.CloseWaitDialog()
        Dim cmdTxt As String = ""

        Try
            If V_variable.add_edit_show = "ADD" Then
                ' In ADD mode the Stock_Id comes from v.BillNo and is shown in TextEdit99, so the
                ' insert below and the attachment step both use it.
                TextEdit99.Text = v.BillNo("Stock_Id")

                ' With no Where clause this sets Stock_Id on every BillRec row to the value just
                ' taken.
                cmdTxt = "Update BillRec Set Stock_Id=@Stock_Id"
                Dim _SqlCmd As SqlCommand
                _SqlCmd = Nothing
                _SqlCmd = New SqlCommand(cmdTxt, _Mysqlcon)
                _SqlCmd.Parameters.AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                _SqlCmd.ExecuteNonQuery()

                ' The column list and the values list must stay in the same order. Parameters are
                ' matched by name, so the order of the AddWithValue calls below does not matter.
                cmdTxt = "Insert into Stock("
                cmdTxt += "Stock_Id,Stock_Kind,Stock_Regis,Stock_SerialNumber,Stock_methodName"
                cmdTxt += ",Stock_Status,Stock_pee,Stock_values"
                cmdTxt += ",Stock_Location_building,Stock_Location_class,Stock_Location_room"
                cmdTxt += ",Stock_operator_name,Stock_operator_position"
                cmdTxt += ",Stock_note"

                cmdTxt += ",GetOSFullName,GetOSVersion,getMacAddress,GetIPv4Address,GetTotalPhysicalMemory"
                cmdTxt += ",CpuNameAndSeed,Manufacturer,Model,VgaCard,GetFormatDate,GetDriveSerialNumber,GetHdd,GetMachineName,GetOSPlatform,IsOs64Bit"

                cmdTxt += ",DateRec,GetNote,GetStock_Regis"

                cmdTxt += ",SubDirect_Id,Computer_kind,User_1,datafrom"

                cmdTxt += ",IsNotHide,DateRecHistory"
                cmdTxt += ",Isexplorer"
                cmdTxt += ") values("

                cmdTxt += "@Stock_Id,@Stock_Kind,@Stock_Regis,@Stock_SerialNumber,@Stock_methodName"
                cmdTxt += ",@Stock_Status,@Stock_pee,@Stock_values"
                cmdTxt += ",@Stock_Location_building,@Stock_Location_class,@Stock_Location_room"
                cmdTxt += ",@Stock_operator_name,@Stock_operator_position"
                cmdTxt += ",@Stock_note"

                cmdTxt += ",@GetOSFullName,@GetOSVersion,@getMacAddress,@GetIPv4Address,@GetTotalPhysicalMemory"
                cmdTxt += ",@CpuNameAndSeed,@Manufacturer,@Model,@VgaCard,@GetFormatDate,@GetDriveSerialNumber,@GetHdd,@GetMachineName,@GetOSPlatform,@IsOs64Bit"

                cmdTxt += ",@DateRec,@GetNote,@GetStock_Regis"

                cmdTxt += ",@SubDirect_Id,@Computer_kind,@User_1,@datafrom"

                cmdTxt += ",@IsNotHide,@DateRecHistory"
                cmdTxt += ",@Isexplorer"

                cmdTxt += ");"
            ElseIf V_variable.add_edit_show = "EDIT" Then

                ' Runs before the Update so Stock_History receives the row as it was before this
                ' edit. If the copy throws, the Catch below handles it and the Update never runs.
                UpdateHistory()

                cmdTxt = "Update Stock Set "
                cmdTxt += "Stock_Id=@Stock_Id,Stock_Kind=@Stock_Kind,Stock_Regis=@Stock_Regis,Stock_SerialNumber=@Stock_SerialNumber,Stock_methodName=@Stock_methodName"
                cmdTxt += ",Stock_Status=@Stock_Status,Stock_pee=@Stock_pee,Stock_values=@Stock_values"
                cmdTxt += ",Stock_Location_building=@Stock_Location_building,Stock_Location_class=@Stock_Location_class,Stock_Location_room=@Stock_Location_room"
                cmdTxt += ",Stock_operator_name=@Stock_operator_name,Stock_operator_position=@Stock_operator_position"
                cmdTxt += ",Stock_note=@Stock_note"

                cmdTxt += ",GetOSFullName=@GetOSFullName,GetOSVersion=@GetOSVersion,getMacAddress=@getMacAddress,GetIPv4Address=@GetIPv4Address,GetTotalPhysicalMemory=@GetTotalPhysicalMemory"
                cmdTxt += ",CpuNameAndSeed=@CpuNameAndSeed,Manufacturer=@Manufacturer,Model=@Model,VgaCard=@VgaCard,GetFormatDate=@GetFormatDate,GetDriveSerialNumber=@GetDriveSerialNumber,GetHdd=@GetHdd,GetMachineName=@GetMachineName,GetOSPlatform=@GetOSPlatform,IsOs64Bit=@IsOs64Bit"

                cmdTxt += ",DateRec=@DateRec,GetNote=@GetNote,GetStock_Regis=@GetStock_Regis"

                cmdTxt += ",SubDirect_Id=@SubDirect_Id,Computer_kind=@Computer_kind,User_1=@User_1,datafrom=@datafrom"

                cmdTxt += ",IsNotHide=@IsNotHide,DateRecHistory=@DateRecHistory"
                cmdTxt += ",Isexplorer=@Isexplorer"
                ' Only the row whose Runrecno equals V_variable.P_Number is changed. @Runrecno is
                ' added only in EDIT mode, because the insert text does not use it.
                cmdTxt += " Where Runrecno=@Runrecno"

            End If

            Dim crCmd As SqlCommand
            crCmd = Nothing
            ' If the mode is neither ADD nor EDIT, cmdTxt is still empty and ExecuteNonQuery
            ' throws, which the Catch reports with a message box.
            crCmd = New SqlCommand(cmdTxt, _Mysqlcon)

            crCmd.Parameters.Clear()
            With crCmd.Parameters
                .AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                .AddWithValue("@Stock_Kind", v.null2string(ComboBoxEdit1.Text))
                .AddWithValue("@Stock_Regis", v.null2string(TextEdit18.Text))
                .AddWithValue("@Stock_SerialNumber", v.null2string(TextEdit1.Text))
                .AddWithValue("@Stock_methodName", v.null2string(ComboBoxEdit2.Text))
                .AddWithValue("@Stock_Status", v.null2string(ComboBoxEdit3.Text))
                .AddWithValue("@Stock_pee", v.null2string(TextEdit2.Text))
                ' The purchase value and GetTotalPhysicalMemory go through v.text2number, while
                ' every other text field goes through v.null2string.
                .AddWithValue("@Stock_values", v.text2number(TextEdit5.EditValue))

                .AddWithValue("@Stock_Location_building", v.null2string(TextEdit4.Text))
                .AddWithValue("@Stock_Location_class", v.null2string(TextEdit6.Text))
                .AddWithValue("@Stock_Location_room", v.null2string(TextEdit7.Text))

                .AddWithValue("@Stock_operator_name", v.null2string(TextEdit23.Text))
                .AddWithValue("@Stock_operator_position", v.null2string(TextEdit24.Text))

                .AddWithValue("@Stock_note", v.null2string(MemoEdit3.Text))

                .AddWithValue("@GetMachineName", v.null2string(TextEdit8.Text))
                .AddWithValue("@GetOSPlatform", v.null2string(TextEdit10.Text))
                .AddWithValue("@IsOs64Bit", v.null2string(TextEdit21.Text))
                ' The stored DateRec text is whatever get_DateFormat returns for the picked date
                ' with the "ddmmyyyy" pattern.
                .AddWithValue("@DateRec", get_DateFormat(DateEdit2.EditValue, "ddmmyyyy"))

                .AddWithValue("@GetOSFullName", v.null2string(TextEdit11.Text))
                .AddWithValue("@GetOSVersion", v.null2string(TextEdit12.Text))
                .AddWithValue("@getMacAddress", v.null2string(TextEdit13.Text))
                .AddWithValue("@GetIPv4Address", v.null2string(TextEdit22.Text))
                .AddWithValue("@GetTotalPhysicalMemory", v.text2number(TextEdit9.Text))
                .AddWithValue("@CpuNameAndSeed", v.null2string(TextEdit15.Text))
                .AddWithValue("@Manufacturer", v.null2string(TextEdit16.Text))
                .AddWithValue("@Model", v.null2string(TextEdit17.Text))
                .AddWithValue("@VgaCard", v.null2string(TextEdit19.Text))
                .AddWithValue("@GetFormatDate", v.null2string(TextEdit20.Text))
                .AddWithValue("@GetDriveSerialNumber", v.null2string(TextEdit14.Text))
                .AddWithValue("@GetHdd", v.null2string(MemoEdit1.Text))
                .AddWithValue("@GetNote", v.null2string(MemoEdit2.Text))
                .AddWithValue("@GetStock_Regis", v.null2string(TextEdit3.Text))

                ' EditValue holds SubDirect_Id because AddDirec sets it as the lookup's
                ' ValueMember.
                .AddWithValue("@SubDirect_Id", v.null2string(GridLookUpEdit1.EditValue))
                .AddWithValue("@Computer_kind", v.null2string(ComboBoxEdit4.Text))

                ' User_1 is the user name plus a space plus the current date and time, formatted
                ' by the current culture.
                .AddWithValue("@User_1", v.null2string(MainMenu.user.Text) & " " & Now)
                .AddWithValue("@datafrom", v.null2string(CheckedComboBoxEdit1.Text))

                'ใช้ในการซ่อนข้อมูล
                If RadioGroup1.SelectedIndex = 0 Then
                    ' Only the first radio option stores 1. Any other index, including -1 when
                    ' nothing is selected, stores 0.
                    .AddWithValue("@IsNotHide", 1)
                Else
                    .AddWithValue("@IsNotHide", 0)
                End If
                ' Two-digit day, month and year, then 24-hour hours and minutes, joined as
                ' dd-MM-yy HH:mm.
                .AddWithValue("@DateRecHistory", Now.ToString("dd-MM-yy HH:mm"))
                .AddWithValue("@Isexplorer", 1)

                If V_variable.add_edit_show = "EDIT" Then
                    .AddWithValue("@Runrecno", V_variable.P_Number)
                End If

            End With

            crCmd.ExecuteNonQuery()
            ' The connection is closed here, so the ADD branch below must reopen it before it
            ' looks up the new row.
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If

            If (V_variable.add_edit_show = "ADD") Then
                If XtraMessageBox.Show("บันทึกรายการเรียบร้อยแล้ว คุณต้องการแนบบไฟล์", "Add File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Switches to EDIT so the next save updates the row just inserted instead of
                    ' inserting another; EDIT finds the row by P_Number, its Runrecno.
                    V_variable.add_edit_show = "EDIT"
                    ' The largest Runrecno among the rows with this Stock_Id is taken as the key
                    ' of the row just inserted and becomes P_Number for EDIT mode.
                    Dim NewRow As New SqlCommand("Select Max(Runrecno) From Stock Where Stock_Id=@Stock_Id", _Mysqlcon)
                    NewRow.Parameters.AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                    _Mysqlcon.Open()
                    V_variable.P_Number = NewRow.ExecuteScalar()
                    _Mysqlcon.Close()

                    ' TextEdit99 is saved around Ini_get and restored after it, so the attach step
                    ' and the next EDIT save keep the Stock_Id just stored, whatever Ini_get sets.
                    Dim xTextEdit99 As String = TextEdit99.Text

                    Ini_get()

                    TextEdit99.Text = xTextEdit99

                    XtraTabControl1.SelectedTabPage = XtraTabPage2
                    ' The click handler is called directly with Nothing for sender and e, so that
                    ' handler must not depend on either argument.
                    PictureEdit7_Click(Nothing, Nothing)
                Else
                    ' Declining keeps the form open in ADD mode for another entry: fields are
                    ' reset, FrmChangShow is refreshed and focus returns to the registration box.
                    Call Ini_get()
                    FrmChangShow.RefreshData()
                    TextEdit18.Focus()
                End If


            ElseIf (V_variable.add_edit_show = "EDIT") Then
                XtraMessageBox.Show("แก้ไขรายการเรียบร้อยแล้ว", "Edit", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                ' Closing the form raises Closed, which saves the window size and position through
                ' SaveWindowsState.
                Me.Close()
            End If


        Catch ex As Exception
            ' Any failure in the Try, including a failing UpdateHistory, ends here. The connection
            ' is closed and only the message is shown, and the mode is left unchanged.
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit18_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEdit18.Validating

        ' Registration numbers shorter than 5 characters after v.null2string are not checked. For
        ' example, "1234" exits at once.
        If v.null2string(TextEdit18.Text).Length < 5 Then
            Exit Sub
        End If

        ' This uses the form-level _Mysqlcon and leaves it open afterwards. AddDirec later closes
        ' it before filling its adapter.
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection()
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        Dim strSQL As String
        If V_variable.add_edit_show = "ADD" Then
            strSQL = "Select Runrecno From Stock Where Stock_Regis=@Stock_Regis"
        Else
            ' In EDIT mode the row being edited is excluded, so a record does not count as a
            ' duplicate of itself.
            strSQL = "Select Runrecno From Stock Where Stock_Regis=@Stock_Regis And Runrecno<>@Runrecno"
        End If

        Dim _GradeAdpt As SqlDataAdapter = New SqlDataAdapter(strSQL, _Mysqlcon)
        _GradeAdpt.SelectCommand.Parameters.AddWithValue("@Stock_Regis", v.null2string(TextEdit18.Text))
        If V_variable.add_edit_show <> "ADD" Then
            _GradeAdpt.SelectCommand.Parameters.AddWithValue("@Runrecno", V_variable.P_Number)
        End If
        Dim _DtGrade As DataTable = New DataTable
        _GradeAdpt.Fill(_DtGrade)

        ' Only a warning is shown. e.Cancel is not set, so focus can still leave the box and the
        ' save can go ahead. Two other rows with this Stock_Regis give a count of 2 in the
        ' message.
        If _DtGrade.Rows.Count > 0 Then
            XtraMessageBox.Show("ระวัง พบรหัสครุภัณฑ์นี้มีอยู่ในระบบ จำนวน " & _DtGrade.Rows.Count & vbNewLine & " รายการ โปรดตรวจสอบ", "Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
        End If
    End Sub

    ''' <summary>
    ''' Clears only the machine-information and note fields: OS, network, hardware, drive and notes.
    ''' Identity, status and location fields are kept.
    ''' </summary>
    Sub Clearvalue()
        TextEdit8.Text = ""
        TextEdit10.Text = ""
        TextEdit21.Text = ""

        TextEdit11.Text = ""
        TextEdit12.Text = ""
        TextEdit13.Text = ""
        TextEdit22.Text = ""

        ' TextEdit9 is cleared through EditValue rather than Text. Savedata later reads its Text
        ' through v.text2number.
        TextEdit9.EditValue = ""

        TextEdit15.Text = ""
        TextEdit16.Text = ""
        TextEdit17.Text = ""
        TextEdit19.Text = ""
        TextEdit20.Text = ""
        TextEdit14.Text = ""
        MemoEdit1.Text = ""
        MemoEdit2.Text = ""
        TextEdit3.Text = ""
    End Sub
    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        ' The default button is No (Button2), so pressing Enter cancels. Only an explicit Yes
        ' clears the fields.
        If XtraMessageBox.Show("คุณต้อง Clear ค่าต่างๆ", "Clear", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        End If

        Call Clearvalue()
    End Sub
    Private Sub UpdateHistory()
        ' A separate connection keeps the history copy independent of Savedata's connection. It is
        ' closed in Finally even when the insert fails, while the exception still reaches
        ' Savedata.
        Dim _MysqlconHis As New SqlConnection()
        If _MysqlconHis.State = ConnectionState.Closed Then
            _MysqlconHis.ConnectionString = Nothing
            _MysqlconHis = New SqlConnection()
            _MysqlconHis.ConnectionString = M._MySqlConnectiongString
            _MysqlconHis.Open()
        End If

        ' Select * copies every Stock column by position, so Stock_History must have the same
        ' columns in the same order. Every row sharing this Stock_Id is copied, not only the row
        ' being edited.
        Dim cmdHis As String = "Insert Into Stock_History Select * From Stock Where Stock_Id=@Stock_Id"

        Dim crHistory As SqlCommand
        crHistory = Nothing
        crHistory = New SqlCommand(cmdHis, _MysqlconHis)
        crHistory.Parameters.AddWithValue("@Stock_Id", TextEdit99.Text)
        Try
            crHistory.ExecuteNonQuery()
        Finally
            If _MysqlconHis.State = ConnectionState.Open Then
                _MysqlconHis.Close()
            End If
        End Try
    End Sub

    Public Sub AddDirec()
        Dim _Strsql As String = ""
        _Strsql += "Select S.SubDirect_Name,S.SubDirect_Id,D.Direct_Id,D.Direct_Name "
        ' The label joins both names with the sub-directorate in braces: Direct_Name "A" with
        ' SubDirect_Name "B" gives "A {B}". In SQL Server a NULL in either name makes the whole
        ' label NULL.
        _Strsql += ",(D.Direct_Name + ' {' +  S.SubDirect_Name ) + '}' As DirectAndSub"
        _Strsql += " From _SubDirect As S,_Direct As D"
        _Strsql += " Where S.Direct_Id=D.Direct_Id"

        If V_variable.add_edit_show = "ADD" Then
            ' In ADD mode, unless _Drsit("u_10") is "1", the list is limited to the directorate in
            ' MainMenu.Direct_Id. In EDIT mode every sub-directorate is listed.
            If v.null2string(_Drsit("u_10")) <> "1" Then
                _Strsql += " And D.Direct_Id=@Direct_Id"
            End If
        End If
        _Strsql += " Order By D.Direct_Name,S.SubDirect_Name"


        Dim _GradeAdpt As SqlDataAdapter = New SqlDataAdapter(_Strsql, _Mysqlcon)
        _GradeAdpt.SelectCommand.Parameters.AddWithValue("@Direct_Id", MainMenu.Direct_Id.Text)
        ' SqlDataAdapter.Fill opens a closed connection itself and closes it again, so the
        ' form-level connection ends up closed after the fill.
        _Mysqlcon.Close()

        Dim _DtGrade As DataTable = New DataTable
        _DtGrade.Clear()

        _GradeAdpt.Fill(_DtGrade)

        ' When the query returns no rows, the lookup keeps whatever data source and settings it
        ' already had.
        If _DtGrade.Rows.Count > 0 Then
            GridLookUpEdit1.Properties.DataSource = _DtGrade
            GridLookUpEdit1.Properties.DisplayMember = "DirectAndSub"
            GridLookUpEdit1.Properties.ValueMember = "SubDirect_Id"
            GridLookUpEdit1.Properties.PopupFormSize = New System.Drawing.Size(GridLookUpEdit1.Width + 200, 350)
            GridLookUpEdit1.Properties.PopupSizeable = True
            GridLookUpEdit1.Properties.AllowMouseWheel = True

            GridView1.ClearGrouping()
            GridView1.ClearSorting()

            GridView1.Columns(1).OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
            ' The grouping change is made between BeginSort and EndSort, so the view regroups by
            ' Direct_Name once instead of for each change.
            GridView1.BeginSort()
            Try
                GridView1.Columns("Direct_Name").GroupIndex = 0
            Finally
                GridView1.EndSort()
            End Try
            GridLookUpEdit1.Properties.AllowMouseWheel = True
        Else
        End If
    End Sub

    Private Sub GridLookUpEdit1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridLookUpEdit1.Validating
        ' This runs only for users whose _Drsit("u_10") is not "1". Picking a sub-directorate of
        ' another directorate is undone by restoring Old_did.
        If v.null2string(_Drsit("u_10")) <> "1" Then
            Dim row As DataRowView = CType(GridLookUpEdit1.GetSelectedDataRow(), DataRowView)
            ' With no selected data row there is nothing to compare, so the choice is accepted.
            If IsNothing(row) Then
                Exit Sub
            End If
            Dim current As DataRow = row.Row
            If IsNothing(current) Then
                Exit Sub
            End If

            If v.null2string(current("Direct_Id")) <> v.null2string(MainMenu.Direct_Id.Text) Then
                XtraMessageBox.Show("ไม่พบสิทธิ์บันทึกข้ามกองได้", "สิทธิ์", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' e.Cancel is not set. The value is restored and focus may still move on.
                GridLookUpEdit1.EditValue = Old_did
            End If
        End If
    End Sub


    Private Sub PictureEdit4_Click(sender As Object, e As EventArgs) Handles PictureEdit4.Click
        ' The current choice is kept because AddDirec rebinds the lookup's data source. It is set
        ' back afterwards so the new list shows the same selection.
        Dim Curren_value As String = GridLookUpEdit1.EditValue
        ' Setting the default form instance to Nothing makes the next access create a fresh
        ' FrmAddEditSubDirect, opened to add; the item form's own mode is restored afterwards.
        Dim Mode_Save As String = add_edit_show
        add_edit_show = "ADD"
        FrmAddEditSubDirect = Nothing
        FrmAddEditSubDirect.ShowDialog()
        FrmAddEditSubDirect = Nothing
        add_edit_show = Mode_Save

        ' Reloads the list so an entry added in the dialog can be picked at once.
        AddDirec()
        GridLookUpEdit1.EditValue = Curren_value

    End Sub

    Private Sub PictureEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit4.EditValueChanged

    End Sub

    Private Sub ComboBoxEdit4_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ComboBoxEdit4.Validating
        ' The rule applies only when the kind is "Computer" in any letter case. In that case an
        ' empty ComboBoxEdit4 cancels validation and keeps focus there. For other kinds e.Cancel
        ' is left as it was.
        If v.null2string(ComboBoxEdit1.Text).ToUpper = "Computer".ToUpper Then
            If v.null2string(ComboBoxEdit4.EditValue).Length = 0 Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub TextEdit7_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEdit7.Validating
        ' Leaving the room box writes the three location fields to a file.
        SaveLocation()
    End Sub
    Sub SaveLocation()
        Dim stControl As String = ""
        ' Each line is a field value, then "#", then a Thai label for building, floor or room. For
        ' example, building B1 gives the first line "B1#" plus the building label.
        stControl += TextEdit4.Text & "#อาคาร" & vbNewLine
        stControl += TextEdit6.Text & "#ชั้น" & vbNewLine
        stControl += TextEdit7.Text & "#ห้อง" & vbNewLine

        ' The relative path resolves against the current working directory, and False overwrites
        ' the file rather than appending to it.
        My.Computer.FileSystem.WriteAllText("Location.txt", stControl, False)
    End Sub
    Private Sub FrmAdd_Edit_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        SaveWindowsState()
    End Sub

    Sub SaveWindowsState()
        Dim stControl As String = ""
        ' WindowState is stored as its integer value: 0 for Normal, 1 for Minimized and 2 for
        ' Maximized.
        Dim WindowsState As Integer = Me.WindowState
        stControl += WindowsState & "#WindowsState" & vbNewLine

        Dim myTas As Size = New Size()
        myTas = Me.Size
        Dim WindowsWidth As Integer = myTas.Width
        Dim WindowsHeight As Integer = myTas.Height
        ' Each setting is written as value#name on its own line, in the order WindowsState, Width,
        ' Height, top, Left.
        stControl += WindowsWidth & "#Width" & vbNewLine
        stControl += WindowsHeight & "#Height" & vbNewLine

        Dim Windowtop As Integer = Me.Top
        Dim WindowLeft As Integer = Me.Left
        stControl += Windowtop & "#top" & vbNewLine
        stControl += WindowLeft & "#Left" & vbNewLine

        ' Overwrites WindowsState.txt in the current working directory on every close.
        My.Computer.FileSystem.WriteAllText("WindowsState.txt", stControl, False)
    End Sub
    Public Sub defineGrid()
        ' A 65-pixel indicator column leaves room for the row numbers drawn by
        ' GridView2_CustomDrawRowIndicator.
        SetIndicator(65, False)
        GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView2.FocusRectStyle = Windows.Forms.DrawItemState.Selected

        GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView3.FocusRectStyle = Windows.Forms.DrawItemState.Selected
    End Sub
    Private Sub SetIndicator(ByVal val As Integer, ByVal icon As Boolean)
        ' Both views are invalidated and then given the same indicator width. The icon argument is
        ' not read.
        GridView2.Invalidate()
        GridView2.IndicatorWidth = val

        GridView3.Invalidate()
        GridView3.IndicatorWidth = val

    End Sub
    Private Sub GridView2_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView2.CustomDrawRowIndicator
        ' Negative handles, such as header and group rows, show the Thai caption for sequence
        ' instead of a number.
        If e.RowHandle < 0 Then
            e.Info.DisplayText = "ลำดับ"
        Else
            ' Row handles start at 0, so the shown number is handle plus 1 with thousands
            ' separators: handle 1233 shows "1,234". The value is never 0, so the "#,###" format
            ' never gives an empty string.
            e.Info.DisplayText = (((e.RowHandle + 1).ToString("#,###")) & "")
        End If
    End Sub

    Private Sub GridView2_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView2.RowCellStyle
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If e.RowHandle = view.FocusedRowHandle Then
            ' The focused-row appearance is copied first and then the colours are overridden, so
            ' the focused row shows red with yellow text while each column keeps its own
            ' horizontal alignment.
            e.Appearance.Assign(view.GetViewInfo().PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow
        End If
    End Sub

    Sub RefreshData()
        w.CreateWaitDialog("", "")

        Dim as400Conn As SqlConnection
        Dim _Condition As String = ""
        Dim Cmdtxt As String = ""

        Try
            as400Conn = New SqlConnection
            as400Conn.ConnectionString = M._MySqlConnectiongString
            Try
                ' When the connection cannot open, the wait dialog is closed and the method
                ' returns after a message, leaving the grid unchanged.
                as400Conn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try

            Cmdtxt = "Select * From Stock_File"
            ' "1=1" lets _Condition append further And clauses. Here _Condition is empty, so only
            ' the Stock_Id filter applies.
            Cmdtxt &= " Where 1=1 And Stock_Id=@Stock_Id"

            Cmdtxt += _Condition

            Cmdtxt &= " Order by Runrecno"

            Dim da As SqlDataAdapter = New SqlDataAdapter(Cmdtxt, as400Conn)
            ' Attachments are matched by the Stock_Id shown in TextEdit99, the same key Savedata
            ' writes and keeps after an ADD.
            da.SelectCommand.Parameters.AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
            Dim dt As DataTable = New DataTable

            da.Fill(dt)

            as400Conn.Close()

            ' The table is bound after the connection is closed. A DataTable does not need the
            ' connection once it is filled.
            GridControl2.DataSource = dt

            GridView1.SetMasterRowExpanded(0, True)

            GridControl2.Focus()

            w.CloseWaitDialog()

        Catch ex As Exception
            If as400Conn IsNot Nothing AndAlso as400Conn.State = ConnectionState.Open Then
                as400Conn.Close()
            End If
            w.CloseWaitDialog()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridView2_Click(sender As Object, e As EventArgs) Handles GridView2.Click

    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs) Handles GridView2.DoubleClick
        ' Returns early on an empty grid, a missing focused row or an empty file name, so only a
        ' real attachment opens the viewer.
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If

        Dim cRow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        If IsNothing(cRow) Then
            Exit Sub
        End If

        Dim filename As String = cRow("Stock_Filename")
        If filename.Length = 0 Then
            Exit Sub
        End If

        XtraFrmBrower = Nothing
        ' The file name is appended to My.Settings.FileServer with no separator, so the setting
        ' must already end with one.
        Dim targetfile As String = My.Settings.FileServer & filename
        ' Setting the default instance to Nothing first makes this access create a fresh
        ' XtraFrmBrower, which receives the path before it is shown.
        XtraFrmBrower.TextEdit2.Text = targetfile

        XtraFrmBrower.ShowDialog()
        XtraFrmBrower = Nothing
    End Sub

    Private Sub PictureEdit5_Click(sender As Object, e As EventArgs) Handles PictureEdit5.Click

        If GridView2.RowCount = 0 Then
            Exit Sub
        End If

        Dim cRow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        If IsNothing(cRow) Then
            Exit Sub
        End If

        ' The confirmation shows the file name and defaults to No (Button2), so pressing Enter
        ' keeps the file.
        If XtraMessageBox.Show("โปรดยืนยันการลบไฟล์ " & cRow("Stock_Filename"), "Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        End If

        Dim _MysqlconHis As New SqlConnection()
        If _MysqlconHis.State = ConnectionState.Closed Then
            _MysqlconHis.ConnectionString = Nothing
            _MysqlconHis = New SqlConnection()
            _MysqlconHis.ConnectionString = M._MySqlConnectiongString
            _MysqlconHis.Open()
        End If

        Dim cmdHis As String = ""
        ' The database row is deleted first, then the file on the FTP server, and only then the
        ' grid row, so the grid keeps the entry if the SQL delete throws.
        cmdHis = "Delete Stock_File Where Runrecno=@Runrecno"
        Dim crHistory As SqlCommand = Nothing
        crHistory = New SqlCommand(cmdHis, _MysqlconHis)
        crHistory.Parameters.AddWithValue("@Runrecno", cRow("Runrecno"))
        crHistory.ExecuteNonQuery()

        ' The FTP path comes from MainMenu.Ipftp and the credentials from My.Settings.
        WebDeleteFile(cRow("Stock_Filename"), MainMenu.Ipftp.Text, My.Settings.FtpUser, My.Settings.FtpPassword)
        GridView2.DeleteRow(GridView2.FocusedRowHandle)

        If _MysqlconHis.State = ConnectionState.Open Then
            _MysqlconHis.Close()
        End If
    End Sub

    Function WebDeleteFile(ByVal _FileNameDestination As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String) As Boolean
        On Error GoTo L0
        ' _UploadPath is trimmed and joined to the file name with "/". A trailing slash in
        ' _UploadPath would give a double slash in the request.
        Dim ftp As Net.FtpWebRequest = Net.FtpWebRequest.Create(_UploadPath.Trim() & "/" & _FileNameDestination)
        ftp.Credentials = New Net.NetworkCredential(_FTPUser, _FTPPass)
        ftp.Method = Net.WebRequestMethods.Ftp.DeleteFile
        ' Sending DELETE and closing the response frees the connection. Any error on the way, such
        ' as a bad URI, failed login or missing file, jumps to L0, so the function returns True
        ' only when the server accepted the delete.
        ftp.GetResponse().Close()
        ftp = Nothing
        Return True
L0:
        ftp = Nothing
        Return False
    End Function
End Class
