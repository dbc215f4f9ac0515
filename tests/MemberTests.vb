Imports talteNia
Imports talteNia.DLL_Miridor.Servey

''' <summary>Member_1, opened as a user opens it: Setup → สมาชิก, then the list's add button or a double-click on a member's row.</summary>
Public Class MemberTests
    ''' <summary>Opens Member_1 from the member list, to add (number 0) or to edit the member whose Runrecno is number, and hands it to act while it is shown.</summary>
    Private Shared Function Open(number As Long, act As Action(Of Member_1)) As Ui
        Call New Vfunction().ThaiFormat() ' as LoginForm does when the program starts
        ' The default MainMenu is reused as it stands; its member menu item opens the member list.
        Dim menu = Global.talteNia.My.MyProject.Forms.MainMenu
        Return Ui.Drive(Of Member_1)(Sub() menu.สมาชกToolStripMenuItem.PerformClick(), act, Sub(l) Ui.Pick(l, number))
    End Function

    ''' <summary>Moves the focus from field to another control, as a user tabbing out; True when the field let it go.</summary>
    Private Shared Function LeaveField(field As Control, other As Control) As Boolean
        ' If the field's Validating cancels, WinForms keeps the focus on the field, so
        ' ActiveControl is still the field and the result is False.
        field.Focus()
        other.Focus()
        Return field.FindForm().ActiveControl IsNot field
    End Function

    ''' <summary>A user's click: the button takes the focus (the field left is validated), then clicks.</summary>
    Private Shared Sub Click(button As Button)
        ' PerformClick alone moves no focus and would skip the Validating of the field being left.
        button.Focus()
        button.PerformClick()
    End Sub

    ''' <summary>A stored member with an 8x6 photo; returns its Runrecno.</summary>
    Private Shared Function StoreMember(number As String) As Integer
        ' An 8x6 blank bitmap is encoded as PNG; BitConverter.ToString gives hyphen-separated hex
        ' pairs, and removing the hyphens yields the X'..' blob literal the SQL needs.
        Dim png As New MemoryStream
        Call New Bitmap(8, 6).Save(png, Imaging.ImageFormat.Png)
        ' The id card and barcode equal the values the add tests type, so the duplicate checks
        ' have a row to find; IsClose is stored as 1.
        Db.Exec("Insert into Member(Id_member,Id_card,Id_Barcode,name,Tel,dateapplication,IsClose,PicturePerson,DateCardExpire) " &
                "Values('" & number & "','1103700012345','BC-77','สมหญิง ใจดี','021234567','2024-01-10',1,X'" &
                BitConverter.ToString(png.ToArray()).Replace("-", "") & "','2029-01-10')")
        ' Runrecno is what Open hands to Ui.Pick to choose the row.
        Return CInt(Db.Scalar("Select Runrecno From Member Where Id_member='" & number & "'"))
    End Function

    ''' <summary>
    ''' Decodes the stored bytes as an image, so a photo is compared by its size, 8x6, and not byte
    ''' for byte.
    ''' </summary>
    Private Shared Function PhotoSize(value As Object) As Size
        Return Image.FromStream(New MemoryStream(CType(value, Byte()))).Size
    End Function

    <Fact>
    Public Sub Add_SavesMemberWithPhotoAndDates_AndIsReadyForTheNext()
        Db.Reset()
        Ui.InNewFolder()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SetupNumberPeeMember.txt"), "SetupNumberPeeMember.txt") ' shipped: 8 years
        Dim numberShown = ""
        Dim after = ""
        Open(0, Sub(f)
                           numberShown = f.TextEdit7.Text
                           f.TextEdit4.Text = "1103700012345"
                           f.TextEdit3.Text = "BC-77"
                           f.TextEdit1.Text = "สมชาย ใจดี"
                           f.TextEdit9.Text = "0812345678"
                           ' A leap-day application date: leaving the date field commits it, and
                           ' the saved expiry is the same leap day eight years later, which exists
                           ' because that year is a leap year too.
                           f.DateEdit1.EditValue = New Date(2024, 2, 29)
                           LeaveField(f.DateEdit1, f.TextEdit9)
                           f.PictureEdit1.Image = New Bitmap(8, 6)
                           Click(f.SimpleButton1)
                           ' Read after the save: the form is reset for the next member, with the
                           ' shown number advanced and the fields empty.
                           after = f.TextEdit7.Text & "|" & f.TextEdit4.Text & "|" & f.TextEdit1.Text
                       End Sub)
        ' The offered number is 1001 and after the save it is 1002; billrec.Member holds the last
        ' number used, 1001, and the next one offered is that plus one.
        Assert.Equal("1001", numberShown)
        Assert.Equal("1002||", after)
        Dim row = Db.Table("Select * From Member").Rows.Cast(Of DataRow).Single()
        Assert.Equal("1001", row("Id_member"))
        Assert.Equal("สมชาย ใจดี", row("name"))
        Assert.Equal("0812345678", row("Tel"))
        Assert.Equal(New Date(2024, 2, 29), row("dateapplication"))
        Assert.Equal(New Date(2032, 2, 29), row("DateCardExpire"))
        Assert.Equal(New Size(8, 6), PhotoSize(row("PicturePerson")))
        Assert.Equal(1001, Db.Scalar("Select Member From billrec"))
    End Sub

    <Fact>
    Public Sub Add_MarksEmptyRequiredFields_AndSavesNothing()
        Db.Reset()
        Ui.InNewFolder()
        Dim marked = ""
        Open(0, Sub(f)
                           ' Cleared so that all four required fields are empty when the save
                           ' button is clicked.
                           f.DateEdit1.EditValue = Nothing
                           Click(f.SimpleButton1)
                           marked = String.Join(",", {f.TextEdit4, f.TextEdit1, f.DateEdit1, f.TextEdit9}.Select(Function(c) f.DxErrorProvider1.GetError(c)))
                       End Sub)
        ' The marks are listed in the order TextEdit4, TextEdit1, DateEdit1, TextEdit9; the phone
        ' gets no mark from the save button, and its check on leaving the field is shown in the
        ' next test.
        Assert.Equal("โปรดใส่ข้อมูล,โปรดใส่ข้อมูล,โปรดใส่ข้อมูล,", marked)
        Assert.Equal(0L, Db.Scalar("Select Count(*) From Member"))
    End Sub

    <Fact>
    Public Sub Add_RefusesStoredIdCardAndBarcode_AndAnEmptyPhone()
        Db.Reset()
        Ui.InNewFolder()
        ' The stored member's id card and barcode equal the first values typed below.
        StoreMember("1000")
        Dim left = New List(Of Boolean)
        Dim u = Open(0, Sub(f)
                                   f.TextEdit4.Text = "1103700012345"
                                   left.Add(LeaveField(f.TextEdit4, f.TextEdit1))
                                   f.TextEdit4.Text = "3100500067891"
                                   left.Add(LeaveField(f.TextEdit4, f.TextEdit1))
                                   f.TextEdit3.Text = "BC-77"
                                   left.Add(LeaveField(f.TextEdit3, f.TextEdit1))
                                   f.TextEdit3.Text = "BC-78"
                                   f.TextEdit9.Text = ""
                                   left.Add(LeaveField(f.TextEdit9, f.TextEdit1))
                               End Sub)
        ' The duplicate id card is held (False), a new one is let go (True), the duplicate barcode
        ' is held (False), and an empty phone is held (False) even with a new barcode; each
        ' refusal also shows its message.
        Assert.Equal({False, True, False, False}, left)
        Assert.True(u.Said("พบว่าหมายเลขบัตรประชาชนมีอยู่แล้วโปรดตรวจสอบ"))
        Assert.True(u.Said("พบว่าหมายเลขบัตรมีอยู่แล้วโปรดตรวจสอบ"))
        Assert.True(u.Said("โปรดใส่หมายเลขโทรศัพท์ที่สามารถติดต่อได้"))
    End Sub

    <Fact>
    Public Sub Edit_LoadsFieldsAndPhoto_AndSavesThem()
        Db.Reset()
        Ui.InNewFolder()
        Dim runrecno = StoreMember("1005")
        Dim loaded = ""
        Dim photo As Size
        Dim u = Open(runrecno, Sub(f)
                                           ' Joins, with |, the number, name, phone, expiry text
                                           ' and RadioGroup2 index.
                                           loaded = String.Join("|", f.TextEdit7.Text, f.TextEdit1.Text, f.TextEdit9.Text, f.DateEdit5.Text, f.RadioGroup2.SelectedIndex)
                                           photo = f.PictureEdit1.Image.Size
                                           f.TextEdit1.Text = "สมหญิง รักดี"
                                           Click(f.SimpleButton1)
                                       End Sub)
        ' The stored expiry is shown as day/month/year.
        Assert.Equal("1005|สมหญิง ใจดี|021234567|10/01/2029|0", loaded)
        Assert.Equal(New Size(8, 6), photo)
        Assert.True(u.Said("แก้ไขรายการเรียบร้อยแล้ว"))
        Dim row = Db.Table("Select * From Member").Rows.Cast(Of DataRow).Single()
        Assert.Equal("สมหญิง รักดี", row("name"))
        Assert.Equal("1005", row("Id_member"))
        ' IsClose and the photo survive an edit that changed only the name.
        Assert.Equal(True, row("IsClose"))
        Assert.Equal(New Size(8, 6), PhotoSize(row("PicturePerson")))
    End Sub

    <Fact>
    Public Sub Edit_Member999_OpensReadOnly()
        Db.Reset()
        Ui.InNewFolder()
        ' A member stored with number 999 opens with the save button and the tab control disabled.
        Dim runrecno = StoreMember("999")
        Dim enabled = ""
        Open(runrecno, Sub(f) enabled = f.SimpleButton1.Enabled & "," & f.XtraTabControl1.Enabled)
        Assert.Equal("False,False", enabled)
    End Sub

    <Fact>
    Public Sub ReadCard_ShowsLicenceRefusal_AndAReadSaysSo()
        Db.Reset()
        Ui.InNewFolder()
        Dim status = ""
        Dim readers = -1
        Dim afterRead = ""
        Open(0, Sub(f)
                           ' The handler is called directly; without a valid reader licence here,
                           ' the status shows the licence error and the reader list stays empty.
                           f.getReadCard_Click(Nothing, Nothing)
                           status = f.LabelStatus.Text
                           readers = f.mCbxReaderList.Items.Count
                           ' the card picture beside the ID field, as a user clicks it
                           Ui.Raise(f.PictureEdit2, "OnClick", EventArgs.Empty)
                           ' A failed read sets the error status and leaves both the photo and the
                           ' id card empty.
                           afterRead = f.LabelStatus.Text & "|" & (f.PictureEdit1.Image Is Nothing) & "|" & f.TextEdit4.Text
                       End Sub)
        Assert.Equal("Status : Error -2:Invalid License", status)
        Assert.Equal(0, readers)
        Assert.Equal("Status : Reading error!|True|", afterRead)
        ' No wait form is left open after the failed read.
        Assert.False(Application.OpenForms.OfType(Of WaitForm1).Any())
    End Sub
End Class
