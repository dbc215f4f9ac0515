Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet
Imports talteNia

''' <summary>
''' Orders and traders: XtraAddEdit opened on an order from the order list (Setup → แบบดำเนินการ),
''' XtraShowStore on a trader (P_Char), the files they show in PdfViewer_1 and XtraFrmBrower, and the
''' mailed notice.
''' </summary>
Public Class OrderTests
    ''' <summary>
    ''' Read-only shortcut to the My.Forms default instances.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.talteNia.My.MyProject.MyForms
        Get
            Return Global.talteNia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Fresh data and folder; the seeded admin (with rights changed by a SET list) logged in as LoginForm does, Thai formats too.</summary>
    Private Shared Sub Login(Optional rights As String = "")
        Call New DLL_Miridor.Servey.Vfunction().ThaiFormat()
        Db.Reset()
        Ui.InNewFolder()
        ' rights is spliced into the SQL as a SET list, such as u_2=0; it runs after the reset, so
        ' it changes the fresh seed.
        If rights <> "" Then Db.Exec("Update userpassword Set " & rights)
        ' Module1.drSit takes the admin row, and the menu labels user and did are filled in by
        ' hand.
        Module1.drSit = Db.Table("Select * From userpassword Where email='admin@dip.local'").Rows(0)
        Forms.MainMenu.user.Text = "Admin"
        Forms.MainMenu.did.Text = "1000"
    End Sub

    ''' <summary>Opens the seeded order as a user does, by a double-click on its row (auto_no 1) in the order
    ''' list, and hands the form to job while it is shown; change (if any) runs first, with the list shown.</summary>
    Private Shared Function Open(job As Action(Of XtraAddEdit), Optional change As Action = Nothing) As Ui
        Return Ui.Drive(Of XtraAddEdit)(Sub() Forms.MainMenu.แบบดำเนนการToolStripMenuItem.PerformClick(), job,
                                        Sub(l)
                                            Assert.False(l.SimpleButton1.Visible) ' orders are only edited
                                            ' change runs after the list has loaded and before the
                                            ' row is picked, so it can alter data the list already
                                            ' shows.
                                            change?.Invoke()
                                            Ui.Pick(l, 1)
                                        End Sub)
    End Function

    Private Shared Function Rows(grid As DevExpress.XtraGrid.GridControl) As DataRowCollection
        ' The grid's DataSource must be a DataTable; any other source makes CType throw.
        Return CType(grid.DataSource, DataTable).Rows
    End Function

    <Fact>
    Public Sub OpenOrder_FillsFieldsGroupsFilesAndSuggestions()
        Login()
        Open(Sub(f)
                 ' The seed order's values: id, invoice, refer, trader name, trader e-mail and the
                 ' not-yet-closed status.
                 Assert.Equal({"1", "INV-0001", "REF-0001", "บริษัท ตัวอย่าง จำกัด", "agent@trader.example", "ยังไม่ปิด"},
                              {f.TextEdit99.Text, f.TextEdit2.Text, f.TextEdit9.Text, f.MemoEdit2.Text, f.TextEdit17.Text, f.ComboBoxEdit2.Text})
                 ' The group combo lists a blank entry first, then the groups.
                 Assert.Equal({"", "กลุ่ม 1", "กลุ่ม 2"}, f.ComboBoxEdit1.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                 Assert.Equal("กลุ่ม 1", f.ComboBoxEdit1.Text)
                 Assert.Equal("1.pdf", Rows(f.GridControl2)(0)("file_name"))
                 ' Both autocomplete sources are already filled when the form opens.
                 Assert.Contains("สมศักดิ์ ตรวจดี", f.TextEdit1.MaskBox.AutoCompleteCustomSource.Cast(Of String))
                 Assert.Contains("บริษัท", f.TextEdit21.MaskBox.AutoCompleteCustomSource.Cast(Of String))
                 ' And, unlike AndAlso, evaluates all four; with full rights every button is
                 ' enabled.
                 Assert.True(f.SimpleButton1.Enabled And f.SimpleButton2.Enabled And f.SimpleButton3.Enabled And f.SimpleButton4.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub OpenOrder_WithoutRightU2_OrU5OutsideItsGroup_LocksButtons_UnknownOrderSaysSo()
        ' Each pass resets the data and clears one right, and either case disables all four
        ' buttons; the rights text serves as the assertion's message.
        For Each rights In {"u_2=0", "u_5=0"}
            Login(rights)
            Open(Sub(f) Assert.False(f.SimpleButton1.Enabled Or f.SimpleButton2.Enabled Or f.SimpleButton3.Enabled Or f.SimpleButton4.Enabled, rights))
        Next
        ' the order goes (another user removes it) while the list still shows it
        Dim refer = "-"
        ' The deletion happens after the list has loaded, so row 1 is picked for an order that is
        ' no longer stored: the form shows a message and leaves the refer field empty.
        Dim shown = Open(Sub(f) refer = f.TextEdit9.Text, change:=Sub() Db.Exec("Delete From tb10_nsw_lite_order"))
        Assert.True(shown.Said("พบปัญหา"))
        Assert.Equal("", refer)
    End Sub

    <Fact>
    Public Sub OpenOrder_AfterRealLogin_TakesRightsFromTheLoggedInUser()
        ' Goes through the real login rather than Login(), so the rights are those of the account
        ' LoginForm checked.
        Db.Reset()
        Ui.InNewFolder()
        Forms.LoginForm = Nothing
        Dim login = Forms.LoginForm
        Dim unlocked, menuBack As Boolean
        Ui.Run(Sub()
                   login.Show()
                   login.TxtUserName.Text = "admin@dip.local"
                   login.TxtPassword.Text = "1234"
                   login.SimpleButton1.PerformClick()
                   If Not login.IsDisposed Then login.Close()
               End Sub,
               Function(d)
                   If Not TypeOf d Is MainMenu Then Return DialogResult.OK
                   ' Runs while MainMenu is being shown, so the order form opens under the real
                   ' logged-in state.
                   Open(Sub(f) unlocked = f.SimpleButton1.Enabled And f.SimpleButton4.Enabled)
                   menuBack = d.Visible ' the order form hid it; the menu shows itself again once the list closes
                   Return DialogResult.Cancel
               End Function)
        Assert.True(unlocked)
        Assert.True(menuBack)
    End Sub

    <Fact>
    Public Sub SaveOrder_WritesTheEditedFieldsAndCloses()
        Login()
        ' Saveform is a shared flag that the save sets; clearing it first means the final check
        ' proves this save set it.
        Saveform = False
        Dim shown As Ui = Nothing, closed = False
        Open(Sub(f)
                 f.MemoEdit3.Text = "จอภาพ"
                 f.ComboBoxEdit1.Text = "กลุ่ม 2"
                 f.TextEdit18.Text = "BK-7"
                 f.DateEdit5.EditValue = New Date(2024, 4, 2)
                 f.TextEdit19.Text = "12"
                 ' A nested session, so the messages recorded are only those of the save.
                 shown = Ui.Run(Sub() f.SimpleButton1.PerformClick())
                 ' Captured right after the click, since the save closes the form.
                 closed = Not f.Visible
             End Sub)
        Assert.True(shown.Said("บันทึกรายการเรียบร้อยแล้ว"))
        Dim row = Db.Table("Select * From tb10_nsw_lite_order Where auto_no=1").Rows(0)
        ' Each edited field reached its column; the invoice was not edited and keeps its seed
        ' value.
        Assert.Equal({"จอภาพ", "กลุ่ม 2", "BK-7", "12", "INV-0001"},
                     {row("order_detial"), row("order_surveillance_group"), row("order_book_no"), row("order_detail_no"), row("order_invoice")})
        Assert.Equal(New Date(2024, 4, 2), row("order_book_date"))
        Assert.True(Saveform And closed)
    End Sub

    ''' <summary>The letter files that ship beside the program (SetupExcelName.txt, the workbook it names and
    ''' the two letter stand-ins) copied as Ui does WindowsState.txt; returns the workbook.</summary>
    Private Shared Function Template() As String
        ' Copied from the test output folder into the fresh working folder; File.Copy would throw
        ' if the name already existed there.
        For Each name In {"SetupExcelName.txt", "OrderLetter.xlsx", "Letter1.exe", "Letter2.exe"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), name)
        Next
        ' A full path, for SpreadsheetDocument.Open later on.
        Return Path.GetFullPath("OrderLetter.xlsx")
    End Function

    ''' <summary>True once letter n has been opened: its stand-in names it in letters.log (it runs on its own, so this waits up to 5 s).</summary>
    Private Shared Function Opened(n As String) As Boolean
        For i = 1 To 50
            ' letters.log may not exist before the first letter runs, so its existence is checked
            ' first; the match is Letter, then n, a space and the workbook name.
            If File.Exists("letters.log") AndAlso File.ReadAllText("letters.log").Contains("Letter" & n & " OrderLetter.xlsx") Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>Fills the work-log tab as a user would and clicks the button, answering the question with answer.</summary>
    Private Shared Function Log(f As XtraAddEdit, button As Button, answer As DialogResult) As Ui
        ' The work-log fields live on XtraTabPage3, which is selected before they are filled.
        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
        f.TextEdit1.Text = "นายทดสอบ ระบบ"
        f.TextEdit4.Text = "กองทดสอบ"
        f.TextEdit11.Text = "029999999"
        f.TextEdit20.Text = "นายผู้อนุญาต"
        ' These two dates are later stored as order_allow_date and order_nut_date.
        f.DateEdit6.EditValue = New Date(2024, 4, 1)
        f.DateEdit8.EditValue = New Date(2024, 4, 5)
        ' The question window is recognised by its caption and gets answer; any other window, such
        ' as an error, gets OK.
        Return Ui.Run(Sub() button.PerformClick(), Function(d) If(d.Text = "บันทึกข้อมูล", answer, DialogResult.OK))
    End Function

    <Fact>
    Public Sub WorkLog_Yes_FillsTemplate_AddsLog_UpdatesOrderAndOperators()
        Login()
        Dim book = Template()
        Open(Sub(f)
                 ' SimpleButton2 answered Yes gives one message (the question), launches letter 1
                 ' and fills the workbook.
                 Dim shown = Log(f, f.SimpleButton2, DialogResult.Yes)
                 Assert.Equal(1, shown.Messages.Count)
                 Assert.True(Opened("1"))
                 Using doc = SpreadsheetDocument.Open(book, False)
                     ' Cells are keyed by reference with their InnerText: B2 holds the trader
                     ' name, D2 the refer, and L2 the division typed in TextEdit4.
                     Dim cells = doc.WorkbookPart.WorksheetParts.First().Worksheet.Descendants(Of Cell)().ToDictionary(Function(c) c.CellReference.Value, Function(c) c.InnerText)
                     Assert.Equal({"บริษัท ตัวอย่าง จำกัด", "REF-0001", "กองทดสอบ"}, {cells("B2"), cells("D2"), cells("L2")})
                 End Using
                 ' Exactly one work-log entry, holding the refer, the operator name, the action
                 ' text for letter 1 and the allower.
                 Dim entry = Db.Table("Select * From tb10_nsw_lite_order_tran_operator").Rows.Cast(Of DataRow).Single()
                 Assert.Equal({"REF-0001", "นายทดสอบ ระบบ", "แบบที่ 1", "นายผู้อนุญาต"}, {entry("order_refer"), entry("name"), entry("action"), entry("allower_name")})
                 Assert.Equal(CDate(f.DateEdit3.EditValue).Date, CDate(entry("date_rec")).Date)   ' the letter's date, not the invoice's
                 Dim order = Db.Table("Select * From tb10_nsw_lite_order").Rows(0)
                 ' The order takes the two dates from DateEdit6 and DateEdit8, along with the
                 ' allower name.
                 Assert.Equal({New Date(2024, 4, 1), New Date(2024, 4, 5)}, {order("order_allow_date"), order("order_nut_date")})
                 Assert.Equal("นายผู้อนุญาต", order("allower_name"))
                 ' The operator table stores the typed name together with its phone.
                 Assert.Equal("029999999", Db.Scalar("Select group_tel From tb10_nsw_lite_operator Where name='นายทดสอบ ระบบ'"))
                 ' The form's log grid and the closer autocomplete are refreshed in place.
                 Assert.Equal(1, Rows(f.GridControl1).Count)
                 Assert.Contains("นายทดสอบ ระบบ", f.TextEdit16.MaskBox.AutoCompleteCustomSource.Cast(Of String))
             End Sub)
    End Sub

    <Fact>
    Public Sub WorkLog_AnsweredNo_OrWithoutTemplate_WritesNothing()
        Login()
        Template()
        Open(Sub(f)
                 ' SimpleButton3 answered No still launches letter 2 but writes nothing.
                 Log(f, f.SimpleButton3, DialogResult.No)
                 Assert.True(Opened("2"))
                 ' Without SetupExcelName.txt, a Yes ends in an error after the question, and
                 ' again nothing is written.
                 File.Delete("SetupExcelName.txt")
                 Dim shown = Log(f, f.SimpleButton2, DialogResult.Yes)
                 Assert.Equal(2, shown.Messages.Count)   ' the question, then the error
                 Assert.Equal(0L, Db.Scalar("Select Count(*) From tb10_nsw_lite_order_tran_operator"))
                 Assert.Equal(0L, Db.Scalar("Select Count(*) From tb10_nsw_lite_operator Where name='นายทดสอบ ระบบ'"))
                 ' The order's allower_name stays NULL.
                 Assert.True(IsDBNull(Db.Scalar("Select allower_name From tb10_nsw_lite_order")))
             End Sub)
    End Sub

    ''' <summary>Fills the status tab (reason, closer) and ticks the two boxes (web record, mail) as given, then clicks SimpleButton4.</summary>
    Private Shared Function CloseOrder(f As XtraAddEdit, reason As String, closer As String, record As Boolean, mail As Boolean) As Ui
        ' The status tab receives the reason, the closer and the closed status.
        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage4
        f.MemoEdit5.Text = reason
        f.TextEdit16.Text = closer
        f.ComboBoxEdit2.Text = "ปิดแล้ว"
        ' CheckedListBoxControl1 is handled as a WinForms CheckedListBox whose items 0 and 1 are
        ' the two boxes.
        CType(f.CheckedListBoxControl1, CheckedListBox).SetItemChecked(0, record)
        CType(f.CheckedListBoxControl1, CheckedListBox).SetItemChecked(1, mail)
        Return Ui.Run(Sub() f.SimpleButton4.PerformClick())
    End Function

    ''' <summary>The saved mail (quoted-printable undone) that holds marker, or Nothing.</summary>
    Private Shared Function MailWith(marker As String) As String
        ' Reads every .eml file in the folder that Server.Mail names.
        For Each eml In Directory.GetFiles(Server.Mail, "*.eml")
            ' Soft line breaks (= before CRLF) are removed first, then each =XX becomes the
            ' character with that code, from 0 to 255.
            Dim raw = Regex.Replace(File.ReadAllText(eml).Replace("=" & vbCrLf, ""), "=([0-9A-F]{2})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)))
            ' Latin-1 (code page 28591) turns each of those characters back into one byte, and
            ' UTF-8 then decodes the bytes, so a Thai letter sent as three =XX escapes comes back
            ' as one character.
            Dim decoded = System.Text.Encoding.UTF8.GetString(System.Text.Encoding.GetEncoding(28591).GetBytes(raw))
            If decoded.Contains(marker) Then Return decoded
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub CloseOrder_FirstBox_RecordsStatusAndUpdatesOrder_WithoutMail()
        Login()
        ' A fresh Guid in the reason, so MailWith finds only this test's mail among any saved
        ' earlier.
        Dim reason = "ตรวจแล้วครบถ้วน " & Guid.NewGuid().ToString("N")
        Dim closed = False
        Open(Sub(f)
                 Assert.True(CloseOrder(f, reason, "Admin", True, False).Said("ดำเนินการเรียบร้อยแล้ว"))
                 closed = Not f.Visible
             End Sub)
        Dim status = Db.Table("Select * From tb10_nsw_lite_order_status").Rows(0)
        ' The first box alone gives issendmess2web Yes and issendmess2email No.
        Assert.Equal({"REF-0001", "Admin", "ปิดแล้ว", reason, "Yes", "No"},
                     {status("order_refer"), status("order_whoclose"), status("order_status"), status("order_status_mess"), status("issendmess2web"), status("issendmess2email")})
        Dim order = Db.Table("Select * From tb10_nsw_lite_order").Rows(0)
        Assert.Equal({"ปิดแล้ว", reason, "Admin"}, {order("order_status_isclose"), order("order_status_mess"), order("order_status_who_close")})
        ' The close date is stamped with today.
        Assert.Equal(Date.Today, CDate(order("order_status_date_close")).Date)
        Assert.Null(MailWith(reason))
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub CloseOrder_SecondBox_MailsNoticeWithLogo_WithoutStatus_AFailedMailKeepsTheFormOpen()
        Login()
        Dim logo = Path.Combine(Application.StartupPath, "MiridorLogo.jpg")   ' the test runner is the program here
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MiridorLogo.jpg"), logo, True)
        Try
            Dim reason = "อนุญาตให้นำเข้า " & Guid.NewGuid().ToString("N")
            Dim shown As Ui = Nothing
            Open(Sub(f) shown = CloseOrder(f, reason, "Admin", False, True))
            ' And evaluates both sides: the success message is shown and the failure message is
            ' not.
            Assert.True(shown.Said("ดำเนินการเรียบร้อยแล้ว") And Not shown.Said("Not Ok"))
            Dim mail = MailWith(reason)
            Assert.True(mail IsNot Nothing, String.Join("|", shown.Messages))
            ' The trader's agent address is the envelope recipient, and the body carries the order
            ' refer.
            Assert.Contains("X-Envelope-To: agent@trader.example", mail)
            Assert.Contains("Ref_no >> REF-0001", mail)
            ' The logo is embedded, referenced as cid:Image1 in the body and carried in a part
            ' with that Content-ID.
            Assert.Contains("<img src=cid:Image1", mail)
            Assert.Matches("(?i)content-id: <Image1>", mail)
            ' The CRLFs of the base64 wrapping are removed before the search; the trailing =
            ' padding is trimmed because MailWith deletes any = that ends a line, taking the
            ' padding with it.
            Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(logo)).TrimEnd("="c), mail.Replace(vbCrLf, ""))
            ' Mailing alone writes no status row and leaves the order open.
            Assert.Equal(0L, Db.Scalar("Select Count(*) From tb10_nsw_lite_order_status"))
            Assert.Equal("ยังไม่ปิด", Db.Scalar("Select order_status_isclose From tb10_nsw_lite_order"))
            ' Fresh data again; with the agent e-mail emptied, sending fails, Not Ok is shown and
            ' the form stays open.
            Login()
            Db.Exec("Update tb10_nsw_lite_trader Set agent_email=''")
            Dim stayed = False
            Open(Sub(f)
                     shown = CloseOrder(f, reason, "Admin", False, True)
                     stayed = f.Visible
                 End Sub)
            Assert.True(shown.Said("Not Ok") And Not shown.Said("ดำเนินการเรียบร้อยแล้ว"), String.Join("|", shown.Messages))
            Assert.True(stayed)
        Finally
            File.Delete(logo)
        End Try
    End Sub

    <Fact>
    Public Sub CloseOrder_ShortReasonOrCloser_MarksThemAndWritesNothing()
        Login()
        Open(Sub(f)
                 ' With a short reason and a short closer, each field is marked and the status
                 ' combo is not; no message appears, nothing is stored and the form stays open.
                 Dim shown = CloseOrder(f, "สั้น", "Adm", True, False)
                 Assert.Empty(shown.Messages)
                 Assert.Equal({"โปรดใส่เหตุผลการดำเนินการ", "โปรดใส่ข้อมูล", ""},
                              {f.DxErrorProvider1.GetError(f.MemoEdit5), f.DxErrorProvider1.GetError(f.TextEdit16), f.DxErrorProvider1.GetError(f.ComboBoxEdit2)})
                 Assert.Equal(0L, Db.Scalar("Select Count(*) From tb10_nsw_lite_order_status"))
                 Assert.True(f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub OrderFiles_FtpFileInPdfViewer_AddressInBrowser_TraderInShowStore()
        Login()
        Dim seen As New List(Of String)
        ' Collects one text per viewer window: the PDF viewer's text, the browser's address box,
        ' or the trader's TextEdit7 and TextEdit3.
        Dim record = Function(d As Form)
                         If TypeOf d Is PdfViewer_1 Then seen.Add(CType(d, PdfViewer_1).PdfViewer1.Text)
                         If TypeOf d Is XtraFrmBrower Then seen.Add(CType(d, XtraFrmBrower).TextEdit2.Text)
                         If TypeOf d Is XtraShowStore Then seen.Add(CType(d, XtraShowStore).TextEdit7.Text & " " & CType(d, XtraShowStore).TextEdit3.Text)
                         Return DialogResult.OK
                     End Function
        ' A marker value, checked at the end to confirm it is still there after ShowStore was
        ' opened from the order.
        P_Char = "other"
        Open(Sub(f) Ui.Run(Sub()
                               ' The three clicks open, in this order, the PDF viewer, the browser
                               ' and ShowStore, matching seen(0) to seen(2).
                               Ui.Raise(f.PictureEdit3, "OnClick", EventArgs.Empty)
                               Ui.Raise(f.PictureEdit1, "OnClick", EventArgs.Empty)
                               Ui.Raise(f.PictureEdit2, "OnClick", EventArgs.Empty)
                           End Sub, record))
        Assert.Equal(3, seen.Count)
        Assert.Contains("1 page(s)", seen(0))
        Assert.Contains("talteNia test file", seen(0))
        Assert.Equal("http://127.0.0.1:81/File/1.pdf", seen(1))
        Assert.Equal("T0001 กรุงเทพมหานคร", seen(2))
        Assert.Equal("other", P_Char)
    End Sub

    <Fact>
    Public Sub ShowStore_TraderDetails_FileOverFtpOpensInPdfViewer()
        Login()
        ' P_Char names the trader that ShowStore loads.
        P_Char = "T0001"
        ' Discards any earlier instance, so the new form is built for this trader.
        Forms.XtraShowStore = Nothing
        Dim s = Forms.XtraShowStore
        Ui.Run(Sub() s.Show())
        ' Trader name, contact, phone and fax with their extensions joined into one line, and the
        ' agent e-mail.
        Assert.Equal({"บริษัท ตัวอย่าง จำกัด", "สมชาย ใจดี", "021234567 ต่อ 11 Fax 021234568 ต่อ 12", "agent@trader.example"},
                     {s.MemoEdit2.Text, s.TextEdit2.Text, s.MemoEdit4.Text, s.TextEdit1.Text})
        Dim viewer = ""
        ' A double-click on the file grid opens the file in PdfViewer_1, whose text the handler
        ' keeps.
        Ui.Run(Sub() Ui.Raise(s.GridControl2, "OnDoubleClick", EventArgs.Empty),
               Function(d)
                   viewer = CType(d, PdfViewer_1).PdfViewer1.Text
                   Return DialogResult.OK
               End Function)
        ' The viewer text starts with the file name, its byte size and its page count.
        Assert.StartsWith("1.pdf - 627 bytes, 1 page(s)", viewer)
        s.Close()
    End Sub

    <Fact>
    Public Sub AllowerName_KeptInAllowerTxt_WhenLongerThanFive()
        Login()
        Open(Sub(f)
                 ' A name of 15 characters, more than five, is saved on validating as the first
                 ' line of Allower.txt, in the form name#label.
                 f.TextEdit20.Text = "นายอนุญาต ลงนาม"
                 Ui.Raise(f.TextEdit20, "OnValidating", New CancelEventArgs())
                 Assert.Equal("นายอนุญาต ลงนาม#ผู้ลงนามอนุญาติ", File.ReadAllLines("Allower.txt")(0))
             End Sub)
        ' The next open fills TextEdit20 from Allower.txt; the four-character name validated here
        ' is not kept, so the third open finds no stored name.
        Open(Sub(f)
                 Assert.Equal("นายอนุญาต ลงนาม", f.TextEdit20.Text)
                 f.TextEdit20.Text = "นายก"
                 Ui.Raise(f.TextEdit20, "OnValidating", New CancelEventArgs())
             End Sub)
        Open(Sub(f) Assert.Equal("", f.TextEdit20.Text))
    End Sub
End Class
