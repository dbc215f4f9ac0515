' Reads a Thai national ID smart card into a member form and checks the form's required and unique
' fields. Both readCard and readCard_Click_ follow the same order: select the reader chosen in
' mCbxReaderList, check for a card, read the '#'-separated text and the ID number, optionally save
' and show the photo, then disconnect and deselect. The text is split into fields located by the
' index constants, and its YYYYMMDD dates are reformatted to YYYY-MM-DD. readCard also copies the
' values into the editable controls. ReadingFg, CardObj and ReaderList are shared by both read
' paths.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors, System.Environment
Imports System
Imports System.IO
Imports System.Management
Imports talteNia.clsCallStoreProcedure
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Partial Friend Class Member_1
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SINum As System.Windows.Forms.TextBox
    Friend WithEvents DateEdit4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit5 As DevExpress.XtraEditors.DateEdit

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'autoID card
    Private RetValue As Int16
    Private ReaderNum As Short
    Private ReaderNameString As String
    ''' <summary>
    ''' Reader names, looked up by the position selected in mCbxReaderList, so the two must stay in
    ''' the same order.
    ''' </summary>
    Private ReaderList() As String
    ''' <summary>
    ''' Handle returned by selectReaderRD; 0 means selection failed, and every later card call takes
    ''' this value.
    ''' </summary>
    Private CardObj As Integer
    Private CardNIDNum As String
    Private AllCardData As String
    Private PhotoData As String
    ''' <summary>
    ''' True while a read is running; readCard_Click_ returns at once while it is set, so
    ''' overlapping clicks do nothing.
    ''' </summary>
    Private ReadingFg As Boolean
    ''' <summary>
    ''' These constants are indexes into the array made by splitting the card text on '#', so
    ''' mStr(Province) is mStr(16).
    ''' </summary>
    Const Moo = 10 'เลขที่หมู่ที่
    Const Trok = 11 'เลขที่ตรอก
    Const Soi = 12 'เลขที่ซอย
    Const Road = 13 'เลขที่ถนน
    Const Tumbon = 14 'เลขที่ตำบล แขวง
    Const Amphoe = 15 'เลขที่เขต อำเภอ
    Const Province = 16 'เลขที่จังหวัด
    Const Gender = 17 'เพศ 1=ชาย 2=หญิง
    Const Birth_Date = 18 'วันเดือนปีเกิด
    Const Issue_Place = 19 'สถานที่ออกบัตร
    Const Issue_Date = 20 'วันที่ออกบัตร
    Const Expiry_Date = 21 'บัตรหมดอายุ
    Const Issue_Num = 22 'ครั้งที่ออกบัตร

    ''' <summary>
    ''' Reads the card into the S* display controls, then copies the results into the editor
    ''' controls the form saves from.
    ''' </summary>
    Private Sub readCard()
        ReadingFg = True
        LabelStatus.Text = "Status : Reading..."
        Me.SNID.Text = ""
        Me.STName.Text = ""
        Me.SEName.Text = ""
        Me.SAddress.Text = ""
        Me.SBDATE.Text = ""
        Me.SGender.Text = ""
        Me.SIDate.Text = ""
        Me.SXDate.Text = ""
        Me.SIPlace.Text = ""
        Me.SPhoto.ImageLocation = ""
        Dim mSel As Integer = mCbxReaderList.SelectedIndex
        ' With no reader selected, this returns before any card call, so there is nothing to
        ' disconnect.
        If mSel < 0 Then       ' 0 = first index
            Me.LabelStatus.Text = "Status : Reading error!"
            ReadingFg = False
            Return
        End If

        CardObj = selectReaderRD(ReaderList(mSel))
        If CardObj = 0 Then
            ReadingFg = False
            Return
        End If

        RetValue = isCardInsertRD(CardObj)

        AllCardData = getNIDData(CardObj)
        Dim mStr() As String = Split(AllCardData, "#")
        CardNIDNum = getNIDNumber(CardObj)
        Me.SNID.Text = CardNIDNum
        ' An empty ID number counts as a failed read; the card is disconnected and the reader
        ' deselected before returning.
        If CardNIDNum = "" Then
            LabelStatus.Text = "Status : Reading error!"
            RetValue = disconnectCardRD(CardObj)
            RetValue = deselectReaderRD(CardObj)
            ReadingFg = False
            Return
        End If
        ' Field 0 is never displayed; fields 1 to 4 make the Thai name and 5 to 8 the English
        ' name.
        Me.STName.Text() = mStr(1) + " " + mStr(2) + " " + mStr(3) + " " + mStr(4)
        Me.SEName.Text() = mStr(5) + " " + mStr(6) + " " + mStr(7) + " " + mStr(8)
        Me.SAddress.Text() = mStr(9) + " " + mStr(Moo) + " " + mStr(Trok) + " " + mStr(Soi) + " " + mStr(Road) + " " + mStr(Tumbon) + " " + mStr(Amphoe) + " " + mStr(Province)
        ' An eight-character value "25300115" becomes "2530" & "-" & "01" & "-" & "15", giving
        ' "2530-01-15".
        Me.SBDATE.Text() = Microsoft.VisualBasic.Left(mStr(Birth_Date), 4) + "-" + Microsoft.VisualBasic.Mid(mStr(Birth_Date), 5, 2) + "-" + Microsoft.VisualBasic.Mid(mStr(Birth_Date), 7, 2)
        Me.SGender.Text() = mStr(Gender)
        Me.SIDate.Text() = Microsoft.VisualBasic.Left(mStr(Issue_Date), 4) + "-" + Microsoft.VisualBasic.Mid(mStr(Issue_Date), 5, 2) + "-" + Microsoft.VisualBasic.Mid(mStr(Issue_Date), 7, 2)
        Me.SXDate.Text() = Microsoft.VisualBasic.Left(mStr(Expiry_Date), 4) + "-" + Microsoft.VisualBasic.Mid(mStr(Expiry_Date), 5, 2) + "-" + Microsoft.VisualBasic.Mid(mStr(Expiry_Date), 7, 2)
        Me.SIPlace.Text() = mStr(Issue_Place)

        If PhotoDisplay.Checked = True Then
            PhotoData = getNIDPhoto(CardObj)
            If PhotoData = "" Then
                LabelStatus.Text = "Status : Photo reading error!"
                RetValue = disconnectCardRD(CardObj)
                RetValue = deselectReaderRD(CardObj)
                ReadingFg = False
                Return
            End If
            ' The photo is written to a relative path, so it lands in the current working
            ' directory; -1 from writeFile means the write failed and the image is not loaded.
            RetValue = writeFile(PhotoData, "nidphoto.jpg")
            If Not (RetValue = -1) Then
                Me.SPhoto.Load("nidphoto.jpg")
            End If
        End If
        LabelStatus.Text = "Status : Ready"

        ' Only fields 2 to 4 go into TextEdit1, so field 1 of the Thai name is left out here.
        TextEdit1.Text = V.null2string(mStr(2) + " " + mStr(3) + " " + mStr(4))
        ' A gender code of "1" picks the first combo text; any other value, including empty, picks
        ' the second.
        If V.null2string(SGender.Text) = "1" Then
            ComboBoxEdit2.Text = "ชาย"
        Else
            ComboBoxEdit2.Text = "หญิง"
        End If
        MemoEdit1.Text = V.null2string(SAddress.Text)
        TextEdit2.Text = V.null2string(SIPlace.Text)
        PictureEdit1.Image = SPhoto.Image
        TextEdit4.Text = V.null2string(SNID.Text)
        ' "2530-01-15" splits into three parts and is rebuilt as "15/01/2530", which the implicit
        ' String-to-Date conversion parses with the current culture's rules.
        Dim d() As String = SBDATE.Text.ToString().Split("-")
        If d.Length = 3 Then
            Dim date1 As Date = d(2) & "/" & d(1) & "/" & d(0)
            DateEdit2.EditValue = date1
        End If

        Dim d1() As String = SIDate.Text.ToString().Split("-")
        If d1.Length = 3 Then
            Dim date2 As Date = d1(2) & "/" & d1(1) & "/" & d1(0)
            DateEdit3.EditValue = date2
        End If

        Dim d2() As String = SXDate.Text.ToString().Split("-")
        If d2.Length = 3 Then
            Dim date3 As Date = d2(2) & "/" & d2(1) & "/" & d2(0)
            DateEdit4.EditValue = date3
        End If

        ' Reached only on success; the error returns above do their own disconnect and deselect.
        RetValue = disconnectCardRD(CardObj)
        RetValue = deselectReaderRD(CardObj)
        ReadingFg = False
    End Sub

    ''' <summary>
    ''' Returns 0 after writing the whole string in binary mode, or -1 after showing a message if
    ''' opening or writing raises an error.
    ''' </summary>
    Public Function writeFile(ByRef FData As String, ByRef Fname As String) As Integer
        Dim FFNum As Integer
        ' FreeFile supplies an unused file number, so this write does not clash with files that
        ' are already open.
        FFNum = FreeFile()
        On Error GoTo L1
        FileOpen(FFNum, Fname, OpenMode.Binary)
        FilePut(FFNum, FData)
        FileClose(FFNum)
        Return 0
