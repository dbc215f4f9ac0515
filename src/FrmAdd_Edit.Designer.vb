Partial Class FrmAdd_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem45 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TextEdit99 = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.CheckedComboBoxEdit1 = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GridLookUpEdit1 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.PictureEdit4 = New DevExpress.XtraEditors.PictureEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit3 = New DevExpress.XtraEditors.MemoEdit()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit19 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlItem47 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem49 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem50 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem52 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem48 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem53 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit7 = New DevExpress.XtraEditors.PictureEdit()
        Me.TextEdit27 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit6 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit5 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit8 = New DevExpress.XtraEditors.PictureEdit()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlItem54 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.SuspendLayout()
        Me.LayoutControlItem34.Control = Me.TextEdit99
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem34.Size = New System.Drawing.Size(300, 30)
        Me.LayoutControlItem34.Text = "รหัส (ระบบ)"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem38.Control = Me.PictureEdit3
        Me.LayoutControlItem38.Location = New System.Drawing.Point(440, 0)
        Me.LayoutControlItem38.Size = New System.Drawing.Size(40, 30)
        Me.LayoutControlItem38.TextVisible = False
        Me.LayoutControlItem1.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem1.Text = "ประเภท"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem39.Control = Me.ComboBoxEdit4
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem39.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem39.Text = "ชนิดคอมพิวเตอร์"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem2.Control = Me.TextEdit18
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem2.Text = "เลขครุภัณฑ์"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem3.Control = Me.TextEdit1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem3.Text = "Serial Number"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem32.Control = Me.ComboBoxEdit2
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlItem32.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem32.Text = "วิธีได้มา"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem6.Control = Me.ComboBoxEdit3
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 180)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem6.Text = "สถานะ"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem4.Control = Me.TextEdit2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 210)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(240, 30)
        Me.LayoutControlItem4.Text = "ปีงบประมาณ"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem5.Control = Me.TextEdit5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(240, 210)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(240, 30)
        Me.LayoutControlItem5.Text = "ราคา"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(50, 16)
        Me.LayoutControlItem35.Control = Me.DateEdit2
        Me.LayoutControlItem35.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem35.Size = New System.Drawing.Size(240, 30)
        Me.LayoutControlItem35.Text = "วันที่ลงรายการ"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem45.Control = Me.CheckedComboBoxEdit1
        Me.LayoutControlItem45.Location = New System.Drawing.Point(240, 240)
        Me.LayoutControlItem45.Size = New System.Drawing.Size(240, 30)
        Me.LayoutControlItem45.Text = "ได้มาจาก"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(50, 16)
        Me.LayoutControlItem40.Control = Me.GridLookUpEdit1
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 270)
        Me.LayoutControlItem40.Size = New System.Drawing.Size(400, 30)
        Me.LayoutControlItem40.Text = "กอง {กลุ่ม}"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem41.Control = Me.PictureEdit4
        Me.LayoutControlItem41.Location = New System.Drawing.Point(400, 270)
        Me.LayoutControlItem41.Size = New System.Drawing.Size(80, 30)
        Me.LayoutControlItem41.Text = "เพิ่ม"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(40, 16)
        Me.LayoutControlItem43.Control = Me.RadioGroup1
        Me.LayoutControlItem43.Location = New System.Drawing.Point(0, 300)
        Me.LayoutControlItem43.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem43.Text = "การแสดง"
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem42.Control = Me.TextEdit25
        Me.LayoutControlItem42.Location = New System.Drawing.Point(0, 330)
        Me.LayoutControlItem42.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem42.Text = "บันทึกโดย"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem7.Control = Me.TextEdit4
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem7.Text = "อาคาร"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem10.Control = Me.TextEdit6
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem10.Text = "ชั้น"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem11.Control = Me.TextEdit7
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem11.Text = "ห้อง"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem30.Control = Me.TextEdit23
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem30.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem30.Text = "ชื่อผู้ใช้งาน"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem31.Control = Me.TextEdit24
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(480, 30)
        Me.LayoutControlItem31.Text = "ตำแหน่ง"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem8.Control = Me.MemoEdit3
        Me.LayoutControlItem8.Location = New System.Drawing.Point(490, 160)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(480, 90)
        Me.LayoutControlItem8.Text = "หมายเหตุ"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(110, 16)
        Me.LayoutControlItem9.Control = Me.XtraTabControl2
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 365)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(990, 300)
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem10, Me.LayoutControlItem11})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(490, 0)
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem30, Me.LayoutControlItem31})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(490, 95)
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem34, Me.LayoutControlItem38, Me.LayoutControlItem1, Me.LayoutControlItem39, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem32, Me.LayoutControlItem6, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem35, Me.LayoutControlItem45, Me.LayoutControlItem40, Me.LayoutControlItem41, Me.LayoutControlItem43, Me.LayoutControlItem42, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlGroup2, Me.LayoutControlGroup5})
        Me.TextEdit99.Enabled = False
        Me.TextEdit99.Name = "TextEdit99"
        Me.TextEdit99.EnterMoveNextControl = True
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.EnterMoveNextControl = True
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.EnterMoveNextControl = True
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.EnterMoveNextControl = True
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.EnterMoveNextControl = True
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.EnterMoveNextControl = True
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.EnterMoveNextControl = True
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.EnterMoveNextControl = True
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.EnterMoveNextControl = True
        Me.CheckedComboBoxEdit1.Name = "CheckedComboBoxEdit1"
        Me.CheckedComboBoxEdit1.EnterMoveNextControl = True
        Me.GridLookUpEdit1.Properties.NullText = "ใส่กอง {กลุ่ม}"
        Me.GridLookUpEdit1.Properties.PopupView = Me.GridView1
        Me.GridLookUpEdit1.Name = "GridLookUpEdit1"
        Me.GridLookUpEdit1.EnterMoveNextControl = True
        Me.PictureEdit4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "แสดงรายการ"), New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "ซ่อนรายการ")})
        Me.RadioGroup1.EditValue = 1
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.EnterMoveNextControl = True
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.EnterMoveNextControl = True
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.EnterMoveNextControl = True
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.EnterMoveNextControl = True
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.EnterMoveNextControl = True
        Me.MemoEdit3.Name = "MemoEdit3"
        Me.MemoEdit3.EnterMoveNextControl = True
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.LayoutControl1.Controls.Add(Me.TextEdit99)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit4)
        Me.LayoutControl1.Controls.Add(Me.TextEdit18)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit3)
        Me.LayoutControl1.Controls.Add(Me.TextEdit2)
        Me.LayoutControl1.Controls.Add(Me.TextEdit5)
        Me.LayoutControl1.Controls.Add(Me.DateEdit2)
        Me.LayoutControl1.Controls.Add(Me.CheckedComboBoxEdit1)
        Me.LayoutControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.LayoutControl1.Controls.Add(Me.PictureEdit4)
        Me.LayoutControl1.Controls.Add(Me.RadioGroup1)
        Me.LayoutControl1.Controls.Add(Me.TextEdit25)
        Me.LayoutControl1.Controls.Add(Me.TextEdit4)
        Me.LayoutControl1.Controls.Add(Me.TextEdit6)
        Me.LayoutControl1.Controls.Add(Me.TextEdit7)
        Me.LayoutControl1.Controls.Add(Me.TextEdit23)
        Me.LayoutControl1.Controls.Add(Me.TextEdit24)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit3)
        Me.LayoutControl1.Controls.Add(Me.XtraTabControl2)
        Me.LayoutControl1.Controls.Add(Me.PictureEdit3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlItem36.Control = Me.TextEdit3
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem36.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem36.Text = "เลขครุภัณฑ์อ้างอิง"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem27.Control = Me.PictureEdit2
        Me.LayoutControlItem27.Location = New System.Drawing.Point(330, 0)
        Me.LayoutControlItem27.Size = New System.Drawing.Size(160, 26)
        Me.LayoutControlItem27.Text = "ดึงข้อมูล Spec"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem37.Control = Me.PictureEdit1
        Me.LayoutControlItem37.Location = New System.Drawing.Point(490, 0)
        Me.LayoutControlItem37.Size = New System.Drawing.Size(130, 26)
        Me.LayoutControlItem37.Text = "ล้างค่า"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(70, 16)
        Me.LayoutControlItem12.Control = Me.TextEdit8
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem12.Text = "ชื่อเครื่อง"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem14.Control = Me.TextEdit10
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem14.Text = "OS Platform"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem15.Control = Me.TextEdit11
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem15.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem15.Text = "ระบบปฏิบัติการ"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem16.Control = Me.TextEdit12
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem16.Text = "OS Version"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem19.Control = Me.TextEdit21
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem19.Text = "Bit"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem17.Control = Me.TextEdit13
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 156)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem17.Text = "Mac Address"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem18.Control = Me.TextEdit22
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 182)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem18.Text = "IP"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem13.Control = Me.TextEdit9
        Me.LayoutControlItem13.Location = New System.Drawing.Point(330, 26)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem13.Text = "หน่วยความจำ"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem25.Control = Me.TextEdit15
        Me.LayoutControlItem25.Location = New System.Drawing.Point(330, 52)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem25.Text = "CPU"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem24.Control = Me.TextEdit16
        Me.LayoutControlItem24.Location = New System.Drawing.Point(330, 78)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem24.Text = "ผู้ผลิต"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem23.Control = Me.TextEdit17
        Me.LayoutControlItem23.Location = New System.Drawing.Point(330, 104)
        Me.LayoutControlItem23.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem23.Text = "รุ่น"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem22.Control = Me.TextEdit19
        Me.LayoutControlItem22.Location = New System.Drawing.Point(330, 130)
        Me.LayoutControlItem22.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem22.Text = "การ์ดจอ"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem21.Control = Me.TextEdit20
        Me.LayoutControlItem21.Location = New System.Drawing.Point(330, 156)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem21.Text = "รูปแบบวันที่"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem26.Control = Me.TextEdit14
        Me.LayoutControlItem26.Location = New System.Drawing.Point(330, 182)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(330, 26)
        Me.LayoutControlItem26.Text = "Serial Drive"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(100, 16)
        Me.LayoutControlItem20.Control = Me.MemoEdit1
        Me.LayoutControlItem20.Location = New System.Drawing.Point(660, 26)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(330, 104)
        Me.LayoutControlItem20.Text = "HDD"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(60, 16)
        Me.LayoutControlItem33.Control = Me.MemoEdit2
        Me.LayoutControlItem33.Location = New System.Drawing.Point(660, 130)
        Me.LayoutControlItem33.Size = New System.Drawing.Size(330, 78)
        Me.LayoutControlItem33.Text = "หมายเหตุ"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(60, 16)
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem36, Me.LayoutControlItem27, Me.LayoutControlItem37, Me.LayoutControlItem12, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem19, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem13, Me.LayoutControlItem25, Me.LayoutControlItem24, Me.LayoutControlItem23, Me.LayoutControlItem22, Me.LayoutControlItem21, Me.LayoutControlItem26, Me.LayoutControlItem20, Me.LayoutControlItem33})
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.EnterMoveNextControl = True
        Me.PictureEdit2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.EnterMoveNextControl = True
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.EnterMoveNextControl = True
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.EnterMoveNextControl = True
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.EnterMoveNextControl = True
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.EnterMoveNextControl = True
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.EnterMoveNextControl = True
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.EnterMoveNextControl = True
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.EnterMoveNextControl = True
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.EnterMoveNextControl = True
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.EnterMoveNextControl = True
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.EnterMoveNextControl = True
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.EnterMoveNextControl = True
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.EnterMoveNextControl = True
        Me.LayoutControl2.Controls.Add(Me.TextEdit3)
        Me.LayoutControl2.Controls.Add(Me.PictureEdit2)
        Me.LayoutControl2.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl2.Controls.Add(Me.TextEdit8)
        Me.LayoutControl2.Controls.Add(Me.TextEdit10)
        Me.LayoutControl2.Controls.Add(Me.TextEdit11)
        Me.LayoutControl2.Controls.Add(Me.TextEdit12)
        Me.LayoutControl2.Controls.Add(Me.TextEdit21)
        Me.LayoutControl2.Controls.Add(Me.TextEdit13)
        Me.LayoutControl2.Controls.Add(Me.TextEdit22)
        Me.LayoutControl2.Controls.Add(Me.TextEdit9)
        Me.LayoutControl2.Controls.Add(Me.TextEdit15)
        Me.LayoutControl2.Controls.Add(Me.TextEdit16)
        Me.LayoutControl2.Controls.Add(Me.TextEdit17)
        Me.LayoutControl2.Controls.Add(Me.TextEdit19)
        Me.LayoutControl2.Controls.Add(Me.TextEdit20)
        Me.LayoutControl2.Controls.Add(Me.TextEdit14)
        Me.LayoutControl2.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl2.Controls.Add(Me.MemoEdit2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControlItem47.Control = Me.TextEdit26
        Me.LayoutControlItem47.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem47.Size = New System.Drawing.Size(600, 30)
        Me.LayoutControlItem47.Text = "ไฟล์แนบ"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(80, 16)
        Me.LayoutControlItem49.Control = Me.PictureEdit7
        Me.LayoutControlItem49.Location = New System.Drawing.Point(600, 0)
        Me.LayoutControlItem49.Size = New System.Drawing.Size(130, 30)
        Me.LayoutControlItem49.Text = "เลือกไฟล์"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(70, 16)
        Me.LayoutControlItem50.Control = Me.TextEdit27
        Me.LayoutControlItem50.Location = New System.Drawing.Point(730, 0)
        Me.LayoutControlItem50.Size = New System.Drawing.Size(130, 30)
        Me.LayoutControlItem50.Text = "ชนิด"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(40, 16)
        Me.LayoutControlItem52.Control = Me.TextEdit28
        Me.LayoutControlItem52.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem52.Size = New System.Drawing.Size(600, 30)
        Me.LayoutControlItem52.Text = "คำอธิบาย"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(80, 16)
        Me.LayoutControlItem48.Control = Me.PictureEdit6
        Me.LayoutControlItem48.Location = New System.Drawing.Point(600, 30)
        Me.LayoutControlItem48.Size = New System.Drawing.Size(130, 30)
        Me.LayoutControlItem48.Text = "แนบไฟล์"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(70, 16)
        Me.LayoutControlItem46.Control = Me.GridControl2
        Me.LayoutControlItem46.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem46.Size = New System.Drawing.Size(990, 560)
        Me.LayoutControlItem46.TextVisible = False
        Me.LayoutControlItem44.Control = Me.PictureEdit5
        Me.LayoutControlItem44.Location = New System.Drawing.Point(0, 620)
        Me.LayoutControlItem44.Size = New System.Drawing.Size(130, 30)
        Me.LayoutControlItem44.Text = "ลบไฟล์"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(70, 16)
        Me.LayoutControlItem53.Control = Me.PictureEdit8
        Me.LayoutControlItem53.Location = New System.Drawing.Point(130, 620)
        Me.LayoutControlItem53.Size = New System.Drawing.Size(180, 30)
        Me.LayoutControlItem53.Text = "แก้คำอธิบาย"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(120, 16)
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem47, Me.LayoutControlItem49, Me.LayoutControlItem50, Me.LayoutControlItem52, Me.LayoutControlItem48, Me.LayoutControlItem46, Me.LayoutControlItem44, Me.LayoutControlItem53})
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.EnterMoveNextControl = True
        Me.PictureEdit7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit7.Name = "PictureEdit7"
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.EnterMoveNextControl = True
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.EnterMoveNextControl = True
        Me.PictureEdit6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit6.Name = "PictureEdit6"
        Me.PictureEdit5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit5.Name = "PictureEdit5"
        Me.PictureEdit8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureEdit8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit8.Name = "PictureEdit8"
        Me.LayoutControl4.Controls.Add(Me.TextEdit26)
        Me.LayoutControl4.Controls.Add(Me.PictureEdit7)
        Me.LayoutControl4.Controls.Add(Me.TextEdit27)
        Me.LayoutControl4.Controls.Add(Me.TextEdit28)
        Me.LayoutControl4.Controls.Add(Me.PictureEdit6)
        Me.LayoutControl4.Controls.Add(Me.GridControl2)
        Me.LayoutControl4.Controls.Add(Me.PictureEdit5)
        Me.LayoutControl4.Controls.Add(Me.PictureEdit8)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup6
        Me.LayoutControlItem54.Control = Me.GridControl1
        Me.LayoutControlItem54.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem54.Size = New System.Drawing.Size(990, 660)
        Me.LayoutControlItem54.TextVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem54})
        Me.LayoutControl5.Controls.Add(Me.GridControl1)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup7
        Me.LayoutControlItem28.Control = Me.XtraTabControl1
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem28.Size = New System.Drawing.Size(1000, 705)
        Me.LayoutControlItem28.TextVisible = False
        Me.LayoutControlItem29.Control = Me.SimpleButton1
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 705)
        Me.LayoutControlItem29.Size = New System.Drawing.Size(300, 50)
        Me.LayoutControlItem29.TextVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28, Me.LayoutControlItem29})
        Me.SimpleButton1.Text = "บันทึกรายการ"
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.LayoutControl3.Controls.Add(Me.XtraTabControl1)
        Me.LayoutControl3.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage5})
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "ข้อมูลครุภัณฑ์"
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "ไฟล์แนบ"
        Me.XtraTabPage5.Controls.Add(Me.LayoutControl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Text = "ประวัติการแก้ไข"
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4})
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "Spec เครื่อง"
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "Scanner"
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn2, Me.GridColumn1})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridColumn3.Caption = "กอง"
        Me.GridColumn3.FieldName = "Direct_Name"
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 250
        Me.GridColumn2.Caption = "กลุ่ม"
        Me.GridColumn2.FieldName = "SubDirect_Name"
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 250
        Me.GridColumn1.Caption = "รหัสกลุ่ม"
        Me.GridColumn1.FieldName = "SubDirect_Id"
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 80
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn27, Me.GridColumn34})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = True
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.GridControl1.MainView = Me.GridView3
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn21, Me.GridColumn22, Me.GridColumn5})
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        Me.GridColumn20.Caption = "ชื่อไฟล์"
        Me.GridColumn20.FieldName = "Stock_Filename"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 300
        Me.GridColumn27.Caption = "คำอธิบาย"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn27.FieldName = "Stock_Descrip"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 500
        Me.GridColumn34.Caption = "Runrecno"
        Me.GridColumn34.FieldName = "Runrecno"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.VisibleIndex = 2
        Me.GridColumn34.Width = 80
        Me.GridColumn4.Caption = "วันที่บันทึก"
        Me.GridColumn4.FieldName = "DateRecHistory"
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 120
        Me.GridColumn6.Caption = "ประเภท"
        Me.GridColumn6.FieldName = "Stock_Kind"
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 90
        Me.GridColumn7.Caption = "ชนิด"
        Me.GridColumn7.FieldName = "Computer_Kind"
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 80
        Me.GridColumn8.Caption = "เลขครุภัณฑ์"
        Me.GridColumn8.FieldName = "Stock_Regis"
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 150
        Me.GridColumn9.Caption = "Serial Number"
        Me.GridColumn9.FieldName = "Stock_SerialNumber"
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 120
        Me.GridColumn10.Caption = "วิธีได้มา"
        Me.GridColumn10.FieldName = "Stock_methodName"
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 90
        Me.GridColumn11.Caption = "สถานะ"
        Me.GridColumn11.FieldName = "Stock_Status"
        Me.GridColumn11.VisibleIndex = 6
        Me.GridColumn11.Width = 110
        Me.GridColumn12.Caption = "ปีงบประมาณ"
        Me.GridColumn12.FieldName = "Stock_pee"
        Me.GridColumn12.VisibleIndex = 7
        Me.GridColumn12.Width = 80
        Me.GridColumn13.Caption = "ราคา"
        Me.GridColumn13.FieldName = "Stock_values"
        Me.GridColumn13.VisibleIndex = 8
        Me.GridColumn13.Width = 90
        Me.GridColumn14.Caption = "กอง"
        Me.GridColumn14.FieldName = "Direct_Name"
        Me.GridColumn14.VisibleIndex = 9
        Me.GridColumn14.Width = 150
        Me.GridColumn15.Caption = "กลุ่ม"
        Me.GridColumn15.FieldName = "SubDirect_Name"
        Me.GridColumn15.VisibleIndex = 10
        Me.GridColumn15.Width = 150
        Me.GridColumn16.Caption = "อาคาร"
        Me.GridColumn16.FieldName = "Stock_Location_building"
        Me.GridColumn16.VisibleIndex = 11
        Me.GridColumn16.Width = 80
        Me.GridColumn17.Caption = "ชั้น"
        Me.GridColumn17.FieldName = "Stock_Location_class"
        Me.GridColumn17.VisibleIndex = 12
        Me.GridColumn17.Width = 50
        Me.GridColumn18.Caption = "ห้อง"
        Me.GridColumn18.FieldName = "Stock_Location_room"
        Me.GridColumn18.VisibleIndex = 13
        Me.GridColumn18.Width = 60
        Me.GridColumn19.Caption = "ผู้ใช้งาน"
        Me.GridColumn19.FieldName = "Stock_operator_name"
        Me.GridColumn19.VisibleIndex = 14
        Me.GridColumn19.Width = 120
        Me.GridColumn21.Caption = "ได้มาจาก"
        Me.GridColumn21.FieldName = "DataFrom"
        Me.GridColumn21.VisibleIndex = 15
        Me.GridColumn21.Width = 90
        Me.GridColumn22.Caption = "บันทึกโดย"
        Me.GridColumn22.FieldName = "User_1"
        Me.GridColumn22.VisibleIndex = 16
        Me.GridColumn22.Width = 150
        Me.GridColumn5.Caption = "หมายเหตุ"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn5.FieldName = "Stock_note"
        Me.GridColumn5.VisibleIndex = 17
        Me.GridColumn5.Width = 200
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'FrmAdd_Edit
        '
        Me.ClientSize = New System.Drawing.Size(1000, 760)
        Me.Controls.Add(Me.LayoutControl3)
        Me.KeyPreview = True
        Me.Name = "FrmAdd_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เพิ่มรายการครุภัณฑ์"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoEdit3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit22 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit21 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TextEdit20 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit19 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
End Class
