' Loads joined stock records from a SQL Server database into a DevExpress pivot grid and lets the
' user refresh, print-preview or close it. Loading runs on form load and again from a toolbar
' button, both through refreshdata, which rebinds the grid to a fresh table each time. Negative
' cells are shown yellow and bold using one cached bold font that the form disposes when closing.
Imports DevExpress.Utils
Imports System.Data
Imports System.Data.Odbc
Imports DevExpress.Data.Filtering
Imports MySql.Data.MySqlClient
Imports DevExpress.Data
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors
Public Class PrivotG_1
    Dim v As New Vfunction
    Dim t As New System.Data.DataTable
    Dim M As New _MySql
    Dim _Mysqlcon As New SqlClient.SqlConnection
    Dim cmd As New OdbcCommand
    Dim cnobj As New OdbcConnection
    Dim Dset As DataSet
    Dim DataBaseTable As DataTable
    Dim DataAdapter As OdbcDataAdapter
    Dim voption As String
    ''' <summary>
    ''' Created lazily by the first negative cell and reused for all later ones, so only one Font is
    ''' allocated.
    ''' </summary>
    Private boldFont As Font

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Call InitSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    Private Sub CloseIngMe(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If boldFont IsNot Nothing Then
            boldFont.Dispose()
            boldFont = Nothing
        End If

    End Sub
    Public Sub refreshdata()

        w.CreateWaitDialog("", "")
        Try
            ' A new connection is built only while the current one is closed.
            If _Mysqlcon.State = ConnectionState.Closed Then
                _Mysqlcon = New SqlConnection
                _Mysqlcon.ConnectionString = M._MySqlConnectiongString
                _Mysqlcon.Open()
            End If

            Dim Tsql As String = ""
            Dim Da As SqlDataAdapter
            Dim dt As DataTable

            ' The constant column 1 As Vtotal lets the pivot count rows by summing it; three
            ' matching stock rows sum to 3. The explicit S. aliases keep these names tied to the
            ' Stock table even though Select * also brings columns from the other two tables.
            Tsql = "Select *,S.Stock_Id As Stock_Id,S.Runrecno As Runrecno,1 As Vtotal "
            Tsql &= "From Stock As S,_SubDirect As Sd,_Direct As D"
            Tsql &= " Where S.SubDirect_Id=Sd.SubDirect_Id And Sd.Direct_Id=D.Direct_Id"
            ' The text in voption is appended right after the join conditions, so it must begin
            ' with " And" to form valid SQL.
            Tsql &= voption
            Tsql &= " Order by S.Stock_pee,S.DataFrom,S.Stock_Kind,S.Computer_kind"

            Da = New SqlDataAdapter(Tsql, _Mysqlcon)
            ' Fill opens a closed connection itself and closes it again afterwards, so the query
            ' still runs.
            _Mysqlcon.Close()
            dt = New DataTable
            Da.Fill(dt)

            If dt.Rows.Count > 0 Then

            Else

            End If

            ' The grid is cleared before the new table is bound.
            PivotGridControl1.DataSource = Nothing
            PivotGridControl1.DataSource = dt
        Finally
            w.CloseWaitDialog()
        End Try

    End Sub

    Private Sub PrivotG_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub


    Private Sub PivotG_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call ini_get()
        Call refreshdata()

    End Sub

    Public Sub ini_get()

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        Call PivotGridControl1.ShowPrintPreview()
    End Sub

    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PivotGridControl1.FieldValueDisplayText
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            ' Only the grand total header gets this fixed Thai caption; all other headers keep
            ' their normal text.
            e.DisplayText = "รวมทั้งสิ้น"
        End If
    End Sub


    Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Call refreshdata()
    End Sub

    Private Sub pivotGridControl1_CustomAppearance(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotCustomAppearanceEventArgs) Handles PivotGridControl1.CustomAppearance
        ' A null value is converted to 0, which is not negative, so the cell stays unhighlighted.
        If e.Value IsNot Nothing And Convert.ToDecimal(e.Value) < 0 Then
            e.Appearance.BackColor = Color.Yellow
            If boldFont Is Nothing Then boldFont = New Font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.Font = boldFont
        End If
    End Sub

End Class