L0:
        Exit Function
L1:
        MsgBox("Save file error, write protected!" & vbNewLine & "(This program can't use on CD-ROM drive)")
        writeFile = -1
        ' Resume L0 clears the error state and leaves the function, keeping the -1 already set.
        Resume L0
    End Function

    ''' <summary>
    ''' Checks for the reader library files next to the executable and, if the required one is
    ''' present, starts a read by clicking getReadCard.
    ''' </summary>
    Public Sub LoadNationalCard()
        'If DLL file is not here, using this program is forbided !
        Dim FFNum As Integer
        Dim FileDll As String
        Dim FilexDLL As String
        FFNum = FreeFile()
        FileDll = Application.StartupPath & "\RDNIDLib.DLL"
        On Error GoTo L0
        ' Opening the file for input only tests that it exists; the file is closed again at once.
        FileOpen(FFNum, FileDll, OpenMode.Input)
        FileClose(FFNum)
        GoTo L1
' A missing DLL shows this message, and End then terminates the whole application.
L0:     MsgBox("DLL file not found!" & vbNewLine & FileDll)
        End
L1:
        FFNum = FreeFile()
        FilexDLL = Application.StartupPath & "\RDNIDLib.DLX"
        On Error GoTo L2
        FileOpen(FFNum, FilexDLL, OpenMode.Input)
        FileClose(FFNum)
        GoTo L4
