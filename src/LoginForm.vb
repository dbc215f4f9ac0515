Imports System.IO
Imports System.Security.Cryptography
Imports System.Data
Imports System.Data.SqlClient
Imports talteNia.V_variable
Imports System.Management
Friend Class LoginForm
    Private v As New Vfunction
    Private D As New DataTable
    ''' <summary>
    ''' Counts failed logins; LoginForm_Load sets it to 1 and each failed lookup in
    ''' SimpleButton1_Click adds 1, so the third failure ends the program.
    ''' </summary>
    Private nub As Short '"เก็บการนับครั้งที่ 1,2,3 เมื่อใส่ผิด
    Private M As New _MySql
    ''' <summary>
    ''' Connection used by the login click; it is reopened when closed or Nothing, and set to
    ''' Nothing after the main menu closes, so the next login builds a new one.
    ''' </summary>
    Private _Mysqlcon As New SqlClient.SqlConnection
    Dim ipaddress As String
    Dim dataname As String
    Dim Vuid As String
    Dim Vpwd As String
    Dim SeverOrLocal As Boolean
    Dim Connection As String
    Dim OleCn As New Odbc.OdbcConnection

    Sub New()

        ' Thai formatting is applied before InitializeComponent, and the skins are registered
        ' before AddSkin runs, so the bonus skins are among those AddSkin lists in ComboBoxEdit1.
        v.ThaiFormat()
        ' This form Initialized Component.
        InitializeComponent()

        ' Init Theme.
        InitSkins()

        ' Init SkinGallery.
        InitSkinGallery()
        DevExpress.UserSkins.BonusSkins.Register()
        AddSkin()
        ComboBoxEdit1.Text = v.ReadTxtFile("SetupSkin.txt", 1)
    End Sub
    Public Sub comboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Dim comboBox1 As DevExpress.XtraEditors.ComboBoxEdit = CType(sender, DevExpress.XtraEditors.ComboBoxEdit)
        Dim item As String = comboBox1.Text

        ' Applies the chosen skin at once; it is written to SetupSkin.txt only when the combo
        ' validates, through SaveSkin.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = item

    End Sub
    Public Sub AddSkin()
        For Each skin As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
            Me.ComboBoxEdit1.Properties.Items.Add(skin.SkinName)
        Next skin
        ' After the list is filled, the skin saved in SetupSkin.txt is applied, so the form opens
        ' in the last saved look.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = v.ReadTxtFile("SetupSkin.txt", 1)
    End Sub
    Private Sub ComboBoxEdit1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ComboBoxEdit1.Validating

        SaveSkin()
    End Sub
    Public Sub SaveSkin()
        Dim Txt As String = ""

        ' An empty combo leaves Txt empty, and the file is then overwritten with nothing.
        If v.null2string(ComboBoxEdit1.Text).Length > 0 Then
            Txt += v.null2string(ComboBoxEdit1.Text) & "#ชื่อskin" & vbNewLine
        End If
        ' WriteAllText with False replaces the file rather than appending, so it holds at most one
        ' skin line.
        My.Computer.FileSystem.WriteAllText("SetupSkin.txt", Txt, False)
        ' The skin is reapplied from the file just written, so what is shown matches what the next
        ' start reads.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = v.ReadTxtFile("SetupSkin.txt", 1)

    End Sub
    'Disable this Line if you don't want to show your Theme.
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub
    ' Disable this Line if you don't want to show your Theme.
    Private Sub InitSkinGallery()

    End Sub
    Private Sub CloseIngMe(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OleCn is closed only if it is open when the form closes.
        If OleCn.State = ConnectionState.Open Then
            OleCn.Close()
        End If
    End Sub
    Public Sub ini_get()

    End Sub
    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = v.ReadTxtFile("SetupSkin.txt", 1)

        ' A version mismatch starts the updater and ends this program before the saved user name
        ' is loaded.
        If IsCheckAndUpdateProgram() = True Then
            Me.Close()
            Application.Exit()
        End If
        GetLogin()
        ini_get()
        ' Starts the failed-attempt count at 1, so the first failure is reported as attempt 1.
        nub = 1

    End Sub

    ' ตรวจการ Update program
    Public Function IsCheckAndUpdateProgram() As Boolean
        ' Version form database
        Dim _Mysqlcon As New SqlClient.SqlConnection
        ' A local connection shadows the _Mysqlcon field, so this check never touches the login
        ' connection.
        _Mysqlcon.ConnectionString = M._MySqlConnectiongString
        Try
            _Mysqlcon.Open()
        Catch ex As Exception
            Module1.w.CloseWaitDialog()
            MessageBox.Show("พบปัญหาด้านการเปิด")
            ' If the database cannot be opened, the check reports no update and Load goes on to
            ' the login.
            Return False
        End Try

        Dim Tstring As String = ""
        Dim oStr As String = ""
        ' The pieces join to "Select *From billrec Where 1=1  " plus Tstring, which is empty here,
        ' so every billrec row is fetched.
        oStr = "Select *"
        oStr += "From billrec"
        oStr += " Where 1=1  "
        oStr += Tstring
        Dim oDa As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(oStr, _Mysqlcon)
        Dim TCo_Dt As New DataTable()
        Try
            oDa.Fill(TCo_Dt)
        Finally
            ' Finally closes the connection even if Fill throws.
            _Mysqlcon.Close()
        End Try

        ' Only the first row's version column is compared with the version label, upper-cased on
        ' both sides, so "v1.2a" and "V1.2A" count as equal.
        If v.null2string(TCo_Dt.Rows.Item(0).Item("version")).ToUpper <> v.null2string(version.Text).ToUpper Then
            DevExpress.XtraEditors.XtraMessageBox.Show("พบว่ามีการ Update ไฟล์ระบบ" & vbNewLine & "จะเรียกโปรแกรม Updateversion")
            Dim filename As String = Application.StartupPath & "\UpdateDipVersion.exe"
            If File.Exists(filename) Then
                System.Diagnostics.Process.Start(filename)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("ไม่พบไฟล์ " & filename & vbNewLine & "โปรดติดต่อ Admin", "Not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' True is returned whether or not the updater file was found, so Load exits in both
            ' cases.
            Return True
        End If
        Return False
    End Function
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim sql As String
        DxErrorProvider1.ClearErrors()
        ' Both fields must be filled; the first empty one gets the error mark and focus, and no
        ' query runs.
        If String.IsNullOrEmpty(TxtUserName.EditValue) Then
            DxErrorProvider1.SetError(TxtUserName, "โปรดใส่ข้อมูล")
            TxtUserName.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(TxtPassword.EditValue) Then
            DxErrorProvider1.SetError(TxtPassword, "โปรดใส่ข้อมูล")
            TxtPassword.Focus()
            Exit Sub
        End If
        ' The field is Nothing after an earlier main menu session, so a new connection is built
        ' and opened here before the query.
        If _Mysqlcon Is Nothing OrElse _Mysqlcon.State = ConnectionState.Closed Then
            _Mysqlcon = New SqlClient.SqlConnection
            _Mysqlcon.ConnectionString = M._MySqlConnectiongString
            _Mysqlcon.Open()
        End If

        sql = ""
        ' The aliases give the user's and the subdirect's Runrecno under distinct names;
        ' MainMenu.userId is later read from Runrecno.
        sql = "Select *,U.Runrecno As Runrecno,S.Runrecno sRunrecno "
        sql += " From userpassword As U,_subdirect As S,_direct As D "
        sql += " Where 1=1"
        sql += " And U.SubDirect_Id=S.SubDirect_Id"
        sql += " And S.Direct_Id=D.Direct_Id"
        ' Email and password go in as parameters; a row comes back only when both match and the
        ' user's subdirect and direct rows exist through the joins.
        sql += " And email=@email"
        sql += " And password=@password"

        Dim daLogin As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sql, _Mysqlcon)
        daLogin.SelectCommand.Parameters.AddWithValue("@email", v.null2string(TxtUserName.EditValue.ToString))
        daLogin.SelectCommand.Parameters.AddWithValue("@password", TxtPassword.EditValue.ToString)
        Dim dtLogin As New System.Data.DataTable
        daLogin.Fill(dtLogin)
        If dtLogin.Rows.Count = 0 Then
            ' Trace: at nub 1 and 2 the message shows the attempt number and focus returns to the
            ' user name; at nub 3 the message adds that the program stops, and the form closes and
            ' the application exits.
            If nub >= 3 Then
                MsgBox("ไม่พบชื่อ บุคคลนี้ในระบบครับ ครั้งที่ " & nub & vbLf & "ยุติโปรแกรม", MsgBoxStyle.Critical, "Login")
                Me.Close()
                Me.Dispose()
                Application.Exit()
            Else
                MsgBox("ไม่พบชื่อ บุคคลนี้ในระบบครับ ครั้งที่ " & nub, MsgBoxStyle.Critical, "Login")
            End If
            nub += 1
            TxtUserName.Focus()
            Exit Sub
        End If
        drSit = dtLogin.Rows(0)
        With dtLogin.Rows(0)
            ' A user whose active value is anything but "1" sees a message and the program exits,
            ' even though the email and password matched.
            If v.null2string(.Item("active")) <> "1" Then
                DevExpress.XtraEditors.XtraMessageBox.Show("พบว่าสิทธิ์ของคุณยังไม่เปิดให้ใช้", "สิทธิ์", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
                Application.Exit()
                Exit Sub
            End If

        End With
        drSit = dtLogin.Rows(0)
        ' The remembered user name is saved before the main menu opens.
        SaveLoging()
        MainMenu = Nothing

        ' The user's status, Runrecno, direct and subdirect values are copied into labels on
        ' MainMenu for its later use.
        MainMenu.Isadmin.Text = dtLogin.Rows(0).Item("status") '1 หรือ 0
        MainMenu.userId.Text = dtLogin.Rows(0).Item("Runrecno")
        MainMenu.did.Text = dtLogin.Rows(0).Item("Direct_Id") 'ทพ ทสม
        MainMenu.didname.Text = dtLogin.Rows(0).Item("Direct_name") 'ทพ ทสม
        MainMenu.sub_id.Text = dtLogin.Rows(0).Item("Subdirect_Id")
        MainMenu.subname.Text = dtLogin.Rows(0).Item("SubDirect_Name")
        MainMenu.user.Text = v.null2string(dtLogin.Rows(0).Item("username"))


        sql = "Select D.Direct_name,D.Direct_Id From _SubDirect As S,_Direct As D"
        sql += " Where S.Direct_Id=D.Direct_Id"
        sql += " And S.SubDirect_Id=@subdirect"

        daLogin = New SqlClient.SqlDataAdapter(sql, _Mysqlcon)
        daLogin.SelectCommand.Parameters.AddWithValue("@subdirect", dtLogin.Rows(0).Item("SubDirect_Id"))
        ' The connection is closed before Fill; SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again afterward.
        _Mysqlcon.Close()
        ' A new table, so drSit keeps the user's row (Clear would remove it).
        dtLogin = New System.Data.DataTable
        daLogin.Fill(dtLogin)

        ' If the subdirect has no direct row, MainMenu.Direct_Name and Direct_Id keep their
        ' earlier text.
        If dtLogin.Rows.Count > 0 Then
            MainMenu.Direct_Name.Text = dtLogin.Rows(0).Item("Direct_name")
            MainMenu.Direct_Id.Text = dtLogin.Rows(0).Item("Direct_Id")
        Else
        End If

        ' ShowDialog blocks until the main menu is closed; only then is the connection dropped, so
        ' the next login click reopens it.
        MainMenu.ShowDialog()
        MainMenu = Nothing
        _Mysqlcon.Close()
        _Mysqlcon = Nothing
    End Sub
    Sub GetLogin()
        ' Fills the user name from login.txt, which SaveLoging writes on each successful login.
        TxtUserName.Text = v.ReadTxtFile("login.txt", 1)

    End Sub
    Public Sub SaveLoging()
        Dim Txt As String = ""
        ' When the remember box is unchecked, the file gets a bare "#username" line in place of
        ' the name, so no name is kept for the next start.
        If CheckEdit1.CheckState = CheckState.Checked Then
            Txt += TxtUserName.Text & "#UserName" & vbNewLine
        Else
            Txt += "#username" & vbNewLine
        End If
        My.Computer.FileSystem.WriteAllText("login.txt", Txt, False)

    End Sub
    Private Sub TxtUserName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        TxtUserName.SelectAll()
    End Sub

    Private Sub TxtPassword_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TxtPassword.SelectAll()
    End Sub
    Private Sub LoginForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F12

                ' F12 shows or hides the skin selector.
                ComboBoxEdit1.Visible = Not (ComboBoxEdit1.Visible)

        End Select
    End Sub

    Private Sub TxtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        TxtPassword.SelectAll()
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim v As New Vfunction
        Dim t As String = v.ReadTxtFile(Application.StartupPath & "\Setup.txt", 1)


    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Downloads 1.pdf into c:\TempPdf from the address in MainMenu.Ipftp, with the FTP login
        ' taken from My.Settings.
        v.WebDownloadFile("c:\TempPdf", "1.pdf", MainMenu.Ipftp.Text, My.Settings.FtpLoginUser, My.Settings.FtpLoginPassword)
    End Sub
End Class
