' Stand-in for the DevExpress XtraPivotGrid library: the pivot table is worked out from the bound
' DataTable (row and column area fields group, data area fields are summed) and shown in a grid.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum
    Public Enum PivotGridValueType
        Value
        Total
        GrandTotal
        CustomTotal
    End Enum

    Public Class PivotFieldAppearances
        Public ReadOnly Property Cell As New AppearanceObject
        Public ReadOnly Property CellGrandTotal As New AppearanceObject
        Public ReadOnly Property CellTotal As New AppearanceObject
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property Value As New AppearanceObject
        Public ReadOnly Property ValueGrandTotal As New AppearanceObject
        Public ReadOnly Property ValueTotal As New AppearanceObject
    End Class

    Public Class PivotGridFieldOptions
        Public Property AllowSort As DefaultBoolean
    End Class

    Public Class PivotGridField
        Inherits Component
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property UnboundFieldName As String
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer
        Public Property Width As Integer = 100
        Public ReadOnly Property Appearance As New PivotFieldAppearances
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property Options As New PivotGridFieldOptions
    End Class

    Public Class PivotGridAppearances
        Public ReadOnly Property Cell As New AppearanceObject
        Public ReadOnly Property ColumnHeaderArea As New AppearanceObject
        Public ReadOnly Property CustomTotalCell As New AppearanceObject
        Public ReadOnly Property DataHeaderArea As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property ExpandButton As New AppearanceObject
        Public ReadOnly Property FieldHeader As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
        Public ReadOnly Property FieldValueGrandTotal As New AppearanceObject
        Public ReadOnly Property FieldValueTotal As New AppearanceObject
        Public ReadOnly Property FilterHeaderArea As New AppearanceObject
        Public ReadOnly Property FilterSeparator As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property GrandTotalCell As New AppearanceObject
        Public ReadOnly Property HeaderArea As New AppearanceObject
        Public ReadOnly Property HeaderFilterButton As New AppearanceObject
        Public ReadOnly Property HeaderFilterButtonActive As New AppearanceObject
        Public ReadOnly Property HeaderGroupLine As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property RowHeaderArea As New AppearanceObject
        Public ReadOnly Property SelectedCell As New AppearanceObject
        Public ReadOnly Property TotalCell As New AppearanceObject
    End Class

    Public Class PivotGridOptionsPrint
        Public Property UsePrintAppearance As Boolean
    End Class

    Public Class PivotFieldDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(valueType As PivotGridValueType, value As Object, displayText As String)
            Me.ValueType = valueType : Me.Value = value : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property ValueType As PivotGridValueType
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Class PivotCustomAppearanceEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, appearance As AppearanceObject)
            Me.Value = value : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property Value As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Event FieldValueDisplayText As EventHandler(Of PivotFieldDisplayTextEventArgs)
        Public Event CustomAppearance As EventHandler(Of PivotCustomAppearanceEventArgs)
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Private ReadOnly filterLine As New Label With {.Dock = DockStyle.Top, .Height = 22}
        Private _dataSource As Object

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(filterLine)
        End Sub

        Public ReadOnly Property Fields As New List(Of PivotGridField)
        Public ReadOnly Property Appearance As New PivotGridAppearances
        Public ReadOnly Property AppearancePrint As New PivotGridAppearances
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint
        Public Property ActiveFilterString As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                ' Only a DataTable is pivoted, and any other source, such as a list or DataView,
                ' leaves the grid empty, whereas DevExpress binds those too.
                Grid.DataSource = If(TypeOf value Is DataTable, Build(CType(value, DataTable)), Nothing)
                If IsHandleCreated Then Grid.AutoResizeColumns()
            End Set
        End Property

        ''' <summary>The pivot of the last bound data: one row per row-area value set, one column per
        ''' column-area value set and data field, a grand total column and row.</summary>
        Public ReadOnly Property Result As DataTable
            Get
                Return TryCast(Grid.DataSource, DataTable)
            End Get
        End Property

        Private Function InArea(area As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Area = area).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        Private Shared Function Key(row As DataRow, fields As List(Of PivotGridField)) As String
            Return String.Join(" | ", fields.Select(Function(f) Convert.ToString(row(f.FieldName))))
        End Function

        Private Function Build(source As DataTable) As DataTable
            Dim rowFields = InArea(PivotArea.RowArea), colFields = InArea(PivotArea.ColumnArea), dataFields = InArea(PivotArea.DataArea)
            ' Filter area fields are only listed by caption, and ActiveFilterString is never read,
            ' so no rows are filtered out, unlike DevExpress.
            filterLine.Text = String.Join("   ", InArea(PivotArea.FilterArea).Select(Function(f) "[" & f.Caption & "]"))
            ' FieldValueDisplayText is raised only for the grand total caption, not for each row
            ' or column value as in DevExpress.
            Dim grandText = DisplayText(PivotGridValueType.GrandTotal, Nothing, "Grand Total")
            Dim result As New DataTable
            For Each f In rowFields
                result.Columns.Add(If(f.Caption = "", f.FieldName, f.Caption), GetType(String))
            Next
            If rowFields.Count = 0 Then result.Columns.Add("", GetType(String))
            ' Keys are compared as joined strings, so numbers sort as text: values 9 and 10 give
            ' keys "9" and "10", and "10" comes first, whereas DevExpress sorts by the field's own
            ' values.
            Dim colKeys = source.Rows.Cast(Of DataRow).Select(Function(r) Key(r, colFields)).Distinct().OrderBy(Function(k) k).ToList()
            For Each ck In colKeys
                For Each d In dataFields
                    result.Columns.Add(If(colFields.Count = 0, If(d.Caption = "", d.FieldName, d.Caption), ck & If(dataFields.Count > 1, " - " & d.Caption, "")), GetType(Decimal))
                Next
            Next
            If colFields.Count > 0 Then
                For Each d In dataFields
                    result.Columns.Add(grandText & If(dataFields.Count > 1, " - " & d.Caption, ""), GetType(Decimal))
                Next
            End If
            Dim firstData = Math.Max(rowFields.Count, 1)
            ' Rows group by the whole row key only, so outer row fields get no subtotals and
            ' nothing can be expanded or collapsed, unlike DevExpress.
            For Each g In source.Rows.Cast(Of DataRow).GroupBy(Function(r) Key(r, rowFields)).OrderBy(Function(x) x.Key)
                Dim nr = result.NewRow()
                For i = 0 To rowFields.Count - 1
                    nr(i) = Convert.ToString(g.First()(rowFields(i).FieldName))
                Next
                Fill(nr, firstData, g, colFields, colKeys, dataFields)
                result.Rows.Add(nr)
            Next
            Dim total = result.NewRow()
            total(0) = grandText
            Fill(total, firstData, source.Rows.Cast(Of DataRow), colFields, colKeys, dataFields)
            result.Rows.Add(total)
            Return result
        End Function

        Private Shared Sub Fill(target As DataRow, start As Integer, rows As IEnumerable(Of DataRow), colFields As List(Of PivotGridField), colKeys As List(Of String), dataFields As List(Of PivotGridField))
            Dim c = start
            For Each ck In colKeys
                For Each d In dataFields
                    ' Data fields are always summed, with DBNull counted as 0, and there is no
                    ' other summary type to choose.
                    target(c) = rows.Where(Function(r) Key(r, colFields) = ck).Sum(Function(r) If(IsDBNull(r(d.FieldName)), 0D, Convert.ToDecimal(r(d.FieldName))))
                    c += 1
                Next
            Next
            If colFields.Count > 0 Then
                For Each d In dataFields
                    target(c) = rows.Sum(Function(r) If(IsDBNull(r(d.FieldName)), 0D, Convert.ToDecimal(r(d.FieldName))))
                    c += 1
                Next
            End If
        End Sub

        Private Function DisplayText(type As PivotGridValueType, value As Object, text As String) As String
            Dim e As New PivotFieldDisplayTextEventArgs(type, value, text)
            RaiseEvent FieldValueDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Grid.AutoResizeColumns()
            AddHandler Grid.CellFormatting, Sub(s, e)
                                                ' Only cells holding a Decimal raise
                                                ' CustomAppearance, and only BackColor and Font are
                                                ' taken from the handler; each field's Width,
                                                ' CellFormat and Appearance, and the grid's own
                                                ' Appearance settings, are never applied.
                                                If e.RowIndex < 0 OrElse Not TypeOf e.Value Is Decimal Then Return
                                                Dim a As New PivotCustomAppearanceEventArgs(e.Value, New AppearanceObject With {.Font = Grid.Font})
                                                RaiseEvent CustomAppearance(Me, a)
                                                If Not a.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = a.Appearance.BackColor
                                                If a.Appearance.Font IsNot Grid.Font Then e.CellStyle.Font = a.Appearance.Font
                                            End Sub
        End Sub

        ''' <summary>A print preview of the pivot table: A4 pages (at 100 dpi) drawn as plain text rows and
        ''' shown in a window. It draws the pages itself, so no printer need be installed.</summary>
        Public Sub ShowPrintPreview()
            Dim t = Result
            If t Is Nothing Then Return
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
            Dim lineHeight = Font.Height + 4, perPage = (1169 - 200) \ lineHeight - 1
            Dim w = (827 - 100) \ Math.Max(t.Columns.Count, 1)
            For first = 0 To Math.Max(t.Rows.Count - 1, 0) Step perPage
                Dim page As New Bitmap(827, 1169)
                Using g = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    For i = 0 To t.Columns.Count - 1
                        g.DrawString(t.Columns(i).ColumnName, Font, Brushes.Black, 50 + i * w, 100)
                    Next
                    For r = first To Math.Min(first + perPage, t.Rows.Count) - 1
                        For i = 0 To t.Columns.Count - 1
                            g.DrawString(Convert.ToString(t.Rows(r)(i)), Font, Brushes.Black, 50 + i * w, 100 + (r - first + 1) * lineHeight)
                        Next
                    Next
                End Using
                pages.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
            Next
            Using dlg As New Form With {.Text = "Print Preview", .Size = New Size(890, 900), .StartPosition = FormStartPosition.CenterScreen, .ShowInTaskbar = False, .KeyPreview = True}
                dlg.Controls.Add(pages)
                AddHandler dlg.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then dlg.Close()
                dlg.ShowDialog()
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
