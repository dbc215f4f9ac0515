Imports talteNia

''' <summary>Files fetched from the file server over FTP: the login form's PDF and the program update.</summary>
Public Class DownloadTests
    <Fact>
    Public Sub LoginButton4_FetchesThePdfIntoTempPdf()
        Db.Reset()
        Ui.InNewFolder()
        Dim target = "c:\TempPdf\1.pdf"
        ' Assigning Nothing disposes the My.Forms default instance, so the next read builds a
        ' fresh LoginForm rather than one left over from an earlier test.
        Global.talteNia.My.MyProject.Forms.LoginForm = Nothing
        Dim form = Global.talteNia.My.MyProject.Forms.LoginForm
        Dim shown = Ui.Run(Sub()
                               form.Show()
                               Ui.Raise(form.SimpleButton4, "OnClick", EventArgs.Empty) ' a hidden button
                               form.Close()
                           End Sub)
        ' The messages are joined into the failure text, so a failed run shows what the form said.
        Assert.True(shown.Messages.Count = 0, String.Join("|", shown.Messages))
        ' Every PDF file starts with the header "%PDF", so this checks that a real PDF arrived at
        ' the fixed path.
        Assert.StartsWith("%PDF", File.ReadAllText(target))
    End Sub

    <Fact>
    Public Sub MenuUpdate_FetchesUpdaterIntoProgramFolder_OnlyWhenConfirmed()
        Db.Reset()
        Ui.InNewFolder()
        Dim updater = Path.Combine(Application.StartupPath, "UpdateDipVersion.exe")
        ' The file is deleted first, so the No-run check below is not fooled by a file left from
        ' an earlier run.
        File.Delete(updater)
        Global.talteNia.My.MyProject.Forms.MainMenu = Nothing
        Dim menu = Global.talteNia.My.MyProject.Forms.MainMenu
        Try
            Ui.Run(Sub()
                       menu.Show()
                       menu.SimpleButton7.PerformClick()
                   End Sub, Function(f) DialogResult.No)
            Assert.False(File.Exists(updater))
            ' The same menu is clicked again, answering Yes this time, and the server's file must
            ' then be copied byte for byte.
            Dim shown = Ui.Run(Sub() menu.SimpleButton7.PerformClick(), Function(f) DialogResult.Yes)
            Assert.True(shown.Said("Update โปรแกรม UpdateDipVersion เรียบร้อยแล้ว"))
            Assert.Equal(File.ReadAllBytes(Path.Combine(Server.Files, "fileupdate", "UpdateDipVersion.exe")), File.ReadAllBytes(updater))
        Finally
            menu.Close()
            File.Delete(updater)
        End Try
    End Sub
End Class
