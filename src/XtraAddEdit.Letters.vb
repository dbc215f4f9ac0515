' Produces an order document and optionally records it. A click on either print button reads one
' order row and writes it, together with on-screen fields, into row 2 of an Excel worksheet
' through late-bound COM. It then starts a follow-up file and, when the user answered Yes, inserts
' an operator transaction, stamps the order's approval fields and inserts or updates the
' operator's contact record on one open connection. After closing that connection it reloads the
' transaction grid and, for a new operator, the autocomplete lists, each with its own connection.
' Other handlers fill contact fields from a typed operator name, open the focused row's file, and
' number the grid rows.
#Region "imports"
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
#End Region

Partial Public Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared by SimpleButton2 and SimpleButton3; the sender's name later picks which file is
    ''' started and which action label is stored. Yes exports and saves, No only exports, and Cancel
    ''' returns before anything happens.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click, SimpleButton2.Click
        Dim ans As Boolean = False
        Select Case DevExpress.XtraEditors.XtraMessageBox.Show("คุณต้องการบันทึกรายการทำงานลงในระบบ", "บันทึกข้อมูล", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)
            Case Windows.Forms.DialogResult.Yes
                ans = True
            Case Windows.Forms.DialogResult.No
                ans = False
            Case Windows.Forms.DialogResult.Cancel
                Return
        End Select
        Dim MySqlConn As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim sqlquery As String
        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        Dim cmd As MySqlCommand
        Dim ChkAddAutoCompleteStringCollection As Boolean
        Try
            Me.Cursor = Cursors.WaitCursor
            w.CreateWaitDialog("", "")
            MySqlConn = New MySqlConnection
            MySqlConn.ConnectionString = M._MySqlConnectiongString
            Try
                MySqlConn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try
            ' The order is looked up by the auto_no in TextEdit99 plus the voption text appended
            ' as is. With no row the sub leaves early, and the Finally block still closes the wait
            ' dialog and restores the cursor.
            sqlquery = ""
            sqlquery = "Select * From tb10_nsw_lite_order"
            sqlquery = sqlquery & " Where auto_no=" & v.text2number(TextEdit99.Text)
            sqlquery = sqlquery & voption
            da = New MySqlDataAdapter(sqlquery, MySqlConn)
            dt = New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                Exit Sub
            End If


            ' Every running Excel and Word process is killed first, whoever started it, so no
            ' other instance has the workbook open when it is opened and saved below.
            CloseExcel()
            CloseMsword()

            Dim oApp As Object
            Dim oBook As Object
            Dim oSheet As Object

            ' Late binding through CreateObject keeps all Excel calls on Object variables. The
            ' workbook path and sheet come from v.ReadTxtFile on SetupExcelName.txt with indexes 1
            ' and 2.
            oApp = CreateObject("Excel.Application")

            oBook = oApp.Workbooks.Open(v.ReadTxtFile("SetupExcelName.txt", 1))
            oSheet = oBook.Worksheets(v.ReadTxtFile("SetupExcelName.txt", 2))
            oApp.Visible = False

            ' Row 2 is filled across columns 2 to 18, mixing database fields with form fields. For
            ' example, column 2 gets trader_name, column 3 gets TextEdit21, and column 18 gets
            ' TextEdit13. Any template bound to this sheet depends on these exact column
            ' positions.
            With dt.Rows(0)
                oSheet.cells(2, 2) = v.null2string(.Item("trader_name"))
                oSheet.cells(2, 3) = v.null2string(TextEdit21.Text)
                oSheet.cells(2, 4) = v.null2string(.Item("order_refer"))
                ' A date cell is written only when the stored value parses as a date; otherwise it
                ' is left empty. The "d MMMM yyyy" pattern takes its month names from the current
                ' culture.
                If IsDate(.Item("order_inputdatetine").ToString) Then
                    Dim n As Date = .Item("order_inputdatetine").ToString
                    oSheet.cells(2, 5) = n.ToString("d MMMM yyyy")
                Else
                    oSheet.cells(2, 5) = ""
                End If
                oSheet.cells(2, 6) = v.null2string(.Item("order_invoice"))
                If IsDate(.Item("order_invoice_date").ToString) Then
                    Dim n As Date = .Item("order_invoice_date").ToString
                    oSheet.cells(2, 7) = n.ToString("d MMMM yyyy")
                Else
                    oSheet.cells(2, 7) = ""
                End If
                oSheet.cells(2, 8) = v.null2string(.Item("order_detial"))
                oSheet.cells(2, 9) = v.null2string(.Item("order_detail_no"))
                oSheet.cells(2, 10) = v.null2string(.Item("order_tis"))
                oSheet.cells(2, 11) = v.null2string(MemoEdit1.Text)
                oSheet.cells(2, 12) = v.null2string(TextEdit4.Text)
                oSheet.cells(2, 13) = v.null2string(TextEdit6.Text)
                oSheet.cells(2, 14) = v.null2string(TextEdit8.Text)
                oSheet.cells(2, 15) = v.null2string(TextEdit1.Text)
                oSheet.cells(2, 16) = v.null2string(TextEdit11.Text)
                oSheet.cells(2, 17) = v.null2string(TextEdit12.Text)
                oSheet.cells(2, 18) = v.null2string(TextEdit13.Text)
            End With

            ' The workbook is saved and Excel is quit before the COM references are released from
            ' sheet to application. The second kill pass ends any Excel process that is still
            ' running.
            oBook.save()
            oBook.close()
            oApp.quit()
            releaseObject(oSheet)
            releaseObject(oBook)
            releaseObject(oApp)


            CloseExcel()
            CloseMsword()


            ' The names are compared in upper case. The launch target is index 3 for SimpleButton2
            ' and index 4 for SimpleButton3, and any other sender starts nothing.
            Dim name As String = sender.name.ToString.ToUpper
            If name = "SimpleButton2".ToUpper Then
                System.Diagnostics.Process.Start(v.ReadTxtFile("SetupExcelName.txt", 3))
            ElseIf name = "SimpleButton3".ToUpper Then
                System.Diagnostics.Process.Start(v.ReadTxtFile("SetupExcelName.txt", 4))
            End If


            If ans = True Then

                sqlquery = ""

                ' The placeholders are positional and the parameters carry empty names, so the
                ' order of the AddWithValue calls must match the 15-column list exactly. That is
                ' 11 columns up to action and 4 more after it.
                sqlquery = sqlquery & "insert into tb10_nsw_lite_order_tran_operator("
                sqlquery = sqlquery & "date_rec,order_refer,name,sub_did,sub_did_number,group_number,group_tel,mobilephone,fax,note,action"
                sqlquery = sqlquery & ",order_allow_date,allower_name,user_login,order_nut_date"
                sqlquery = sqlquery & ")"
                sqlquery = sqlquery & " Values("
                sqlquery = sqlquery & "?,?,?,?,?,?,?,?,?,?,?"
                sqlquery = sqlquery & ",?,?,?,?"
                sqlquery = sqlquery & ");"

                cmd = Nothing
                cmd = New MySqlCommand(sqlquery, MySqlConn)
                cmd.Parameters.Clear()
                With cmd.Parameters
                    .AddWithValue("", v.get_date(DateEdit3.EditValue, TimeEdit1.Text))
                    ' order_refer is taken from TextEdit13 here, while the order update below
                    ' matches on TextEdit9.
                    .AddWithValue("", v.null2string(TextEdit13.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit1.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit4.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit6.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit8.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit11.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit12.Text.ToString))
                    .AddWithValue("", v.null2string(TextEdit14.Text.ToString))
                    .AddWithValue("", v.null2string(MemoEdit4.Text.ToString))
                    ' The action column stores one of two fixed labels, depending on which button
                    ' was clicked.
                    If sender.name.ToString.ToUpper = "SimpleButton2".ToUpper Then
                        .AddWithValue("", "แบบที่ 1")
                    Else
                        .AddWithValue("", "แบบที่ 2")
                    End If
                    .AddWithValue("", v.get_date(DateEdit6.EditValue))
                    .AddWithValue("", v.null2string(TextEdit20.Text))
                    ' user_login stores the logged-in user's name followed by a "dd/MM/yy HH:mm"
                    ' timestamp.
                    .AddWithValue("", v.null2string(MainMenu.user.Text) & " " & Now.ToString("dd/MM/yy HH:mm"))
                    .AddWithValue("", v.get_date(DateEdit8.EditValue))
                End With
                cmd.ExecuteNonQuery()

                ' Copies the approval date, approver and the order_nut_date value onto every order
                ' row whose order_refer equals TextEdit9.
                sqlquery = ""
                sqlquery = sqlquery & "Update tb10_nsw_lite_order Set"
                sqlquery = sqlquery & " order_allow_date=?,allower_name=?,order_nut_date=?"
                sqlquery = sqlquery & " Where order_refer=?"
                cmd = New MySqlCommand(sqlquery, MySqlConn)
                cmd.Parameters.Clear()
                With cmd.Parameters
                    .AddWithValue("", v.get_date(DateEdit6.EditValue))
                    .AddWithValue("", v.null2string(TextEdit20.Text))
                    .AddWithValue("", v.get_date(DateEdit8.EditValue))
                    .AddWithValue("", v.null2string(TextEdit9.Text))
                End With
                cmd.ExecuteNonQuery()

                ' The just-saved dates are mirrored into DateEdit7 and DateEdit9.
                DateEdit7.EditValue = DateEdit6.EditValue
                DateEdit9.EditValue = DateEdit8.EditValue

                ChkAddAutoCompleteStringCollection = False
                ' Only names longer than 5 characters are inserted or updated.
                ' TextEdit1_Validating looks up names of 5 or more, so a 5-character name is
                ' looked up but never saved here.
                If v.null2string(TextEdit1.Text).Length > 5 Then

                    sqlquery = "Select Runrecno From tb10_nsw_lite_operator"
                    sqlquery = sqlquery & " Where name=?"
                    da = New MySqlDataAdapter(sqlquery, MySqlConn)
                    da.SelectCommand.Parameters.AddWithValue("", v.null2string(TextEdit1.Text))
                    dt = Nothing
                    dt = New DataTable
                    dt.Clear()
                    da.Fill(dt)
                    ' With no match, a new operator row is inserted and the autocomplete lists are
                    ' marked for reload. Otherwise the first matching Runrecno is updated.
                    If dt.Rows.Count = 0 Then
                        ChkAddAutoCompleteStringCollection = True

                        sqlquery = "Insert into tb10_nsw_lite_operator("
                        sqlquery = sqlquery & "name,sub_did,sub_did_number,group_number,group_tel,mobilephone,fax"
                        sqlquery = sqlquery & ")"
                        sqlquery = sqlquery & " Values("
                        sqlquery = sqlquery & "?,?,?,?,?,?,?"
                        sqlquery = sqlquery & ");"
                    Else
                        sqlquery = "Update tb10_nsw_lite_operator set"
                        sqlquery = sqlquery & " name=?,sub_did=?,sub_did_number=?,group_number=?,group_tel=?,mobilephone=?,fax=?"
                        sqlquery = sqlquery & " Where Runrecno=" & dt.Rows(0).Item("Runrecno")
                    End If

                    ' Both the INSERT and the UPDATE list the same seven columns in the same
                    ' order, so one parameter sequence serves either statement.
                    MyCommand = Nothing
                    MyCommand = New MySqlCommand(sqlquery, MySqlConn)
                    MyCommand.Parameters.Clear()
                    With MyCommand.Parameters
                        .AddWithValue("", v.null2string(TextEdit1.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit4.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit6.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit8.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit11.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit12.Text.ToString))
                        .AddWithValue("", v.null2string(TextEdit14.Text.ToString))
                    End With
                    MyCommand.ExecuteNonQuery()

                End If
            End If

            ' The connection is closed before RefreshData_2 and addautocomplete run, because each
            ' of them opens its own.
            MySqlConn.Close()

            If ans = True Then
                RefreshData_2()
            End If
            If ChkAddAutoCompleteStringCollection = True Then
                addautocomplete()
            End If


        Catch ex As Exception
            ' Any failure in the export or the saves shows the full exception text. The Finally
            ' block always closes the wait dialog and resets the cursor.
            MessageBox.Show(ex.ToString)
        Finally
            w.CloseWaitDialog()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the suggestion lists. Operator names feed TextEdit1 and TextEdit16 through one
    ''' shared collection, and prename_trader values feed TextEdit21.
    ''' </summary>
    Public Sub addautocomplete()

        w.CreateWaitDialog("", "")
        ' The current texts are captured first because MaskBox.Clear below empties each box, and
        ' they are written back after the new source is attached.
        Dim TextEdit1_ As String = v.null2string(TextEdit1.Text)
        Dim TextEdit16_ As String = v.null2string(TextEdit16.Text)
        Dim MySqlConn = New MySqlConnection
        MySqlConn.ConnectionString = M._MySqlConnectiongString
        Try
            MySqlConn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        Dim sqlquery As String = ""
        sqlquery = "Select name From tb10_nsw_lite_operator"
        sqlquery = sqlquery & " Where 1=1"
        sqlquery = sqlquery & " Order By name"
        Dim da As New MySqlDataAdapter(sqlquery, MySqlConn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim autoList As New AutoCompleteStringCollection

        For cnt As Integer = 0 To dt.Rows.Count - 1
            autoList.Add(dt.Rows(cnt).Item("name"))
        Next

        TextEdit1.MaskBox.Clear()
        TextEdit1.MaskBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        TextEdit1.MaskBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        TextEdit1.MaskBox.AutoCompleteCustomSource = autoList
        TextEdit1.Text = TextEdit1_


        TextEdit16.MaskBox.Clear()
        TextEdit16.MaskBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        TextEdit16.MaskBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        TextEdit16.MaskBox.AutoCompleteCustomSource = autoList
        TextEdit16.Text = TextEdit16_

        sqlquery = "Select prename_trader From tb10_nsw_lite_prename_trader"
        sqlquery = sqlquery & " Where 1=1"
        sqlquery = sqlquery & " Order By prename_trader"
        da = Nothing
        da = New MySqlDataAdapter(sqlquery, MySqlConn)
        dt = Nothing
        dt = New DataTable
        da.Fill(dt)

        ' A new collection is built because the first one stays attached to TextEdit1 and
        ' TextEdit16.
        autoList = Nothing
        autoList = New AutoCompleteStringCollection

        For cnt As Integer = 0 To dt.Rows.Count - 1
            autoList.Add(dt.Rows(cnt).Item("prename_trader"))
        Next

        Dim TextEditnull2string As String = v.null2string(TextEdit21.Text)
        TextEdit21.MaskBox.Clear()
        TextEdit21.MaskBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        TextEdit21.MaskBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        TextEdit21.MaskBox.AutoCompleteCustomSource = autoList
        ' TextEdit21 is restored only when it held something before.
        If TextEditnull2string.Length > 0 Then
            TextEdit21.Text = TextEditnull2string
        End If

        w.CloseWaitDialog()
        MySqlConn.Close()
        MySqlConn = Nothing
    End Sub
    ''' <summary>
    ''' Kills every process named Excel on the machine, with no save or prompt.
    ''' </summary>
    Public Sub CloseExcel()
        Dim res As Process() = Process.GetProcessesByName("Excel")
        For Each tempProcess As Process In res
            tempProcess.Kill()
        Next
    End Sub
    ''' <summary>
    ''' Does the same for every WINWORD process.
    ''' </summary>
    Public Sub CloseMsword()

        Dim res As Process() = Process.GetProcessesByName("WINWORD")
        For Each tempProcess As Process In res
            tempProcess.Kill()
        Next
    End Sub
    ''' <summary>
    ''' Releases the COM wrapper and ignores any failure from the release. GC.Collect runs in every
    ''' case so the released Excel objects are finalised promptly.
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
    ''' <summary>
    ''' Downloads the focused row's file into c:\TempPdf using the FTP host from MainMenu.Ipftp and
    ''' the stored FTP credentials, then shows it in PdfViewer_1. With an empty grid or an empty
    ''' file name, nothing happens.
    ''' </summary>
    Private Sub PictureEdit3_Click(sender As Object, e As EventArgs) Handles PictureEdit3.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim file_name As String = row.Item("file_name")
        If file_name.Length = 0 Then
            Exit Sub
        End If

        w.CreateWaitDialog("", "")
        Me.Cursor = Cursors.WaitCursor

        v.WebDownloadFile("c:\TempPdf", file_name, MainMenu.Ipftp.Text, My.Settings.FtpOrderUser, My.Settings.FtpOrderPassword)

        w.CloseWaitDialog()
        Me.Cursor = Cursors.Default


        PdfViewer_1 = Nothing
        PdfViewer_1.TextEdit2.Text = "c:\temppdf\" & file_name
        PdfViewer_1.ShowDialog()
        PdfViewer_1 = Nothing

    End Sub

    Private Sub PictureEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit3.EditValueChanged

    End Sub

    ''' <summary>
    ''' Opens the focused row's file in XtraFrmBrower. The URL is OrderFileServer and the file name
    ''' joined directly, so the setting must already end with any needed separator.
    ''' </summary>
    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim file_name As String = row.Item("file_name")
        If file_name.Length = 0 Then
            Exit Sub
        End If

        XtraFrmBrower = Nothing
        Dim url As String = My.Settings.OrderFileServer & file_name
        XtraFrmBrower.TextEdit2.Text = url
        XtraFrmBrower.ShowDialog()
        XtraFrmBrower = Nothing
    End Sub

    ''' <summary>
    ''' When a name of at least 5 characters is entered, the six contact fields are filled from the
    ''' first operator row with that exact name. e.Cancel is never set, so focus always moves on.
    ''' </summary>
    Private Sub TextEdit1_Validating(sender As Object, e As CancelEventArgs) Handles TextEdit1.Validating
        If v.null2string(TextEdit1.Text).Length < 5 Then
            Exit Sub
        End If
        Dim MySqlConn As MySqlConnection
        Dim sqlquery As String
        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        MySqlConn = New MySqlConnection
        MySqlConn.ConnectionString = M._MySqlConnectiongString
        Try
            w.CreateWaitDialog("", "")
            MySqlConn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        Finally
            w.CloseWaitDialog()
        End Try

        sqlquery = ""
        sqlquery = "Select * From tb10_nsw_lite_operator"
        sqlquery = sqlquery & " Where 1=1"
        sqlquery = sqlquery & " And name=?"
        da = New MySqlDataAdapter(sqlquery, MySqlConn)
        da.SelectCommand.Parameters.AddWithValue("", v.null2string(TextEdit1.Text))
        dt = New DataTable
        da.Fill(dt)



        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                TextEdit4.Text = v.null2string(.Item("sub_did"))
                TextEdit6.Text = v.null2string(.Item("sub_did_number"))
                TextEdit8.Text = v.null2string(.Item("group_number"))
                TextEdit11.Text = v.null2string(.Item("group_tel"))
                TextEdit12.Text = v.null2string(.Item("mobilephone"))
                TextEdit14.Text = v.null2string(.Item("fax"))
            End With

        Else
            ' The not-found message is skipped while IsFirstTime is True.
            If IsFirstTime = False Then
                DevExpress.XtraEditors.XtraMessageBox.Show("ไม่พบข้อมูลในระบบ", "No found", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        MySqlConn.Close()

    End Sub

    ''' <summary>
    ''' Calls v.ThaiOrEngl with "Thai" every time the name box gets focus.
    ''' </summary>
    Private Sub TextEdit1_GotFocus(sender As Object, e As EventArgs) Handles TextEdit1.GotFocus
        v.ThaiOrEngl("Thai")
    End Sub

    ''' <summary>
    ''' Loads all transactions for the order_refer in TextEdit9, ordered by Runrecno, into
    ''' GridControl1 and expands master row 0 of GridView2. strCondition stays empty, so it adds
    ''' nothing to the query.
    ''' </summary>
    Public Sub RefreshData_2()

        w.CreateWaitDialog("", "")

        Dim sqlquery As String = ""
        Dim strCondition As String = ""
        Dim MySqlConn As MySqlConnection
        Try
            MySqlConn = New MySqlConnection
            MySqlConn.ConnectionString = M._MySqlConnectiongString
            Try
                MySqlConn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try

            sqlquery = "Select * From tb10_nsw_lite_order_tran_operator"
            sqlquery = sqlquery & " Where 1=1 And order_refer=?"
            sqlquery = sqlquery & strCondition
            sqlquery = sqlquery & " Order by Runrecno"

            Dim da As New MySqlDataAdapter(sqlquery, MySqlConn)
            da.SelectCommand.Parameters.AddWithValue("", v.null2string(TextEdit9.Text))
            Dim dt As New DataTable
            da.Fill(dt)

            MySqlConn.Close()


            GridControl1.DataSource = dt
            GridView2.SetMasterRowExpanded(0, True)

            w.CloseWaitDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the row indicator to 45 pixels wide and turns off focused-cell highlighting and the
    ''' focus rectangle. The icon argument of SetIndicator_2 is not read.
    ''' </summary>
    Public Sub defineGrid_2()
        SetIndicator_2(45, False)
        GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView2.FocusRectStyle = DrawFocusRectStyle.None
    End Sub
    Private Sub SetIndicator_2(ByVal val As Integer, ByVal icon As Boolean)
        GridView2.Invalidate()
        GridView2.IndicatorWidth = val
    End Sub
    ''' <summary>
    ''' The header indicator has a negative handle and gets a fixed label. Data rows are numbered
    ''' from 1 with thousands separators, so handle 0 shows "1" and handle 1233 shows "1,234".
    ''' </summary>
    Private Sub gridView2_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GridView2.CustomDrawRowIndicator


        If e.RowHandle < 0 Then
            e.Info.DisplayText = "ลำดับ"
        Else
            e.Info.DisplayText = (e.RowHandle + 1).ToString("#,###") & ""
        End If

    End Sub

End Class
