<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PdfViewer_1
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.ReadOnly = True
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.ClientSize = New System.Drawing.Size(800, 700)
        Me.Controls.Add(Me.PdfViewer1)
        Me.Controls.Add(Me.TextEdit2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDF"
    End Sub

    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
End Class
