''' <summary>
''' The wait form that Member_1 shows through SplashScreenManager while it reads a card.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Text = "Please wait"
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(260, 60)
        ShowInTaskbar = False
        Controls.Add(New Label With {.Text = "Loading ...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub
End Class
