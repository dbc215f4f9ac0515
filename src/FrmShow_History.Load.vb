' Shows one stock history record in a skinned DevExpress form. On Load, AddStockKind first fills
' the combo lists from the lookup tables, then Ini_get reads the Stock_History row whose _Runrecno
' matches P_Number and copies its columns into the editors. After that, the window state, size and
' position are restored from values in WindowsState.txt. Both loaders share the _Mysqlcon field,
' and each replaces and opens it when it is closed. Filling the lists before the record lets the
' record's values match existing list entries.
Imports System.Data.SqlClient
Partial Public Class FrmShow_History
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Laya add Edit Form"
    Public CreatFile As String = ""
    Public M As New _MySql
    Public v As New Vfunction
    Sub AddStockKind()
        w.CreateWaitDialog("", "")
        ' The field starts as an unopened connection, so the first call always builds a new one
        ' from M's connection string.
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If
        Dim SQL As String = ""
        Dim Where As String = ""
        SQL = "Select * From _Stockkind"
        ' "Where 1=1" lets an optional Where fragment be appended with a leading AND; here Where
        ' stays empty, so every row is read in Runrecno order.
        SQL += " Where 1=1"
        SQL += Where
        SQL += " Order by Runrecno"
        Dim da As New SqlDataAdapter(SQL, _Mysqlcon)
        Dim dt As New DataTable
        da.Fill(dt)
        Dim i As Integer
        Dim k As Integer
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                ComboBoxEdit1.Properties.Items.Add(dt.Rows(i)("StockKind"))
            Next
            ' The popup is 150 pixels wider than the editor and 250 high, so a 200-wide combo
            ' opens a 350×250 list; this is set only when rows exist.
            ComboBoxEdit1.Properties.PopupFormSize = New Size(ComboBoxEdit1.Width + 150, 250)
        End If

        SQL = "Select * From _methodName"
        SQL += " Where 1=1"
        SQL += Where
        SQL += " Order by Runrecno"
        da = Nothing
        da = New SqlDataAdapter(SQL, _Mysqlcon)
        ' Clear removes rows but keeps earlier columns, and Fill adds any new ones, so reading
        ' each list by its own column name still works on the reused table.
        dt.Clear()
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            For k = 0 To dt.Rows.Count - 1
                ComboBoxEdit2.Properties.Items.Add(dt.Rows(k)("methodName"))
            Next
        End If
        ComboBoxEdit2.Properties.PopupFormSize = New Size(ComboBoxEdit2.Width + 150, 250)

        SQL = "Select * From _status"
        SQL += " Where 1=1"
        SQL += " Order by Runrecno"
        da = Nothing
        da = New SqlDataAdapter(SQL, _Mysqlcon)
        dt.Clear()
        da.Fill(dt)
        ' Unlike lists 1, 2 and 4, this list is emptied before filling, so only here (and in
        ' CheckedComboBoxEdit1) a repeated call does not append to existing items.
        ComboBoxEdit3.Properties.Items.Clear()
        For k = 0 To dt.Rows.Count - 1
            ComboBoxEdit3.Properties.Items.Add(dt.Rows(k)("status"))
        Next
        ComboBoxEdit3.Properties.PopupFormSize = New Size(ComboBoxEdit3.Width + 150, 250)

        SQL = "Select * From _Computer_Kind"
        SQL += " Where 1=1"
        SQL += Where
        SQL += " Order by Runrecno"
        da = New SqlDataAdapter(SQL, _Mysqlcon)
        dt.Clear()
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                ComboBoxEdit4.Properties.Items.Add(dt.Rows(i)("Computer_Kind"))
            Next
            ComboBoxEdit4.Properties.PopupFormSize = New Size(ComboBoxEdit4.Width + 150, 250)
        End If

        SQL = "Select DataFrom,Runrecno,Note,Id From _DataFrom"
        SQL += " Where 1=1"
        SQL += Where
        SQL += " Order by Runrecno"
        da = Nothing
        da = New SqlDataAdapter(SQL, _Mysqlcon)
        dt.Clear()
        da.Fill(dt)
        ' The query names only four columns, but only DataFrom feeds the checked list.
        CheckedComboBoxEdit1.Properties.Items.Clear()
        If dt.Rows.Count > 0 Then
            For k = 0 To dt.Rows.Count - 1
                CheckedComboBoxEdit1.Properties.Items.Add(dt.Rows(k)("DataFrom"))
            Next
        End If
        ' The connection is closed here; Ini_get reopens it afterwards.
        If _Mysqlcon.State = ConnectionState.Open Then
            _Mysqlcon.Close()
        End If
        w.CloseWaitDialog()
    End Sub
    Public Sub New()
        InitializeComponent()
        InitSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    ''' <summary>
    ''' Order matters: the lists must exist before Ini_get writes the record's text into them, and
    ''' focus is moved before the window is resized.
    ''' </summary>
    Private Sub FrmAdd_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AddStockKind()
        Ini_get()
        LayoutControl1.Select()
        ComboBoxEdit1.Focus()
        Dim WinSize = v.text2number(v.ReadTxtFile("WindowsState.txt", 1))
        ' 1 gives Minimized, 2 gives Maximized, and any other number, including an unreadable
        ' value, gives Normal.
        If WinSize = 1 Then
            Me.WindowState = FormWindowState.Minimized
        ElseIf WinSize = 2 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        ' Entries 2 and 3 become width and height, and 4 and 5 become top and left. They are
        ' applied after WindowState, so a maximized window still receives these bounds as its
        ' normal size.
        Me.Size = New System.Drawing.Size(v.ReadTxtFile("WindowsState.txt", 2), v.ReadTxtFile("WindowsState.txt", 3))
        Me.Top = v.ReadTxtFile("WindowsState.txt", 4)
        Me.Left = v.ReadTxtFile("WindowsState.txt", 5)
    End Sub
    Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
