Imports talteNia

Public Class LoginTests
    <Fact>
    Public Sub Start_FillsSkinListAndRemembersUserName()
        Ui.InNewFolder()
        File.WriteAllText("login.txt", "admin@dip.local#UserName" & vbNewLine)
        Dim form = Global.talteNia.My.MyProject.Forms.LoginForm
        Assert.Contains("Caramel", form.ComboBoxEdit1.Properties.Items.Cast(Of String))
        Ui.Run(Sub()
                   form.Show()
                   Application.DoEvents()
               End Sub)
        Assert.Equal("admin@dip.local", form.TxtUserName.Text)
        form.Close()
    End Sub
End Class
