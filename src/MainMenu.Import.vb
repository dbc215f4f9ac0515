' Imports the rows of an Excel workbook into the Stock table when PictureEdit1 is clicked. It
' opens the file named in TextEdit6 through Excel automation and empties Stock. It then walks the
' sheet from row 2, turning coded columns into text and fetching a new id for each row. That id is
' stamped into BillRec, and one Stock row is inserted with fixed defaults for fields the sheet
' does not hold. Processed rows are marked in column 29 and the workbook is saved back, while on
' any error it is closed unsaved. The shared connection _Mysqlcon is opened here when closed and
' is closed again on both exits.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports talteNia.LinkFunction
Imports System.Data.SqlClient

Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

#Region "loopdata"

    Private Sub PictureEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.Click

        ' Any statement that fails stops the import and jumps to ImportError, which closes the
        ' workbook and the connection and shows the error instead of the success message.
        On Error GoTo ImportError


        w.CreateWaitDialog("", "")
        CloseExcel()
        CloseMsword()

        Dim ExcelBK As Object
        Dim ExcelOP As Object
        Dim ExcelSH As Object

        'Open File 
        ExcelBK = CreateObject("Excel.Application")
        ' Excel is driven through Object variables, so each call is resolved at run time.
        ' Worksheets("1") on the next lines picks the sheet whose name is "1", not the first sheet
        ' by position.
        ExcelOP = ExcelBK.Workbooks.Open(TextEdit6.Text)

        'Sheet 
        ExcelSH = ExcelOP.Worksheets("1")
        ' Gives the last used row as the first used row plus the used row count minus one, so a
        ' used range starting at row 1 with 50 rows gives 50.
        Dim lastRow As Integer = ExcelSH.UsedRange.Row + ExcelSH.UsedRange.Rows.Count - 1

        'Application Hide()
        ExcelBK.Visible = False

        Dim Loop_1 As Boolean = True
        Dim i As New Integer
        ' Reading starts at row 2 and goes down one row per pass.
        i = 2

        ' Only a Closed connection is replaced and opened, using M._MySqlConnectiongString; an
        ' already open connection is reused as it is.
        If _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlClient.SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        ' Every Stock row is removed before any insert, and no transaction is used, so rows
        ' deleted or inserted before a failure stay as they are.
        Dim strDelete As String = "Delete From Stock"
        Dim cmd As SqlCommand = Nothing
        cmd = Nothing
        cmd = New SqlCommand(strDelete, _Mysqlcon)
        cmd.ExecuteNonQuery()

        Do While Loop_1 AndAlso i <= lastRow

            Dim Check As String = v.null2string(ExcelSH.cells(i, 2).value)
            ' The mark is written before the END test, so the END row is marked too; marks last
            ' only if the save after the loop is reached.
            ExcelSH.cells(i, 29) = "Success"

            ' The loop ends at the text END in column 2, in any case, or after the last used row.
            ' Loop_1 is never set to False.
            If Check.ToUpper = "END" Then
                Exit Do
            Else
                Dim strNote As String = ""
                'จัดกลุ่ม
                Select Case Check
                    ' Column 2 codes become kind names, so "3" becomes Scanner, and an empty cell
                    ' or any other text becomes Other.
                    Case "1"
                        Check = "Computer"
                    Case "2"
                        Check = "Printer"
                    Case "3"
                        Check = "Scanner"
                    Case "4"
                        Check = "Monitor"
                    Case "5"
                        Check = "Peripheral"
                    Case Else
                        Check = "Other"
                End Select

                Dim stock_No As String = v.null2string(ExcelSH.cells(i, 6).value)
                Dim stock_sn As String = v.null2string(ExcelSH.cells(i, 21).value)
                ' Fund and status are the same fixed Thai text for every imported row.
                Dim stock_fund As String = "งบประมาณ"
                Dim stock_status As String = "ใช้งานได้ (ปกติ)"
                Dim stock_bnp As String = v.null2string(ExcelSH.cells(i, 4).value)
                Dim stock_value As Decimal = v.text2number(ExcelSH.cells(i, 9).value)
                Dim stock_location_building As String = ""
                Dim stock_location_class As String = ""
                Dim stock_location_room As String = ""
                Dim stock_p_name As String = v.null2string(ExcelSH.cells(i, 11).value)
                Dim stock_p_po As String = v.null2string(ExcelSH.cells(i, 12).value)

                Dim stock_note As String = v.null2string(ExcelSH.cells(i, 18).value)
                Dim getComputerName As String = v.null2string(ExcelSH.cells(i, 5).value)
                Dim getOsPlatForm As String = v.null2string(ExcelSH.cells(i, 19).value)
                Dim getOs64 As String = "n/a"

                ' Storing Now.Date in a String turns today's date into text in the current
                ' culture's format, with the time part at midnight.
                Dim getNow As String = Now.Date
                Dim getOsFullName As String = v.null2string(ExcelSH.cells(i, 19).value)
                Dim getMacName As String = v.null2string(ExcelSH.cells(i, 27).value)
                Dim getIpV4 As String = v.null2string(ExcelSH.cells(i, 26).value)
                Dim getCpuDetail As String = v.null2string(ExcelSH.cells(i, 23).value)
                Dim getCpuName As String = v.null2string(ExcelSH.cells(i, 22).value)

                Dim getManu As String = ""
                Dim getModel As String = v.null2string(ExcelSH.cells(i, 20).value)
                Dim getVga As String = v.null2string(ExcelSH.cells(i, 25).value)
                Dim getDisk As String = ""
                Dim getDriveNum As String = ""

                Dim getHdd As String = v.null2string(ExcelSH.cells(i, 24).value)
                ' Column 7 is kept in the note with a "GFMIS >> " prefix, so an empty cell still
                ' stores the prefix alone.
                Dim getHsdd As String = "GFMIS >> " & v.null2string(ExcelSH.cells(i, 7).value)

                Dim Stock_kind As String = ""
                Dim getOsVesion As String = ""
                Dim stockRegis As String = v.null2string(ExcelSH.cells(i, 14).value)
                ' Pads the column 14 value to ten digits and prefixes U, so 123 becomes
                ' U0000000123; a value already longer than ten characters is not cut, so
                ' 12345678901 gives U12345678901.
                stockRegis = "U" & stockRegis.PadLeft(10, "0")
                Dim SubDirect_Id As String = v.null2string(ExcelSH.cells(i, 3).value)

                ' Column 3 codes become computer kinds, and an unknown code gives an empty string
                ' rather than Other.
                Select Case SubDirect_Id
                    Case "1"
                        SubDirect_Id = "Pc"
                    Case "2"
                        SubDirect_Id = "Server"
                    Case "3"
                        SubDirect_Id = "NoteBook"
                    Case "4"
                        SubDirect_Id = "Tablet"
                    Case "5"
                        SubDirect_Id = "MacBook"
                    Case "6"
                        SubDirect_Id = "Mcintosh"
                    Case "7"
                        SubDirect_Id = "Other"
                    Case Else
                        SubDirect_Id = ""
                End Select

                ' The user field is a fixed Thai label followed by the current date and time as
                ' text.
                Dim UserStock As String = "สมหญิง " & Now
                Dim datafrom As String = "เอกสาร"

                Dim strNewID As String = ""

                strNewID = "Insert into Stock("
                strNewID += "Stock_Id,Stock_Kind,Stock_Regis,Stock_SerialNumber,Stock_methodName"
                strNewID += ",Stock_Status,Stock_pee,Stock_values"
                strNewID += ",Stock_Location_building,Stock_Location_class,Stock_Location_room"
                strNewID += ",Stock_operator_name,Stock_operator_position"
                strNewID += ",Stock_note"
                strNewID += ",GetOSFullName,GetOSVersion,getMacAddress,GetIPv4Address,GetTotalPhysicalMemory"
                strNewID += ",CpuNameAndSeed,Manufacturer,Model,VgaCard,GetFormatDate,GetDriveSerialNumber,GetHdd,GetMachineName,GetOSPlatform,IsOs64Bit"
                strNewID += ",DateRec,GetNote,GetStock_Regis"
                strNewID += ",SubDirect_Id,Computer_kind,User_1,datafrom"
                strNewID += ") values("
                strNewID += "@Stock_Id,@Stock_Kind,@Stock_Regis,@Stock_SerialNumber,@Stock_methodName"
                strNewID += ",@Stock_Status,@Stock_pee,@Stock_values"
                strNewID += ",@Stock_Location_building,@Stock_Location_class,@Stock_Location_room"
                strNewID += ",@Stock_operator_name,@Stock_operator_position"
                strNewID += ",@Stock_note"
                strNewID += ",@GetOSFullName,@GetOSVersion,@getMacAddress,@GetIPv4Address,@GetTotalPhysicalMemory"
                strNewID += ",@CpuNameAndSeed,@Manufacturer,@Model,@VgaCard,@GetFormatDate,@GetDriveSerialNumber,@GetHdd,@GetMachineName,@GetOSPlatform,@IsOs64Bit"
                strNewID += ",@DateRec,@GetNote,@GetStock_Regis"
                strNewID += ",@SubDirect_Id,@Computer_kind,@User_1,@datafrom"
                strNewID += ");"

                ' A new id is drawn for every row; it is written to BillRec first and then reused
                ' as the inserted row's Stock_Id.
                TextEdit99.Text = v.BillNo("Stock_Id")

                Dim strUpdateStockID As String = ""
                ' With no WHERE clause, every row of BillRec receives the current id.
                strUpdateStockID = "Update BillRec Set Stock_Id=@Stock_Id"
                cmd = Nothing
                cmd = New SqlCommand(strUpdateStockID, _Mysqlcon)
                cmd.Parameters.AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                cmd.ExecuteNonQuery()

                cmd = Nothing
                cmd = New SqlCommand(strNewID, _Mysqlcon)
                cmd.Parameters.Clear()
                With cmd.Parameters
                    ' AddWithValue takes each SQL type from the .NET value, so Stock_values is
                    ' sent as a decimal and all other fields as strings.
                    .AddWithValue("@Stock_Id", v.null2string(TextEdit99.Text))
                    .AddWithValue("@Stock_Kind", Check)
                    .AddWithValue("@Stock_Regis", stock_No)
                    .AddWithValue("@Stock_SerialNumber", stock_sn)
                    .AddWithValue("@Stock_methodName", stock_fund)
                    .AddWithValue("@Stock_Status", stock_status)
                    .AddWithValue("@Stock_pee", stock_bnp)
                    .AddWithValue("@Stock_values", stock_value)
                    .AddWithValue("@Stock_Location_building", stock_location_building)
                    .AddWithValue("@Stock_Location_class", stock_location_class)
                    .AddWithValue("@Stock_Location_room", stock_location_room)
                    .AddWithValue("@Stock_operator_name", stock_p_name)
                    .AddWithValue("@Stock_operator_position", stock_p_po)
                    .AddWithValue("@Stock_note", stock_note)
                    ' SqlClient binds parameters by name, so this order need not match the column
                    ' list of the insert.
                    .AddWithValue("@GetMachineName", getComputerName)
                    .AddWithValue("@GetOSPlatform", getOsPlatForm)
                    .AddWithValue("@IsOs64Bit", getOs64)
                    .AddWithValue("@DateRec", getNow)
                    .AddWithValue("@GetOSFullName", getOsFullName)
                    .AddWithValue("@GetOSVersion", getOsVesion)
                    .AddWithValue("@getMacAddress", getMacName)
                    .AddWithValue("@GetIPv4Address", getIpV4)
                    ' Column 23 is stored as GetTotalPhysicalMemory and column 22 as
                    ' CpuNameAndSeed, while column 19 fills both GetOSPlatform and GetOSFullName.
                    .AddWithValue("@GetTotalPhysicalMemory", getCpuDetail)
                    .AddWithValue("@CpuNameAndSeed", getCpuName)
                    .AddWithValue("@Manufacturer", getManu)
                    .AddWithValue("@Model", getModel)
                    .AddWithValue("@VgaCard", getVga)
                    .AddWithValue("@GetFormatDate", getDisk)
                    .AddWithValue("@GetDriveSerialNumber", getDriveNum)
                    .AddWithValue("@GetHdd", getHdd)
                    .AddWithValue("@GetNote", getHsdd)
                    .AddWithValue("@GetStock_Regis", Stock_kind)
                    ' The padded registration goes into SubDirect_Id and the mapped column 3 kind
                    ' into Computer_kind, while GetStock_Regis always gets an empty string.
                    .AddWithValue("@SubDirect_Id", stockRegis)
                    .AddWithValue("@Computer_kind", SubDirect_Id)
                    .AddWithValue("@User_1", UserStock)
                    .AddWithValue("@datafrom", datafrom)
                End With
                cmd.ExecuteNonQuery()
            End If
            ' The row counter moves on after every row that is not END, so the loop stops at END
            ' or after lastRow.
            i += 1
        Loop
        ' The workbook is saved over the file it was opened from, keeping the column 29 marks.
        ExcelOP.save()
        If _Mysqlcon.State = ConnectionState.Open Then
            _Mysqlcon.Close()
        End If
        ExcelOP.close()

        'excel 
        ExcelBK.quit()
        ' Releases the sheet first, then the workbook, then the application.
        releaseObject(ExcelSH)
        releaseObject(ExcelOP)
        releaseObject(ExcelBK)
        CloseExcel()
        CloseMsword()
        w.CloseWaitDialog()
        XtraMessageBox.Show("ดำเนินการเรียบร้อยแล้ว")
        Exit Sub
ImportError:
        ' The text is kept before the next On Error statements, because those reset the Err
        ' object.
        Dim errText As String = Err.Description
        On Error GoTo -1
        ' Resume Next lets each cleanup step run even if an earlier one fails.
        On Error Resume Next
        If _Mysqlcon.State = ConnectionState.Open Then
            _Mysqlcon.Close()
        End If
        ' close(False) discards unsaved changes, so no marks from the failed run reach the file;
        ' the checks skip objects still Nothing when the failure came before they were created.
        If ExcelOP IsNot Nothing Then ExcelOP.close(False)
        If ExcelBK IsNot Nothing Then ExcelBK.quit()
        releaseObject(ExcelSH)
        releaseObject(ExcelOP)
        releaseObject(ExcelBK)
        CloseExcel()
        CloseMsword()
        w.CloseWaitDialog()
        XtraMessageBox.Show(errText)
    End Sub

#End Region
End Class