' A missing DLX only warns, and execution still goes on to click getReadCard.
L2:     MsgBox("DLX file not found!" & vbNewLine & FilexDLL)
        Resume L4
L4:
        On Error GoTo 0
        getReadCard.PerformClick()
    End Sub

    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs) Handles PictureEdit2.Click
        Me.Cursor = Cursors.WaitCursor
        ' The wait form is closed in Finally, so it goes away even if reading throws.
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(WaitForm1))
        PictureEdit1.Image = Nothing
        PictureEdit1.EditValue = Nothing
        Try
            ' getReadCard_Click runs first, with no sender or event args, and readCard reads the
            ' card after it.
            getReadCard_Click(Nothing, Nothing)
            Call readCard()
        Finally
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
            ' ReadingFg is reset here as well, so a read that fails with an exception does not
            ' block later reads.
            ReadingFg = False
            Me.Cursor = Cursors.Default
        End Try
        DxErrorProvider1.ClearErrors()
        TextEdit4.Focus()
    End Sub

    Private Sub PictureEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit2.EditValueChanged

    End Sub

    Private Sub readCard_Click_(sender As Object, e As EventArgs) Handles readCard_Click.Click
        ' This re-entry guard works together with ReadingFg being reset at L2 on every exit path.
        If ReadingFg Then Return
        ReadingFg = True
        LabelStatus.Text = "Status : Reading..."
        SNID.Text = ""
        STName.Text = ""
        SEName.Text = ""
        SAddress.Text = ""
        SBDATE.Text = ""
        SGender.Text = ""
        SIDate.Text = ""
        SXDate.Text = ""
        SIPlace.Text = ""
        SINum.Text = ""
        SPhoto.Image = Nothing
        ' Refresh repaints the cleared fields before the blocking card calls start.
        Me.Refresh()
        Dim mSel As Integer = mCbxReaderList.SelectedIndex
        If mSel < 0 Then       ' 0 = first index
            LabelStatus.Text = "Status : Reading error!"
            ' L2 skips the disconnect at L1 because no reader was selected.
            GoTo L2
        End If
        CardObj = selectReaderRD(ReaderList(mSel))
        If CardObj = 0 Then GoTo L2

        RetValue = isCardInsertRD(CardObj)

        AllCardData = getNIDText(CardObj)
        Dim mStr() As String = Split(AllCardData, "#")
        CardNIDNum = getNIDNumber(CardObj)
        SNID.Text = CardNIDNum
        If CardNIDNum = "" Then
            LabelStatus.Text = "Status : Reading error!"
            ' Jumping to L1 skips the field parsing but still disconnects and deselects the card.
            GoTo L1
        End If
        STName.Text = mStr(1) & " " & mStr(2) & " " & mStr(3) & " " & mStr(4)
        SEName.Text = mStr(5) & " " & mStr(6) & " " & mStr(7) & " " & mStr(8)
        SAddress.Text = mStr(9) & " " & mStr(Moo) & " " & mStr(Trok) & " " & mStr(Soi) & " " & mStr(Road) & " " & mStr(Tumbon) & " " & mStr(Amphoe) & " " & mStr(Province)
        SBDATE.Text = Microsoft.VisualBasic.Left(mStr(Birth_Date), 4) & "-" & Microsoft.VisualBasic.Mid(mStr(Birth_Date), 5, 2) & "-" & Microsoft.VisualBasic.Mid(mStr(Birth_Date), 7, 2)
        SGender.Text = mStr(Gender)
        SIDate.Text = Microsoft.VisualBasic.Left(mStr(Issue_Date), 4) & "-" & Microsoft.VisualBasic.Mid(mStr(Issue_Date), 5, 2) & "-" & Microsoft.VisualBasic.Mid(mStr(Issue_Date), 7, 2)
        SXDate.Text = Microsoft.VisualBasic.Left(mStr(Expiry_Date), 4) & "-" & Microsoft.VisualBasic.Mid(mStr(Expiry_Date), 5, 2) & "-" & Microsoft.VisualBasic.Mid(mStr(Expiry_Date), 7, 2)
        SIPlace.Text = mStr(Issue_Place)
        SINum.Text = mStr(Issue_Num)

        If PhotoDisplay.Checked = True Then
            PhotoData = getNIDPhoto(CardObj)
            If PhotoData = "" Then
                LabelStatus.Text = "Status : Photo reading error!"
                GoTo L1
            End If
            RetValue = writeFile(PhotoData, "nidphoto.jpg")
            If Not (RetValue = -1) Then
                ' The image is copied into a new Bitmap so that it no longer depends on the
                ' stream, which can then be closed without losing the picture.
                Dim fstream As New System.IO.FileStream("nidphoto.jpg",
                                        System.IO.FileMode.Open,
                                        System.IO.FileAccess.Read)
                Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fstream)
                    SPhoto.Image = New System.Drawing.Bitmap(img)
                End Using
                fstream.Close()
            End If
        End If
        LabelStatus.Text = "Status : Ready"
