<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrivotG_1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrivotG_1))
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.add = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 552)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(710, 31)
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.add, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 18
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.True
        Me.RibbonControl.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.True
        Me.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.False
        Me.RibbonControl.Size = New System.Drawing.Size(710, 149)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'add
        '
        Me.add.Caption = "เพิ่มรายการ"
        Me.add.Id = 1
        Me.add.ImageOptions.LargeImage = CType(resources.GetObject("add.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.add.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemAppearance.Disabled.Options.UseFont = True
        Me.add.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemAppearance.Hovered.Options.UseFont = True
        Me.add.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemAppearance.Normal.Options.UseFont = True
        Me.add.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemAppearance.Pressed.Options.UseFont = True
        Me.add.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.add.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.add.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.add.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.add.Name = "add"
        Me.add.RibbonStyle = CType(DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large, DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "แก้ไขรายการ"
        Me.BarButtonItem3.Id = 10
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem3.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem3.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem3.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "ลบรายการ"
        Me.BarButtonItem4.Id = 11
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem4.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "พิมพ์รายการ"
        Me.BarButtonItem5.Id = 12
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem5.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "ClearOption"
        Me.BarButtonItem6.Id = 13
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem6.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Refresh Data"
        Me.BarButtonItem7.Id = 14
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem7.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "RefreshData"
        Me.BarButtonItem8.Id = 15
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem8.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "จัดรอบภาพยนตร์"
        Me.BarButtonItem9.Id = 16
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem9.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "สรุปรายงาน"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.add)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "ADD"
        Me.RibbonPageGroup1.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "EDIT"
        Me.RibbonPageGroup2.Visible = False
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "DELETE"
        Me.RibbonPageGroup3.Visible = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "PRINT"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "ClearOption"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Refresh Data"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "เพิ่มรายการ"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarButtonItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "ClearOption"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.ActiveFilterString = ""
        Me.PivotGridControl1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.CustomTotalCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.Empty.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValue.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterSeparator.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FilterSeparator.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.GrandTotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseForeColor = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Lines.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.Lines.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.BackColor = System.Drawing.Color.Lime
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.Cell.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.CustomTotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.FieldHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.FieldValue.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.FilterSeparator.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.FilterSeparator.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.GrandTotalCell.BackColor = System.Drawing.Color.White
        Me.PivotGridControl1.AppearancePrint.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.AppearancePrint.GrandTotalCell.Options.UseBackColor = True
        Me.PivotGridControl1.AppearancePrint.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.Lines.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.Lines.Options.UseFont = True
        Me.PivotGridControl1.AppearancePrint.TotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PivotGridControl1.AppearancePrint.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField5, Me.PivotGridField3, Me.PivotGridField20, Me.PivotGridField21, Me.PivotGridField1, Me.PivotGridField4, Me.PivotGridField6, Me.PivotGridField7, Me.PivotGridField2, Me.PivotGridField8, Me.PivotGridField9, Me.PivotGridField10})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 149)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControl1.Size = New System.Drawing.Size(710, 403)
        Me.PivotGridControl1.TabIndex = 0
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField5.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField5.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.Header.Options.UseFont = True
        Me.PivotGridField5.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.Value.Options.UseFont = True
        Me.PivotGridField5.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField5.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField5.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField5.AreaIndex = 5
        Me.PivotGridField5.Caption = "ปีที่ได้มา"
        Me.PivotGridField5.FieldName = "Stock_pee"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField5.Width = 89
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField3.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.Header.Options.UseFont = True
        Me.PivotGridField3.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.Value.Options.UseFont = True
        Me.PivotGridField3.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField3.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField3.AreaIndex = 2
        Me.PivotGridField3.Caption = "สถานะ"
        Me.PivotGridField3.FieldName = "Stock_Status"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField3.Width = 140
        '
        'PivotGridField20
        '
        Me.PivotGridField20.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField20.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField20.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField20.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.Header.Options.UseFont = True
        Me.PivotGridField20.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.Value.Options.UseFont = True
        Me.PivotGridField20.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField20.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField20.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField20.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField20.AreaIndex = 0
        Me.PivotGridField20.Caption = "ครุภัณฑ์"
        Me.PivotGridField20.FieldName = "Stock_Kind"
        Me.PivotGridField20.Name = "PivotGridField20"
        Me.PivotGridField20.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField20.Width = 120
        '
        'PivotGridField21
        '
        Me.PivotGridField21.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField21.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField21.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField21.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.Header.Options.UseFont = True
        Me.PivotGridField21.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.Value.Options.UseFont = True
        Me.PivotGridField21.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField21.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField21.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField21.AreaIndex = 1
        Me.PivotGridField21.Caption = "ข้อมูลจาก"
        Me.PivotGridField21.FieldName = "DataFrom"
        Me.PivotGridField21.Name = "PivotGridField21"
        Me.PivotGridField21.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField21.Width = 120
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField1.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField1.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.Header.Options.UseFont = True
        Me.PivotGridField1.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.Value.Options.UseFont = True
        Me.PivotGridField1.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField1.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField1.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "จำนวน (หน่วย)"
        Me.PivotGridField1.CellFormat.FormatString = "#,###"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField1.FieldName = "Vtotal"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField1.Width = 120
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Caption = "ประเภท (Computer)"
        Me.PivotGridField4.FieldName = "Computer_kind"
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.Width = 160
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 3
        Me.PivotGridField6.Caption = "กอง"
        Me.PivotGridField6.FieldName = "Direct_name"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 4
        Me.PivotGridField7.Caption = "กลุ่ม"
        Me.PivotGridField7.FieldName = "SubDirect_Name"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField2.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.Header.Options.UseFont = True
        Me.PivotGridField2.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.Value.Options.UseFont = True
        Me.PivotGridField2.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PivotGridField2.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField2.AreaIndex = 6
        Me.PivotGridField2.Caption = "รหัสระบบ"
        Me.PivotGridField2.FieldName = "Stock_Id"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.Options.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.PivotGridField2.UnboundFieldName = "Stock_Id"
        Me.PivotGridField2.Width = 77
        '
        'PivotGridField8
        '
        Me.PivotGridField8.AreaIndex = 0
        Me.PivotGridField8.Caption = "การแสดงข้อมูล"
        Me.PivotGridField8.FieldName = "IsNotHide"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.AreaIndex = 7
        Me.PivotGridField9.Caption = "รหัสครุภัณฑ์"
        Me.PivotGridField9.FieldName = "Stock_Regis"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(451, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(256, 23)
        Me.LabelControl2.TabIndex = 17
        Me.LabelControl2.Text = "ความก้าวหน้า"
        Me.LabelControl2.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(451, 117)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(256, 23)
        Me.ProgressBar1.TabIndex = 16
        Me.ProgressBar1.Visible = False
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 8
        Me.PivotGridField10.Caption = "ผู้ใช้"
        Me.PivotGridField10.FieldName = "Stock_operator_name"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'PrivotG_1
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 583)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PivotGridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "PrivotG_1"
        Me.RibbonControl.SetPopupContextMenu(Me, Me.ApplicationMenu1)
        Me.Ribbon = Me.RibbonControl
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "สรุปรายงาน (Pivot Report)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField20 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField

End Class
