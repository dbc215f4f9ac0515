' Stand-in for the DevExpress XtraGrid library: GridControl shows its MainView's columns over a
' bound DataTable in a DataGridView; GridView is the API the program calls on it.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid
    Public Class NavigatorButton
        Public Property Visible As Boolean = True
    End Class
    Public Class NavigatorButtons
        Public ReadOnly Property Append As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property Remove As New NavigatorButton
    End Class
    Public Class EmbeddedNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons
        Public Property Margin As Padding
    End Class
    Public Class LookAndFeelSettings
        Public Property SkinName As String
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Friend ReadOnly Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoGenerateColumns = False,
            .RowHeadersWidth = 50}
        Private _mainView As Views.Grid.GridView
        Private _dataSource As Object

        Public Sub New()
            Controls.Add(Grid)
            AddHandler Grid.DoubleClick, Sub(s, e)
                                             OnDoubleClick(e)
                                             _mainView?.RaiseDoubleClick(e)
                                         End Sub
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
        End Sub

        Public ReadOnly Property EmbeddedNavigator As New EmbeddedNavigator
        ''' <summary>
        ''' This stub never reads the flag, so setting it to True shows no navigator, unlike
        ''' XtraGrid, which draws the embedded navigator under the rows.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Property MainView As Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As Views.Base.BaseView)
                ' Assigning a view that is not a GridView throws an InvalidCastException here,
                ' unlike XtraGrid, where MainView accepts any BaseView.
                _mainView = CType(value, Views.Grid.GridView)
                _mainView.GridControl = Me
            End Set
        End Property

        ''' <summary>Binds the data; the view's visible columns (or, when it has none, every column) are shown.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Grid.DataSource = Nothing
                Grid.Columns.Clear()
                If _mainView IsNot Nothing Then _mainView.BuildColumns(value)
                Grid.DataSource = value
                If _mainView IsNot Nothing Then _mainView.DataBound()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowGroup As DefaultBoolean
    End Class

    Public Class GridColumn
        Inherits Component
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        ''' <summary>
        ''' This stub never reads GroupIndex, so a column with GroupIndex 0 or more stays ungrouped,
        ''' unlike XtraGrid, which groups rows by it.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
        ''' <summary>
        ''' BuildColumns always makes a plain text box column and never reads ColumnEdit, whereas
        ''' XtraGrid shows and edits the cell with this repository item.
        ''' </summary>
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub
        Public Sub New(column As GridColumn, order As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = order
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Find(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GridControl As GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As Columns.GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Value As Object
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        None
        RowFocus
        RowFullFocus
        CellFocus
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject

        Public Function GetAppearance(name As String) As AppearanceObject
            Return CType(GetType(GridViewAppearances).GetProperty(name).GetValue(Me), AppearanceObject)
        End Function
    End Class

    Public Class GridViewInfo
        Friend Sub New(appearance As GridViewAppearances)
            PaintAppearance = appearance
        End Sub
        Public ReadOnly Property PaintAppearance As GridViewAppearances
    End Class

    Public Class OptionsFind
        Public Property FindMode As XtraEditors.FindMode
        Public Property FindNullPrompt As String
        Public Property AlwaysVisible As Boolean
        Public Property FindDelay As Integer
    End Class
    Public Class OptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean
        Public Property MultiSelect As Boolean
    End Class
    ''' <summary>The stand-in's grids are read-only lists unless a designer sets Editable; then a cell is edited where its column's AllowEdit is True.</summary>
    Public Class OptionsBehavior
        ''' <summary>
        ''' This defaults to False here, while XtraGrid defaults it to True, so a view left unset is
        ''' editable in the library but read-only in this stub.
        ''' </summary>
        Public Property Editable As Boolean
    End Class
    Public Class OptionsView
        ''' <summary>
        ''' This defaults to False and is never read, while XtraGrid defaults it to True and
        ''' stretches the columns to fill the view's width.
        ''' </summary>
        Public Property ColumnAutoWidth As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property HeaderFilterButtonShowMode As XtraEditors.Controls.FilterButtonShowMode
        Public Property RowAutoHeight As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class IndicatorInfo
        Public Property DisplayText As String
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As New IndicatorInfo
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As Columns.GridColumn)
            Me.RowHandle = rowHandle : Me.Column = column
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>The program's view of a grid: rows are the bound DataTable's rows in display order.</summary>
    Public Class GridView
        Inherits Base.BaseView
        Public Event DoubleClick As EventHandler
        Public Event Click As EventHandler
        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)
        Public Event CustomDrawRowIndicator As EventHandler(Of RowIndicatorCustomDrawEventArgs)
        Public Event CellValueChanged As EventHandler(Of Base.CellValueChangedEventArgs)

        Public Sub New()
        End Sub
        Public ReadOnly Property Columns As New Columns.GridColumnCollection
        ''' <summary>
        ''' This stub never applies the entries in this list, so rows keep the bound order, unlike
        ''' XtraGrid, which sorts the view by them.
        ''' </summary>
        Public ReadOnly Property SortInfo As New List(Of Columns.GridColumnSortInfo)
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsFind As New OptionsFind
        Public ReadOnly Property OptionsSelection As New OptionsSelection
        Public ReadOnly Property OptionsView As New OptionsView
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupPanelText As String
        Public Property IndicatorWidth As Integer
        Public Property ColumnPanelRowHeight As Integer
        Public Property RowHeight As Integer

        Private ReadOnly Property Grid As DataGridView
            Get
                Return GridControl?.Grid
            End Get
        End Property

        Friend Sub BuildColumns(source As Object)
            Dim table = TryCast(source, DataTable)
            If table Is Nothing AndAlso TypeOf source Is DataView Then table = CType(source, DataView).Table
            Dim shown = Columns.Where(Function(c) c.Visible OrElse c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList()
            If shown.Count = 0 AndAlso table IsNot Nothing Then
                For Each dc As DataColumn In table.Columns
                    Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = dc.ColumnName, .HeaderText = dc.ColumnName, .Name = dc.ColumnName})
                Next
                Return
            End If
            For Each c In shown
                Dim col As New DataGridViewTextBoxColumn With {.DataPropertyName = c.FieldName, .HeaderText = c.Caption, .Name = c.FieldName, .Width = Math.Max(c.Width, 30), .Tag = c}
                If c.DisplayFormat.FormatString <> "" Then col.DefaultCellStyle.Format = c.DisplayFormat.FormatString.Replace("{0:", "").TrimEnd("}"c)
                Grid.Columns.Add(col)
            Next
        End Sub

        Friend Sub DataBound()
            RemoveHandler Grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler Grid.CellFormatting, AddressOf OnCellFormatting
            Grid.ReadOnly = Not OptionsBehavior.Editable
            RemoveHandler Grid.CellBeginEdit, AddressOf OnCellBeginEdit
            AddHandler Grid.CellBeginEdit, AddressOf OnCellBeginEdit
            RemoveHandler Grid.CellValueChanged, AddressOf OnCellValueChanged
            AddHandler Grid.CellValueChanged, AddressOf OnCellValueChanged
            RemoveHandler Grid.DataBindingComplete, AddressOf OnBound
            AddHandler Grid.DataBindingComplete, AddressOf OnBound
            OnBound(Grid, Nothing)
        End Sub

        Private Sub OnBound(sender As Object, e As EventArgs)
            Dim header As New RowIndicatorCustomDrawEventArgs(-1)
            RaiseEvent CustomDrawRowIndicator(Me, header)
            If header.Info.DisplayText IsNot Nothing Then Grid.TopLeftHeaderCell.Value = header.Info.DisplayText
            For Each r As DataGridViewRow In Grid.Rows
                Dim a As New RowIndicatorCustomDrawEventArgs(r.Index)
                RaiseEvent CustomDrawRowIndicator(Me, a)
                If a.Info.DisplayText IsNot Nothing Then r.HeaderCell.Value = a.Info.DisplayText
            Next
        End Sub

        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim a As New RowCellStyleEventArgs(e.RowIndex, TryCast(Grid.Columns(e.ColumnIndex).Tag, Columns.GridColumn))
            If a.Column Is Nothing Then Return
            RaiseEvent RowCellStyle(Me, a)
            ' Only the BackColor and ForeColor set by the handler reach the cell; XtraGrid also
            ' applies the other settings of the appearance, such as its font.
            If Not a.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = a.Appearance.BackColor : e.CellStyle.SelectionBackColor = a.Appearance.BackColor
            If Not a.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.Appearance.ForeColor : e.CellStyle.SelectionForeColor = a.Appearance.ForeColor
        End Sub

        Private Sub OnCellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim c = TryCast(Grid.Columns(e.ColumnIndex).Tag, Columns.GridColumn)
            e.Cancel = c Is Nothing OrElse Not c.OptionsColumn.AllowEdit
        End Sub

        Private Sub OnCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim c = TryCast(Grid.Columns(e.ColumnIndex).Tag, Columns.GridColumn)
            If c IsNot Nothing Then RaiseEvent CellValueChanged(Me, New Base.CellValueChangedEventArgs(e.RowIndex, c, Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(Grid Is Nothing, 0, Grid.Rows.Count)
            End Get
        End Property

        ''' <summary>The row handle of the current row, or -2147483648 when there is none.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                If Grid Is Nothing OrElse Grid.CurrentRow Is Nothing Then Return Integer.MinValue
                Return Grid.CurrentRow.Index
            End Get
            Set(value As Integer)
                If Grid Is Nothing OrElse value < 0 OrElse value >= Grid.Rows.Count OrElse Grid.Columns.Count = 0 Then Return
                Dim col = Grid.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(c) c.Visible)
                If col IsNot Nothing Then Grid.CurrentCell = Grid.Rows(value).Cells(col.Index)
            End Set
        End Property

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If Grid Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= Grid.Rows.Count Then Return Nothing
            Return TryCast(Grid.Rows(rowHandle).DataBoundItem, DataRowView)?.Row
        End Function

        Public Sub DeleteRow(rowHandle As Integer)
            GetDataRow(rowHandle)?.Delete()
        End Sub

        Public Function GetViewInfo() As GridViewInfo
            Return New GridViewInfo(Appearance)
        End Function

        Public ReadOnly Property BaseView As GridView
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' The body is empty, so no detail rows open, unlike XtraGrid, which expands or collapses
        ''' the master row's details.
        ''' </summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expanded As Boolean)
        End Sub
        Public Sub BeginSort()
        End Sub
        Public Sub EndSort()
            Grid?.Refresh()
        End Sub
        ''' <summary>
        ''' ClearSorting and ClearGrouping do nothing in this stub, whereas XtraGrid removes the
        ''' view's sorting and grouping.
        ''' </summary>
        Public Sub ClearSorting()
        End Sub
        Public Sub ClearGrouping()
        End Sub
        Public Sub Invalidate()
            Grid?.Invalidate()
        End Sub
    End Class
End Namespace
