<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Xtradashborad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "ประเภท", .FieldName = "Stock_Kind", .Visible = True, .VisibleIndex = 0, .Width = 220}
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "จำนวน", .FieldName = "Total", .Visible = True, .VisibleIndex = 1}
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "สถานะ", .FieldName = "Stock_Status", .Visible = True, .VisibleIndex = 0, .Width = 220}
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn() With {.Caption = "จำนวน", .FieldName = "Total", .Visible = True, .VisibleIndex = 1}
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4})
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.Size = New System.Drawing.Size(340, 360)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Location = New System.Drawing.Point(364, 12)
        Me.GridControl2.Size = New System.Drawing.Size(340, 360)
        Me.ClientSize = New System.Drawing.Size(716, 384)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.KeyPreview = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
End Class