L1:
        RetValue = disconnectCardRD(CardObj)
        RetValue = deselectReaderRD(CardObj)
L2:
        ReadingFg = False
    End Sub
    ''' <summary>
    ''' Passes a 1024-character space-filled buffer and its length to getNIDTextRD; a nonzero result
    ''' gives "", and otherwise the trimmed buffer is returned.
    ''' </summary>
    Function getNIDText(ByVal mCard As Integer) As String
        Dim mStr = Space(1024)
        Dim mData As Integer = Len(mStr)
        If getNIDTextRD(mCard, mStr, mData) <> 0 Then Return ""
        getNIDText = Trim(mStr)
    End Function
    Private Sub TextEdit3_Validating(sender As Object, e As CancelEventArgs) Handles TextEdit3.Validating
        ' Setting e.Cancel keeps focus in the barcode field until it is filled in and not already
        ' in use.
        If V.null2string(TextEdit3.Text).Length = 0 Then
            XtraMessageBox.Show("โปรดใส่ข้อมูล", "Barcode", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
        ElseIf (V.null2string(TextEdit3.Text)).Length > 0 Then
            ' In EDIT mode the function leaves here, so the duplicate check runs only for ADD.
            If V_variable.add_edit_show = "EDIT" Then Exit Sub
            Dim sql As String = ""
            If V_variable.add_edit_show = "ADD" Then
                ' Single quotes are doubled so that the text stays inside the SQL string literal.
                sql = "Select Id_card From Member Where Id_Barcode='" & TextEdit3.Text.ToString().Replace("'", "''") & "'"
            ElseIf V_variable.add_edit_show = "EDIT" Then
                If Me.Text.ToString = Oid_card Then Exit Sub
                sql = "Select Id_card From Member Where Id_Barcode='" & TextEdit3.Text.ToString.Replace("'", "''") & "'"
            End If
            Dim DT As DataTable = V.GetDataTable(sql)
            ' Any matching Member row counts as a duplicate barcode and blocks leaving the field.
            If DT.Rows.Count > 0 Then
                XtraMessageBox.Show("พบว่าหมายเลขบัตรมีอยู่แล้วโปรดตรวจสอบ", "รหัสซ้ำ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
            Else
            End If
        End If
    End Sub

    Private Sub TextEdit9_Validating(sender As Object, e As CancelEventArgs) Handles TextEdit9.Validating
        ' An empty phone number cancels validation, so focus stays in the field.
        If TextEdit9.Text.Length = 0 Then
            XtraMessageBox.Show("โปรดใส่หมายเลขโทรศัพท์ที่สามารถติดต่อได้", "Tel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
    End Sub

    Private Sub DateEdit1_Validating(sender As Object, e As CancelEventArgs) Handles DateEdit1.Validating
        ' The number of years is read from SetupNumberPeeMember.txt through V.ReadTxtFile and
        ' V.text2number.
        Dim sNum As Integer = CInt(V.text2number(V.ReadTxtFile("SetupNumberPeeMember.txt", 1)))
        Dim now_date As Date = DateEdit1.EditValue
        ' If the file gives 2, a DateEdit1 value of 10 March produces 10 March two years later in
        ' DateEdit5; AddYears turns 29 February into 28 February when the target year is not a
        ' leap year.
        now_date = now_date.AddYears(CInt(sNum))
        DateEdit5.EditValue = now_date.Date
    End Sub
End Class
