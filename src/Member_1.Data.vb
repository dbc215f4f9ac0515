' Adds or edits a member record and can query a national-ID card reader library for available
' readers. On load, ini_get either blanks the fields for a new member (add_edit_show "ADD") or
' fills them from the member row whose runrecno equals P_Number. SimpleButton1 checks required
' fields, then Savedata writes the form through one positional ODBC insert or update on the shared
' OleCn connection. After the save it re-runs ini_get in add mode or closes the form in edit mode.
' The card library opened by getReadCard_Click is closed with CloseNIDLib when the form closes,
' unless ReadingFg is set.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Data.Odbc
Partial Class Member_1
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These controls are declared WithEvents so the Handles clauses on this form can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SearchLookUpEdit2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Closes the shared connection first. While ReadingFg is True the close is cancelled and the
    ''' library stays open; otherwise the result of CloseNIDLib is kept in RetValue.
    ''' </summary>
    Private Sub CloseIngMe(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If OleCn.State = ConnectionState.Open Then
            OleCn.Close()
        End If
        If ReadingFg Then
            e.Cancel = True
        Else
            RetValue = CloseNIDLib()
        End If
    End Sub
    ''' <summary>
    ''' A single Vfunction instance, shared by the form's data methods.
    ''' </summary>
    Dim V As New Vfunction
    ''' <summary>
    ''' In add mode only some fields are reset; TextEdit3, TextEdit10, TextEdit11, DateEdit3 to
    ''' DateEdit5, TextEdit5, MemoEdit2 and PictureEdit1 are left alone, so after a save in add mode
    ''' they still hold the previous entry.
    ''' </summary>
    Public Sub ini_get()
        DxErrorProvider1.ClearErrors()
        DxErrorProvider1.SetError(TextEdit4, "")
        If add_edit_show = "ADD" Then
            Me.Text = "เพิ่มสมาชิก"
            TextEdit1.Text = ""
            TextEdit4.Text = ""
            TextEdit9.Text = ""
            TextEdit7.Text = ""
            DateEdit1.EditValue = Now.Date
            DateEdit2.EditValue = ""
            MemoEdit1.Text = ""

            ' The member number shown here is only a preview; Savedata calls V.BillNo("Member")
            ' again at insert time, so the stored number can differ from the one displayed.
            TextEdit7.Text = V.BillNo("Member")

        Else
            Me.Text = "แก้ไขสมาชิก"
            ' P_Number is concatenated into the SQL. If no row matches, the fields keep whatever
            ' values they already held.
            Dim dt As DataTable = V.GetDataTable("Select * From  member Where runrecno=" & P_Number)
            If dt.Rows.Count > 0 Then

                Dim drd0 As DataRow = dt.Rows(0)
                TextEdit7.Text = drd0.Item("Id_member").ToString
                ' Stores the loaded card number so TextEdit4_Validating can skip the duplicate
                ' check when the user has not changed it.
                Oid_card = drd0.Item("Id_card").ToString
                TextEdit4.Text = drd0.Item("Id_card").ToString
                TextEdit3.Text = V.null2string(drd0.Item("Id_Barcode"))

                DateEdit1.EditValue = V.get_date(drd0.Item("dateapplication"))
                TextEdit1.Text = V.null2string(drd0.Item("name"))
                ComboBoxEdit2.Text = V.null2string(drd0.Item("Sex"))
                MemoEdit1.Text = V.null2string(drd0.Item("Address"))
                TextEdit9.Text = V.null2string(drd0.Item("tel"))
                TextEdit10.Text = V.null2string(drd0.Item("Email"))
                TextEdit11.Text = V.null2string(drd0.Item("TokenLine"))
                DateEdit2.EditValue = V.get_date(drd0.Item("birthday"))
                DateEdit3.EditValue = V.get_date(drd0.Item("DateSI"))
                DateEdit4.EditValue = V.get_date(drd0.Item("DateExpire"))
                TextEdit2.Text = V.null2string(drd0.Item("CardLocation"))
                ' IsClose is compared as text in upper case, so "True" or "TRUE" select index 0.
                ' Savedata maps index 0 back to 1 and index 1 to 0.
                If V.null2string(dt.Rows(0).Item("IsClose")).ToUpper = "TRUE" Then
                    RadioGroup2.SelectedIndex = 0
                Else
                    RadioGroup2.SelectedIndex = 1
                End If

                MemoEdit2.Text = drd0.Item("note").ToString

                TextEdit5.EditValue = V.text2number(drd0.Item("MCard"))

                ' When the member number is "999", the form stays read-only: the save button and
                ' the tab control are disabled.
                If TextEdit7.Text = "999" Then
                    SimpleButton1.Enabled = False
                    XtraTabControl1.Enabled = False
                End If


                PictureEdit1.Image = V.GetImageFromDatabase(drd0.Item("PicturePerson"))
                DateEdit5.EditValue = V.get_date(drd0.Item("DateCardExpire"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both statements use 23 unnamed ? placeholders. ODBC binds them by position, so the
    ''' AddWithValue calls below must keep the exact order of the column list; inserting a column
    ''' means adding a parameter at the same index.
    ''' </summary>
    Public Sub Savedata(ByVal vari As String)
        Saveform = True
        OpenConnection()
        Try
            Dim SqlStr As String = ""
            If add_edit_show.ToUpper = "ADD" Then
                ' The number is taken fresh at save time, so two forms open at once will not reuse
                ' a previewed number.
                TextEdit7.Text = V.BillNo("Member")
                SqlStr = "Insert into Member("
                SqlStr = SqlStr & "Id_member,Id_card,Id_Barcode,dateapplication,name"
                SqlStr = SqlStr & ",Sex,address,tambon,amphur,province,zip,Tel"
                SqlStr = SqlStr & ",Email,TokenLine,birthday,DateSI,DateExpire,CardLocation,IsClose,MCard,note,PicturePerson"
                SqlStr = SqlStr & ",DateCardExpire"
                SqlStr = SqlStr & ") Values("
                SqlStr = SqlStr & "?,?,?,?,?"
                SqlStr = SqlStr & ",?,?,?,?,?,?,?"
                SqlStr = SqlStr & ",?,?,?,?,?,?,?,?,?,?"
                SqlStr = SqlStr & ",?"
                SqlStr = SqlStr & ");"

            ElseIf add_edit_show.ToUpper = "EDIT" Then
                SqlStr = "Update Member Set "
                SqlStr = SqlStr & "Id_member=?,Id_card=?,Id_Barcode=?,dateapplication=?,name=?"
                SqlStr = SqlStr & ",Sex=?,address=?,tambon=?,amphur=?,province=?,zip=?,Tel=?"
                SqlStr = SqlStr & ",Email=?,TokenLine=?,birthday=?,DateSI=?,DateExpire=?,CardLocation=?,IsClose=?,MCard=?,note=?,PicturePerson=?"
                SqlStr = SqlStr & ",DateCardExpire=?"
                ' The update targets the row loaded by ini_get, using the same P_Number.
                SqlStr = SqlStr & " Where Runrecno=" & P_Number
            Else
                ' Any other mode leaves the SQL empty, so the command fails and the Catch below
                ' shows the message.
                SqlStr = ""
            End If
            Dim oCmd As OdbcCommand = Nothing
            oCmd = New OdbcCommand(SqlStr, OleCn)
            oCmd.Parameters.Clear()
            With oCmd.Parameters
                ' The picture bytes are computed before any parameter is added, so they are ready
                ' for the PicturePerson slot.
                Dim result As Byte() = V.ConvertImage(PictureEdit1.Image)
                ' The names are blank because only position matters to ODBC placeholders.
                .AddWithValue("", TextEdit7.Text.ToString)
                .AddWithValue("", V.null2string(TextEdit4.Text.ToString))
                .AddWithValue("", V.null2string(TextEdit3.Text.ToString))
                .AddWithValue("", V.get_date(DateEdit1.EditValue))
                .AddWithValue("", TextEdit1.Text.ToString)
                .AddWithValue("", V.null2string(ComboBoxEdit2.Text))
                .AddWithValue("", V.null2string(MemoEdit1.Text))
                ' tambon, amphur, province and zip are always written as empty strings, so an edit
                ' also blanks any values already stored in those columns.
                .AddWithValue("", "")
                .AddWithValue("", "")
                .AddWithValue("", "")
                .AddWithValue("", "")
                .AddWithValue("", V.null2string(TextEdit9.Text.ToString))
                .AddWithValue("", V.null2string(TextEdit10.Text.ToString))
                .AddWithValue("", V.null2string(TextEdit11.Text.ToString))
                .AddWithValue("", V.get_date(DateEdit2.EditValue))
                .AddWithValue("", V.get_date(DateEdit3.EditValue))
                .AddWithValue("", V.get_date(DateEdit4.EditValue))
                .AddWithValue("", V.null2string(TextEdit2.Text.ToString))
                ' Writes IsClose as 1 for index 0 and 0 otherwise, matching how ini_get reads it
                ' back.
                If RadioGroup2.SelectedIndex = 0 Then
                    .AddWithValue("", 1)
                Else
                    .AddWithValue("", 0)
                End If
                .AddWithValue("", V.text2number(TextEdit5.EditValue))
                .AddWithValue("", V.null2string(MemoEdit2.Text))
                .AddWithValue("", result)
                .AddWithValue("", V.get_date(DateEdit5.EditValue))
            End With
            oCmd.ExecuteNonQuery()
            ' CloseConnection is reached only when ExecuteNonQuery succeeds.
            CloseConnection()

            ' This statement has no Where clause, so every Billrec row gets this member number in
            ' its Member column. Quotes are doubled so the number stays a valid literal.
            V.IsActionData("Update Billrec Set Member='" & TextEdit7.Text.ToString.Replace("'", "''") & "'")
            ' In add mode, ini_get clears the form for the next member and focus returns to the
            ' card field. In edit mode a message is shown and the form closes.
            If add_edit_show = "ADD" Then

                ini_get()
                TextEdit4.Focus()
            ElseIf add_edit_show = "EDIT" Then
                MsgBox("แก้ไขรายการเรียบร้อยแล้ว", MsgBoxStyle.Information, "แก้ไขข้อมูล")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles TextEdit4 (the card field) and passes "Eng".
    ''' TextEdit1_GotFocus passes "Thai" for the name field.
    ''' </summary>
    Private Sub TextEdit2_GotFocus(sender As Object, e As System.EventArgs) Handles TextEdit4.GotFocus
        V.ThaiOrEngl("Eng")
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        DxErrorProvider1.ClearErrors()
        ' All three checks run before the HasErrors test, so every empty required field is marked
        ' at once instead of one per click.
        If String.IsNullOrEmpty(TextEdit4.EditValue) Then DxErrorProvider1.SetError(TextEdit4, "โปรดใส่ข้อมูล")
        If String.IsNullOrEmpty(TextEdit1.EditValue) Then DxErrorProvider1.SetError(TextEdit1, "โปรดใส่ข้อมูล")
        If String.IsNullOrEmpty(DateEdit1.EditValue) Then DxErrorProvider1.SetError(DateEdit1, "โปรดใส่ข้อมูล")
        If DxErrorProvider1.HasErrors Then Return

        ' Savedata reads add_edit_show itself, so the argument passed here does not choose the
        ' mode.
        Savedata(add_edit_show)
    End Sub

    ''' <summary>
    ''' Any connection left open is closed before ini_get fills the form for the current mode.
    ''' </summary>
    Private Sub Area_1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If OleCn.State = ConnectionState.Open Then
            OleCn.Close()
        End If
        ini_get()
    End Sub

    Private Sub TextEdit1_GotFocus(sender As Object, e As System.EventArgs) Handles TextEdit1.GotFocus
        V.ThaiOrEngl("Thai")
    End Sub
    Dim Oid_card As String = ""
    ''' <summary>
    ''' The duplicate lookup runs only when the card text length equals Road; any other length
    ''' passes without a check. In edit mode an unchanged card (equal to Oid_card) exits early. For
    ''' example, editing a member and leaving the card as loaded never queries the table.
    ''' </summary>
    Private Sub TextEdit4_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles TextEdit4.Validating
        If V.null2string(TextEdit4.Text).Length = Road Then
            Dim SqlStr As String = ""
            If add_edit_show = "ADD" Then
                SqlStr = "Select Id_card From Member Where Id_card='" & TextEdit4.Text.ToString.Replace("'", "''") & "'"
            ElseIf add_edit_show = "EDIT" Then
                If TextEdit4.Text.ToString = Oid_card Then Exit Sub
                SqlStr = "Select Id_card From Member Where Id_card='" & TextEdit4.Text.ToString.Replace("'", "''") & "'"
            End If
            Dim TB As DataTable = V.GetDataTable(SqlStr)
            If TB.Rows.Count > 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("พบว่าหมายเลขบัตรประชาชนมีอยู่แล้วโปรดตรวจสอบ", "รหัสซ้ำ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Cancelling validation keeps focus in the card field until the duplicate is
                ' corrected.
                e.Cancel = True
            Else

            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' Resets the reader list and status, then opens the card library from the DLX file in the
    ''' startup folder. It reports library and DLX information and fills mCbxReaderList with the
    ''' readers found.
    ''' </summary>
    Public Sub getReadCard_Click(sander As Object, e As EventArgs) Handles getReadCard.Click

        Dim RetStr As String
        mCbxReaderList.Items.Clear()
        mCbxReaderList.Text = Nothing
        LabelStatus.Text = "Status : Ready"
        ' Open NID library
        RetValue = OpenNIDLib(Application.StartupPath & "\RDNIDLib.DLX")
        RetStr = ""
        ' A RetValue of 0 means success. Each known negative code is turned into a suffix text for
        ' the status label.
        If RetValue <> 0 Then
            Select Case RetValue
                Case -1
                    RetStr = ":Internal error"
                Case -2
                    RetStr = ":Invalid License"
                Case -3
                    RetStr = ":Smart card reader not found"
                Case -4
                    RetStr = ":Smart card reader connection error"
                Case -10
                    RetStr = ":Initialize error"
                Case -11
                    RetStr = ":Not support this smart card reader"
                Case -12
                    RetStr = ":DLX file error"
                Case Else
                    RetStr = ":Error"
            End Select
        End If

        ' Only negative codes reach the label. A positive nonzero code sets RetStr but leaves the
        ' status as Ready.
        If RetValue < 0 Then
            LabelStatus.Text = "Status : Error " & RetValue & RetStr
        End If

        ' Get software information
        Dim SoftwareInfo As String = Space(1024)
        RetValue = getSoftwareInfoRD(SoftwareInfo)
        If Len(SoftwareInfo) > 0 Then
            ' Cuts the buffer to its trimmed length minus one. For example, a buffer holding
            ' "ABCx" plus padding has a trimmed length of 4 and becomes "ABC".
            SoftwareInfo = Microsoft.VisualBasic.Left(SoftwareInfo, Len(Trim(SoftwareInfo)) - 1)
        End If
        DLLINfo.Text = "DLL info : " & SoftwareInfo
        ' Get DLX information
        SoftwareInfo = Space(1024)
        RetValue = getDLXInfoRD(SoftwareInfo)
        If Len(SoftwareInfo) > 0 Then
            SoftwareInfo = Microsoft.VisualBasic.Left(SoftwareInfo, Len(Trim(SoftwareInfo)) - 1)
        End If
        DLXInfo.Text = "DLX info : " & SoftwareInfo & " (" & RetValue & ")"
        ReaderNum = getReaderList(ReaderNameString)
        If ReaderNum > 0 Then
            ' The trailing ";" makes Split return every name. For example, "R1;R2" with ReaderNum
            ' 2 becomes "R1;R2;", which splits to R1, R2 and an empty entry. The loop adds only
            ' the first ReaderNum entries, then the first reader is selected.
            ReaderNameString = ReaderNameString & ";"
            ReaderList = Split(ReaderNameString, ";")
            mCbxReaderList.Items.Clear()
            Dim i As Integer
            For i = 0 To ReaderNum - 1
                mCbxReaderList.Items.Add(ReaderList(i))
            Next
            mCbxReaderList.SelectedIndex = 0
        End If

    End Sub
End Class