#End Region

#Region "GetData By id"
    ''' <summary>
    ''' Keeps the SubDirect_Id as it was loaded, separate from GridLookUpEdit1, whose value the user
    ''' may change.
    ''' </summary>
    Public Old_did As String = ""
    Dim _Mysqlcon As New SqlConnection
    Public Sub Ini_get()
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If
        Dim Sql As String = ""
        Sql = "Select * From Stock_History"
        Sql += " Where _Runrecno=@Runrecno"
        Dim da As New SqlDataAdapter(Sql, _Mysqlcon)
        ' The parameter keeps P_Number out of the SQL text and binds it as a string.
        da.SelectCommand.Parameters.AddWithValue("@Runrecno", CStr(P_Number))
        ' Closing before Fill is harmless: SqlDataAdapter.Fill opens a closed connection itself
        ' and closes it again afterwards.
        _Mysqlcon.Close()
        Dim dt As New DataTable
        da.Fill(dt)
        ' Only the first matching row is used. When nothing matches, the editors keep the values
        ' they already had.
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                TextEdit99.Text = .Item("Stock_Id")
                ComboBoxEdit1.Text = v.null2string(.Item("Stock_Kind"))
                ' The computer-kind editor and its layout item are shown only when the kind equals
                ' "Computer", ignoring case, e.g. "COMPUTER" or "computer".
                If v.null2string(ComboBoxEdit1.Text).ToUpper = "Computer".ToUpper Then
                    ComboBoxEdit4.Visible = True
                    LayoutControlItem39.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    ComboBoxEdit4.Visible = False
                    LayoutControlItem39.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If

                TextEdit18.Text = v.null2string(.Item("Stock_Regis"))
                TextEdit1.Text = v.null2string(.Item("Stock_SerialNumber"))
                ComboBoxEdit2.Text = v.null2string(.Item("Stock_methodName"))
                ComboBoxEdit3.Text = v.null2string(.Item("Stock_Status"))
                TextEdit2.Text = v.null2string(.Item("Stock_pee"))
                ' Numeric columns go through text2number and are set through EditValue, so the
                ' editors keep a number and not text.
                TextEdit5.EditValue = v.text2number(.Item("Stock_values"))
                TextEdit4.Text = v.null2string(.Item("Stock_Location_building"))
                TextEdit6.Text = v.null2string(.Item("Stock_Location_class"))
                TextEdit7.Text = v.null2string(.Item("Stock_Location_room"))
                TextEdit23.Text = v.null2string(.Item("Stock_operator_name"))
                TextEdit24.Text = v.null2string(.Item("Stock_operator_position"))
                MemoEdit3.Text = v.null2string(.Item("Stock_note"))
                ' DateRec is assigned raw, without null2string, so a null date reaches the editor
                ' as DBNull.
                DateEdit2.EditValue = .Item("DateRec")

                TextEdit8.Text = v.null2string(.Item("GetMachineName"))
                TextEdit10.Text = v.null2string(.Item("GetOSPlatform"))
                TextEdit21.Text = v.null2string(.Item("IsOs64Bit"))
                TextEdit11.Text = v.null2string(.Item("GetOSFullName"))
                TextEdit12.Text = v.null2string(.Item("GetOSVersion"))
                TextEdit13.Text = v.null2string(.Item("getMacAddress"))
                TextEdit22.Text = v.null2string(.Item("GetIPv4Address"))
                TextEdit9.EditValue = v.text2number(.Item("GetTotalPhysicalMemory"))
                TextEdit15.Text = v.null2string(.Item("CpuNameAndSeed"))
                TextEdit16.Text = v.null2string(.Item("Manufacturer"))
                TextEdit17.Text = v.null2string(.Item("Model"))
                TextEdit19.Text = v.null2string(.Item("VgaCard"))
                TextEdit20.Text = v.null2string(.Item("GetFormatDate"))
                TextEdit14.Text = v.null2string(.Item("GetDriveSerialNumber"))
                MemoEdit1.Text = v.null2string(.Item("GetHdd"))
                MemoEdit2.Text = v.null2string(.Item("GetNote"))
                TextEdit3.Text = v.null2string(.Item("GetStock_Regis"))
                GridLookUpEdit1.EditValue = v.null2string(.Item("SubDirect_Id"))
                Old_did = v.null2string(.Item("SubDirect_Id"))
                ComboBoxEdit4.Text = v.null2string(.Item("Computer_Kind"))
                TextEdit25.Text = v.null2string(.Item("User_1"))
                CheckedComboBoxEdit1.Text = v.null2string(.Item("datafrom"))
                ' Only a value that reads "TRUE", in any case, selects the first option; false,
                ' null or any other text selects the second.
                If v.null2string(.Item("IsNotHide")).ToString.ToUpper = "TRUE" Then
                    RadioGroup1.SelectedIndex = 0
                Else
                    RadioGroup1.SelectedIndex = 1
                End If

            End With
        Else

        End If
    End Sub

#End Region

End Class
