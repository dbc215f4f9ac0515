' Adds the order-status part of the edit form. It shows the status rows of one order in a grid,
' with the focused row highlighted and the rows numbered. A button checks the closing inputs,
' then, depending on two checked items, writes a status record and updates the order row in MySQL,
' and/or sends an HTML notice with an embedded logo by SMTP. The mail routine reports success
' through a shared flag that the button reads to decide whether the form closes. Leaving one text
' box saves its text to a local file.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Imports System
Imports System.Data
Imports System.Net.Mail     'สำหรับส่ง Email

Imports System.Drawing
Imports System.ComponentModel
Imports DevExpress.Office.Utils

Imports MySql.Data.MySqlClient

Imports System.Management

Imports talteNia.DLL_Miridor.Servey
Imports talteNia.DLL_Miridor

Partial Public Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cleared at the start of SendmailTextAndPicture and set only after Send returns.
    ''' SimpleButton4_Click reads it right after that call.
    ''' </summary>
    Private _mailSent As Boolean

#Region "GridView3"


    ''' <summary>
    ''' The focused row first copies the grid's FocusedRow appearance. The column's own horizontal
    ''' alignment is then put back, because Assign overwrites it, and the row is drawn yellow on
    ''' red.
    ''' </summary>
    Private Sub gridView2_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles GridView2.RowCellStyle
        Dim View As GridView = TryCast(sender, GridView)
        If e.RowHandle = View.FocusedRowHandle Then
            e.Appearance.Assign(View.GetViewInfo().PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Loads every status row whose order_refer equals TextEdit9, sorted by Runrecno, into
    ''' GridControl3, then expands the master row at handle 0.
    ''' </summary>
    Public Sub RefreshData_3()
        w.CreateWaitDialog("", "")

        ' Stays empty. The "Where 1=1" base lets any text of the form " And ..." be added here
        ' without changing the query.
        Dim _Where As String = ""

        Try
            '########################################################################################################
            Dim SQLconn As New MySqlConnection
            SQLconn.ConnectionString = M._MySqlConnectiongString
            Try
                ' If the open fails, the wait dialog is closed before the message so it is not
                ' left on screen, and nothing is bound.
                SQLconn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try
            '=======================================================================================================>
            Dim Str As String = ""
            Str = "Select * From tb10_nsw_lite_order_status"
            Str += " Where 1=1 And order_refer=?"
            Str += _Where
            Str += " Order by Runrecno"

            Dim ad As New MySqlDataAdapter(Str, SQLconn)
            ' The parameter has no name and fills the single ? marker in the query.
            ad.SelectCommand.Parameters.AddWithValue("", v.null2string(TextEdit9.Text))
            Dim dt As New DataTable
            Try
                ' The Finally block closes the connection even when Fill throws. The outer Catch
                ' then closes the wait dialog and shows the error text.
                ad.Fill(dt)
            Finally
                SQLconn.Close()
            End Try
            GridControl3.DataSource = dt

            GridView3.SetMasterRowExpanded(0, True)
            w.CloseWaitDialog()
        Catch ex As Exception
            w.CloseWaitDialog()
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Sub defineGrid_3()

        ' The 45-pixel indicator column holds the row numbers drawn by
        ' gridView3_CustomDrawRowIndicator.
        SetIndicator_3(45, False)

        GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus

    End Sub

    Private Sub SetIndicator_3(ByVal val As Integer, ByVal icon As Boolean)
        ' The view is invalidated before the width changes. The icon argument plays no part in the
        ' result.
        GridView3.BaseView.Invalidate()
        Me.GridView3.IndicatorWidth = val
    End Sub

    Private Sub gridView3_CustomDrawRowIndicator(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView3.CustomDrawRowIndicator
        ' Negative handles, such as the indicator header, show a label instead of a number.
        If e.RowHandle < 0 Then
            e.Info.DisplayText = "ลำดับ"
        Else
            ' Handles start at 0, so the first row shows 1. The format adds group separators, e.g.
            ' handle 1233 shows "1,234".
            e.Info.DisplayText = (e.RowHandle + 1).ToString("#,###") & ""
        End If
    End Sub

    Private Sub gridView3_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles GridView3.RowCellStyle
        Dim View As GridView = TryCast(sender, GridView)
        If e.RowHandle = View.FocusedRowHandle Then
            e.Appearance.Assign(View.GetViewInfo().PaintAppearance.GetAppearance("FocusedRow"))
            e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            e.Appearance.BackColor = Color.Red
            e.Appearance.ForeColor = Color.Yellow
        End If
    End Sub
#End Region
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        'ป้องกัน
        DxErrorProvider1.ClearErrors()
        ' The rule is at least five characters after null2string, e.g. "late" (4) fails and
        ' "later" (5) passes.
        If v.null2string(MemoEdit5.Text).Length < 5 Then DxErrorProvider1.SetError(MemoEdit5, "โปรดใส่เหตุผลการดำเนินการ")
        If v.null2string(TextEdit16.Text).Length < 5 Then DxErrorProvider1.SetError(TextEdit16, "โปรดใส่ข้อมูล")
        If v.null2string(ComboBoxEdit2.Text).Length < 5 Then DxErrorProvider1.SetError(ComboBoxEdit2, "โปรดใส่เหตุผลการดำเนินการ")
        If DxErrorProvider1.HasErrors Then Exit Sub

        ' Item 0 controls the database write and item 1 controls the mail. Either one, both or
        ' neither may run.
        If CheckedListBoxControl1.Items.Item(0).CheckState = CheckState.Checked Then
            w.CreateWaitDialog("", "")
            '########################################################################################################
            Dim SQLconn As New MySqlConnection
            SQLconn.ConnectionString = M._MySqlConnectiongString
            Try
                SQLconn.Open()
            Catch ex As Exception
                w.CloseWaitDialog()
                MessageBox.Show("พบปัญหาด้านการเปิด")
                Exit Sub
            End Try
            '=======================================================================================================>

            Dim Str As String = ""
            Str += "insert into tb10_nsw_lite_order_status("
            Str += "order_refer,order_datetime_close,order_whoclose,order_status,order_status_mess"
            Str += ",issendmess2web,issendmess2email"
            Str += ")"
            Str += " Values("
            ' The seven ? markers are filled by position. The AddWithValue calls below must stay
            ' in the same order as the column list above.
            Str += "?,?,?,?,?"
            Str += ",?,?"
            Str += ");"

            Dim sqlcomm As MySqlCommand = Nothing
            sqlcomm = New MySqlCommand(Str, SQLconn)
            Try
                With sqlcomm
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("", v.null2string(TextEdit15.Text.ToString))
                        .AddWithValue("", v.get_date(DateEdit4.EditValue, TimeEdit2.Text))
                        .AddWithValue("", v.null2string(TextEdit16.Text.ToString))
                        .AddWithValue("", v.null2string(ComboBoxEdit2.Text))
                        .AddWithValue("", v.null2string(MemoEdit5.Text))
                        ' Inside this branch item 0 is checked, so the first flag is always "Yes".
                        ' The second flag follows item 1.
                        If CheckedListBoxControl1.Items.Item(0).CheckState = CheckState.Checked Then .AddWithValue("", "Yes") Else .AddWithValue("", "No")
                        If CheckedListBoxControl1.Items.Item(1).CheckState = CheckState.Checked Then .AddWithValue("", "Yes") Else .AddWithValue("", "No")
                    End With
                    .ExecuteNonQuery()
                End With

                ' The update runs on the same open connection right after the insert, with no
                ' transaction in this code. If it fails, the status row already inserted stays.
                ' The five values map by position: status, message, close date, closer, then
                ' order_refer in the WHERE clause.
                Str = "Update tb10_nsw_lite_order"
                Str += " Set order_status_isclose=?,order_status_mess=?"
                Str += ",order_status_date_close=?,order_status_who_close=?"
                Str += " Where order_refer=?"

                sqlcomm = Nothing
                sqlcomm = New MySqlCommand(Str, SQLconn)

                With sqlcomm
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("", v.null2string(ComboBoxEdit2.Text))
                        .AddWithValue("", v.null2string(MemoEdit5.Text))
                        .AddWithValue("", v.get_date(DateEdit4.EditValue, v.null2string(TimeEdit2.Text)))
                        .AddWithValue("", v.null2string(TextEdit16.Text))
                        .AddWithValue("", v.null2string(TextEdit15.Text.ToString))
                    End With
                    .ExecuteNonQuery()
                End With
                '*************************************************
            Catch ex As Exception
                ' On any failure of either statement, the connection and wait dialog are closed
                ' and the handler returns before the mail step or the final message.
                SQLconn.Close()
                w.CloseWaitDialog()
                MsgBox(ex.Message)
                Exit Sub
            End Try

            w.CloseWaitDialog()
            SQLconn.Close()
            SQLconn = Nothing

            w.CloseWaitDialog()
            '*****************************************************************

        End If
        '===============================================================================================
        '===============================================================================================

        If CheckedListBoxControl1.Items.Item(1).CheckState = CheckState.Checked Then
            ' SendmailTextAndPicture also opens a wait dialog and closes it in its own Finally
            ' block.
            w.CreateWaitDialog("", "")
            SendmailTextAndPicture()
            w.CloseWaitDialog()
            ' If the mail failed, the handler returns here, so the success message is not shown
            ' and the form stays open.
            If Not _mailSent Then Exit Sub

        End If
        '================================================

        DevExpress.XtraEditors.XtraMessageBox.Show("ดำเนินการเรียบร้อยแล้ว", "การดำเนินการ", MessageBoxButtons.OK, MessageBoxIcon.Information)


        ' The form closes after the message whichever boxes were ticked, unless the mail failed.
        Me.Close()

    End Sub
    '===============================================================================================
    Public Sub SendEmail(ByVal _subject As String, ByVal _body As String, ByVal SendTo As String, ByVal av1 As AlternateView)
        ' An empty or null address shows an error and returns before any SMTP objects are made.
        If v.null2string(SendTo).Length = 0 Then DevExpress.XtraEditors.XtraMessageBox.Show("คณไม่ได้ใส่ Email", "Email", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub

        Try
            Dim _email = v.null2string(SendTo)
            Dim SmtpMail As New SmtpClient
            Dim email As New MailMessage
            SmtpMail.UseDefaultCredentials = False
            ' The account name is fixed in code and the password comes from settings. The host
            ' also comes from settings.
            SmtpMail.Credentials = New Net.NetworkCredential("alerts@agency.example", My.Settings.SmtpPassword)
            SmtpMail.Port = 587 ' Gmail works on this port
            SmtpMail.EnableSsl = True
            SmtpMail.Host = My.Settings.SmtpHost

            'สร้างเนื้อหา
            email = New MailMessage
            ' The one SendTo address is both the sender and the recipient.
            email.From = New MailAddress(_email)
            email.To.Add(_email)
            email.IsBodyHtml = True                                         'รับค่าเป็น  ตัวหนา สี
            email.Subject = _subject
            email.Body = _body
            ' The caller's view goes beside the plain Body. The caller gets no result back; a
            ' failure appears only as the message box in the Catch.
            email.AlternateViews.Add(av1)


            SmtpMail.Send(email)

        Catch ex As Exception
            MessageBox.Show("ไม่พบ email")
        End Try
        '===============================================================================================

    End Sub
    '##############################
    Sub SendmailTextAndPicture()
        w.CreateWaitDialog("", "")
        ' Reset before any work, so an exception anywhere below leaves the flag False for the
        ' caller.
        _mailSent = False
        Dim _subject As String = "แจ้งข่าวสารจาก หน่วยงาน"
        Dim _date As String = "เลข Invoice ที่ " & v.null2string(TextEdit2.Text) & "  ลงวันที่ " & DateEdit1.Text
        Dim _subject1 As String = "ระบบแจ้งการพิจารณาอนุญาตนำเข้าผลิตภัณฑ์อุตสาหกรรม"
        Dim _msg_detail As String = "ตามที่ท่านได้ยื่นขออนุญาตนำเข้าผลิตภัณฑ์ " & v.null2string(MemoEdit3.Text) & " จำนวน " & v.null2string(TextEdit19.Text) & " " & _date
        Dim a_ As String = "เรียน " & v.null2string(MemoEdit2.Text) & "<p style='text-indent: 2.6em;'>" & _msg_detail & "</p>"

        Dim _Importer As String = "Ref_no >> " & v.null2string(TextEdit15.Text)

        Dim _Result As String = ""
        _Result += v.null2string(MemoEdit5.Text)

        Dim b_ As String = "<p style='text-indent: 2.6em;'>หน่วยงาน ขอแจ้งว่า " & _Result & "</p>"
        Dim _Allower As String = "Status >> " & v.null2string(ComboBoxEdit2.Text)
        Dim _Allower1 As String = "สอบถามเพิ่มเติมได้ที่ >> <br>" & vbCrLf & v.null2string(TextEdit16.Text) & " Tel. " & v.null2string(TextEdit11.Text)
        Dim _Allower4 As String = "วันอนุญาต >>" & DateEdit7.Text

        _Result = "จึงเรียนมาเพื่อทราบ"
        Dim c_ As String = "<p style='text-indent: 2.6em;'>" & _Result & "</p>"

        Dim ddM As String = ""
        ddM = ""
        ' Formatted with the current culture: day without a leading zero, full month name,
        ' four-digit year, and a 12-hour time with the AM/PM mark.
        ddM += "<br/>ข้อมูล ณ " & Now.ToString("d MMMM yyyy hh:mm tt")


        ' The TextEdit17 address is used both as sender and recipient of the notice. _email and
        ' _pass below only set the SMTP login.
        Dim _Emailalert As String = v.null2string(TextEdit17.Text)
        Dim _email As String = ""
        Dim _pass As String = ""


        ' _type is fixed, so only the "miridor" branch runs. Both sides are upper-cased, so the
        ' case of the names does not matter.
        Dim _type As String = "miridor"
        '*********************************************************
        Select Case _type.ToString.ToUpper
            Case Is = "SenderA".ToUpper
                _email = "sender.a@mail.example"
                _pass = My.Settings.SmtpPasswordSenderA
            Case Is = "SenderB".ToUpper
                _email = "sender.b@mail.example"
                _pass = My.Settings.SmtpPasswordSenderB
            Case Is = "MailGoThai".ToUpper
                _email = "surveillance@mail.agency.example"
                _pass = My.Settings.SmtpPasswordMailGoThai
            ' Login account and password for the branch that runs. The password is read from
            ' settings, not stored in code.
            Case Is = "miridor".ToUpper
                _email = "alerts@agency.example"
                _pass = My.Settings.SmtpPassword
            Case Else
                MessageBox.Show("ไม่พบชื่อ ให้ตรวจสอบ")
        End Select
        '*********************************************************
        Dim Img1 As New System.Net.Mail.LinkedResource(Application.StartupPath & "\MiridorLogo.jpg", "image/jpg")

        ' This id must match the "cid:Image1" source in the img tag below, or the picture does not
        ' appear in the mail.
        Img1.ContentId = "Image1"


        Dim body11 As String
        body11 = ""
        body11 += "<html><center><body <p></p>"
        body11 += "<table bgcolor='#6F8006' width='60%' height='80%' border='1' cellpadding='0' cellspacing='0'>"
        body11 += "<tr>"

        body11 += "<td bgcolor='Black'>" & "<marquee><h8><center><span style='color:Cyan'><FONT SIZE=5%>" & _subject1 & "</span></center></h></marquee></td>"


        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'><FONT SIZE=3%>" & a_ & "</td>"
        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='Yellow'><FONT SIZE=3%>" & b_ & "</td>"
        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'><FONT SIZE=2%>" & _Allower4 & "</td>"
        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'><FONT SIZE=2%>" & _Allower & "</td>"
        body11 += "</tr>"

        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'><FONT SIZE=2%>" & _Importer & "</td>"
        body11 += "</tr>"

        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'><FONT SIZE=2%>" & _Allower1 & "</td>"
        body11 += "</tr>"

        ' This cell row is closed but has no opening tr of its own.
        body11 += "<td><center><img src=cid:Image1 alt='image description' height='60%' width='40%'></center></td>"
        body11 += "</tr>"

        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'><FONT SIZE=2%><font color='White'> " & ddM & "</td>"
        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "<td bgcolor='#6F8006'> <font color='White'> " & c_ & "</td>"
        body11 += "</tr>"

        body11 += "<tr>"
        body11 += "<td bgcolor='Black'>"
        body11 += "<a href='https://www.agency.example/'><center><font color='Cyan'>ติดตามข่าวสาร หน่วยงานได้ที่ <br/> https://www.agency.example/</a>"
        body11 += "</td>"
        body11 += "</tr>"
        body11 += "<tr>"
        body11 += "</table></center></body></html>"

        Dim htmlVieww As System.Net.Mail.AlternateView
        ' The whole HTML is sent as an alternate view so the logo can be linked to it as a
        ' resource.
        htmlVieww = AlternateView.CreateAlternateViewFromString(body11, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
        htmlVieww.LinkedResources.Add(Img1)

        Dim mail As New System.Net.Mail.MailMessage
        Try

            With mail
                .Subject = _subject
                'email id of recipient
                .To.Add(_Emailalert)
                ' Email id of sender
                .From = New System.Net.Mail.MailAddress(_Emailalert)
                ' Empty as .NET starts it; Mono starts it as Nothing and then sends a lone view without its logo.
                .Body = ""
                .AlternateViews.Add(htmlVieww)
            End With


            Dim smtpp As New System.Net.Mail.SmtpClient(My.Settings.SmtpHost)

            With smtpp
                .UseDefaultCredentials = False
                ' The string is converted to the integer Port property by VB's implicit
                ' conversion.
                .Port = "587"
                .Credentials = New Net.NetworkCredential(_email, _pass)
                .EnableSsl = True
                .Send(mail)
                ' Reached only if Send returned without throwing. Any error goes to the Catch,
                ' which keeps the flag False.
                _mailSent = True

            End With
        Catch ex As Exception
            MessageBox.Show("Not Ok")
        Finally
            w.CloseWaitDialog()
            ' Finally closes the wait dialog and releases the message, and with it the view and
            ' logo, whether the send worked or not.
            mail.Dispose()
        End Try


    End Sub
    '################################################################################################
    Private Sub TextEdit20_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextEdit20.Validating
        ' Runs every time focus leaves TextEdit20, so the file is rewritten on each exit from the
        ' box.
        SaveAllower()

    End Sub

    Sub SaveAllower()

        Dim _Text As String = ""

        ' Text of more than five characters is written in front of the marker. Shorter text, e.g.
        ' "abc", is dropped and only the marker line is written.
        If v.null2string(TextEdit20.Text).Length > 5 Then
            _Text += v.null2string(TextEdit20.Text) & "#ผู้ลงนามอนุญาติ" & vbCrLf

        Else
            _Text += "#ผู้ลงนามอนุญาต" & vbCrLf
        End If

        ' The relative path resolves against the process's current folder, not the startup folder
        ' used for the logo. False replaces the file instead of appending to it.
        My.Computer.FileSystem.WriteAllText(
            "Allower.txt",
            _Text,
            False
        )

    End Sub


    Private Sub TextEdit21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit21.GotFocus
        ' Called on every focus gain, so the ThaiOrEngl call runs again each time the box is
        ' entered.
        v.ThaiOrEngl("Thai")
    End Sub
End Class
