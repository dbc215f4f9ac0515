Imports talteNia

Public Class LoginTests
    ''' <summary>
    ''' Assigning Nothing to a My.Forms default instance discards the old form, so reading the
    ''' property again constructs a new LoginForm; each test thus starts from a form that has been
    ''' built but not yet shown.
    ''' </summary>
    Private Shared Function NewLogin() As LoginForm
        Global.talteNia.My.MyProject.Forms.LoginForm = Nothing
        Return Global.talteNia.My.MyProject.Forms.LoginForm
    End Function

    ''' <summary>Opens the login form as the program does and logs in (again, after each menu closes, clicks times); returns the windows it showed.</summary>
    Private Shared Function LogIn(email As String, password As String, Optional remember As Boolean = False, Optional onMenu As Action(Of MainMenu) = Nothing, Optional clicks As Integer = 1) As Ui
        Dim form = NewLogin()
        ' The second argument answers every window the session opens: its return value is the
        ' DialogResult that window gets.
        Return Ui.Run(Sub()
                          form.Show()
                          form.TxtUserName.Text = email
                          form.TxtPassword.Text = password
                          form.CheckEdit1.Checked = remember
                          ' Every click after the first reaches the login form only because the
                          ' handler below cancels MainMenu; with clicks = 2, a good login opens
                          ' the menu twice.
                          For n = 1 To clicks
                              form.SimpleButton1.PerformClick()
                          Next
                          ' A login that ends the program disposes the form, and Close on a
                          ' disposed form throws ObjectDisposedException, hence the check;
                          ' otherwise closing keeps the form from outliving the session.
                          If Not form.IsDisposed Then form.Close()
                      End Sub,
                      Function(f)
                          ' Cancel closes the MainMenu, after onMenu has read its labels, and
                          ' hands control back to the login form for the next click; every other
                          ' window, such as a message box, is answered OK.
                          If TypeOf f Is MainMenu Then onMenu?.Invoke(CType(f, MainMenu)) : Return DialogResult.Cancel
                          Return DialogResult.OK
                      End Function)
    End Function

    <Fact>
    Public Sub Start_FillsSkinListAndRemembersUserName()
        ' The remembered name is written into login.txt as name#tag before the form exists, and is
        ' checked after Show; the skin list is checked before Show, so it is already filled by
        ' construction.
        Db.Reset()
        Ui.InNewFolder()
        File.WriteAllText("login.txt", "admin@dip.local#UserName" & vbNewLine)
        Dim form = NewLogin()
        Assert.Contains("Caramel", form.ComboBoxEdit1.Properties.Items.Cast(Of String))
        Dim shown = Ui.Run(Sub() form.Show())
        ' With the seeded data the start raises no message at all.
        Assert.Empty(shown.Messages)
        Assert.Equal("admin@dip.local", form.TxtUserName.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub Start_WithAnotherVersionSaysSoAndCloses()
        Db.Reset()
        ' Changing the stored version sends the start down the update branch; deleting the updater
        ' from the program folder makes the first run report the updater's full path.
        Db.Exec("Update billrec Set version='1.59'")
        Ui.InNewFolder()
        Dim updater = Path.Combine(Application.StartupPath, "UpdateDipVersion.exe")
        File.Delete(updater)
        Dim form = NewLogin()
        Dim shown = Ui.Run(Sub() form.Show())
        Assert.True(shown.Said("พบว่ามีการ Update"))
        Assert.True(shown.Said("ไม่พบไฟล์ " & Application.StartupPath & "\UpdateDipVersion.exe"))
        ' The form may have been disposed or only hidden; either passes.
        Assert.True(form.IsDisposed OrElse Not form.Visible)

        ' With the updater in the program folder it is started instead.
        File.WriteAllText(updater, "#!/bin/sh" & vbLf & "touch """ & Path.Combine(Environment.CurrentDirectory, "updated") & """" & vbLf)
        Process.Start("chmod", "+x """ & updater & """").WaitForExit()
        Try
            form = NewLogin()
            shown = Ui.Run(Sub() form.Show())
            Assert.False(shown.Said("ไม่พบไฟล์"))
            ' The updater runs as its own process, so the loop polls for the marker up to 50 times
            ' at 100 ms, five seconds in all.
            Dim waited = 0
            While Not File.Exists("updated") AndAlso waited < 50
                Threading.Thread.Sleep(100) : waited += 1
            End While
            Assert.True(File.Exists("updated"))
        Finally
            ' Removed even when an assertion fails, so later tests find no updater and take the
            ' missing-file branch.
            File.Delete(updater)
        End Try
    End Sub

    <Fact>
    Public Sub LogIn_OpensMainMenuWithUserDivisionAndGroup_AgainAfterItCloses_AndRemembersName()
        Db.Reset()
        Ui.InNewFolder()
        Dim user = "", division = "", group = "", menus = 0
        ' With remember True and clicks:=2, the menu opens twice; each time, onMenu copies its
        ' three labels and counts the opening, and login.txt is written.
        LogIn("admin@dip.local", "1234", True, Sub(menu)
                                                    user = menu.user.Text
                                                    division = menu.Direct_Name.Text
                                                    group = menu.subname.Text
                                                    menus += 1
                                                End Sub, clicks:=2)
        Assert.Equal(2, menus)
        ' The expected labels come from the seed data rather than from literals: the user name
        ' looked up by e-mail, and the division and group looked up by id 1000.
        Assert.Equal(Db.Scalar("Select username From userpassword Where email='admin@dip.local'"), user)
        Assert.Equal(Db.Scalar("Select Direct_name From _direct Where Direct_Id='1000'"), division)
        Assert.Equal(Db.Scalar("Select SubDirect_Name From _subdirect Where SubDirect_Id='1000'"), group)
        Assert.StartsWith("admin@dip.local#", File.ReadAllText("login.txt"))
        ' A fresh form shown afterwards must fill in the name from the login.txt just written.
        Dim again = NewLogin()
        Ui.Run(Sub() again.Show())
        Assert.Equal("admin@dip.local", again.TxtUserName.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub LogIn_WrongPasswordCountsAndThirdExits_InactiveRefused_EmptyMarked()
        Db.Reset()
        Ui.InNewFolder()
        Dim form = NewLogin()
        Dim menuShown = False
        ' The handler answers every window OK and only records whether MainMenu ever appeared; the
        ' empty password is tried first, then three wrong ones.
        Dim shown = Ui.Run(Sub()
                               form.Show()
                               form.TxtUserName.Text = "admin@dip.local"
                               form.TxtPassword.Text = ""
                               form.SimpleButton1.PerformClick()
                               ' An empty password only sets an error mark and does not count as
                               ' an attempt: the messages below run from 1 to 3 for the three
                               ' wrong clicks.
                               Assert.NotEqual("", form.DxErrorProvider1.GetError(form.TxtPassword))
                               form.TxtPassword.Text = "wrong"
                               For i = 1 To 3
                                   form.SimpleButton1.PerformClick()
                               Next
                           End Sub, Function(f)
                                        menuShown = menuShown OrElse TypeOf f Is MainMenu
                                        Return DialogResult.OK
                                    End Function)
        Assert.False(menuShown)
        Assert.True(shown.Said("ครั้งที่ 1"))
        Assert.True(shown.Said("ครั้งที่ 2"))
        ' The third message carries the count plus a second line joined by vbLf, and after it the
        ' form is disposed.
        Assert.True(shown.Said("ครั้งที่ 3" & vbLf & "ยุติโปรแกรม"))
        Assert.True(form.IsDisposed)

        ' With every account inactive, even the right password is refused and no menu opens.
        Db.Exec("Update userpassword Set active=0")
        shown = LogIn("admin@dip.local", "1234", onMenu:=Sub(m) menuShown = True)
        Assert.False(menuShown)
        Assert.True(shown.Said("พบว่าสิทธิ์ของคุณยังไม่เปิดให้ใช้"))
    End Sub

    <Fact>
    Public Sub F12_ShowsSkinList_ChosenSkinIsSavedAndUsedAtNextStart()
        Db.Reset()
        Ui.InNewFolder()
        Dim form = NewLogin()
        Ui.Run(Sub() form.Show())
        ' F12 toggles the skin list, so the test compares against whatever visibility it had
        ' before.
        Dim visible = form.ComboBoxEdit1.Visible
        Ui.Raise(form, "OnKeyDown", New KeyEventArgs(Keys.F12))
        Assert.NotEqual(visible, form.ComboBoxEdit1.Visible)
        form.ComboBoxEdit1.Text = "Caramel"
        ' Validating the combo writes the chosen skin to SetupSkin.txt as name#...
        Ui.Raise(form.ComboBoxEdit1, "OnValidating", New ComponentModel.CancelEventArgs())
        Assert.StartsWith("Caramel#", File.ReadAllText("SetupSkin.txt"))
        form.Close()
        ' The global skin is switched to another one before the new form is built, so the last
        ' assertion holds only if the constructor applied the skin read back from SetupSkin.txt.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "DevExpress Style"
        form = NewLogin()
        Assert.Equal("Caramel", form.ComboBoxEdit1.Text)
        Assert.Equal("Caramel", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
    End Sub
End Class
