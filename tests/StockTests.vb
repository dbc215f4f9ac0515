Imports System.Net
Imports talteNia

''' <summary>The stock list FrmChangShow, the item form FrmAdd_Edit, its history and attachments.</summary>
Public Class StockTests
    ''' <summary>
    ''' Shared handle to the application's default form instances; Open sets its FrmAdd_Edit to
    ''' Nothing and reads it again, so each test works on a newly built item form rather than one
    ''' left over from an earlier test.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.talteNia.My.MyProject.MyForms = Global.talteNia.My.MyProject.Forms
    ''' <summary>
    ''' Prefix of a Stock insert that fixes method, year, class and room; callers append id, kind,
    ''' registration, status, building, operator, date, division, spec and visibility, and must
    ''' close the parenthesis themselves.
    ''' </summary>
    Private Const Item As String = "Insert Into Stock (Stock_methodName,Stock_pee,Stock_Location_class,Stock_Location_room,Stock_Id,Stock_Kind,Stock_Regis,Stock_Status,Stock_Location_building,Stock_operator_name,DateRec,SubDirect_Id,CpuNameAndSeed,IsNotHide) Values ('งบประมาณ','2567','1','101',"

    ''' <summary>Fresh data and folder, then logged in as the login does (rights changed by sql first).</summary>
    Private Shared Sub Start(Optional sql As String = Nothing)
        ' Data and folder are reset before the optional sql runs, so rights or rows that sql
        ' changes or adds land on fresh data and are already in place when the user row is read
        ' below.
        Db.Reset()
        Ui.InNewFolder()
        If sql IsNot Nothing Then Db.Exec(sql)
        Call New Global.talteNia.DLL_Miridor.Servey.Vfunction().ThaiFormat()
        ' The user joined to its group and division stands in for a login; Rows(0) throws if no
        ' user links to an existing group and division, and because the sql ran first, rights it
        ' changed (u_3, u_10 and so on) show up in this row.
        Dim row = Db.Table("Select U.*,D.Direct_Id,D.Direct_Name From userpassword As U,_SubDirect As S,_Direct As D Where U.SubDirect_Id=S.SubDirect_Id And S.Direct_Id=D.Direct_Id").Rows(0)
        ' The forms read drSit and these MainMenu fields as the logged-in user, so they must be
        ' set before any form under test is opened.
        Global.talteNia.Module1.drSit = row
        Forms.MainMenu.userId.Text = row("Runrecno").ToString()
        Forms.MainMenu.Direct_Id.Text = row("Direct_Id").ToString()
        Forms.MainMenu.user.Text = row("username").ToString()
    End Sub

    ''' <summary>Opens the item form as FrmChangShow does: to add, or to edit the Stock row runrecno.</summary>
    Private Shared Function Open(Optional runrecno As Long = 0) As FrmAdd_Edit
        ' The item form reads the add/edit mode and P_Number from these shared values when it is
        ' built, so both must be set before Forms.FrmAdd_Edit is read again.
        add_edit_show = If(runrecno = 0, "ADD", "EDIT")
        P_Number = runrecno
        ' Setting a My.Forms default instance to Nothing disposes it, and the next read creates a
        ' new form that loads with the values just set.
        Forms.FrmAdd_Edit = Nothing
        Dim f = Forms.FrmAdd_Edit
        f.Show()
        ' Lets the form's load and shown handlers finish before the caller inspects its fields.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Fills the required fields as a user would; leaving the room field remembers the place.</summary>
    Private Shared Sub Fill(a As FrmAdd_Edit)
        ' Registration, method, status and the other required texts; the division lookup is set
        ' last, on its key "1000".
        a.ComboBoxEdit1.Text = "Printer" : a.TextEdit18.Text = "REG-0001" : a.ComboBoxEdit2.Text = "งบประมาณ"
        a.ComboBoxEdit3.Text = "ชำรุด" : a.TextEdit2.Text = "2567" : a.TextEdit23.Text = "สมชาย"
        a.TextEdit4.Text = "อาคาร 2" : a.TextEdit6.Text = "3" : a.TextEdit7.Text = "301"
        ' Validating the room field is what writes Location.txt; setting Text alone would not
        ' raise the event.
        Ui.Raise(a.TextEdit7, "OnValidating", New ComponentModel.CancelEventArgs())
        a.GridLookUpEdit1.EditValue = "1000"
    End Sub

    ''' <summary>
    ''' Grid double-clicks are raised on the DataGridView hosted inside the grid control; First
    ''' throws if the control hosts none.
    ''' </summary>
    Private Shared Function GridOf(g As DevExpress.XtraGrid.GridControl) As DataGridView
        Return g.Controls.OfType(Of DataGridView)().First()
    End Function

    ''' <summary>
    ''' Dialog responder that ignores which form is asking and gives the same Yes or No answer to
    ''' every question.
    ''' </summary>
    Private Shared Function Answer(yes As Boolean) As Func(Of Form, DialogResult)
        Return Function(f) If(yes, DialogResult.Yes, DialogResult.No)
    End Function

    <Fact>
    Public Sub AddFromList_SavesNextIdRemembersPlaceAndRefreshesList()
        ' Starts on an empty Stock table, so the save below must be an insert and the list starts
        ' with no rows.
        Start()
        Dim list = Forms.FrmChangShow
        list.Show()
        Dim kinds = 0, marked = "", listed = 0, said As Ui = Nothing
        ' The responder receives the item form opened by the list's add button and runs the whole
        ' add inside it; returning Cancel at the end dismisses that form.
        Ui.Run(Sub() list.SimpleButton1.PerformClick(),
            Function(f)
                Dim a = CType(f, FrmAdd_Edit)
                ' Item counts of the four choice lists, summed and compared below with 6 + 3 + 4 +
                ' 3 = 16.
                kinds = a.ComboBoxEdit1.Properties.Items.Count + a.ComboBoxEdit2.Properties.Items.Count + a.ComboBoxEdit3.Properties.Items.Count + a.CheckedComboBoxEdit1.Properties.Items.Count
                ' Saving with nothing filled in must mark both registration and division with the
                ' same error text, checked as one joined string.
                a.SimpleButton1.PerformClick()
                marked = a.DxErrorProvider1.GetError(a.TextEdit18) & a.DxErrorProvider1.GetError(a.GridLookUpEdit1)
                Fill(a)
                ' Declines any question the save raises, so no attachment step follows, in
                ' contrast with AddThenAttach below.
                said = Ui.Run(Sub() a.SimpleButton1.PerformClick(), Answer(False))
                ' Read while the item form is still open, so the assertion of one row shows the
                ' list was refreshed by the save itself.
                listed = list.GridView1.RowCount
                Return DialogResult.Cancel
            End Function)
        Assert.Equal(6 + 3 + 4 + 3, kinds)
        Assert.Equal("โปรดใส่ข้อมูลโปรดใส่ข้อมูล", marked)
        Assert.True(said.Said("บันทึกรายการเรียบร้อยแล้ว"))
        Dim row = Db.Table("Select * From Stock").Rows.Cast(Of DataRow).Single()
        ' With no earlier Stock rows the first id expected is "1001", and billrec must receive the
        ' same id.
        Assert.Equal("1001", row("Stock_Id"))
        Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), row("DateRec"))
        Assert.StartsWith("REG-0001 2567 301 1000 Admin ", String.Join(" ", row("Stock_Regis"), row("Stock_pee"), row("Stock_Location_room"), row("SubDirect_Id"), row("User_1")))
        Assert.Equal(1001, CInt(Db.Scalar("Select Stock_Id From billrec")))
        ' Location.txt holds one value#label line each for building, floor and room, in that
        ' order.
        Assert.Equal("อาคาร 2#อาคาร|3#ชั้น|301#ห้อง", String.Join("|", File.ReadAllLines("Location.txt")))
        Assert.Equal(5, File.ReadAllLines("WindowsState.txt").Length)
        Assert.Equal(1, listed)
        Assert.Equal("กองเทคโนโลยีสารสนเทศ", list.GridView1.GetDataRow(0)("Direct_Name"))
        Ui.Run(AddressOf list.Close)
    End Sub

    <Fact>
    Public Sub AddThenAttach_NextSaveUpdatesTheNewRow()
        Start()
        Dim a = Open()
        Fill(a)
        ' Accepts only the question containing the attach text and cancels anything else;
        ' accepting moves the form to its attachments tab.
        Ui.Run(Sub() a.SimpleButton1.PerformClick(), Function(f) If(Ui.TextOf(f).Contains("แนบบไฟล์"), DialogResult.Yes, DialogResult.Cancel))
        Assert.Same(a.XtraTabPage2, a.XtraTabControl1.SelectedTabPage)
        a.XtraTabControl1.SelectedTabPage = a.XtraTabPage1
        a.TextEdit23.Text = "สมหญิง"
        ' A second save on the same form must update the row it just inserted: the count stays 1
        ' and the operator becomes the new name.
        Ui.Run(Sub() a.SimpleButton1.PerformClick())
        Assert.Equal("สมหญิง|1", Db.Scalar("Select Concat(Stock_operator_name,'|',Count(*)) From Stock"))
    End Sub

    <Fact>
    Public Sub Add_WarnsOfUsedRegistrationAndTakesRememberedPlace()
        ' An item already using REG-0001 sets up the duplicate warning.
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1)")
        ' A place remembered beforehand, which a new item form must copy into building, floor and
        ' room when it opens.
        File.WriteAllText("Location.txt", "อาคาร 9#อาคาร" & vbNewLine & "1#ชั้น" & vbNewLine & "101#ห้อง" & vbNewLine)
        Dim a = Open()
        Assert.Equal("อาคาร 9 1 101", String.Join(" ", a.TextEdit4.Text, a.TextEdit6.Text, a.TextEdit7.Text))
        a.TextEdit18.Text = "REG-0001"
        ' Validating the registration field counts existing rows with that registration and
        ' reports the count, here 1.
        Dim said = Ui.Run(Sub() Ui.Raise(a.TextEdit18, "OnValidating", New ComponentModel.CancelEventArgs()))
        Assert.True(said.Said("ระวัง พบรหัสครุภัณฑ์นี้มีอยู่ในระบบ จำนวน 1"))
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub EditFromList_LoadsFieldsKeepsHistoryAndUpdates()
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','คนเก่า','05/03/2024','1000','',1)")
        Dim list = Forms.FrmChangShow
        list.Show()
        Application.DoEvents()
        ' The double-click acts on the focused row, so row 0 must be focused first.
        list.GridView1.FocusedRowHandle = 0
        Dim loaded = "", said As Ui = Nothing
        Ui.Run(Sub() Ui.Raise(GridOf(list.GridControl1), "OnDoubleClick", EventArgs.Empty),
            Function(f)
                Dim a = CType(f, FrmAdd_Edit)
                ' Checks that edit mode loads id, registration, date, the division shown as
                ' "division {group}", and radio index 0.
                loaded = String.Join("|", a.TextEdit99.Text, a.TextEdit18.Text, a.DateEdit2.Text, a.GridLookUpEdit1.Text, a.RadioGroup1.SelectedIndex)
                a.TextEdit23.Text = "คนใหม่"
                said = Ui.Run(Sub() a.SimpleButton1.PerformClick())
                ' If the save closed the form, nothing is left to answer; otherwise Cancel closes
                ' it.
                Return If(a.Visible, DialogResult.Cancel, DialogResult.None)
            End Function)
        Assert.Equal("1001|REG-0001|05/03/2024|กองเทคโนโลยีสารสนเทศ {กลุ่มระบบคอมพิวเตอร์}|0", loaded)
        Assert.True(said.Said("แก้ไขรายการเรียบร้อยแล้ว"))
        ' The update copies the old row into Stock_History first, keeping the previous operator,
        ' and then writes the new one to Stock.
        Assert.Equal("คนเก่า", Db.Scalar("Select Stock_operator_name From Stock_History Where Stock_Id='1001'"))
        Assert.Equal("คนใหม่", Db.Scalar("Select Stock_operator_name From Stock"))
        Assert.Equal("คนใหม่", list.GridView1.GetDataRow(0)("Stock_operator_name"))
        Ui.Run(AddressOf list.Close)
    End Sub

    <Fact>
    Public Sub Rights_LockWhatTheyLock()
        ' Clearing these five rights must disable the six controls checked below, all of them on
        ' an edit form.
        Start("Update userpassword Set u_3=0,u_6=0,u_7=0,u_8=0,u_11=0;" & Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1)")
        Dim a = Open(1)
        Assert.Equal("False False False False False False", String.Join(" ", a.SimpleButton1.Enabled, a.LayoutControl1.Enabled, a.PictureEdit6.Enabled, a.PictureEdit5.Enabled, a.PictureEdit8.Enabled, a.RadioGroup1.Enabled))
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub WithoutU10_OwnDivisionOnly()
        ' Without u_10 the user is held to their own division; the second division and its item
        ' test both the lookup and access to that item.
        Start("Update userpassword Set u_10=0;Insert Into _Direct (Direct_Id,Direct_Name) Values ('2000','กองอื่น');" &
              "Insert Into _SubDirect (Direct_Id,SubDirect_Id,SubDirect_Name) Values ('2000','2000','กลุ่มอื่น');" &
              Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','2000','',1)")
        Dim a = Open()
        ' Only one row, the user's own division, is offered in the lookup.
        Assert.Equal(1, CType(a.GridLookUpEdit1.Properties.DataSource, DataTable).Rows.Count)
        Ui.Run(AddressOf a.Close)
        a = Open(1)
        ' An item of another division still shows its division text, but it cannot be saved.
        Assert.Equal("กองอื่น {กลุ่มอื่น}", a.GridLookUpEdit1.Text)
        Assert.False(a.SimpleButton1.Enabled)
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub Spec_CopiedByRegistrationOrReadFromThisMachine()
        Start(Item & "'1001','Computer','REG-0001','ชำรุด','A','B','05/03/2024','1000','Intel i5 3000 Mhz',1)")
        Dim a = Open()
        a.TextEdit3.Text = "REG-0001"
        ' With a registration entered, the spec is copied from the Stock row that has it, after
        ' Yes is answered.
        Ui.Run(Sub() Ui.Raise(a.PictureEdit2, "OnClick", EventArgs.Empty), Answer(True))
        Assert.Equal("Intel i5 3000 Mhz", a.TextEdit15.Text)
        a.TextEdit3.Text = "REG-0009"
        ' A registration that matches no row gives the not-found message and copies nothing.
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit2, "OnClick", EventArgs.Empty)).Said("ไม่พบรหัสครุภัณฑ์นี้"))
        a.TextEdit3.Text = ""
        ' With the registration field empty, the spec is read from this machine instead: machine
        ' name, a speed ending in " Mhz", a hex id of 2 to 8 digits, and a positive number in
        ' TextEdit9.
        Ui.Run(Sub() Ui.Raise(a.PictureEdit2, "OnClick", EventArgs.Empty), Answer(True))
        Assert.Equal(Environment.MachineName, a.TextEdit8.Text)
        Assert.EndsWith(" Mhz", a.TextEdit15.Text)
        Assert.Matches("^[0-9A-F]{2,8}$", a.TextEdit14.Text)
        Assert.True(New Global.talteNia.DLL_Miridor.Servey.Vfunction().text2number(a.TextEdit9.Text) > 0)
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub History_ListsItsRowsAndOpensOne()
        ' Two history rows, but only the one tied to item 1001 / REG-0001 must be listed for this
        ' item.
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1);" &
              "Insert Into Stock_History (Runrecno,Stock_Id,Stock_Regis,Stock_operator_name,SubDirect_Id,DateRec) Values (9,'1009','REG-0009','อื่น','1000',''),(1,'1001','REG-0001','คนเก่า','1000','01/01/2023')")
        Dim a = Open(1)
        Dim view = CType(a.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Assert.Equal(1, view.RowCount)
        view.FocusedRowHandle = 0
        Dim shown = ""
        Ui.Run(Sub() Ui.Raise(GridOf(a.GridControl1), "OnDoubleClick", EventArgs.Empty),
            Function(f)
                Dim h = CType(f, FrmShow_History)
                ' The history form is filled from the chosen history row, including its date, and
                ' not from the current Stock row.
                shown = String.Join("|", h.TextEdit99.Text, h.TextEdit18.Text, h.TextEdit23.Text, h.DateEdit2.Text)
                Return DialogResult.Cancel
            End Function)
        Assert.Equal("1001|REG-0001|คนเก่า|01/01/2023", shown)
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub AddGroupFromItemForm_AppearsInLookup()
        Start()
        Dim a = Open()
        ' Adds a group through the group form opened from the item form; the responder returns
        ' Cancel only if saving left that form open.
        Ui.Run(Sub() Ui.Raise(a.PictureEdit4, "OnClick", EventArgs.Empty),
            Function(f)
                Dim g = CType(f, FrmAddEditSubDirect)
                g.GridLookUpEdit1.EditValue = "1000"
                g.TextEdit18.Text = "กลุ่มใหม่"
                g.SimpleButton1.PerformClick()
                Return If(g.Visible, DialogResult.Cancel, DialogResult.None)
            End Function)
        ' The item form's lookup must be rebuilt to include the new group, shown as "division
        ' {group}".
        Assert.Contains("กองเทคโนโลยีสารสนเทศ {กลุ่มใหม่}", CType(a.GridLookUpEdit1.Properties.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DirectAndSub"))))
        ' The group form must not change the item form's shared add/edit mode.
        Assert.Equal("ADD", add_edit_show)
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub F5_StartsANewItem()
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1)")
        Dim a = Open(1)
        ' F5 is pressed from a later tab to show that starting a new item also returns to the
        ' first tab.
        a.XtraTabControl1.SelectedTabPage = a.XtraTabPage5
        ' After Yes, F5 switches to add mode and clears id and registration.
        Ui.Run(Sub() Ui.Raise(a, "OnKeyDown", New KeyEventArgs(Keys.F5)), Answer(True))
        Assert.Equal("ADD||", add_edit_show & "|" & a.TextEdit99.Text & "|" & a.TextEdit18.Text)
        Assert.Same(a.XtraTabPage1, a.XtraTabControl1.SelectedTabPage)
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub Attach_RefusedWhenUnsavedOrWithoutDescription()
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1)")
        Dim a = Open()
        ' In add mode the item has no id yet, so attaching is refused.
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit7, "OnClick", EventArgs.Empty)).Said("ไม่สามารถ Add File ได้"))
        Ui.Run(AddressOf a.Close)
        a = Open(1)
        a.TextEdit26.Text = Path.GetFullPath("a.pdf")
        ' The description is checked before anything is stored, so Stock_File stays empty.
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit6, "OnClick", EventArgs.Empty)).Said("โปรดใส่คำอธิบายไฟล์"))
        Assert.Equal(0L, CLng(Db.Scalar("Select Count(*) From Stock_File")))
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub Attach_OpenAndDelete()
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1)")
        ' A GUID makes the file's content unique, so the download comparison below can only match
        ' this upload.
        File.WriteAllText("scan.pdf", "%PDF-1.4 test " & Guid.NewGuid().ToString())
        Dim a = Open(1)
        ' Whatever dialog the attach button opens is cancelled; the path, extension and
        ' description fields are filled by hand instead.
        Ui.Run(Sub() Ui.Raise(a.PictureEdit7, "OnClick", EventArgs.Empty), Function(f) DialogResult.Cancel)
        a.TextEdit26.Text = Path.GetFullPath("scan.pdf")
        a.TextEdit27.Text = ".pdf"
        a.TextEdit28.Text = "ใบส่งของ"
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit6, "OnClick", EventArgs.Empty)).Said("แนบไฟล์รายการเรียบร้อยแล้ว"))
        Dim name = CStr(Db.Scalar("Select Stock_Filename From Stock_File Where Stock_Id='1001' And Stock_Descrip='ใบส่งของ'"))
        ' The stored file name starts with the item id and two underscores; the file must then be
        ' downloadable from FileServer under that name.
        Assert.StartsWith("1001__", name)
        Assert.Equal(File.ReadAllText("scan.pdf"), New WebClient().DownloadString(Global.talteNia.My.MySettings.Default.FileServer & name))
        Dim view = CType(a.GridControl2.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Assert.Equal(1, view.RowCount)
        view.FocusedRowHandle = 0
        Dim opened = ""
        ' Double-clicking an attachment opens the browser form on FileServer plus the stored name.
        Ui.Run(Sub() Ui.Raise(GridOf(a.GridControl2), "OnDoubleClick", EventArgs.Empty),
            Function(f)
                opened = CType(f, XtraFrmBrower).TextEdit2.Text
                Return DialogResult.Cancel
            End Function)
        Assert.Equal(Global.talteNia.My.MySettings.Default.FileServer & name, opened)
        ' Delete, once confirmed, removes both the Stock_File row and the file on the server, so a
        ' later download fails with WebException.
        Ui.Run(Sub() Ui.Raise(a.PictureEdit5, "OnClick", EventArgs.Empty), Answer(True))
        Assert.Equal(0L, CLng(Db.Scalar("Select Count(*) From Stock_File")))
        Assert.Throws(Of WebException)(Function() New WebClient().DownloadString(Global.talteNia.My.MySettings.Default.FileServer & name))
        Ui.Run(AddressOf a.Close)
    End Sub

    <Fact>
    Public Sub DescriptionEdit_OnlyBehindTheConfiguredPassword()
        Start(Item & "'1001','Printer','REG-0001','ชำรุด','A','B','05/03/2024','1000','',1);Insert Into Stock_File (Stock_Id,Stock_Filename,Stock_Descrip) Values ('1001','x.pdf','เดิม')")
        Dim a = Open(1)
        ' Set after the form is opened, so the check must read the setting when the button is
        ' clicked, not when the form loads.
        Global.talteNia.My.MySettings.Default("EditPassword") = "ลับ" ' a department's own, set in app.config
        Dim typed = "EDIT_PASSWORD"
        ' Types the current value of typed into the dialog's "Answer" control, if it has one, and
        ' confirms with OK.
        Dim password = Function(f As Form)
                           If f.Controls.ContainsKey("Answer") Then f.Controls("Answer").Text = typed
                           Return DialogResult.OK
                       End Function
        ' A wrong password gives the wrong-password message and leaves the description column
        ' read-only.
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit8, "OnClick", EventArgs.Empty), password).Said("รหัสไม่ถูกต้อง"))
        Assert.False(a.GridColumn27.OptionsColumn.AllowEdit)
        typed = "ลับ"
        Assert.True(Ui.Run(Sub() Ui.Raise(a.PictureEdit8, "OnClick", EventArgs.Empty), password).Said("ระบบเปิดเรียบร้อยแล้ว"))
        a.XtraTabControl1.SelectedTabPage = a.XtraTabPage2
        Dim grid = GridOf(a.GridControl2)
        ' Editing the description cell in the hosted grid after unlocking must write the new text
        ' straight to Stock_File.
        grid.CurrentCell = grid.Rows(0).Cells("Stock_Descrip")
        Assert.True(grid.BeginEdit(True))
        grid.EditingControl.Text = "ใหม่"
        grid.EndEdit()
        Assert.Equal("ใหม่", Db.Scalar("Select Stock_Descrip From Stock_File"))
        Ui.Run(AddressOf a.Close)
    End Sub
End Class
