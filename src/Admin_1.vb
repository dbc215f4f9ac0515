Imports System.Security.Cryptography
Imports System.Data
Imports System.Data.SqlClient

Imports System.Threading

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraEditors
Partial Class Admin_1

    ''' <summary>
    ''' Closes the shared OleCn connection on the way out if it is still open, so the form does not
    ''' leave it open after it goes away.
    ''' </summary>
    Private Sub CloseIngMe(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If OleCn.State = ConnectionState.Open Then OleCn.Close()
    End Sub

    Private Sub MySit_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        TextEdit2.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the form closes and disposes it, so each time it is shown again a new instance has
    ''' to be created.
    ''' </summary>
    Private Sub MySit_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub MySit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' AddDirec runs before ini_get so the lookup already has its data source when ini_get
        ' assigns the saved SubDirect_Id to it. Otherwise the value would have no row to show.
        If OleCn.State = ConnectionState.Open Then OleCn.Close()
        ' In ADD mode the button that saves to every user of a status is hidden, so only the
        ' single-record save can be used.
        If add_edit_show = "ADD" Then SimpleButton3.Visible = False
        AddDirec()
        ini_get()
    End Sub

    Public Sub ini_get()
        ' Clears validation marks left by an earlier save attempt. In ADD mode the method returns
        ' after this step, so the fields stay blank for a new record.
        DxErrorProvider1.ClearErrors()

        DxErrorProvider1.SetError(TextEdit2, "")

        If add_edit_show = "ADD" Then Exit Sub

        Dim Cn As New SqlConnection
        If Cn.State = ConnectionState.Closed Then
            Cn.ConnectionString = vbNullString
            Cn = New SqlConnection
            Cn.ConnectionString = M._MySqlConnectiongString
            Cn.Open()
        End If

        ' Edit mode only: the caption is set and the record whose Runrecno equals P_Number is
        ' loaded into the controls.
        Me.Text = "แก้ไข user"

        Dim strSql As String = "Select *"
        strSql = strSql & " From userpassword"
        strSql = strSql & " Where 1=1"
        strSql = strSql & " And Runrecno=@Runrecno"

        Dim Adp As New SqlDataAdapter(strSql, Cn)
        ' The key is passed as a parameter instead of being joined into the SQL text.
        Adp.SelectCommand.Parameters.AddWithValue("@Runrecno", P_Number)
        Dim Rcd As New DataTable
        Adp.Fill(Rcd)

        ' If no row matches, the controls keep their current values and no message is shown.
        If Rcd.Rows.Count > 0 Then
            With Rcd.Rows(0)
                TextEdit2.Text = V.null2string(.Item("email"))
                TextEdit1.Text = V.null2string(.Item("password"))
                TextEdit3.Text = V.null2string(.Item("username"))
                ' The stored status is upper-cased first, so "admin", "Admin" and "ADMIN" all
                ' select index 2. An unknown status leaves the radio group's selection as it was.
                Select Case V.null2string(.Item("Status")).ToUpper
                    Case "USER"
                        RadioGroup2.SelectedIndex = 0
                    Case "MONITOR"
                        RadioGroup2.SelectedIndex = 1
                    Case "ADMIN"
                        RadioGroup2.SelectedIndex = 2
                    Case Else
                End Select
                ' Each flag column holds "1" for on. Any other value, including NULL, leaves the
                ' box unchecked (see Get2).
                u_1.Checked = Get2(V.null2string(.Item("u_1")))
                u_2.Checked = Get2(V.null2string(.Item("u_2")))
                u_3.Checked = Get2(V.null2string(.Item("u_3")))
                u_4.Checked = Get2(V.null2string(.Item("u_4")))
                u_5.Checked = Get2(V.null2string(.Item("u_5")))
                u_6.Checked = Get2(V.null2string(.Item("u_6")))
                u_7.Checked = Get2(V.null2string(.Item("u_7")))
                u_8.Checked = Get2(V.null2string(.Item("u_8")))
                u_9.Checked = Get2(V.null2string(.Item("u_9")))
                u_10.Checked = Get2(V.null2string(.Item("u_10")))
                u_11.Checked = Get2(V.null2string(.Item("u_11")))

                reg_active.Checked = Get2(V.null2string(.Item("active")))
                ' Selects the department row whose SubDirect_Id matches. It relies on AddDirec
                ' having already bound the lookup.
                GridLookUpEdit1.EditValue = V.null2string(.Item("SubDirect_Id"))
            End With
        End If

        If Cn.State = ConnectionState.Open Then Cn.Close()

    End Sub

    ''' <summary>
    ''' Turns a stored flag into a check state. The value goes through V.null2string first, then
    ''' only the exact string "1" gives True. For example "1" gives True, while "0", "" and " 1"
    ''' give False.
    ''' </summary>
    Public Function Get2(ByVal vari As String) As Boolean
        If V.null2string(vari) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same test as Get2 without the null2string step. It compares vari directly with "1".
    ''' </summary>
    Public Function get01(ByVal vari As String) As Boolean
        If vari = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' vari picks INSERT ("ADD") or UPDATE by Runrecno (any other value). OneOrAll set to "ONE"
    ''' writes this one record, and any other value pushes the permission flags to every user with
    ''' the selected status.
    ''' </summary>
    Public Sub Savedata(vari As String, GroupUser As String, OneOrAll As String)

        ' A department must be picked in the lookup before anything is written. Without one, the
        ' user sees a message and nothing is saved.
        Dim selIntRow As DataRowView = GridLookUpEdit1.GetSelectedDataRow
        If IsNothing(selIntRow) Then
            XtraMessageBox.Show("โปรดตรวจสอบกลุ่ม")
            Exit Sub
        End If
        Dim selIntRow2 As DataRow = selIntRow.Row
        If IsNothing(selIntRow2) Then Exit Sub


        ' Saveform is set once validation passes, before the connection is even tried.
        Saveform = True

        ' The wait dialog is shown only while the connection opens, and is closed on both the
        ' success and the failure path.
        w.CreateWaitDialog("", "")
        Dim Cn As New SqlConnection
        With Cn

            .ConnectionString = M._MySqlConnectiongString
            Try
                .Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try
            w.CloseWaitDialog()

            Dim sql As String

            Try
                If OneOrAll = "ONE" Then
                    ' The INSERT lists no Runrecno, which suggests the database assigns it. The
                    ' UPDATE targets the record loaded by ini_get through P_Number.
                    If vari = "ADD" Then
                        sql = "Insert Into userpassword("
                        sql = sql & "SubDirect_Id,email,password,username,active,status"
                        sql = sql & ",u_1,u_2,u_3,u_4,u_5"
                        sql = sql & ",u_6,u_7,u_8,u_9,u_10"
                        sql = sql & ",u_11"
                        sql = sql & ") values("
                        sql = sql & "@SubDirect_Id,@email,@password,@username,@active,@status"
                        sql = sql & ",@u_1,@u_2,@u_3,@u_4,@u_5"
                        sql = sql & ",@u_6,@u_7,@u_8,@u_9,@u_10"
                        sql = sql & ",@u_11"
                        sql = sql & ");"
                    Else
                        sql = "Update userpassword Set "
                        sql = sql & "SubDirect_Id=@SubDirect_Id,email=@email,password=@password,username=@username,active=@active,status=@status"
                        sql = sql & ",u_1=@u_1,u_2=@u_2,u_3=@u_3,u_4=@u_4,u_5=@u_5"
                        sql = sql & ",u_6=@u_6,u_7=@u_7,u_8=@u_8,u_9=@u_9,u_10=@u_10"
                        sql = sql & ",u_11=@u_11"
                        sql = sql & " Where Runrecno=@Runrecno"
                    End If
                    Dim Rsis As SqlCommand = Nothing
                    Rsis = New SqlCommand(sql, Cn)
                    With Rsis
                        .Parameters.Clear()
                        With .Parameters
                            ' The lookup's EditValue is the SubDirect_Id, because AddDirec sets
                            ' ValueMember to that column.
                            .AddWithValue("@SubDirect_Id", GridLookUpEdit1.EditValue)
                            .AddWithValue("@email", V.null2string(TextEdit2.Text))
                            .AddWithValue("@password", V.null2string(TextEdit1.Text))
                            .AddWithValue("@username", V.null2string(TextEdit3.Text))
                            ' Check states are written as the strings "1" and "0" by Fill01, which
                            ' is the format Get2 reads back when the form is loaded.
                            .AddWithValue("@active", Fill01(reg_active.EditValue))
                            ' Status is stored in lower case, while ini_get compares it in upper
                            ' case, so the two agree.
                            Select Case RadioGroup2.SelectedIndex
                                Case 0
                                    .AddWithValue("@status", "user")
                                Case 1
                                    .AddWithValue("@status", "monitor")
                                Case 2
                                    .AddWithValue("@status", "admin")
                                Case Else
                            End Select
                            .AddWithValue("@u_1", Fill01(u_1.EditValue))
                            .AddWithValue("@u_2", Fill01(u_2.EditValue))
                            .AddWithValue("@u_3", Fill01(u_3.EditValue))
                            .AddWithValue("@u_4", Fill01(u_4.EditValue))
                            .AddWithValue("@u_5", Fill01(u_5.EditValue))
                            .AddWithValue("@u_6", Fill01(u_6.EditValue))
                            .AddWithValue("@u_7", Fill01(u_7.EditValue))
                            .AddWithValue("@u_8", Fill01(u_8.EditValue))
                            .AddWithValue("@u_9", Fill01(u_9.EditValue))
                            .AddWithValue("@u_10", Fill01(u_10.EditValue))
                            .AddWithValue("@u_11", Fill01(u_11.EditValue))
                            ' @Runrecno is added only for the UPDATE text, because the INSERT
                            ' statement has no such placeholder.
                            If vari <> "ADD" Then .AddWithValue("@Runrecno", P_Number)
                        End With
                        .ExecuteNonQuery()
                    End With
                Else
                    ' Bulk mode updates active and u_1 through u_10 on every row whose status
                    ' matches the radio group. It does not change u_11, email, password, username
                    ' or department.
                    sql = "Update userpassword Set"
                    sql = sql & " active=@active"
                    sql = sql & ",u_1=@u_1,u_2=@u_2,u_3=@u_3,u_4=@u_4,u_5=@u_5"
                    sql = sql & ",u_6=@u_6,u_7=@u_7,u_8=@u_8,u_9=@u_9,u_10=@u_10"
                    Select Case RadioGroup2.SelectedIndex
                        Case 0
                            sql = sql & " Where status='user'"
                        Case 1
                            sql = sql & " Where status='monitor'"
                        Case 2
                            sql = sql & " Where status='admin'"
                        ' With no status selected, the method closes the connection and returns
                        ' without running any update.
                        Case Else
                            .Close()
                            Exit Sub
                    End Select
                    Dim Rsis As SqlCommand = Nothing
                    Rsis = New SqlCommand(sql, Cn)
                    With Rsis
                        .Parameters.Clear()
                        With .Parameters
                            .AddWithValue("@active", Fill01(reg_active.EditValue))
                            .AddWithValue("@u_1", Fill01(u_1.EditValue))
                            .AddWithValue("@u_2", Fill01(u_2.EditValue))
                            .AddWithValue("@u_3", Fill01(u_3.EditValue))
                            .AddWithValue("@u_4", Fill01(u_4.EditValue))
                            .AddWithValue("@u_5", Fill01(u_5.EditValue))
                            .AddWithValue("@u_6", Fill01(u_6.EditValue))
                            .AddWithValue("@u_7", Fill01(u_7.EditValue))
                            .AddWithValue("@u_8", Fill01(u_8.EditValue))
                            .AddWithValue("@u_9", Fill01(u_9.EditValue))
                            .AddWithValue("@u_10", Fill01(u_10.EditValue))
                        End With
                        .ExecuteNonQuery()
                    End With
                End If
                .Close()
                Cn = Nothing
                ' A confirmation appears only in EDIT mode. Any success closes the form, and that
                ' in turn ends the wait for the caller.
                If add_edit_show = "EDIT" Then
                    MsgBox("แก้ไขรายการเรียบร้อยแล้ว", MsgBoxStyle.Information, "แก้ไขข้อมูล")
                End If
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                .Close()

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Maps a control's EditValue to "1" or "0". The value is converted to a string and compared
    ''' without regard to case, so a checked box (True becomes "True", then "TRUE") gives "1".
    ''' Unchecked or any other text gives "0".
    ''' </summary>
    Public Function Fill01(ByVal vari As String) As String
        If V.null2string(vari.ToString).ToUpper = "TRUE" Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    ''' Helper instances used by this form: V for string and input-language utilities, M for the
    ''' connection string.
    ''' </summary>
    Dim V As New Vfunction
    Dim M As New _MySql
    ''' <summary>
    ''' Shared fields, so a single provider instance serves every instance of this form.
    ''' </summary>
    Private Shared DES As New TripleDESCryptoServiceProvider
    Private Shared MD5 As New MD5CryptoServiceProvider

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub TextEdit2_GotFocus(sender As Object, e As EventArgs) Handles TextEdit2.GotFocus
        ' Switches the input language to English when the email box gets focus.
        V.ThaiOrEngl("Eng")
    End Sub

    ''' <summary>
    ''' Checks that email, password and username are filled, in that order. Only the first empty one
    ''' is marked and focused, and then the method stops.
    ''' </summary>
    Public Sub SaveDataButton(OneOrAll As String)
        DxErrorProvider1.ClearErrors()

        If String.IsNullOrEmpty(TextEdit2.EditValue) Then
            DxErrorProvider1.SetError(TextEdit2, "โปรดใส่ข้อมูล")
            TextEdit2.Focus()
            Exit Sub
        End If

        If String.IsNullOrEmpty(TextEdit1.EditValue) Then
            DxErrorProvider1.SetError(TextEdit1, "โปรดใส่ข้อมูล")
            TextEdit1.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(TextEdit3.EditValue) Then
            DxErrorProvider1.SetError(TextEdit3, "โปรดใส่ข้อมูล")
            TextEdit3.Focus()
            Exit Sub
        End If
        If DxErrorProvider1.HasErrors Then Exit Sub

        Dim G1 As String = ""
        ' Maps the radio index to the lower-case status name passed on as GroupUser. With no
        ' selection it stays an empty string.
        Select Case RadioGroup2.SelectedIndex
            Case 0
                G1 = "user"
            Case 1
                G1 = "monitor"
            Case 2
                G1 = "admin"
            Case Else
        End Select
        ' The record mode comes from V_variable.add_edit_show, so the form must be opened with
        ' that already set to "ADD" or "EDIT".
        Savedata(V_variable.add_edit_show, G1, OneOrAll)
    End Sub


    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

    End Sub

    Private Sub LabelControl12_Click(sender As Object, e As EventArgs) Handles LabelControl12.Click
        Dim S As String = ""
        ' Codes 65 to 90 are the letters A to Z. Each drive letter is asked for a serial, and the
        ' first one the user confirms is copied into TextEdit4. If the user declines them all, or
        ' none has a serial, TextEdit4 is left unchanged.
        For i As Integer = 65 To 90
            S = V.ReadSerialUSB(Chr(i).ToString, "")
            If S.Length > 0 Then
                If MsgBox("ใช่ usb ที่ Drive " & Chr(i).ToString & vbLf &
                      "Serial=  " & S, MsgBoxStyle.YesNo) = vbYes Then
                    TextEdit4.Text = S
                    Exit Sub
                End If
            End If

        Next
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SaveDataButton("ONE")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SaveDataButton("ALL")
    End Sub

    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs) Handles PictureEdit2.Click
        Me.Close()
    End Sub


    Public Sub AddDirec()
        ' The connection is opened here and closed again before Fill. SqlDataAdapter.Fill opens a
        ' closed connection for the query and then closes it.
        Dim Cn As New SqlConnection
        If Cn.State = ConnectionState.Closed Then
            Cn.ConnectionString = vbNullString
            Cn = New SqlConnection
            Cn.ConnectionString = M._MySqlConnectiongString
            Cn.Open()
        End If
        Dim sSql As String = ""

        sSql = sSql & "Select S.SubDirect_Name,S.SubDirect_Id,D.Direct_Id,D.Direct_Name "
        ' Builds the display text as the department name followed by the sub-department in braces,
        ' for example "Finance {Payroll}".
        sSql = sSql & ",(D.Direct_Name + ' {' +  S.SubDirect_Name ) + '}' As DirectAndSub"
        sSql = sSql & " From _SubDirect As S,_Direct As D"
        sSql = sSql & " Where S.Direct_Id=D.Direct_Id"
        sSql = sSql & " Order By D.Direct_Name,S.SubDirect_Name"


        Dim Adp As New SqlDataAdapter(sSql, Cn)
        Cn.Close()
        Dim rcd2 As New DataTable
        rcd2.Clear()
        Adp.Fill(rcd2)

        ' With an empty result the lookup keeps whatever data source it had, and Savedata will
        ' then refuse to save because no row can be selected.
        If rcd2.Rows.Count > 0 Then
            GridLookUpEdit1.Properties.DataSource = rcd2
            GridLookUpEdit1.Properties.DisplayMember = "DirectAndSub"
            GridLookUpEdit1.Properties.ValueMember = "SubDirect_Id"

            ' The popup is 200 pixels wider than the editor and can be resized, so the grouped
            ' grid has room.
            GridLookUpEdit1.Properties.PopupFormSize = New Size(GridLookUpEdit1.Width + 200, 350)
            GridLookUpEdit1.Properties.PopupSizeable = True
            GridLookUpEdit1.Properties.AllowMouseWheel = True
            GridView1.ClearGrouping()
            GridView1.ClearSorting()
            ' Grouping is turned off for the second grid column. Any grouping or sorting left from
            ' an earlier load is cleared first, so the grouping is rebuilt each time.
            GridView1.Columns(1).OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
            ' BeginSort and EndSort wrap the group change so the view updates once. The Finally
            ' block makes sure EndSort runs even if the column lookup throws.
            GridView1.BeginSort()
            Try
                GridView1.Columns("Direct_Name").GroupIndex = 0    ' Then grouping
            Finally
                GridView1.EndSort()
            End Try
            GridLookUpEdit1.Properties.AllowMouseWheel = True
        Else

        End If
        If Cn.State = ConnectionState.Open Then Cn.Close()
    End Sub
End Class
