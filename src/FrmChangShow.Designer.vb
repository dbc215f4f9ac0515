<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmChangShow
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridColumn1.Caption = "รหัส"
        Me.GridColumn1.FieldName = "Stock_Id"
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 70
        Me.GridColumn2.Caption = "ประเภท"
        Me.GridColumn2.FieldName = "Stock_Kind"
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 90
        Me.GridColumn3.Caption = "เลขครุภัณฑ์"
        Me.GridColumn3.FieldName = "Stock_Regis"
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 170
        Me.GridColumn4.Caption = "สถานะ"
        Me.GridColumn4.FieldName = "Stock_Status"
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 120
        Me.GridColumn5.Caption = "กอง"
        Me.GridColumn5.FieldName = "Direct_Name"
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 150
        Me.GridColumn6.Caption = "กลุ่ม"
        Me.GridColumn6.FieldName = "SubDirect_Name"
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 150
        Me.GridColumn7.Caption = "อาคาร"
        Me.GridColumn7.FieldName = "Stock_Location_building"
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 80
        Me.GridColumn8.Caption = "ห้อง"
        Me.GridColumn8.FieldName = "Stock_Location_room"
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 70
        Me.GridColumn9.Caption = "ผู้ใช้งาน"
        Me.GridColumn9.FieldName = "Stock_operator_name"
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 140
        Me.GridColumn10.Caption = "วันที่ลงรายการ"
        Me.GridColumn10.FieldName = "DateRec"
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 100
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(1200, 40)
        Me.SimpleButton1.Text = "เพิ่มรายการครุภัณฑ์"
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "FrmChangShow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายการครุภัณฑ์ (ดับเบิลคลิกเพื่อแก้ไข)"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
