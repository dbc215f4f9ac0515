' Sets up the form for adding or editing one Stock (equipment) record and fills its spec fields.
' On load it reads the current user's row from userpassword and disables controls whose permission
' flag isn't "1". It then fills the lookups and, in edit mode, loads the Stock row chosen by
' V_variable.P_Number into the editors, and restores the window from WindowsState.txt. The kind
' combo switches between the computer-spec layout and the peripheral layout. PictureEdit2 fills
' the spec fields either from another Stock record or from the local machine. The save button
' checks every required field through DxErrorProvider1 before handing V_variable.add_edit_show to
' Savedata.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraLayout.Utils
Imports System.ComponentModel
Partial Public Class FrmAdd_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order matters: permissions are applied first, then the editors are filled, and
    ''' Old_button captures SimpleButton1's state after CheckSit. That capture comes before the
    ''' edit-mode check below, which can still disable the button.
    ''' </summary>
    Private Sub FrmAdd_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A newly created SqlConnection starts Closed, so this branch runs and opens a connection
        ' with the module's connection string.
        Dim _MysqlconC As New SqlClient.SqlConnection
        If _MysqlconC.State = ConnectionState.Closed Then
            _MysqlconC = New SqlClient.SqlConnection
            _MysqlconC.ConnectionString = M._MySqlConnectiongString 'Module สำหรับการเก็บพาธของการ Connec Server 
            _MysqlconC.Open()
        End If
        ' The user id text is passed through v.text2number and concatenated into the SQL, so only
        ' a numeric Runrecno reaches the query.
        Dim A_Str As String = "Select * From userpassword Where Runrecno=" & v.text2number(MainMenu.userId.Text)

        Dim Adapter_T As New SqlClient.SqlDataAdapter(A_Str, _MysqlconC)
        ' Closing the connection before Fill is harmless, because SqlDataAdapter.Fill opens a
        ' closed connection itself and closes it again afterwards.
        _MysqlconC.Close()
        Dim DatasetS_T As New DataTable
        Adapter_T.Fill(DatasetS_T)
        Dim Drs_t As DataRow = Nothing
        ' With no matching user row, a blank row built from the table schema is used, so every u_
        ' column is unset. _Drsit is then left holding whatever it held before.
        If DatasetS_T.Rows.Count > 0 Then
            Drs_t = DatasetS_T.Rows(0)
            _Drsit = Drs_t
        Else
            Drs_t = DatasetS_T.NewRow()
        End If
        If _MysqlconC.State = ConnectionState.Open Then
            _MysqlconC.Close()
        End If
        ' Each flag must be exactly "1" to keep its controls enabled. u_2 and u_3 disable the same
        ' set, so both must be "1" for saving to stay possible. No branch here re-enables
        ' anything.
        If v.null2string(Drs_t.Item("u_2")) <> "1" Then
            SimpleButton1.Enabled = False
            LayoutControl1.Enabled = False
            LayoutControlItem48.Enabled = False
            LayoutControlItem40.Enabled = False
        End If
        If v.null2string(Drs_t.Item("u_3")) <> "1" Then
            SimpleButton1.Enabled = False
            LayoutControl1.Enabled = False
            LayoutControlItem48.Enabled = False
            LayoutControlItem40.Enabled = False
        End If
        ' LayoutControlItem48 is also switched off by the u_2 and u_3 checks, so it stays enabled
        ' only when u_2, u_3 and u_6 are all "1".
        If v.null2string(Drs_t.Item("u_6")) <> "1" Then
            PictureEdit6.Enabled = False
            LayoutControlItem48.Enabled = False
        End If
        If v.null2string(Drs_t.Item("u_7")) <> "1" Then
            PictureEdit5.Enabled = False
            LayoutControlItem44.Enabled = False
        End If
        If v.null2string(Drs_t.Item("u_8")) <> "1" Then
            PictureEdit8.Enabled = False
            LayoutControlItem53.Enabled = False
        End If
        If v.null2string(Drs_t.Item("u_11")) <> "1" Then
            RadioGroup1.Enabled = False  '//สถานะการยื่มครุภัณฑ์
            LayoutControlItem43.Enabled = False
        End If
        V_variable.Saveform = False
        Call AddStockKind()
        Call AddDirec()
        Call Ini_get()
        Call RefreshData()
        Call RefreshData_1() 'load สเป็คเครื่อง
        LayoutControl1.Select()
        ComboBoxEdit1.Focus()
        Call CheckSit()
        ' The button's state is recorded after the permission checks and CheckSit, so it reflects
        ' those rules but not the edit-mode check further down.
        Old_button = SimpleButton1.Enabled
        '-----Form State
        Select Case v.text2number(v.ReadTxtFile("WindowsState.txt", 1))
            Case 1
                Me.WindowState = FormWindowState.Minimized
            Case 2
                Me.WindowState = FormWindowState.Maximized
            Case Else
                Me.WindowState = FormWindowState.Normal
        End Select
        ' In edit mode, a record whose SubDirect_Id left GridLookUpEdit1 empty after Ini_get
        ' cannot be saved until a value is chosen.
        If V_variable.add_edit_show = "EDIT" Then
            If IsNothing(GridLookUpEdit1.EditValue) = True Or v.null2string(GridLookUpEdit1.Text).Length = 0 Then
                SimpleButton1.Enabled = False '//ดึงข้อมูลกลับมา
            End If
        End If
        Me.Size = New System.Drawing.Size(CInt(v.ReadTxtFile("WindowsState.txt", 2)), CInt(v.ReadTxtFile("WindowsState.txt", 3)))
        Me.Top = CInt(v.ReadTxtFile("WindowsState.txt", 4))
        Me.Left = CInt(v.ReadTxtFile("WindowsState.txt", 5))

    End Sub

    Sub Ini_get()
        If V_variable.add_edit_show = "ADD" Then
            Me.Text = "เพิ่มรายการครุภัณฑ์"
            DateEdit2.EditValue = Now

            TextEdit18.Text = "" 'รหัสครุภัณฑ์

            TextEdit1.Text = "" 'รหัสครุภัณฑ์

            TextEdit5.EditValue = Nothing '//ราคา
            '//ไม่เคลียร์
            TextEdit4.Text = v.ReadTxtFile("Location.txt", 1) '//อาคาร
            TextEdit6.Text = v.ReadTxtFile("Location.txt", 2) '//ชั้น
            TextEdit7.Text = v.ReadTxtFile("Location.txt", 3) '//ห้อง
            Call Clearvalue()
        Else
            Me.Text = "แก้ไขข้อมูล"

            ' This uses the form-level _Mysqlcon, which is reopened only when closed. It is closed
            ' again before Fill, which reopens it as needed.
            If _Mysqlcon.State = ConnectionState.Closed Then '//เช็คสถานะ Conection ถูก Close ไหม
                _Mysqlcon = New SqlClient.SqlConnection
                _Mysqlcon.ConnectionString = M._MySqlConnectiongString 'Module สำหรับการเก็บพาธของการ Connec Server 
                _Mysqlcon.Open()
            End If

            Dim _str As String = ""

            _str = "Select * From Stock"
            _str += " Where Runrecno=" & V_variable.P_Number
            Dim Adapter_T As New SqlClient.SqlDataAdapter(_str, _Mysqlcon)
            _Mysqlcon.Close()
            Dim DatasetS_T As New DataTable
            Adapter_T.Fill(DatasetS_T)
            If DatasetS_T.Rows.Count > 0 Then
                Dim Drs_t As DataRow
                Drs_t = DatasetS_T.Rows(0)
                TextEdit99.Text = Drs_t.Item("Stock_Id")

                ComboBoxEdit1.Text = v.null2string(Drs_t.Item("Stock_Kind"))  '//ประเภท
                ' The comparison ignores case, so "computer" or "COMPUTER" also shows
                ' ComboBoxEdit4 and its layout item.
                If v.null2string(ComboBoxEdit1.Text).ToUpper = "Computer".ToUpper Then
                    ComboBoxEdit4.Visible = True
                    LayoutControlItem39.Visibility = LayoutVisibility.Always
                Else
                    ComboBoxEdit4.Visible = False
                    LayoutControlItem39.Visibility = LayoutVisibility.Never
                End If
                TextEdit18.Text = v.null2string(Drs_t.Item("Stock_Regis"))
                TextEdit1.Text = v.null2string(Drs_t.Item("Stock_SerialNumber"))  '//Key
                ComboBoxEdit2.Text = v.null2string(Drs_t.Item("Stock_methodName")) '//วิธีจัดหา
                ComboBoxEdit3.Text = v.null2string(Drs_t.Item("Stock_Status"))    '//สถานะ
                TextEdit2.Text = v.null2string(Drs_t.Item("Stock_pee"))

                ' Price and, further down, total memory go through v.text2number, while the other
                ' columns are set as text via v.null2string.
                TextEdit5.EditValue = v.text2number(Drs_t.Item("Stock_values")) '//ราคา
                TextEdit4.Text = v.null2string(Drs_t.Item("Stock_Location_building")) '//อาคาร
                TextEdit6.Text = v.null2string(Drs_t.Item("Stock_Location_class")) '//ชั้น
                TextEdit7.Text = v.null2string(Drs_t.Item("Stock_Location_room")) '//ห้อง

                TextEdit23.Text = v.null2string(Drs_t.Item("Stock_operator_name")) '//ชื่อผู้ใช้
                TextEdit24.Text = v.null2string(Drs_t.Item("Stock_operator_position")) '//ตำแหน่ง
                MemoEdit3.Text = v.null2string(Drs_t.Item("Stock_note")) '//หมายเหตุ
                ' DateRec is assigned without conversion, so the DateEdit receives the column
                ' value as stored.
                DateEdit2.EditValue = Drs_t.Item("DateRec") '//วันที่ลง

                TextEdit8.Text = v.null2string(Drs_t.Item("GetMachineName")) '//ชื่อเครื่อง
                TextEdit10.Text = v.null2string(Drs_t.Item("GetOSPlatform")) 'ระบบปฎิบัติการณ์แบบ
                TextEdit21.Text = v.null2string(Drs_t.Item("IsOs64Bit")) 'Bit
                TextEdit11.Text = v.null2string(Drs_t.Item("GetOSFullName")) '//Windows 
                TextEdit12.Text = v.null2string(Drs_t.Item("GetOSVersion")) '//64-bit
                TextEdit13.Text = v.null2string(Drs_t.Item("getMacAddress")) '//MacAddress
                TextEdit22.Text = v.null2string(Drs_t.Item("GetIPv4Address")) '//IP

                TextEdit9.EditValue = v.text2number(Drs_t.Item("GetTotalPhysicalMemory"))

                TextEdit15.Text = v.null2string(Drs_t.Item("CpuNameAndSeed")) '//Cpu
                TextEdit16.Text = v.null2string(Drs_t.Item("Manufacturer")) '//Mainboard
                TextEdit17.Text = v.null2string(Drs_t.Item("Model")) '//ModelBoard
                TextEdit19.Text = v.null2string(Drs_t.Item("VgaCard")) '//Vga
                TextEdit20.Text = v.null2string(Drs_t.Item("GetFormatDate")) '//ช่วงวันเสีย
                TextEdit14.Text = v.null2string(Drs_t.Item("GetDriveSerialNumber")) '//Serial Bios
                MemoEdit1.Text = v.null2string(Drs_t.Item("GetHdd")) 'Hdd
                MemoEdit2.Text = v.null2string(Drs_t.Item("GetNote")) 'หมายเหรตเอาของ(คอม)

                TextEdit3.Text = v.null2string(Drs_t.Item("GetStock_Regis")) 'Text

                GridLookUpEdit1.EditValue = v.null2string(Drs_t.Item("SubDirect_Id"))
                ' Old_did keeps the SubDirect_Id as loaded, apart from GridLookUpEdit1, whose
                ' value the user may change.
                Old_did = v.null2string(Drs_t.Item("SubDirect_Id"))
                ComboBoxEdit4.Text = v.null2string(Drs_t.Item("Computer_Kind"))

                TextEdit25.Text = v.null2string(Drs_t.Item("User_1")) 'รับของจากที่ไหน

                CheckedComboBoxEdit1.Text = v.null2string(Drs_t.Item("datafrom")) 'บริจาค จากใคร

                ' The handler reads neither argument, so passing Nothing just reapplies the layout
                ' and tab caption for the loaded kind. For a non-Computer kind it also clears the
                ' ComboBoxEdit4 value set just above.
                ComboBoxEdit1_Validating(Nothing, Nothing)
                ' The check ignores case, so "True" or "TRUE" selects the first option. Any other
                ' value, including an empty column, selects the second.
                If v.null2string(Drs_t.Item("IsNotHide")).ToString.ToUpper = "TRUE" Then
                    RadioGroup1.SelectedIndex = 0
                Else
                    RadioGroup1.SelectedIndex = 1
                End If
                Drs_t = Nothing
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the kind combo and never cancels validation. For Computer it shows
    ''' the computer-kind editor and moves focus there. Otherwise it hides and clears that editor,
    ''' renames the tab page and moves focus to TextEdit18.
    ''' </summary>
    Private Sub ComboBoxEdit1_Validating(sender As Object, e As CancelEventArgs) Handles ComboBoxEdit1.Validating
        If v.null2string(ComboBoxEdit1.Text).ToUpper = "Computer".ToUpper Then
            LayoutControlItem39.Visibility = LayoutVisibility.Always

            XtraTabPage3.Text = "Spec เครื่อง"
            ComboBoxEdit4.Visible = True
            ComboBoxEdit4.Focus()
        Else
            LayoutControlItem39.Visibility = LayoutVisibility.Never

            XtraTabPage3.Text = "ต่อพ่วงกับ computer"
            ComboBoxEdit4.Visible = False
            ComboBoxEdit4.EditValue = ""
            TextEdit18.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Both pages are hidden first, so at most one is shown afterwards. Kinds other than Computer
    ''' and Scanner leave both hidden.
    ''' </summary>
    Sub CheckPage()
        XtraTabPage3.PageVisible = False
        XtraTabPage4.PageVisible = False
        Select Case ComboBoxEdit1.Text.ToUpper
            Case "Computer".ToUpper
                XtraTabPage3.PageVisible = True
            Case "Scanner".ToUpper
                XtraTabPage4.PageVisible = True
        End Select

    End Sub


    ''' <summary>
    ''' The length of TextEdit3 picks the source. With five or more characters, the spec fields are
    ''' copied from the Stock record whose Stock_Regis matches. Shorter text, including empty, reads
    ''' the spec from the machine running the form.
    ''' </summary>
    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs) Handles PictureEdit2.Click
        If v.null2string(TextEdit3.Text).Length >= 5 Then
            '//
            Dim _Connw1 As New SqlClient.SqlConnection
            If _Connw1.State = ConnectionState.Closed Then '//เช็คสถานะ Conection ถูก Close ไหม
                _Connw1 = New SqlClient.SqlConnection
                _Connw1.ConnectionString = M._MySqlConnectiongString 'Module สำหรับการเก็บพาธของการ Connec Server 
                _Connw1.Open()
            End If
            Dim _strw1 As String = ""

            _strw1 += "Select * From Stock"
            _strw1 += " Where Stock_Regis=@Stock_Regis"

            Dim Adapter_Min As New SqlClient.SqlDataAdapter(_strw1, _Connw1)
            ' The registration code is sent as a parameter rather than concatenated. AddWithValue
            ' infers its SQL type from the string value.
            Adapter_Min.SelectCommand.Parameters.AddWithValue("@Stock_Regis", v.null2string(TextEdit3.Text))
            _Connw1.Close()
            Dim DatasetS_Min As New DataTable
            Adapter_Min.Fill(DatasetS_Min)

            If DatasetS_Min.Rows.Count > 0 Then
                ' Answering No leaves every field unchanged. When several records share the code,
                ' only the first returned row is used.
                If XtraMessageBox.Show("พบข้อมูลครุภัณฑ์นี้ ระบบจะนำ รายละเอียดคอมพิวเตอร์ใส่", "Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                Dim DrowData As DataRow
                DrowData = DatasetS_Min.Rows(0)

                TextEdit8.Text = v.null2string(DrowData.Item("GetMachineName")) '//ชื่อเครื่อง
                TextEdit10.Text = v.null2string(DrowData.Item("GetOSPlatform")) 'ระบบปฎิบัติการณ์แบบ
                TextEdit21.Text = v.null2string(DrowData.Item("IsOs64Bit")) 'Bit
                TextEdit11.Text = v.null2string(DrowData.Item("GetOSFullName")) '//Windows 
                TextEdit12.Text = v.null2string(DrowData.Item("GetOSVersion")) '//64-bit
                TextEdit13.Text = v.null2string(DrowData.Item("getMacAddress")) '//MacAddress
                TextEdit22.Text = v.null2string(DrowData.Item("GetIPv4Address")) '//IP

                TextEdit9.EditValue = v.text2number(DrowData.Item("GetTotalPhysicalMemory"))

                TextEdit15.Text = v.null2string(DrowData.Item("CpuNameAndSeed")) '//Cpu
                TextEdit16.Text = v.null2string(DrowData.Item("Manufacturer")) '//Mainboard
                TextEdit17.Text = v.null2string(DrowData.Item("Model")) '//ModelBoard
                TextEdit19.Text = v.null2string(DrowData.Item("VgaCard")) '//Vga
                TextEdit20.Text = v.null2string(DrowData.Item("GetFormatDate")) '//ช่วงวันเสีย
                TextEdit14.Text = v.null2string(DrowData.Item("GetDriveSerialNumber")) '//Serial Bios
                MemoEdit1.Text = v.null2string(DrowData.Item("GetHdd")) 'Hdd
                ' This branch also copies the note field, which the local-machine branch below
                ' leaves untouched.
                MemoEdit2.Text = v.null2string(DrowData.Item("GetNote")) 'หมายเหรตเอาของ(คอม)


                DrowData = Nothing
            Else
                XtraMessageBox.Show("ไม่พบรหัสครุภัณฑ์นี้ ในระบบ", "Not Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            '//
        Else
            ' Declining here leaves the fields unchanged. Otherwise a wait dialog stays up while
            ' the system queries run and closes once they finish.
            If XtraMessageBox.Show("คุณต้องการดึงข้อมูลระบบ", "ดึงข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Dim strinw As New GetSystemInfo
            '// Windows 
            Dim os64bit As String = ""


            Module1.w.CreateWaitDialog("", "")

            TextEdit8.Text = strinw.GetMachineName() '//ชื่อเครื่อง
            TextEdit10.Text = strinw.GetOSPlatform() '//64-bit
            ' The boolean becomes the text "64 bit" or "32 bit". The stored-record branch above
            ' instead copies the IsOs64Bit column as it is.
            If strinw.IsOs64Bit() = True Then
                os64bit += "64 bit"
            Else
                os64bit += "32 bit"
            End If
            TextEdit21.Text = os64bit
            TextEdit11.Text = v.null2string(strinw.GetOSFullName()) '//Windows 
            TextEdit12.Text = v.null2string(strinw.GetOSVersion()) '//64-bit
            TextEdit13.Text = v.null2string(strinw.getMacAddress()) '//MacAddress
            TextEdit22.Text = v.null2string(strinw.GetIPv4Address()) '//IP
            ' "#,###" adds group separators for the current culture, for example 8589934592
            ' becomes 8,589,934,592. A value of 0 yields an empty string because the pattern has
            ' no required digit.
            TextEdit9.EditValue = Format(strinw.GetTotalPhysicalMemory(), "#,###")


            TextEdit15.Text = v.null2string(strinw.CpuNameAndSeed()) '//Cpu
            TextEdit16.Text = v.null2string(strinw.Mainboard("Manufacturer")) '//Mainboard
            TextEdit17.Text = v.null2string(strinw.Mainboard("Model")) '//ModelBoard
            TextEdit19.Text = v.null2string(strinw.VgaCard()) '//Vga
            TextEdit20.Text = v.null2string(strinw.GetFormatDate()) '//ช่วงวันเสีย
            TextEdit14.Text = v.null2string(strinw.GetDriveSerialNumber()) '//Serial Bios
            MemoEdit1.Text = v.null2string(strinw.GetHdd()) 'Hdd

            Module1.w.CloseWaitDialog()
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SaveDataButton()
    End Sub
    ''' <summary>
    ''' Every required field is checked before returning, so all missing fields are flagged at once
    ''' rather than only the first. Combo boxes are tested through v.null2string on EditValue, and
    ''' text edits through String.IsNullOrEmpty on EditValue. Any flagged error stops the save,
    ''' otherwise Savedata receives the current ADD or EDIT mode.
    ''' </summary>
    Sub SaveDataButton()
        DxErrorProvider1.ClearErrors()
        If v.null2string(ComboBoxEdit1.EditValue).Length = 0 Then
            DxErrorProvider1.SetError(ComboBoxEdit1, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit18.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit18, "โปรดใส่ข้อมูล")
        End If
        If v.null2string(ComboBoxEdit2.EditValue).Length = 0 Then
            DxErrorProvider1.SetError(ComboBoxEdit2, "โปรดใส่ข้อมูล")
        End If
        If v.null2string(ComboBoxEdit3.EditValue).Length = 0 Then
            DxErrorProvider1.SetError(ComboBoxEdit3, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit4.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit4, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit6.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit6, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit7.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit7, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit23.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit23, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(TextEdit2.EditValue) = True Then
            DxErrorProvider1.SetError(TextEdit2, "โปรดใส่ข้อมูล")
        End If
        If String.IsNullOrEmpty(GridLookUpEdit1.EditValue) = True Then
            DxErrorProvider1.SetError(GridLookUpEdit1, "โปรดใส่ข้อมูล")
        End If
        If DxErrorProvider1.HasErrors = True Then
            Exit Sub
        End If
        Call Savedata(V_variable.add_edit_show)
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, a value that can't convert to DateTime doesn't stop the function,
    ''' and the IsDate check then returns DBNull. Day and month are padded to two digits and the
    ''' year to four, always joined with "/". For example, day 5 and month 3 in "ddmmyyyy" give
    ''' "05/03/" followed by the year. An unknown format key also returns DBNull.
    ''' </summary>
    Function get_DateFormat(vari As Object, _formatdate As String)
        On Error Resume Next
        Dim _date As DateTime = vari
        If IsDate(vari) = False Then
            get_DateFormat = DBNull.Value
            Exit Function
        End If
        Dim _day As String = _date.Day.ToString.PadLeft(2, "0")
        Dim _month As String = _date.Month.ToString.PadLeft(2, "0")
        Dim _yyyy As String = _date.Year.ToString.PadLeft(4, "0")
        Select Case _formatdate
            Case "ddmmyyyy"
                Return _day + "/" + _month + "/" + _yyyy
            Case "mmddyyyy"
                Return _month + "/" + _day + "/" + _yyyy
            Case "yyyymmdd" 'จาก windows
                Return _yyyy + "/" + _month + "/" + _day
            Case Else
                Return DBNull.Value
        End Select
    End Function
End Class
