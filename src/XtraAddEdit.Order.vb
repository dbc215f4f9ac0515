' Loads one order record, picked by P_Number, into an edit form, lets a permitted user update part
' of it, and lists the invoice files linked to it. Load runs the steps in a fixed order: the
' surveillance group list is filled, the order row and its trader row are read into the editors,
' the buttons are enabled or disabled from drSit flags and the user's group, and then the grids
' are built and filled. RefreshData filters by the reference that Ini_get writes into TextEdit9,
' so it must run after Ini_get. Saving writes eight columns back to the same order row and closes
' the form.
Imports System
Imports System.Data
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Imports talteNia.Module1
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Popup

Partial Public Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Dim v As New Vfunction
    Dim M As New _MySql
    ''' <summary>
    ''' Appended as is to the group query after "Where 1=1"; it stays empty here, so every group row
    ''' is loaded.
    ''' </summary>
    Dim voption As String = ""
    ''' <summary>
    ''' True until Ini_get has loaded the record and run the TextEdit1 validation once.
    ''' </summary>
    Dim IsFirstTime As Boolean = True

    ''' <summary>
    ''' Holds the trader row that matches the order's trader_id; filled once by Ini_get and read for
    ''' the agent email.
    ''' </summary>
    Dim dt_trader As New DataTable

    Public Sub New()
        Me.InitializeComponent()
        InitSkins()
        DevExpress.UserSkins.BonusSkins.Register()

        ' The same taller column header row is set on all three grid views.
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView2.ColumnPanelRowHeight = 35
        Me.GridView3.ColumnPanelRowHeight = 35

    End Sub
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    Private Sub XtraAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Edit and save buttons stay enabled only when the u_2 flag is exactly "1"; any other
        ' value, or an empty one, disables all four.
        If v.null2string(drSit("u_2")) <> "1" Then
            SimpleButton1.Enabled = False
            SimpleButton2.Enabled = False
            SimpleButton3.Enabled = False
            SimpleButton4.Enabled = False
        End If

        ' The group list is filled before Ini_get sets ComboBoxEdit1.Text from the order row.
        Addsurveillance_group()
        Ini_get()

        ' This compares the group text in ComboBoxEdit1 after Ini_get has set it from the order.
        If v.null2string(drSit("u_5")) <> "1" Then
            If v.null2string(MainMenu.did.Text) <> v.null2string(ComboBoxEdit1.Text) Then
                SimpleButton1.Enabled = False
                SimpleButton2.Enabled = False
                SimpleButton3.Enabled = False
                SimpleButton4.Enabled = False
            End If
        End If
        RefreshData()
        defineGrid()
        addautocomplete()
        defineGrid_2()
        RefreshData_2()
        defineGrid_3()
        RefreshData_3()

        ' The main menu is hidden only after every load step has run, including steps that exit
        ' early when a connection fails.
        MainMenu.Hide()
    End Sub

    Sub Addsurveillance_group()
        w.CreateWaitDialog("", "")
        Dim scn As New MySqlConnection
        scn.ConnectionString = M._MySqlConnectiongString
        Try
            scn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        Dim strSQL As String = ""
        Dim option_staff As String = ""

        strSQL = "Select * From tb10_nsw_lite_Vsurveillance_group"

        strSQL = strSQL + " Where 1=1"
        strSQL = strSQL + voption
        strSQL = strSQL + " Order by Runrecno"

        Dim MyAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, scn)
        Dim MyTable As DataTable = New DataTable
        MyAdapter.Fill(MyTable)

        ' A blank first item lets the group be left empty; items are appended without clearing, so
        ' each call adds the whole list again.
        ComboBoxEdit1.Properties.Items.Add("")
        Dim i As Integer = 0

        If MyTable.Rows.Count > 0 Then
            For i = 0 To (MyTable.Rows.Count - 1)

                ComboBoxEdit1.Properties.Items.Add(MyTable.Rows(i)("order_surveillance_group"))

            Next
        End If

        scn.Close()
        w.CloseWaitDialog()

    End Sub

    Sub Ini_get()
        w.CreateWaitDialog("", "")
        Dim scn As New MySqlConnection
        scn.ConnectionString = M._MySqlConnectiongString
        Try
            scn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        Dim strSQL As String = ""
        Dim option_str As String = ""


        strSQL = ""

        strSQL = strSQL + "Select *"
        strSQL = strSQL + " From tb10_nsw_lite_order "

        strSQL = strSQL + " Where auto_no=" & P_Number
        strSQL = strSQL + option_str

        Dim MyAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, scn)
        Dim MyTable As DataTable = New DataTable
        MyAdapter.Fill(MyTable)

        Dim tmp_date As Date
        If MyTable.Rows.Count > 0 Then
            Dim dtr As DataRow = MyTable.Rows(0)
            TextEdit99.Text = v.text2number(dtr("auto_no"))

            ' A DBNull column turns into an empty string, which fails IsDate, so the editor is set
            ' to DBNull.Value instead of a date.
            If IsDate(dtr("order_invoice_date").ToString) Then
                tmp_date = dtr("order_invoice_date").ToString
                DateEdit1.EditValue = v.get_date(tmp_date)
            Else
                DateEdit1.EditValue = DBNull.Value
            End If

            TextEdit7.Text = v.null2string(dtr("trader_id"))
            TextEdit2.Text = v.null2string(dtr("order_invoice"))
            MemoEdit2.Text = v.null2string(dtr("trader_name"))
            TextEdit3.Text = v.null2string(dtr("order_hs_code"))
            MemoEdit3.Text = v.null2string(dtr("order_detial"))
            TextEdit5.Text = v.null2string(dtr("order_tis"))
            MemoEdit1.Text = v.null2string(dtr("order_tisname"))

            ' order_refer is copied into TextEdit9, TextEdit13 and TextEdit15; RefreshData filters
            ' the file grid by TextEdit9.
            TextEdit9.Text = v.null2string(dtr("order_refer"))
            TextEdit13.Text = v.null2string(dtr("order_refer"))

            TextEdit22.Text = v.null2string(dtr("allower_name"))

            If IsDate(dtr("order_inputdatetine").ToString) Then
                tmp_date = dtr("order_inputdatetine").ToString
                DateEdit2.EditValue = v.get_date(tmp_date)
                ' TimeStart takes the full date and time. The Else branch below leaves it empty.
                TimeStart.EditValue = tmp_date
            Else
                DateEdit2.EditValue = DBNull.Value
                TimeStart.EditValue = DBNull.Value
            End If

            If IsDate(dtr("order_nut_date").ToString) Then
                tmp_date = dtr("order_nut_date").ToString
                DateEdit9.EditValue = v.get_date(tmp_date)
            Else
                DateEdit9.EditValue = DBNull.Value
            End If


            If IsDate(dtr("order_allow_date").ToString) Then
                tmp_date = dtr("order_allow_date").ToString
                DateEdit7.EditValue = v.get_date(tmp_date)
            Else
                DateEdit7.EditValue = DBNull.Value
            End If



            TextEdit10.Text = v.null2string(dtr("order_user"))

            ComboBoxEdit1.Text = v.null2string(dtr("order_surveillance_group"))
            ' The date and time editors below start at the current moment rather than at a stored
            ' value.
            DateEdit3.EditValue = v.get_date(Now)
            TimeEdit1.EditValue = Now


            DateEdit4.EditValue = v.get_date(Now)

            DateEdit6.EditValue = v.get_date(Now)


            ' TextEdit20 takes the result of ReadTxtFile for "Allower.txt" and 1, not a column of
            ' the order row.
            TextEdit20.Text = v.null2string(v.ReadTxtFile("Allower.txt", 1))
            MemoEdit6.Text = MemoEdit2.Text


            TimeEdit2.EditValue = Now
            TextEdit15.Text = v.null2string(dtr("order_refer"))
            ' Only the exact stored text "ยังไม่ปิด" keeps that choice; any other value, including
            ' empty, shows "ปิดแล้ว".
            If v.null2string(dtr("order_status_isclose")) = "ยังไม่ปิด" Then
                ComboBoxEdit2.Text = "ยังไม่ปิด"
            Else
                ComboBoxEdit2.Text = "ปิดแล้ว"
            End If
            TextEdit18.Text = v.null2string(dtr("order_book_no"))

            If IsDate(dtr("order_book_date").ToString) Then
                tmp_date = dtr("order_book_date").ToString
                DateEdit5.EditValue = v.get_date(tmp_date)
            Else
                DateEdit5.EditValue = DBNull.Value
            End If

            TextEdit19.Text = v.null2string(dtr("order_detail_no"))

            '------------------------------------------------------------------
            TextEdit1.Text = v.null2string(MainMenu.user.Text)
            TextEdit16.Text = v.null2string(MainMenu.user.Text)

            '------------------------------------------------------------------
            TextEdit1_Validating(Nothing, Nothing)

            ' The flag changes only after the validation call above, so anything that reads
            ' IsFirstTime during that call still sees True.
            IsFirstTime = False

            strSQL = "Select * From tb10_nsw_lite_trader"
            strSQL = strSQL + " Where trader_id=@trader_id"

            ' The trader lookup reuses the open connection before it is closed below; if no trader
            ' matches, TextEdit17 keeps its previous text.
            MyAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, scn)
            MyAdapter.SelectCommand.Parameters.AddWithValue("@trader_id", v.null2string(TextEdit7.Text))
            MyAdapter.Fill(dt_trader)
            If dt_trader.Rows.Count > 0 Then
                TextEdit17.Text = v.null2string(dt_trader.Rows(0)("agent_email"))
            End If
            dtr = Nothing
        Else
            ' When no order matches P_Number, the editors keep their designer values, and the
            ' connection is still closed below.
            MessageBox.Show("พบปัญหา")
        End If

        scn.Close()
        w.CloseWaitDialog()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        '---------------------------------------------------------------------------------------------
        w.CreateWaitDialog("", "")
        Dim scn As New MySqlConnection
        scn.ConnectionString = M._MySqlConnectiongString
        Try
            scn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        ' Saveform is set before the update runs, so it is already True if ExecuteNonQuery then
        ' throws.
        Saveform = True
        Dim strSQL As String = ""

        strSQL = "Update tb10_nsw_lite_order Set"
        strSQL = strSQL + " order_detial=?,order_invoice_date=?,order_tis=?,order_tisname=?,order_surveillance_group=?"
        strSQL = strSQL + ",order_book_no=?,order_book_date=?,order_detail_no=?"
        strSQL = strSQL + " Where auto_no=" & P_Number

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(strSQL, scn)
        cmd.Parameters.Clear()

        ' The values are added in the same order as the placeholders in the SET list; any change
        ' to the column list needs the same change here.
        With cmd.Parameters
            .AddWithValue("order_detial", v.null2string(MemoEdit3.Text))
            .AddWithValue("", v.get_date(DateEdit1.EditValue))
            .AddWithValue("", v.null2string(TextEdit5.Text))
            .AddWithValue("", v.null2string(MemoEdit1.Text))
            .AddWithValue("", v.null2string(ComboBoxEdit1.Text))
            .AddWithValue("", v.null2string(TextEdit18.Text))
            .AddWithValue("", v.get_date(DateEdit5.EditValue))
            .AddWithValue("", v.null2string(TextEdit19.Text))
        End With

        ' Finally closes the connection and the wait dialog even when the update fails; the
        ' exception then propagates, so the success message and Me.Close are skipped.
        Try
            cmd.ExecuteNonQuery()
        Finally
            scn.Close()
            w.CloseWaitDialog()
        End Try

        XtraMessageBox.Show("บันทึกรายการเรียบร้อยแล้ว", "Save", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Me.Close()

    End Sub

    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs) Handles PictureEdit2.Click
        ' P_Char holds the order's trader id only while the modal dialog is open, then gets its
        ' earlier value back.
        Dim tmp_Char As String = P_Char
        XtraShowStore = Nothing
        P_Char = v.null2string(TextEdit7.Text)
        XtraShowStore.ShowDialog()
        XtraShowStore = Nothing
        P_Char = tmp_Char
    End Sub



    Sub defineGrid()
        ' A 65-pixel indicator column leaves room for the row numbers drawn in
        ' gridView1_CustomDrawRowIndicator.
        SetIndicator(65, False)
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.FocusRectStyle = DrawFocusRectStyle.CellFocus
    End Sub
    Private Sub SetIndicator(val As Integer, icon As Boolean)
        GridView1.Invalidate()
        GridView1.IndicatorWidth = val
    End Sub
    Private Sub gridView1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        ' Negative handles are non-data rows such as the header, which shows the column label
        ' instead of a number.
        If e.RowHandle < 0 Then
            e.Info.DisplayText = "ลำดับ"
            Return
        End If
        ' Handles are zero-based, so handle 1233 is shown as "1,234"; the value is never below 1,
        ' so the "#,###" format never yields an empty string.
        e.Info.DisplayText = (e.RowHandle + 1).ToString("#,###") & ""
    End Sub

    Private Sub gridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim view As GridView = CType(sender, GridView)

        ' The whole focused row takes the focused-row appearance with red background and yellow
        ' text, while each cell keeps its column's horizontal alignment; defineGrid turns off the
        ' separate focused-cell look.
        If e.RowHandle = view.FocusedRowHandle Then
            e.Appearance.Assign(view.GetViewInfo().PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow

        End If
    End Sub

    Sub RefreshData()
        w.CreateWaitDialog("", "")
        Dim strSQL As String = ""
        Dim option_staff As String = ""
        Try
            Dim scn As New MySqlConnection
            scn.ConnectionString = M._MySqlConnectiongString
            Try
                scn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try

            strSQL = "Select * From tb10_nsw_lite_order_file_invoice"

            ' "Where 1=1" lets optional filters be appended with " And ..."; option_staff is empty
            ' here, so only the order_refer filter applies.
            strSQL = strSQL + " Where 1=1 And order_refer=@order_refer"
            strSQL = strSQL + option_staff
            strSQL = strSQL + " Order by file_autonumber"

            Dim MyAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, scn)
            MyAdapter.SelectCommand.Parameters.AddWithValue("@order_refer", v.null2string(TextEdit9.Text))
            Dim MyTable As DataTable = New DataTable
            MyAdapter.Fill(MyTable)

            ' The connection is closed before binding because the DataTable already holds every
            ' row.
            scn.Close()

            GridControl2.DataSource = MyTable
            ' Requests that the first row's detail be expanded right after binding.
            GridView1.SetMasterRowExpanded(0, True)
            GridControl2.Focus()


            w.CloseWaitDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick

        ' A double-click on an empty grid does nothing; otherwise it runs the same handler as a
        ' click on PictureEdit1.
        If GridView1.RowCount = 0 Then Return

        PictureEdit1_Click(Nothing, Nothing)
    End Sub


End Class
