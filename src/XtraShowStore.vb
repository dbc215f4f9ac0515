' Shows one trader's stored record as read-only fields and lists that trader's files in a grid,
' where a chosen file can be opened in a PDF viewer. On load, Ini_get reads the trader row keyed
' by P_Char into the editors. RefreshData then uses the trader ID that Ini_get placed in TextEdit7
' to load the file rows, and defineGrid sets the grid's indicator and focus look. Double-clicking
' a row downloads that file to a local folder and passes its path to the viewer dialog. Each query
' opens its own MySQL connection from M's connection string.
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports System.Data.Odbc
Imports System.IO.Directory
Imports System.IO.Path
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Public Class XtraShowStore

    Dim v As New Vfunction
    Dim M As New _MySql
    Dim voption As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ' skin 
        InitSkins()
        ' skin 
        DevExpress.UserSkins.BonusSkins.Register()

        ' Taller rows and a taller header give room for the row-number indicator and the captions
        ' drawn by the grid handlers below.
        GridView1.RowHeight = 36
        GridView1.ColumnPanelRowHeight = 40
        GridView1.GroupPanelText = "ลากหัวข้อนำมาวางที่นี่เพื่อทำการ Group หัวข้อ"
        GridView1.OptionsView.ShowGroupPanel = True

    End Sub
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    Private Sub XtraAddEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ini_get()
        ' The order matters: RefreshData filters by TextEdit7, which Ini_get fills, so swapping
        ' these calls would load files for an empty trader ID.
        RefreshData()
        defineGrid()
    End Sub
    Sub Ini_get()
        w.CreateWaitDialog("", "")

        Dim cn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        Dim sqlstr, sqlwhere, soption As String
        cn.ConnectionString = M._MySqlConnectiongString
        ' If the connection fails to open, the wait dialog is closed before the message box
        ' appears, so it does not stay over the form.
        Try
            cn.Open()
        Catch ex As Exception
            w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            Exit Sub
        End Try

        sqlwhere = ""
        sqlstr = ""
        sqlstr += "Select *"
        sqlstr += " From tb10_nsw_lite_trader"
        sqlstr += " Where trader_id=@trader_id"
        sqlstr += sqlwhere
        da = New MySqlDataAdapter(sqlstr, cn)
        da.SelectCommand.Parameters.AddWithValue("@trader_id", P_Char)
        dt = New DataTable
        da.Fill(dt)
        cn.Close()
        ' Only the first matching row is used. When there is no match, a message shows the
        ' searched ID and the editors are left blank.
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                TextEdit99.Text = v.text2number(.Item("trader_autonumber"))
                Dim bd As Date
                If IsDate(.Item("trader_date").ToString) Then
                    ' The string is converted to a Date only after IsDate has accepted it, so this
                    ' assignment does not throw here.
                    bd = .Item("trader_date").ToString
                    DateEdit1.EditValue = v.get_date(bd)
                Else
                    DateEdit1.EditValue = DBNull.Value
                End If
                TextEdit7.Text = v.null2string(.Item("trader_id"))
                TextEdit2.Text = v.null2string(.Item("trader_operater_name"))
                MemoEdit2.Text = v.null2string(.Item("trader_name"))
                MemoEdit3.Text = v.null2string(.Item("trader_address"))
                ' The province name is looked up from the trader's province code. The adapter's
                ' Fill opens the already closed connection for this query and closes it again
                ' afterwards.
                sqlstr = "Select * From province Where PROVINCE_CODE=@province_code"
                da = New MySqlDataAdapter(sqlstr, cn)
                da.SelectCommand.Parameters.AddWithValue("@province_code", v.null2string(.Item("trader_provinceID")))
                Dim dt2 As New DataTable
                da.Fill(dt2)
                If dt2.Rows.Count > 0 Then
                    TextEdit3.Text = v.null2string(dt2.Rows(0).Item("PROVINCE_NAME"))
                Else
                    TextEdit3.Text = ""
                End If

                ' Phone, extension, fax and fax extension are joined into one line with fixed
                ' labels between them, so an absent part still leaves its label in the text.
                MemoEdit4.Text = v.null2string(.Item("trader_phone")) & " ต่อ " & v.null2string(.Item("trader_phone_to")) & " Fax " & v.null2string(.Item("trader_fax")) & " ต่อ " & v.null2string(.Item("trader_fax_to"))
                MemoEdit5.Text = v.null2string(.Item("agent_name"))
                TextEdit10.Text = v.null2string(.Item("agent_position"))
                TextEdit1.Text = v.null2string(.Item("agent_email"))
                MemoEdit6.Text = v.null2string(.Item("agent_mobile")) & " Tel " & v.null2string(.Item("agent_officephone")) & " ต่อ " & v.null2string(.Item("agent_officephone_to")) & " fax " & v.null2string(.Item("agent_fax")) & " faxต่อ " & v.null2string(.Item("agent_offficefax_to"))

                ' If date_of_data is not a date, both boxes stay blank.
                If IsDate(.Item("date_of_data").ToString) Then
                    bd = .Item("date_of_data").ToString
                    DateEdit2.EditValue = v.get_date(bd)
                    ' TimeStart receives the whole parsed value, time of day included, while
                    ' DateEdit2 is set from the same value through get_date.
                    TimeStart.EditValue = bd
                Else
                    DateEdit2.EditValue = DBNull.Value
                    TimeStart.EditValue = DBNull.Value
                End If


            End With
            w.CloseWaitDialog()
        Else
            w.CloseWaitDialog()
            MessageBox.Show("ไม่พบข้อมูล" & P_Char)
            Exit Sub
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Public Sub defineGrid()

        ' The row indicator is widened to 65 pixels so numbers with thousands separators fit.
        ' Turning off focused-cell appearance and using a row focus rectangle make the whole row
        ' read as selected.
        Me.SetIndicator(65, False)
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.FocusRectStyle = DrawFocusRectStyle.RowFocus

    End Sub

    Private Sub SetIndicator(ByVal val As Integer, ByVal icon As Boolean)
        ' Invalidate requests a repaint so the new indicator width appears.
        Me.GridView1.Invalidate()
        Me.GridView1.IndicatorWidth = val
    End Sub

    Private Sub gridView1_CustomDrawRowIndicator(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        ' Negative handles are non-data rows, such as the header indicator, which gets a caption.
        ' Data rows show a 1-based number; for example, handle 1233 displays "1,234".
        If e.RowHandle < 0 Then
            e.Info.DisplayText = "ลำดับ"
        Else
            e.Info.DisplayText = (e.RowHandle + 1).ToString("#,###") & ""
        End If
    End Sub

    Private Sub gridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As GridView = sender
        ' Only the focused row is restyled. It starts from the skin's FocusedRow appearance, keeps
        ' the column's own horizontal alignment, and then overrides the colors to yellow text on
        ' red.
        If e.RowHandle = View.FocusedRowHandle Then
            e.Appearance.Assign(View.GetViewInfo.PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow
        End If
    End Sub

    Sub RefreshData()

        w.CreateWaitDialog("", "")

        Dim sqlstr As String = ""
        Dim sqlwhere As String = ""
        Dim cn As New MySqlConnection
        Try

            cn.ConnectionString = M._MySqlConnectiongString
            Try
                cn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try
            sqlstr = "Select * From tb10_nsw_lite_trader_file" ' โต๊ะ master

            ' The "1=1" condition lets further "And" clauses be appended through sqlwhere, which
            ' is empty here. That leaves only the trader filter, and rows are ordered by
            ' file_autonumber.
            sqlstr += " Where 1=1 And trader_id=@trader_id"
            sqlstr += sqlwhere
            sqlstr += " Order by file_autonumber"
            Dim da As New MySqlDataAdapter(sqlstr, cn)
            da.SelectCommand.Parameters.AddWithValue("@trader_id", v.null2string(TextEdit7.Text))

            Dim dt As New DataTable
            da.Fill(dt)
            cn.Close()

            GridControl2.DataSource = dt
            GridView1.SetMasterRowExpanded(0, True)
            GridControl2.Focus()
            w.CloseWaitDialog()
        Catch ex As Exception
            cn.Close()
            w.CloseWaitDialog()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Dim dr As DataRow
        ' An empty grid exits first, since there would be no data row to read.
        If GridView1.RowCount = 0 Then Exit Sub
        dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim file As String
        file = dr.Item("file_name")
        ' A row with an empty file name has nothing to download.
        If file.Length = 0 Then Exit Sub

        w.CreateWaitDialog("", "")
        Me.Cursor = Cursors.WaitCursor
        ' The file is fetched into c:\TempPdf using the FTP host from the main menu and the read
        ' user and password from settings. The viewer is then given the matching local path.
        v.WebDownloadFile("c:\TempPdf", file, MainMenu.Ipftp.Text, My.Settings.FtpReadUser, My.Settings.FtpReadPassword)
        w.CloseWaitDialog()
        Me.Cursor = Cursors.Default
        PdfViewer_1 = Nothing
        PdfViewer_1.TextEdit2.Text = "c:\temppdf\" & file
        PdfViewer_1.ShowDialog()
        PdfViewer_1 = Nothing
    End Sub

End Class
