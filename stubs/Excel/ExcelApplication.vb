' Stand-in for Microsoft Excel's COM automation object "Excel.Application" (Application,
' Workbooks, Workbook, Sheets, Worksheet, Range): the members the program calls late bound,
' reading and writing .xlsx files through DocumentFormat.OpenXml instead of a running Excel.
' Mono's Microsoft.VisualBasic CreateObject finds the class by its ProgId attribute in the
' assemblies of the program's folder, so this DLL only has to sit beside the program.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

Namespace ExcelStandIn

    <ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>Closes every workbook still open, without saving, as Excel does when told to quit.</summary>
        Public Sub Quit()
            Workbooks.CloseAll()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _open As New List(Of Workbook)

        Public Function Open(Filename As Object) As Workbook
            Dim wb As New Workbook(Me, CStr(Filename))
            _open.Add(wb)
            Return wb
        End Function

        Friend Sub Forget(wb As Workbook)
            _open.Remove(wb)
        End Sub

        Friend Sub CloseAll()
            For Each wb In _open.ToArray()
                wb.Close()
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The file is read into memory when opened; Save writes the edited copy back to the same path,
    ''' and Close drops unsaved changes.
    ''' </summary>
    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Private ReadOnly _path As String
        Private _stream As MemoryStream
        Private _doc As SpreadsheetDocument

        Friend Sub New(owner As Workbooks, path As String)
            _owner = owner
            _path = path
            Dim bytes = File.ReadAllBytes(path)
            _stream = New MemoryStream()
            _stream.Write(bytes, 0, bytes.Length)
            _stream.Position = 0
            _doc = SpreadsheetDocument.Open(_stream, True, New OpenSettings With {.AutoSave = False})
            Worksheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Worksheets As Sheets

        Friend ReadOnly Property Document As SpreadsheetDocument
            Get
                If _doc Is Nothing Then Throw New InvalidOperationException("The workbook is closed.")
                Return _doc
            End Get
        End Property

        Public Sub Save()
            Dim doc = Document
            For Each wsp In doc.WorkbookPart.WorksheetParts
                wsp.Worksheet.Save()
            Next
            If doc.WorkbookPart.SharedStringTablePart IsNot Nothing Then
                doc.WorkbookPart.SharedStringTablePart.SharedStringTable.Save()
            End If
            ' Closing the package writes the whole zip into the memory stream; it is then reopened
            ' so the workbook stays usable after Save, as in Excel.
            doc.Dispose()
            Dim bytes = _stream.ToArray()
            File.WriteAllBytes(_path, bytes)
            _stream = New MemoryStream()
            _stream.Write(bytes, 0, bytes.Length)
            _stream.Position = 0
            _doc = SpreadsheetDocument.Open(_stream, True, New OpenSettings With {.AutoSave = False})
        End Sub

        ''' <summary>Close(True) saves first; without it, or with False, unsaved changes are dropped.</summary>
        Public Sub Close(Optional SaveChanges As Object = False)
            If CBool(SaveChanges) Then Save()
            If _doc IsNot Nothing Then
                _doc.Dispose()
                _doc = Nothing
                _stream = Nothing
            End If
            _owner.Forget(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _book As Workbook

        Friend Sub New(book As Workbook)
            _book = book
        End Sub

        ''' <summary>A String index is a sheet name (Worksheets("1") is the sheet named 1); a number is a 1-based position.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                Dim wbPart = _book.Document.WorkbookPart
                Dim all = wbPart.Workbook.Sheets.Elements(Of Sheet)().ToList()
                Dim found As Sheet
                If TypeOf Index Is String Then
                    found = all.FirstOrDefault(Function(s) String.Equals(s.Name?.Value, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Else
                    Dim n = CInt(Index)
                    found = If(n >= 1 AndAlso n <= all.Count, all(n - 1), Nothing)
                End If
                If found Is Nothing Then Throw New COMException("Subscript out of range", &H8002000B)
                Return New Worksheet(_book, found.Id.Value)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _book As Workbook
        Private ReadOnly _relId As String

        Friend Sub New(book As Workbook, relId As String)
            _book = book
            _relId = relId
        End Sub

        ''' <summary>All cells of the sheet; Cells(row, column) picks one, and assigning to it sets its value.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        ''' <summary>The rows from the first to the last that hold a cell (row 1 alone when the sheet is empty).</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Dim used = Data.Elements(Of Row)().Where(Function(x) x.Elements(Of Cell)().Any()).Select(AddressOf RowNumber).ToList()
                If used.Count = 0 Then Return New Range(Me, 1, 1)
                Return New Range(Me, used.Min(), 1, used.Max() - used.Min() + 1)
            End Get
        End Property

        Private ReadOnly Property Data As SheetData
            Get
                Dim part = CType(_book.Document.WorkbookPart.GetPartById(_relId), WorksheetPart)
                Dim sd = part.Worksheet.GetFirstChild(Of SheetData)()
                If sd Is Nothing Then sd = part.Worksheet.AppendChild(New SheetData())
                Return sd
            End Get
        End Property

        Friend Function GetValue(row As Integer, col As Integer) As Object
            Dim r = Data.Elements(Of Row)().FirstOrDefault(Function(x) RowNumber(x) = row)
            If r Is Nothing Then Return Nothing
            Dim c = FindCell(r, col)
            If c Is Nothing Then Return Nothing
            Dim text As String = If(c.CellValue IsNot Nothing, c.CellValue.Text, Nothing)
            Dim kind = If(c.DataType IsNot Nothing, c.DataType.Value, CellValues.Number)
            Select Case kind
                Case CellValues.SharedString
                    Dim sst = _book.Document.WorkbookPart.SharedStringTablePart
                    If sst Is Nothing OrElse text Is Nothing Then Return Nothing
                    Return sst.SharedStringTable.Elements(Of SharedStringItem)().ElementAt(Integer.Parse(text, CultureInfo.InvariantCulture)).InnerText
                Case CellValues.InlineString
                    Return If(c.InlineString IsNot Nothing, c.InlineString.InnerText, text)
                Case CellValues.Boolean
                    Return text = "1"
                Case CellValues.String, CellValues.Error
                    Return text
                Case Else
                    If String.IsNullOrEmpty(text) Then Return Nothing
                    Dim d As Double
                    If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                    Return text
            End Select
        End Function

        Friend Sub SetValue(row As Integer, col As Integer, value As Object)
            Dim sd = Data
            Dim r = sd.Elements(Of Row)().FirstOrDefault(Function(x) RowNumber(x) = row)
            If r Is Nothing Then
                r = New Row() With {.RowIndex = CUInt(row)}
                Dim after = sd.Elements(Of Row)().FirstOrDefault(Function(x) RowNumber(x) > row)
                If after Is Nothing Then sd.AppendChild(r) Else sd.InsertBefore(r, after)
            End If
            Dim c = FindCell(r, col)
            If c Is Nothing Then
                c = New Cell() With {.CellReference = ColumnName(col) & row}
                Dim after = r.Elements(Of Cell)().FirstOrDefault(Function(x) ColumnNumber(x.CellReference?.Value) > col)
                If after Is Nothing Then r.AppendChild(c) Else r.InsertBefore(c, after)
            End If
            c.CellFormula = Nothing
            c.InlineString = Nothing
            c.CellValue = Nothing
            If value Is Nothing Then
                c.DataType = Nothing
            ElseIf TypeOf value Is Boolean Then
                c.DataType = CellValues.Boolean
                c.CellValue = New CellValue(If(CBool(value), "1", "0"))
            ElseIf IsNumeric(value) AndAlso Not TypeOf value Is String Then
                c.DataType = Nothing
                c.CellValue = New CellValue(Convert.ToDouble(value).ToString("R", CultureInfo.InvariantCulture))
            Else
                c.DataType = CellValues.InlineString
                c.InlineString = New InlineString(New Text(CStr(value)))
            End If
        End Sub

        Private Shared Function RowNumber(r As Row) As Integer
            Return If(r.RowIndex IsNot Nothing, CInt(r.RowIndex.Value), 0)
        End Function

        Private Shared Function FindCell(r As Row, col As Integer) As Cell
            Dim pos = 0
            For Each c In r.Elements(Of Cell)()
                pos += 1
                ' A cell without a reference sits right after the previous one.
                Dim n = If(c.CellReference IsNot Nothing, ColumnNumber(c.CellReference.Value), pos)
                pos = n
                If n = col Then Return c
            Next
            Return Nothing
        End Function

        Private Shared Function ColumnNumber(reference As String) As Integer
            Dim n = 0
            If reference Is Nothing Then Return 0
            For Each ch In reference.ToUpperInvariant()
                If ch < "A"c OrElse ch > "Z"c Then Exit For
                n = n * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return n
        End Function

        Private Shared Function ColumnName(col As Integer) As String
            Dim s = ""
            While col > 0
                Dim m = (col - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                col = (col - 1) \ 26
            End While
            Return s
        End Function
    End Class

    ''' <summary>
    ''' Either the whole sheet (from Worksheet.Cells), whose default member Item(row, column) gives
    ''' one cell and whose assignment sets that cell, or one cell with its Value.
    ''' </summary>
    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _row As Integer
        Private ReadOnly _col As Integer
        Private ReadOnly _rowCount As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer, Optional rowCount As Integer = 1)
            _sheet = sheet
            _row = row
            _col = col
            _rowCount = rowCount
        End Sub

        ''' <summary>The number of the range's first row.</summary>
        Public ReadOnly Property Row As Integer
            Get
                Return _row
            End Get
        End Property

        ''' <summary>The range's rows; their Count is how many.</summary>
        Public ReadOnly Property Rows As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _rowCount
            End Get
        End Property

        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(_sheet, _row + CInt(RowIndex) - If(_row = 0, 0, 1), _col + CInt(ColumnIndex) - If(_col = 0, 0, 1))
            End Get
            Set(value As Object)
                Dim cell = CType(Item(RowIndex, ColumnIndex), Range)
                cell.Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Return _sheet.GetValue(_row, _col)
            End Get
            Set(v As Object)
                _sheet.SetValue(_row, _col, v)
            End Set
        End Property
    End Class

End Namespace
