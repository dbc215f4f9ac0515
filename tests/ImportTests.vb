Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet
Imports talteNia

''' <summary>The main menu's Excel import of a workbook into Stock.</summary>
Public Class ImportTests
    ''' <summary>A workbook whose sheet "1" holds the given rows from row 2 (row 1 is a heading).</summary>
    Private Shared Function Workbook(rows As String()()) As String
        ' Each call writes the same file name in the current directory and replaces the previous
        ' workbook. The second test relies on this, since each sheet is imported before the next
        ' is written.
        Dim file = IO.Path.Combine(Environment.CurrentDirectory, "stock.xlsx")
        Using doc = SpreadsheetDocument.Create(file, SpreadsheetDocumentType.Workbook)
            Dim wb = doc.AddWorkbookPart()
            wb.Workbook = New Workbook()
            Dim ws = wb.AddNewPart(Of WorksheetPart)()
            Dim data As New SheetData()
            ' Inline strings keep every cell's text in the sheet itself, so no shared-string part
            ' is needed.
            data.Append(New Row(New Cell With {.CellReference = "A1", .DataType = CellValues.InlineString, .InlineString = New InlineString(New Text("heading"))}) With {.RowIndex = 1UI})
            For r = 0 To rows.Length - 1
                Dim row As New Row With {.RowIndex = CUInt(r + 2)}
                For c = 0 To rows(r).Length - 1
                    ' A Nothing entry leaves the cell out rather than writing an empty one, while
                    ' letters still follow the array index. For example, {Nothing, "END"} puts END
                    ' in B2.
                    If rows(r)(c) Is Nothing Then Continue For
                    ' ChrW(65 + c) yields one letter, valid for indexes 0 to 25. Item sets nothing
                    ' beyond index 13 (N), and unset entries are skipped above.
                    row.Append(New Cell With {.CellReference = ChrW(65 + c) & (r + 2), .DataType = CellValues.InlineString, .InlineString = New InlineString(New Text(rows(r)(c)))})
                Next
                data.Append(row)
            Next
            ws.Worksheet = New Worksheet(data)
            wb.Workbook.AppendChild(New Sheets(New Sheet With {.Id = wb.GetIdOfPart(ws), .SheetId = 1UI, .Name = "1"}))
        End Using
        Return file
    End Function

    ''' <summary>The text of column 29 (AC) in each row of the saved workbook.</summary>
    Private Shared Function Column29(file As String) As List(Of String)
        Using doc = SpreadsheetDocument.Open(file, False)
            ' Only the AC cells the import wrote are returned, in document order, so the count
            ' equals the number of rows it marked.
            Dim cells = doc.WorkbookPart.WorksheetParts.First().Worksheet.Descendants(Of Cell)().Where(Function(c) c.CellReference.Value.StartsWith("AC"))
            Return cells.Select(Function(c) c.InnerText).ToList()
        End Using
    End Function

    ''' <summary>A data row: kind, group code, budget, machine name, registration and value in the columns the import reads.</summary>
    Private Shared Function Item(kind As String, computer As String, regis As String, number As String) As String()
        ' r(27) gives 28 slots (A to AB), so the row stops just before AC, where the import writes
        ' its mark. For example, Item("1", "3", "R-1", "123") fills B=1, C=3, D=2567, E=PC-R-1,
        ' F=R-1, I=15000 and N=123.
        Dim r(27) As String
        r(1) = kind : r(2) = computer : r(3) = "2567" : r(4) = "PC-" & regis : r(5) = regis : r(8) = "15000" : r(13) = number
        Return r
    End Function

    Private Shared Function Import(file As String) As Ui
        Global.talteNia.My.MyProject.Forms.MainMenu = Nothing
        Dim menu = Global.talteNia.My.MyProject.Forms.MainMenu
        Return Ui.Run(Sub()
                          menu.Show()
                          menu.TextEdit6.Text = file
                          Ui.Raise(menu.SimpleButton5, "OnClick", EventArgs.Empty)
                          menu.Close()
                      End Sub)
    End Function

    <Fact>
    Public Sub Import_ReplacesStockWithTheSheetRowsUntilEnd_AndMarksThem()
        Db.Reset()
        Ui.InNewFolder()
        Db.Exec("Insert Into Stock (Stock_Id,Stock_Kind) Values ('0999','Old')")
        ' The END row stops the import, so R-3 never reaches Stock, and the old 0999 row must be
        ' gone afterwards. Kind 1 becomes Computer/NoteBook and kind 4 becomes Monitor with an
        ' empty Computer_kind. The value 123 is padded to U0000000123, while the 11-digit value
        ' stays U12345678901.
        Dim file = Workbook({Item("1", "3", "R-1", "123"), Item("4", "9", "R-2", "12345678901"), New String() {Nothing, "END"}, Item("2", "1", "R-3", "7")})
        Import(file)
        Dim stock = Db.Table("Select * From Stock Order By Stock_Id")
        Assert.Equal(2, stock.Rows.Count)
        Assert.Equal({"1001", "1002"}, stock.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Stock_Id"))))
        Assert.Equal({"Computer", "Monitor"}, stock.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Stock_Kind"))))
        Assert.Equal({"NoteBook", ""}, stock.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Computer_kind"))))
        Assert.Equal({"U0000000123", "U12345678901"}, stock.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("SubDirect_Id"))))
        Assert.Equal({"R-1", "R-2"}, stock.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Stock_Regis"))))
        Assert.Equal(15000D, CDec(stock.Rows(0)("Stock_values")))
        ' billrec is expected to hold the last Stock_Id issued, 1002.
        Assert.Equal("1002", CStr(Db.Scalar("Select Stock_Id From billrec")))
        ' Three Success marks are expected in AC, though only two rows land in Stock.
        Assert.Equal({"Success", "Success", "Success"}, Column29(file))
    End Sub

    <Fact>
    Public Sub Import_OfASheetThatStartsWithEnd_LeavesStockEmpty_WithoutEndStopsAfterTheLastRow_UnopenedKeepsStock()
        Db.Reset()
        Ui.InNewFolder()
        Db.Exec("Insert Into Stock (Stock_Id,Stock_Kind) Values ('0999','Old')")
        ' A first row of lower-case "end" must stop the import at once, and Stock must still end
        ' empty. This shows that the end word matches regardless of case and that existing rows
        ' are removed even when nothing is imported.
        Import(Workbook({New String() {Nothing, "end"}, Item("1", "1", "R-1", "1")}))
        Assert.Equal(0L, CLng(Db.Scalar("Select Count(*) From Stock")))
        ' With no end row, both rows are imported and the import stops after the last one.
        Assert.True(Import(Workbook({Item("1", "1", "R-1", "1"), Item("2", "1", "R-2", "2")})).Said("ดำเนินการเรียบร้อยแล้ว"))
        Assert.Equal(2L, CLng(Db.Scalar("Select Count(*) From Stock")))
        ' A workbook that cannot be opened must produce no success message and must leave the two
        ' stored rows in place.
        Dim run = Import(IO.Path.Combine(Environment.CurrentDirectory, "missing.xlsx"))
        Assert.False(run.Said("ดำเนินการเรียบร้อยแล้ว"), String.Join("|", run.Messages))
        Assert.Equal(2L, CLng(Db.Scalar("Select Count(*) From Stock")))
    End Sub
End Class
