' Fills the form's drop-down lists from lookup tables in the database and sets up skins and grid
' layout when the form is built. AddStockKind opens the shared connection if it is closed, then
' runs five queries in a row. It loads one column from each into a combo box or checked combo box,
' in Runrecno order, and closes the connection at the end. The constructor turns on form skins and
' sets GridView2's row heights and group panel before calling defineGrid.
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports Microsoft.VisualBasic
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen

Partial Public Class FrmAdd_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    Dim CreatFile As String = ""
    ''' <summary>
    ''' Supplies the connection string used whenever _Mysqlcon has to be rebuilt.
    ''' </summary>
    Dim M As New _MySql
    Dim v As New Vfunction
    Dim Old_did As String = ""
    ''' <summary>
    ''' Shared by every query in AddStockKind; it is replaced by a new object only when found
    ''' closed.
    ''' </summary>
    Dim _Mysqlcon As New SqlClient.SqlConnection

    Sub AddStockKind()
        w.CreateWaitDialog("", "")
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlClient.SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        Try
            Dim qry As String = ""
            ' Always empty here, so each query returns every row; for example "Select * From
            ' _Stockkind Where 1=1 Order by Runrecno".
            Dim condition As String = ""
            qry = "Select * From _Stockkind"
            qry &= " Where 1=1"
            qry &= condition
            qry &= " Order by Runrecno"
            Dim da As New SqlClient.SqlDataAdapter(qry, _Mysqlcon)
            ' One table is reused for all five queries. Clear drops only the rows, and Fill adds
            ' any columns the next table needs, so each lookup by column name still finds its
            ' values.
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' ComboBoxEdit1, 2 and 4 are not cleared first, so each call adds these rows
                    ' again; ComboBoxEdit3 and CheckedComboBoxEdit1 are cleared before filling.
                    ComboBoxEdit1.Properties.Items.Add(dt.Rows(i)("StockKind"))
                Next
                ' The popup is 150 pixels wider than the editor and 250 high; for ComboBoxEdit1
                ' and 4 this is set only when rows came back.
                ComboBoxEdit1.Properties.PopupFormSize = New Size(ComboBoxEdit1.Width + 150, 250)
            End If

            qry = "Select * From _methodName"
            qry &= " Where 1=1"
            qry &= condition
            qry &= " Order by Runrecno"
            da = Nothing
            da = New SqlClient.SqlDataAdapter(qry, _Mysqlcon)
            dt.Clear()
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ComboBoxEdit2.Properties.Items.Add(dt.Rows(i)("methodName"))
                Next
            End If
            ' Unlike ComboBoxEdit1, the popup size here is set even when _methodName returns no
            ' rows.
            ComboBoxEdit2.Properties.PopupFormSize = New Size(ComboBoxEdit2.Width + 150, 250)

            qry = "Select * From _status"
            qry &= " Where 1=1"
            qry &= " Order by Runrecno"
            da = Nothing
            da = New SqlClient.SqlDataAdapter(qry, _Mysqlcon)
            dt.Clear()
            da.Fill(dt)
            ComboBoxEdit3.Properties.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                ComboBoxEdit3.Properties.Items.Add(dt.Rows(i)("status"))
            Next
            ComboBoxEdit3.Properties.PopupFormSize = New Size(ComboBoxEdit3.Width + 150, 250)

            qry = "Select * From _Computer_Kind"
            qry &= " Where 1=1"
            qry &= condition
            qry &= " Order by Runrecno"

            da = New SqlClient.SqlDataAdapter(qry, _Mysqlcon)
            dt.Clear()
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ComboBoxEdit4.Properties.Items.Add(dt.Rows(i)("Computer_Kind"))
                Next
                ComboBoxEdit4.Properties.PopupFormSize = New Size(ComboBoxEdit4.Width + 150, 250)
            End If


            qry = "Select DataFrom,Runrecno,Note,Id From _DataFrom"
            qry &= " Where 1=1"
            qry &= condition
            qry &= " Order by Runrecno"
            da = Nothing
            da = New SqlClient.SqlDataAdapter(qry, _Mysqlcon)

            dt.Clear()
            da.Fill(dt)
            CheckedComboBoxEdit1.Properties.Items.Clear()
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    CheckedComboBoxEdit1.Properties.Items.Add(dt.Rows(i)("DataFrom"))
                Next
            End If


        Finally
            ' The connection is closed here even if it was already open on entry. This close and
            ' CloseWaitDialog run even when a Fill above throws.
            If _Mysqlcon.State = ConnectionState.Open Then
                _Mysqlcon.Close()
            End If
            w.CloseWaitDialog()
        End Try
    End Sub


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' InitSkins already registers the bonus skins, so the next line registers them a second
        ' time.
        InitSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        ' GridView2 is given these heights and the group panel before defineGrid runs.
        GridView2.RowHeight = 36
        GridView2.ColumnPanelRowHeight = 40
        GridView2.GroupPanelText = "ลากหัวข้อนำมาวางที่นี่เพื่อทำการ Group หัวข้อ"
        GridView2.OptionsView.ShowGroupPanel = True
        ' Add any initialization after the InitializeComponent() call.
        defineGrid()
    End Sub
    Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()


    End Sub


End Class
