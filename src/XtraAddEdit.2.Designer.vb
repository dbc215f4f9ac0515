Partial Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraAddEdit))
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.EnterMoveNextControl = True
        Me.TextEdit7.Location = New System.Drawing.Point(113, 12)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit7.Properties.AutoHeight = False
        Me.TextEdit7.Properties.Mask.BeepOnError = True
        Me.TextEdit7.Properties.MaxLength = 100
        Me.TextEdit7.Size = New System.Drawing.Size(218, 20)
        Me.TextEdit7.StyleController = Me.LayoutControl1
        Me.TextEdit7.TabIndex = 4
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(113, 104)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit2.Properties.AutoHeight = False
        Me.TextEdit2.Properties.Mask.BeepOnError = True
        Me.TextEdit2.Properties.MaxLength = 100
        Me.TextEdit2.Size = New System.Drawing.Size(218, 20)
        Me.TextEdit2.StyleController = Me.LayoutControl1
        Me.TextEdit2.TabIndex = 4
        Me.TextEdit3.EditValue = ""
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(113, 128)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit3.Properties.AutoHeight = False
        Me.TextEdit3.Properties.Mask.BeepOnError = True
        Me.TextEdit3.Properties.MaxLength = 100
        Me.TextEdit3.Size = New System.Drawing.Size(566, 20)
        Me.TextEdit3.StyleController = Me.LayoutControl1
        Me.TextEdit3.TabIndex = 4
        Me.TextEdit5.EditValue = ""
        Me.TextEdit5.EnterMoveNextControl = True
        Me.TextEdit5.Location = New System.Drawing.Point(113, 203)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit5.Properties.AutoHeight = False
        Me.TextEdit5.Properties.Mask.BeepOnError = True
        Me.TextEdit5.Properties.MaxLength = 100
        Me.TextEdit5.Size = New System.Drawing.Size(566, 20)
        Me.TextEdit5.StyleController = Me.LayoutControl1
        Me.TextEdit5.TabIndex = 4
        Me.TextEdit9.EditValue = ""
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit9.Location = New System.Drawing.Point(113, 329)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit9.Properties.AutoHeight = False
        Me.TextEdit9.Properties.Mask.BeepOnError = True
        Me.TextEdit9.Properties.MaxLength = 100
        Me.TextEdit9.Size = New System.Drawing.Size(566, 20)
        Me.TextEdit9.StyleController = Me.LayoutControl1
        Me.TextEdit9.TabIndex = 4
        Me.TextEdit10.EditValue = ""
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit10.Location = New System.Drawing.Point(113, 425)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit10.Properties.AutoHeight = False
        Me.TextEdit10.Properties.Mask.BeepOnError = True
        Me.TextEdit10.Properties.MaxLength = 100
        Me.TextEdit10.Size = New System.Drawing.Size(566, 20)
        Me.TextEdit10.StyleController = Me.LayoutControl1
        Me.TextEdit10.TabIndex = 4
        Me.TextEdit99.EditValue = ""
        Me.TextEdit99.Enabled = False
        Me.TextEdit99.EnterMoveNextControl = True
        Me.TextEdit99.Location = New System.Drawing.Point(436, 12)
        Me.TextEdit99.Name = "TextEdit99"
        Me.TextEdit99.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit99.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit99.Properties.AutoHeight = False
        Me.TextEdit99.Properties.Mask.BeepOnError = True
        Me.TextEdit99.Properties.MaxLength = 100
        Me.TextEdit99.Size = New System.Drawing.Size(201, 20)
        Me.TextEdit99.StyleController = Me.LayoutControl1
        Me.TextEdit99.TabIndex = 4
        Me.ComboBoxEdit1.EnterMoveNextControl = True
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(113, 299)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(566, 26)
        Me.ComboBoxEdit1.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit1.TabIndex = 111
        Me.TextEdit22.EditValue = ""
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.EnterMoveNextControl = True
        Me.TextEdit22.Location = New System.Drawing.Point(113, 401)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit22.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit22.Properties.AutoHeight = False
        Me.TextEdit22.Properties.Mask.BeepOnError = True
        Me.TextEdit22.Properties.MaxLength = 100
        Me.TextEdit22.Size = New System.Drawing.Size(566, 20)
        Me.TextEdit22.StyleController = Me.LayoutControl1
        Me.TextEdit22.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem4, Me.EmptySpaceItem5, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem8, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem9, Me.LayoutControlItem44, Me.LayoutControlItem2, Me.LayoutControlItem45, Me.LayoutControlItem46, Me.EmptySpaceItem3, Me.EmptySpaceItem1, Me.LayoutControlItem51, Me.LayoutControlItem52, Me.LayoutControlItem55, Me.EmptySpaceItem7, Me.EmptySpaceItem19})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(691, 534)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(10, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(671, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextEdit7
        Me.LayoutControlItem1.Enabled = False
        Me.LayoutControlItem1.Location = New System.Drawing.Point(10, 10)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(323, 24)
        Me.LayoutControlItem1.Text = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(10, 534)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(681, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(10, 534)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TextEdit2
        Me.LayoutControlItem4.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(10, 102)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(323, 24)
        Me.LayoutControlItem4.Text = "เลขที่ Invoice"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.TextEdit3
        Me.LayoutControlItem5.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(10, 126)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(671, 24)
        Me.LayoutControlItem5.Text = "hs-code"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.TextEdit5
        Me.LayoutControlItem7.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(10, 201)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(671, 24)
        Me.LayoutControlItem7.Text = "เลข มอก."
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.TextEdit9
        Me.LayoutControlItem10.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(10, 327)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(671, 24)
        Me.LayoutControlItem10.Text = "เลขที่อ้างอิง (ระบบ)"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.DateEdit2
        Me.LayoutControlItem11.Location = New System.Drawing.Point(10, 351)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(236, 24)
        Me.LayoutControlItem11.Text = "วันส่งคำร้อง"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.TextEdit10
        Me.LayoutControlItem12.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(10, 423)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(671, 24)
        Me.LayoutControlItem12.Text = "user บริษัท"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.SimpleButton1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(10, 447)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(86, 47)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(671, 76)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = " "
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.MemoEdit1
        Me.LayoutControlItem14.Location = New System.Drawing.Point(10, 225)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(671, 48)
        Me.LayoutControlItem14.Text = "รายละเอียด มอก."
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MemoEdit2
        Me.LayoutControlItem8.Enabled = False
        Me.LayoutControlItem8.Location = New System.Drawing.Point(10, 34)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(671, 44)
        Me.LayoutControlItem8.Text = "ชื่อบริษัท"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.MemoEdit3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(10, 150)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(671, 51)
        Me.LayoutControlItem3.Text = "รายละเอียดผลิตภัณฑ์"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.TextEdit99
        Me.LayoutControlItem6.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(333, 10)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(306, 24)
        Me.LayoutControlItem6.Text = "Runrecno"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.TimeStart
        Me.LayoutControlItem15.Location = New System.Drawing.Point(246, 351)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(108, 24)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem16.CustomizationFormText = "กอง"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(10, 297)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(671, 30)
        Me.LayoutControlItem16.Text = "กองรับผิดชอบ"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.PictureEdit2
        Me.LayoutControlItem9.Location = New System.Drawing.Point(639, 10)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(42, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.TextEdit18
        Me.LayoutControlItem44.Location = New System.Drawing.Point(10, 78)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(323, 24)
        Me.LayoutControlItem44.Text = "เลขที่หนังสือบริษัท"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.DateEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(333, 102)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(348, 24)
        Me.LayoutControlItem2.Text = "วันที่ Invoice"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem45
        '
        Me.LayoutControlItem45.Control = Me.DateEdit5
        Me.LayoutControlItem45.Location = New System.Drawing.Point(333, 78)
        Me.LayoutControlItem45.Name = "LayoutControlItem45"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(348, 24)
        Me.LayoutControlItem45.Text = "วันที่หนังสือ"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.TextEdit19
        Me.LayoutControlItem46.Location = New System.Drawing.Point(10, 273)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(236, 24)
        Me.LayoutControlItem46.Text = "จำนวนรายการ"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(246, 273)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(435, 24)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(354, 351)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(327, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.DateEdit7
        Me.LayoutControlItem51.Location = New System.Drawing.Point(10, 375)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(236, 24)
        Me.LayoutControlItem51.Text = "วัน สมอ. อนุญาต"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.TextEdit22
        Me.LayoutControlItem52.CustomizationFormText = "เลขทะเบียนนิติบุคคล"
        Me.LayoutControlItem52.Location = New System.Drawing.Point(10, 399)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(671, 24)
        Me.LayoutControlItem52.Text = "ผู้ลงนามอนุญาต"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem55.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem55.Control = Me.DateEdit9
        Me.LayoutControlItem55.Location = New System.Drawing.Point(246, 375)
        Me.LayoutControlItem55.Name = "LayoutControlItem55"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(228, 24)
        Me.LayoutControlItem55.Text = "วันนัดหมาย"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(474, 375)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(207, 24)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.AllowHotTrack = False
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(10, 523)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem19"
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(671, 11)
        Me.EmptySpaceItem19.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(697, 562)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(691, 534)
        Me.XtraTabPage1.Text = "ข้อมูลทั่วไป"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(691, 534)
        Me.XtraTabPage2.Text = "ไฟล์แนบ"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.PictureEdit3)
        Me.LayoutControl3.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl3.Controls.Add(Me.GridControl2)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(691, 534)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit3.EditValue = resources.GetObject("PictureEdit3.EditValue")
        Me.PictureEdit3.Location = New System.Drawing.Point(64, 12)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit3.Size = New System.Drawing.Size(49, 34)
        Me.PictureEdit3.StyleController = Me.LayoutControl3
        Me.PictureEdit3.TabIndex = 118
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(48, 34)
        Me.PictureEdit1.StyleController = Me.LayoutControl3
        Me.PictureEdit1.TabIndex = 117
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl2.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GridControl2.Location = New System.Drawing.Point(12, 50)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemMemoEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(667, 472)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.GridView1.Appearance.FocusedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn27, Me.GridColumn34, Me.GridColumn26, Me.GridColumn33, Me.GridColumn28, Me.GridColumn32, Me.GridColumn25, Me.GridColumn36, Me.GridColumn24, Me.GridColumn23, Me.GridColumn35, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.FindClick
        Me.GridView1.OptionsFind.FindNullPrompt = "ใส่ข้อความที่ต้องการค้น..."
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn20.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn20.AppearanceCell.Options.UseFont = True
        Me.GridColumn20.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn20.AppearanceHeader.Options.UseFont = True
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "auto_no"
        Me.GridColumn20.FieldName = "file_autonumber"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Width = 157
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn27.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn27.AppearanceCell.Options.UseFont = True
        Me.GridColumn27.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn27.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn27.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn27.AppearanceHeader.Options.UseFont = True
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn27.Caption = "เลขนิติบุคคล"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn27.FieldName = "trader_id"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Width = 113
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn34.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn34.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn34.Caption = "ชื่อไฟล์"
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn34.FieldName = "file_name"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 0
        Me.GridColumn34.Width = 280
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn26.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn26.Caption = "-"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Width = 71
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn33.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn33.AppearanceCell.Options.UseFont = True
        Me.GridColumn33.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn33.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn33.AppearanceHeader.Options.UseFont = True
        Me.GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn33.Caption = "-"
        Me.GridColumn33.DisplayFormat.FormatString = "dd/MM/yy"
        Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Width = 93
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn28.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn28.AppearanceCell.Options.UseFont = True
        Me.GridColumn28.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn28.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn28.AppearanceHeader.Options.UseFont = True
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn28.Caption = "-"
        Me.GridColumn28.DisplayFormat.FormatString = "dd/MM/yy"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Width = 96
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn32.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn32.AppearanceCell.Options.UseFont = True
        Me.GridColumn32.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn32.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn32.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn32.AppearanceHeader.Options.UseFont = True
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn32.Caption = "-"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Width = 65
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn25.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn25.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn25.Caption = "-"
        Me.GridColumn25.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Width = 96
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn36.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn36.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn36.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn36.Caption = "-"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Width = 86
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn24.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn24.Caption = "-"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Width = 215
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn23.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GridColumn23.AppearanceCell.Options.UseFont = True
        Me.GridColumn23.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn23.AppearanceHeader.Options.UseFont = True
    End Sub

End Class
