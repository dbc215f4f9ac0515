Imports System.Reflection
Imports talteNia

''' <summary>MainMenu's Setup and report entries: users and rights, divisions, groups, pivot, dashboard.</summary>
Public Class MenuAdminTests
    ''' <summary>
    ''' Shortcut to the My.Forms default instances that the tests reset and open.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.talteNia.My.MyProject.MyForms = Global.talteNia.My.MyProject.Forms

    ''' <summary>A fresh database and folder, and the main menu shown as LoginForm leaves it, on its page.</summary>
    Private Shared Function OpenMenu(Optional page As Integer = 0) As MainMenu
        Db.Reset()
        Ui.InNewFolder()
        ' Assigning Nothing discards the MainMenu left by an earlier test, so the next read builds
        ' a new one.
        Forms.MainMenu = Nothing
        Forms.MainMenu.Show()
        ' Page 1 holds the report buttons used by the pivot and dashboard tests.
        Forms.MainMenu.XtraTabControl1.SelectedIndex = page
        ' DoEvents lets the newly shown menu handle its pending messages before the test drives
        ' it.
        Application.DoEvents()
        Return Forms.MainMenu
    End Function

    ''' <summary>Raises the Click that a mouse click on the control raises.</summary>
    Private Shared Sub ClickOn(c As Control)
        ' OnClick is protected on Control, so reflection calls it to raise Click on controls that
        ' have no PerformClick, such as labels and picture edits.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub SetupMenu_AddsUser()
        Dim menu = OpenMenu()
        ' Ui.Pick with no row number opens the user form empty, for a new user; on that form the
        ' apply-to-all button SimpleButton3 is hidden.
        Ui.Drive(Of Admin_1)(Sub() menu.ToolStripMenuItem_4.PerformClick(),
                          Sub(a)
                              Assert.False(a.SimpleButton3.Visible)
                              ' The group lookup lists each group as division {group} in its
                              ' DirectAndSub column.
                              Assert.Contains("กองเทคโนโลยีสารสนเทศ {กลุ่มระบบคอมพิวเตอร์}", a.GridLookUpEdit1.Items.Cast(Of DataRowView).Select(Function(x) CStr(x("DirectAndSub"))))
                              a.TextEdit2.Text = "new@dip.local" : a.TextEdit1.Text = "abcd" : a.TextEdit3.Text = "Newbie"
                              ' Index 1 is saved as the status monitor, which is checked below.
                              a.RadioGroup2.SelectedIndex = 1
                              ' EditValue is the SubDirect_Id, 1000 here.
                              a.GridLookUpEdit1.EditValue = "1000"
                              a.reg_active.Checked = True : a.u_2.Checked = True : a.u_11.Checked = True
                              a.SimpleButton1.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l))
        menu.Close()
        Dim r = Db.Table("Select * From userpassword Where email='new@dip.local'").Rows(0)
        Assert.Equal({"abcd", "Newbie", "monitor", "1000"}, {r("password"), r("username"), r("status"), r("SubDirect_Id")})
        ' The columns are active, then u_1 to u_11: the ticked boxes reg_active, u_2 and u_11 give
        ' 1 in the first, third and last places, and 0 everywhere else.
        Assert.Equal("1 0 1 0 0 0 0 0 0 0 0 1", String.Join(" ", {"active", "u_1", "u_2", "u_3", "u_4", "u_5", "u_6", "u_7", "u_8", "u_9", "u_10", "u_11"}.Select(Function(c) r(c).ToString())))
    End Sub

    <Fact>
    Public Sub AddUser_RefusesEmptyFieldsAndMissingGroup()
        Dim menu = OpenMenu()
        Dim run = Ui.Drive(Of Admin_1)(Sub() menu.ToolStripMenuItem_4.PerformClick(),
                          Sub(a)
                              ' E-mail and name are filled but the password is left empty, so the
                              ' first click marks only the password box.
                              a.TextEdit2.Text = "new@dip.local" : a.TextEdit3.Text = "Newbie"
                              a.SimpleButton1.PerformClick()
                              Assert.Equal("โปรดใส่ข้อมูล", a.DxErrorProvider1.GetError(a.TextEdit1))
                              Assert.Equal("", a.DxErrorProvider1.GetError(a.TextEdit2))
                              a.TextEdit1.Text = "abcd"
                              ' With the password in but no group chosen, the second click is
                              ' refused with a message and the form stays open, hence the explicit
                              ' Close.
                              a.SimpleButton1.PerformClick()
                              a.Close()
                          End Sub, Sub(l) Ui.Pick(l))
        menu.Close()
        Assert.True(run.Said("โปรดตรวจสอบกลุ่ม"), String.Join("|", run.Messages))
        ' Only the seeded admin remains, so nothing was saved.
        Assert.Equal(1L, Convert.ToInt64(Db.Scalar("Select Count(*) From userpassword")))
    End Sub

    <Fact>
    Public Sub UserList_EditsTheRowDoubleClicked()
        Dim menu = OpenMenu()
        ' Row 1 is the seeded admin; its fields load into the form with status index 2 and both
        ' u_11 and active ticked.
        Dim run = Ui.Drive(Of Admin_1)(Sub() menu.ToolStripMenuItem_4.PerformClick(),
                          Sub(a)
                              Assert.Equal({"admin@dip.local", "1234", "Admin", "1000"}, {a.TextEdit2.Text, a.TextEdit1.Text, a.TextEdit3.Text, CStr(a.GridLookUpEdit1.EditValue)})
                              Assert.Equal(2, a.RadioGroup2.SelectedIndex)
                              Assert.True(a.u_11.Checked AndAlso a.reg_active.Checked)
                              a.TextEdit3.Text = "Boss" : a.u_4.Checked = False
                              a.SimpleButton1.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l, 1))
        menu.Close()
        Assert.True(run.Said("แก้ไขรายการเรียบร้อยแล้ว"))
        Dim r = Db.Table("Select * From userpassword Where Runrecno=1").Rows(0)
        ' u_4 was cleared in the form and is now 0; u_3 was untouched and stays 1.
        Assert.Equal({"Boss", "0", "1"}, {CStr(r("username")), r("u_4").ToString(), r("u_3").ToString()})
    End Sub

    <Fact>
    Public Sub ApplyToAll_SetsRightsOfEveryoneWithTheStatus()
        Dim menu = OpenMenu()
        ' Two more users, both with u_5 = 1: b has status admin and c has status user.
        Db.Exec("Insert Into userpassword (SubDirect_Id,email,password,username,active,status,u_5) Values ('1000','b@x','1','B',1,'admin',1),('1000','c@x','1','C',1,'user',1)")
        Ui.Drive(Of Admin_1)(Sub() menu.ToolStripMenuItem_4.PerformClick(),
                          Sub(a)
                              a.u_5.Checked = False
                              ' SimpleButton3 copies the edited user's rights to every user who
                              ' has the same status.
                              a.SimpleButton3.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l, 1))
        menu.Close()
        ' In Runrecno order (seeded admin, b, c), the first two share the status and lose u_5
        ' while c keeps it, giving 0 0 1.
        Assert.Equal("0 0 1", String.Join(" ", Db.Table("Select u_5 From userpassword Order By Runrecno").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString())))
        ' active is not among the copied rights, so b stays active.
        Assert.Equal(1L, Convert.ToInt64(Db.Scalar("Select active From userpassword Where email='b@x'")))
    End Sub

    <Fact>
    Public Sub UsbSerialLabel_FindsNoDriveHere()
        Dim menu = OpenMenu()
        Dim run = Ui.Drive(Of Admin_1)(Sub() menu.ToolStripMenuItem_4.PerformClick(),
                          Sub(a)
                              ' The label click finds no drive serial here: the box stays empty
                              ' and no message appears.
                              ClickOn(a.LabelControl12)
                              Assert.Equal("", a.TextEdit4.Text)
                              a.Close()
                          End Sub, Sub(l) Ui.Pick(l, 1))
        menu.Close()
        Assert.Equal(2, run.Messages.Count) ' the list and the user form, no message
    End Sub

    <Fact>
    Public Sub DivisionList_AddsDivisionWithNewIdAndReloads_AndEditSavesIt()
        Dim menu = OpenMenu()
        Dim listed = 0
        Ui.Drive(Of FrmAddEditDirect)(Sub() menu.กองToolStripMenuItem.PerformClick(),
                          Sub(f)
                              ' With the name empty, the first click marks TextEdit18 and saves
                              ' nothing.
                              f.SimpleButton1.PerformClick()
                              Assert.Equal("โปรดใส่ข้อมูล", f.DxErrorProvider1.GetError(f.TextEdit18))
                              f.TextEdit18.Text = "กองใหม่" : f.MemoEdit1.Text = "note"
                              f.SimpleButton1.PerformClick()
                          End Sub, Sub(l)
                                       Ui.Pick(l)
                                       ' RowCount is read after Pick returns, once the list has
                                       ' reloaded: the seed division plus the new one.
                                       listed = l.GridView1.RowCount
                                   End Sub)
        Assert.Equal(2, listed)
        ' The new id is one past the last id held in billrec.Direct_Id, so 1000 gives 1001, which
        ' billrec then holds.
        Assert.Equal("1001", Db.Scalar("Select Direct_Id From _Direct Where Direct_Name='กองใหม่'"))
        Assert.Equal(1001, Convert.ToInt32(Db.Scalar("Select Direct_Id From billrec")))

        Dim run = Ui.Drive(Of FrmAddEditDirect)(Sub() menu.กองToolStripMenuItem.PerformClick(),
                          Sub(f)
                              ' Row 1 is the seed division, id 1000.
                              Assert.Equal("1000", f.TextEdit99.Text)
                              f.TextEdit18.Text = "กองแก้ไข"
                              f.SimpleButton1.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l, 1))
        menu.Close()
        Assert.True(run.Said("แก้ไขรายการเรียบร้อยแล้ว"))
        Assert.Equal("กองแก้ไข", Db.Scalar("Select Direct_Name From _Direct Where Runrecno=1"))
    End Sub

    <Fact>
    Public Sub GroupList_AddsGroupUnderChosenDivision_AndEditSavesIt()
        Dim menu = OpenMenu()
        Ui.Drive(Of FrmAddEditSubDirect)(Sub() menu.กลมToolStripMenuItem.PerformClick(),
                          Sub(f)
                              ' An empty form marks both the division lookup and the name.
                              f.SimpleButton1.PerformClick()
                              Assert.True(f.DxErrorProvider1.GetError(f.GridLookUpEdit1) <> "" AndAlso f.DxErrorProvider1.GetError(f.TextEdit18) <> "")
                              Assert.Equal("", f.GridLookUpEdit1.Text)
                              ' The lookup starts empty but lists the seed division as its first
                              ' item.
                              Assert.Equal("กองเทคโนโลยีสารสนเทศ", f.GridLookUpEdit1.GetItemText(f.GridLookUpEdit1.Items(0)))
                              f.GridLookUpEdit1.EditValue = "1000"
                              f.TextEdit18.Text = "กลุ่มใหม่"
                              f.SimpleButton1.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l))
        Dim r = Db.Table("Select * From _SubDirect Where SubDirect_Name='กลุ่มใหม่'").Rows(0)
        ' Group ids come from billrec.SubDirect_Id in the same way division ids do: 1001, under
        ' division 1000.
        Assert.Equal({"1000", "1001"}, {r("Direct_Id"), r("SubDirect_Id")})
        Assert.Equal(1001, Convert.ToInt32(Db.Scalar("Select SubDirect_Id From billrec")))

        Dim run = Ui.Drive(Of FrmAddEditSubDirect)(Sub() menu.กลมToolStripMenuItem.PerformClick(),
                          Sub(f)
                              Assert.Equal({"กลุ่มใหม่", "1001"}, {f.TextEdit18.Text, f.TextEdit99.Text})
                              f.TextEdit18.Text = "กลุ่มแก้ไข"
                              f.SimpleButton1.PerformClick()
                          End Sub, Sub(l) Ui.Pick(l, CLng(r("Runrecno"))))
        menu.Close()
        Assert.True(run.Said("แก้ไขรายการเรียบร้อยแล้ว"))
        Assert.Equal("กลุ่มแก้ไข", Db.Scalar("Select SubDirect_Name From _SubDirect Where SubDirect_Id='1001'"))
    End Sub

    ''' <summary>
    ''' Prefix of a multi-row insert; each caller appends its own value tuples.
    ''' </summary>
    Private Const StockRow As String = "Insert Into Stock (Stock_Id,Stock_Kind,Computer_Kind,Stock_Status,SubDirect_Id) Values "

    <Fact>
    Public Sub PivotReport_CountsStockByKindAndRefreshes()
        Dim menu = OpenMenu(1)
        ' Three stock rows, all in group 1000: two Computer/Pc and one Printer with an empty
        ' computer kind.
        Db.Exec(StockRow & "('1','Computer','Pc','ชำรุด','1000'),('2','Computer','Pc','ใช้งานได้ (ปกติ)','1000'),('3','Printer','','ชำรุด','1000')")
        Dim run = Ui.Drive(Of PrivotG_1)(Sub() menu.SimpleButton1.PerformClick(),
                          Sub(p)
                              ' Kept as a lambda, so each call reads the pivot result again,
                              ' including after the refresh.
                              Dim rows = Function() String.Join(";", p.PivotGridControl1.Result.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
                              ' One row per kind with its count, then a grand-total row: 2 + 1 =
                              ' 3.
                              Assert.Equal("Computer,Pc,2;Printer,,1;รวมทั้งสิ้น,,3", rows())
                              Db.Exec(StockRow & "('4','Printer','','ชำรุด','1000')")
                              ' A fourth Printer row shows up only after BarButtonItem8 reloads:
                              ' Printer becomes 2 and the total 4.
                              p.BarButtonItem8.PerformClick()
                              Assert.Equal("Computer,Pc,2;Printer,,2;รวมทั้งสิ้น,,4", rows())
                              ' BarButtonItem5 opens a print preview, which the session records;
                              ' Escape is then sent through the protected OnKeyDown by reflection
                              ' and closes the pivot form.
                              p.BarButtonItem5.PerformClick()
                              GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {New KeyEventArgs(Keys.Escape)})
                              Assert.True(p.IsDisposed)
                          End Sub)
        menu.Close()
        ' The session saw the pivot form first and the preview second.
        Assert.True(run.Messages.Count = 2 AndAlso run.Messages(1).StartsWith("Print Preview"), String.Join("|", run.Messages))
    End Sub

    <Fact>
    Public Sub Dashboard_CountsByKindAndStatus()
        Dim menu = OpenMenu(1)
        Db.Exec(StockRow & "('1','Computer','Pc','ชำรุด','1000'),('2','Computer','Pc','ใช้งานได้ (ปกติ)','1000'),('3','Printer','','ชำรุด','1000')")
        Ui.Drive(Of Xtradashborad)(Sub() menu.SimpleButton6.PerformClick(),
                          Sub(d)
                              ' Each dashboard grid's DataTable holds the key in column 0 and its
                              ' count in column 1.
                              Dim text = Function(g As DevExpress.XtraGrid.GridControl) String.Join(";", CType(g.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1)))
                              Assert.Equal("Computer=2;Printer=1", text(d.GridControl1))
                              ' Statuses counted from the same three rows: two of the first and
                              ' one of the second.
                              Assert.Equal("ชำรุด=2;ใช้งานได้ (ปกติ)=1", text(d.GridControl2))
                              d.Close()
                          End Sub)
        menu.Close()
    End Sub

    <Fact>
    Public Sub MainMenuHandlers_OpenTheirForms()
        Dim menu = OpenMenu()
        Dim opened As New List(Of String)
        ' Records each opened form's type together with the add_edit_show value it saw, then
        ' cancels the form so control returns to the menu.
        Dim closeIt = Function(f As Form)
                          opened.Add(f.GetType().Name & ":" & V_variable.add_edit_show)
                          Return DialogResult.Cancel
                      End Function
        For Each open As Action In {Sub() menu.SimpleButton3.PerformClick(), Sub() menu.ToolStripMenuItem_4.PerformClick(), Sub() menu.กองToolStripMenuItem.PerformClick(),
                                    Sub() menu.กลมToolStripMenuItem.PerformClick(), Sub()
                                                                                          menu.XtraTabControl1.SelectedIndex = 1
                                                                                          menu.SimpleButton1.PerformClick()
                                                                                      End Sub}
            ' Set to EDIT before every handler; the expected list shows that each form still saw
            ' EDIT.
            V_variable.add_edit_show = "EDIT"
            Ui.Run(open, closeIt)
        Next
        Assert.Equal({"FrmChangShow:EDIT", "FrmList:EDIT", "FrmList:EDIT", "FrmList:EDIT", "PrivotG_1:EDIT"}, opened)

        ' SimpleButton2 toggles GroupBox1, so two clicks bring it back to visible.
        menu.SimpleButton2.PerformClick()
        Assert.False(menu.GroupBox1.Visible)
        menu.SimpleButton2.PerformClick()
        Assert.True(menu.GroupBox1.Visible)
        Assert.False(menu.XtraTabPage3.PageVisible)
        ' SimpleButton4 makes the hidden tab page 3 visible and selects it.
        menu.SimpleButton4.PerformClick()
        Assert.True(menu.XtraTabPage3.PageVisible AndAlso menu.XtraTabControl1.SelectedTabPage Is menu.XtraTabPage3)

        Dim book = Path.Combine(Environment.CurrentDirectory, "stock.xlsx")
        ' An empty file is enough, since only its path is checked.
        File.WriteAllText(book, "")
        Ui.Run(Sub() ClickOn(menu.PictureEdit3), Function(f)
                                                     ' The file dialog is answered by typing the path
                                                     ' into its empty ComboBox (the file-name box) and
                                                     ' clicking its Open button; None is returned because
                                                     ' Open already closes the dialog.
                                                     f.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "").Text = book ' the file name box
                                                     f.Controls.OfType(Of Button).First(Function(c) c.Text = "Open").PerformClick()
                                                     Return DialogResult.None
                                                 End Function)
        ' The chosen path lands in TextEdit6.
        Assert.Equal(book, menu.TextEdit6.Text)
        menu.Close()
    End Sub
End Class
