<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class XtraFrmBrower
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit2.Name = "TextEdit2"
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TextEdit2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ไฟล์แนบ"
    End Sub

    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
