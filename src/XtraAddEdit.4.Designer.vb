Partial Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraAddEdit))
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("namearea", "ชื่อพื้นที่"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("acode", "รหัสพื้นที่")})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(CType(0, Long))
        Me.TimeEdit1.Enabled = False
        Me.TimeEdit1.EnterMoveNextControl = True
        Me.TimeEdit1.Location = New System.Drawing.Point(210, 241)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.TimeEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TimeEdit1.Properties.Appearance.Options.UseFont = True
        Me.TimeEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TimeEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeEdit1.Properties.AutoHeight = False
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit1.Properties.Mask.EditMask = "t"
        Me.TimeEdit1.Size = New System.Drawing.Size(74, 20)
        Me.TimeEdit1.StyleController = Me.LayoutControl2
        Me.TimeEdit1.TabIndex = 130
        '
        'DateEdit3
        '
        Me.DateEdit3.EditValue = Nothing
        Me.DateEdit3.Enabled = False
        Me.DateEdit3.EnterMoveNextControl = True
        Me.DateEdit3.Location = New System.Drawing.Point(75, 241)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit3.Properties.AppearanceDropDown.Options.UseFont = True
        Me.DateEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEdit3.Properties.AutoHeight = False
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit3.Properties.CalendarTimeProperties.Mask.EditMask = "__/__/____"
        Me.DateEdit3.Properties.CalendarTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.DateEdit3.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit3.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit3.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.DateEdit3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DateEdit3.Properties.NullDate = ""
        Me.DateEdit3.Size = New System.Drawing.Size(133, 20)
        Me.DateEdit3.StyleController = Me.LayoutControl2
        Me.DateEdit3.TabIndex = 129
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = ""
        Me.TextEdit14.EnterMoveNextControl = True
        Me.TextEdit14.Location = New System.Drawing.Point(284, 454)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit14.Properties.AutoHeight = False
        Me.TextEdit14.Properties.Mask.BeepOnError = True
        Me.TextEdit14.Properties.MaxLength = 100
        Me.TextEdit14.Size = New System.Drawing.Size(138, 20)
        Me.TextEdit14.StyleController = Me.LayoutControl2
        Me.TextEdit14.TabIndex = 143
        '
        'MemoEdit4
        '
        Me.MemoEdit4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit4.EnterMoveNextControl = True
        Me.MemoEdit4.Location = New System.Drawing.Point(75, 476)
        Me.MemoEdit4.Name = "MemoEdit4"
        Me.MemoEdit4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MemoEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.MemoEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit4.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MemoEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MemoEdit4.Size = New System.Drawing.Size(347, 47)
        Me.MemoEdit4.StyleController = Me.LayoutControl2
        Me.MemoEdit4.TabIndex = 144
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = ""
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.EnterMoveNextControl = True
        Me.TextEdit13.Location = New System.Drawing.Point(75, 263)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit13.Properties.AutoHeight = False
        Me.TextEdit13.Properties.Mask.BeepOnError = True
        Me.TextEdit13.Properties.MaxLength = 100
        Me.TextEdit13.Size = New System.Drawing.Size(347, 20)
        Me.TextEdit13.StyleController = Me.LayoutControl2
        Me.TextEdit13.TabIndex = 131
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = ""
        Me.TextEdit12.EnterMoveNextControl = True
        Me.TextEdit12.Location = New System.Drawing.Point(75, 454)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit12.Properties.AutoHeight = False
        Me.TextEdit12.Properties.Mask.BeepOnError = True
        Me.TextEdit12.Properties.MaxLength = 100
        Me.TextEdit12.Size = New System.Drawing.Size(133, 20)
        Me.TextEdit12.StyleController = Me.LayoutControl2
        Me.TextEdit12.TabIndex = 142
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = ""
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(284, 432)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit11.Properties.AutoHeight = False
        Me.TextEdit11.Properties.Mask.BeepOnError = True
        Me.TextEdit11.Properties.MaxLength = 100
        Me.TextEdit11.Size = New System.Drawing.Size(138, 20)
        Me.TextEdit11.StyleController = Me.LayoutControl2
        Me.TextEdit11.TabIndex = 141
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = ""
        Me.TextEdit8.EnterMoveNextControl = True
        Me.TextEdit8.Location = New System.Drawing.Point(75, 432)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit8.Properties.AutoHeight = False
        Me.TextEdit8.Properties.Mask.BeepOnError = True
        Me.TextEdit8.Properties.MaxLength = 100
        Me.TextEdit8.Size = New System.Drawing.Size(133, 20)
        Me.TextEdit8.StyleController = Me.LayoutControl2
        Me.TextEdit8.TabIndex = 140
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(284, 410)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit6.Properties.AutoHeight = False
        Me.TextEdit6.Properties.Mask.BeepOnError = True
        Me.TextEdit6.Properties.MaxLength = 100
        Me.TextEdit6.Size = New System.Drawing.Size(138, 20)
        Me.TextEdit6.StyleController = Me.LayoutControl2
        Me.TextEdit6.TabIndex = 139
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = ""
        Me.TextEdit4.EnterMoveNextControl = True
        Me.TextEdit4.Location = New System.Drawing.Point(75, 410)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit4.Properties.AutoHeight = False
        Me.TextEdit4.Properties.Mask.BeepOnError = True
        Me.TextEdit4.Properties.MaxLength = 100
        Me.TextEdit4.Size = New System.Drawing.Size(133, 20)
        Me.TextEdit4.StyleController = Me.LayoutControl2
        Me.TextEdit4.TabIndex = 138
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(75, 388)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit1.Properties.AutoHeight = False
        Me.TextEdit1.Properties.Mask.BeepOnError = True
        Me.TextEdit1.Properties.MaxLength = 100
        Me.TextEdit1.Size = New System.Drawing.Size(347, 20)
        Me.TextEdit1.StyleController = Me.LayoutControl2
        Me.TextEdit1.TabIndex = 137
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(436, 378)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(253, 144)
        Me.SimpleButton3.StyleController = Me.LayoutControl2
        Me.SimpleButton3.TabIndex = 146
        Me.SimpleButton3.Text = "แบบที่ 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ไม่เข้าข่าย"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(436, 242)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(253, 132)
        Me.SimpleButton2.StyleController = Me.LayoutControl2
        Me.SimpleButton2.TabIndex = 145
        Me.SimpleButton2.Text = "แบบที่ 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "เข้าข่าย"
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = ""
        Me.TextEdit21.EnterMoveNextControl = True
        Me.TextEdit21.Location = New System.Drawing.Point(75, 320)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit21.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit21.Properties.AutoHeight = False
        Me.TextEdit21.Properties.Mask.BeepOnError = True
        Me.TextEdit21.Properties.MaxLength = 100
        Me.TextEdit21.Size = New System.Drawing.Size(347, 20)
        Me.TextEdit21.StyleController = Me.LayoutControl2
        Me.TextEdit21.TabIndex = 133
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "เพิ่มรายการ พิมพ์หนังสือ และลงการอนุญาต"
        Me.TextEdit23.Enabled = False
        Me.TextEdit23.EnterMoveNextControl = True
        Me.TextEdit23.Location = New System.Drawing.Point(1, 204)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit23.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit23.Properties.AutoHeight = False
        Me.TextEdit23.Properties.Mask.BeepOnError = True
        Me.TextEdit23.Properties.MaxLength = 100
        Me.TextEdit23.Size = New System.Drawing.Size(689, 35)
        Me.TextEdit23.StyleController = Me.LayoutControl2
        Me.TextEdit23.TabIndex = 136
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.LayoutControlItem18, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem23, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem29, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.EmptySpaceItem18, Me.LayoutControlItem33, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem22, Me.LayoutControlItem24, Me.LayoutControlItem30, Me.EmptySpaceItem6, Me.LayoutControlItem49, Me.LayoutControlItem50, Me.EmptySpaceItem9, Me.LayoutControlItem53, Me.LayoutControlItem54, Me.EmptySpaceItem15})
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(691, 534)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.SimpleButton2
        Me.LayoutControlItem19.Location = New System.Drawing.Point(434, 240)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(86, 47)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(257, 136)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.SimpleButton3
        Me.LayoutControlItem18.Location = New System.Drawing.Point(434, 376)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(95, 40)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(257, 148)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.TextEdit1
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 387)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(423, 22)
        Me.LayoutControlItem20.Text = "ชื่อจนท."
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.TextEdit4
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 409)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(209, 22)
        Me.LayoutControlItem21.Text = "กอง"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.TextEdit8
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 431)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem23.Size = New System.Drawing.Size(209, 22)
        Me.LayoutControlItem23.Text = "กลุ่ม"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.TextEdit12
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 453)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(209, 22)
        Me.LayoutControlItem25.Text = "มือถือ"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.TextEdit13
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 262)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(423, 22)
        Me.LayoutControlItem26.Text = "เลขอ้างอิงกอง"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.MemoEdit4
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 475)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem29.Size = New System.Drawing.Size(423, 49)
        Me.LayoutControlItem29.Text = "หมายเหตุ"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.DateEdit3
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(209, 22)
        Me.LayoutControlItem31.Text = "วันที่ทำหนังสือ"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.TimeEdit1
        Me.LayoutControlItem32.Location = New System.Drawing.Point(209, 240)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem32.Size = New System.Drawing.Size(76, 22)
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextVisible = False
        '
        'EmptySpaceItem18
        '
        Me.EmptySpaceItem18.AllowHotTrack = False
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(691, 10)
        Me.EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.GridControl1
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 10)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(691, 193)
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.DateEdit6
        Me.LayoutControlItem47.Location = New System.Drawing.Point(0, 341)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem47.Size = New System.Drawing.Size(209, 24)
        Me.LayoutControlItem47.Text = "วันที่อนุญาต"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.TextEdit20
        Me.LayoutControlItem48.Location = New System.Drawing.Point(0, 365)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem48.Size = New System.Drawing.Size(423, 22)
        Me.LayoutControlItem48.Text = "ผู้ลงนามหนังสือ"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem22.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem22.Control = Me.TextEdit6
        Me.LayoutControlItem22.Location = New System.Drawing.Point(209, 409)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem22.Size = New System.Drawing.Size(214, 22)
        Me.LayoutControlItem22.Text = "เลขกอง"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem24.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem24.Control = Me.TextEdit11
        Me.LayoutControlItem24.Location = New System.Drawing.Point(209, 431)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(214, 22)
        Me.LayoutControlItem24.Text = "เบอร์โทรกลุ่ม"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem30.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem30.Control = Me.TextEdit14
        Me.LayoutControlItem30.Location = New System.Drawing.Point(209, 453)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem30.Size = New System.Drawing.Size(214, 22)
        Me.LayoutControlItem30.Text = "Fax"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(285, 240)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(138, 22)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.MemoEdit6
        Me.LayoutControlItem49.Location = New System.Drawing.Point(0, 284)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem49.Size = New System.Drawing.Size(423, 35)
        Me.LayoutControlItem49.Text = "ชื่อบริษัท"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.TextEdit21
        Me.LayoutControlItem50.CustomizationFormText = "ผู้ลงนามหนังสือ"
        Me.LayoutControlItem50.Location = New System.Drawing.Point(0, 319)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem50.Size = New System.Drawing.Size(423, 22)
        Me.LayoutControlItem50.Text = "เรียน/คำนำหน้า"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(423, 240)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(11, 284)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.TextEdit23
        Me.LayoutControlItem53.CustomizationFormText = "ชื่อจนท."
        Me.LayoutControlItem53.Location = New System.Drawing.Point(0, 203)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem53.Size = New System.Drawing.Size(691, 37)
        Me.LayoutControlItem53.Text = "ชื่อจนท."
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextVisible = False
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem54.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem54.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem54.Control = Me.DateEdit8
        Me.LayoutControlItem54.Location = New System.Drawing.Point(209, 341)
        Me.LayoutControlItem54.Name = "LayoutControlItem54"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(214, 24)
        Me.LayoutControlItem54.Text = "นัดหมาย"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(0, 524)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(691, 10)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(691, 534)
        Me.XtraTabPage4.Text = "สถานะและการแจ้ง"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.TextEdit17)
        Me.LayoutControl4.Controls.Add(Me.CheckedListBoxControl1)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit2)
        Me.LayoutControl4.Controls.Add(Me.SimpleButton4)
        Me.LayoutControl4.Controls.Add(Me.MemoEdit5)
        Me.LayoutControl4.Controls.Add(Me.TextEdit16)
        Me.LayoutControl4.Controls.Add(Me.TextEdit15)
        Me.LayoutControl4.Controls.Add(Me.TimeEdit2)
        Me.LayoutControl4.Controls.Add(Me.DateEdit4)
        Me.LayoutControl4.Controls.Add(Me.GridControl3)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup4
        Me.LayoutControl4.Size = New System.Drawing.Size(691, 534)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = ""
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.EnterMoveNextControl = True
        Me.TextEdit17.Location = New System.Drawing.Point(438, 324)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit17.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit17.Properties.AutoHeight = False
        Me.TextEdit17.Properties.Mask.BeepOnError = True
        Me.TextEdit17.Properties.MaxLength = 100
        Me.TextEdit17.Size = New System.Drawing.Size(239, 22)
        Me.TextEdit17.StyleController = Me.LayoutControl4
        Me.TextEdit17.TabIndex = 141
        '
        'CheckedListBoxControl1
        '
        Me.CheckedListBoxControl1.Appearance.BackColor = System.Drawing.Color.Black
        Me.CheckedListBoxControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedListBoxControl1.Appearance.ForeColor = System.Drawing.Color.Lime
        Me.CheckedListBoxControl1.Appearance.Options.UseBackColor = True
        Me.CheckedListBoxControl1.Appearance.Options.UseFont = True
        Me.CheckedListBoxControl1.Appearance.Options.UseForeColor = True
        Me.CheckedListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckedListBoxControl1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "ข้อความบน web", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "ส่ง Mail", System.Windows.Forms.CheckState.Checked)})
        Me.CheckedListBoxControl1.Location = New System.Drawing.Point(438, 239)
        Me.CheckedListBoxControl1.Name = "CheckedListBoxControl1"
        Me.CheckedListBoxControl1.Size = New System.Drawing.Size(239, 65)
        Me.CheckedListBoxControl1.StyleController = Me.LayoutControl4
        Me.CheckedListBoxControl1.TabIndex = 140
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EnterMoveNextControl = True
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(73, 278)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboBoxEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ComboBoxEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AutoHeight = False
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"ยังไม่ปิด", "ปิดแล้ว"})
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(350, 22)
        Me.ComboBoxEdit2.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit2.TabIndex = 139
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(438, 350)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(239, 172)
        Me.SimpleButton4.StyleController = Me.LayoutControl4
        Me.SimpleButton4.TabIndex = 138
        '
        'MemoEdit5
        '
        Me.MemoEdit5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit5.EnterMoveNextControl = True
        Me.MemoEdit5.Location = New System.Drawing.Point(14, 344)
        Me.MemoEdit5.Name = "MemoEdit5"
        Me.MemoEdit5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MemoEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.MemoEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit5.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MemoEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MemoEdit5.Size = New System.Drawing.Size(409, 178)
        Me.MemoEdit5.StyleController = Me.LayoutControl4
        Me.MemoEdit5.TabIndex = 137
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = ""
        Me.TextEdit16.EnterMoveNextControl = True
        Me.TextEdit16.Location = New System.Drawing.Point(73, 304)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit16.Properties.AutoHeight = False
        Me.TextEdit16.Properties.Mask.BeepOnError = True
        Me.TextEdit16.Properties.MaxLength = 100
        Me.TextEdit16.Size = New System.Drawing.Size(350, 20)
        Me.TextEdit16.StyleController = Me.LayoutControl4
        Me.TextEdit16.TabIndex = 136
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = ""
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.EnterMoveNextControl = True
        Me.TextEdit15.Location = New System.Drawing.Point(73, 254)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit15.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit15.Properties.AutoHeight = False
        Me.TextEdit15.Properties.Mask.BeepOnError = True
        Me.TextEdit15.Properties.MaxLength = 100
        Me.TextEdit15.Size = New System.Drawing.Size(350, 20)
        Me.TextEdit15.StyleController = Me.LayoutControl4
        Me.TextEdit15.TabIndex = 135
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(CType(0, Long))
        Me.TimeEdit2.Enabled = False
        Me.TimeEdit2.EnterMoveNextControl = True
        Me.TimeEdit2.Location = New System.Drawing.Point(276, 223)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.TimeEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TimeEdit2.Properties.Appearance.Options.UseFont = True
        Me.TimeEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TimeEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeEdit2.Properties.AutoHeight = False
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit2.Properties.Mask.EditMask = "t"
        Me.TimeEdit2.Size = New System.Drawing.Size(147, 27)
        Me.TimeEdit2.StyleController = Me.LayoutControl4
        Me.TimeEdit2.TabIndex = 134
        '
        'DateEdit4
        '
        Me.DateEdit4.EditValue = Nothing
        Me.DateEdit4.Enabled = False
        Me.DateEdit4.EnterMoveNextControl = True
        Me.DateEdit4.Location = New System.Drawing.Point(73, 223)
        Me.DateEdit4.Name = "DateEdit4"
        Me.DateEdit4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit4.Properties.AppearanceDropDown.Options.UseFont = True
        Me.DateEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEdit4.Properties.AutoHeight = False
        Me.DateEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    End Sub

End Class
