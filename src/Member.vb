' Declares the controls and per-instance state of a DevExpress form. One part is a layout-managed
' set of text, date, memo, radio, combo, search-lookup and picture editors placed on tab pages.
' The other is a group of standard WinForms controls for a card reader: a reader combo, two
' buttons, a status label, text boxes and a picture box. Option Explicit On forces every variable
' here to be declared before use. The class also keeps private fields for reader state and a block
' of integer constants numbered 0 to 22.
Option Explicit On
Imports System.Management
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Member
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents lets methods
    ''' attach to its events with Handles clauses. Assigning a different control to one of these
    ''' fields moves those handlers to the new control, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The DXErrorProvider is a component, not a control. It marks editors with error icons and
    ''' takes no space in the layout.
    ''' </summary>
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' LayoutControl1 places editors through LayoutControlItem wrappers grouped under
    ''' LayoutControlGroup objects. EmptySpaceItem entries only fill gaps between items and hold no
    ''' editor.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The tab control holds two pages, so controls on the page that is not selected stay created
    ''' but are not visible.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents readCard_Click As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' PhotoDisplay is a CheckBox, so it holds an on/off value rather than an image. SPhoto is the
    ''' PictureBox that shows pictures.
    ''' </summary>
    Friend WithEvents PhotoDisplay As System.Windows.Forms.CheckBox
    Friend WithEvents SPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents SXDate As System.Windows.Forms.TextBox
    Friend WithEvents SIDate As System.Windows.Forms.TextBox
    Friend WithEvents SGender As System.Windows.Forms.TextBox
    Friend WithEvents SBDATE As System.Windows.Forms.TextBox
    Friend WithEvents SIPlace As System.Windows.Forms.TextBox
    Friend WithEvents SAddress As System.Windows.Forms.TextBox
    Friend WithEvents SEName As System.Windows.Forms.TextBox
    Friend WithEvents STName As System.Windows.Forms.TextBox
    Friend WithEvents SNID As System.Windows.Forms.TextBox
    Friend WithEvents getReadCard As System.Windows.Forms.Button
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' A plain WinForms ComboBox, unlike the DevExpress ComboBoxEdit2, so its list and selection
    ''' use the standard Items and SelectedIndex members.
    ''' </summary>
    Friend WithEvents mCbxReaderList As System.Windows.Forms.ComboBox
    Friend WithEvents DLXInfo As System.Windows.Forms.Label
    Friend WithEvents DLLINfo As System.Windows.Forms.TextBox
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SINum As System.Windows.Forms.TextBox
    Friend WithEvents DateEdit4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DateEdit5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' Each SearchLookUpEdit shows its drop-down through a GridView, and the GridColumn objects
    ''' decide which fields that grid displays.
    ''' </summary>
    Friend WithEvents SearchLookUpEdit2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is Private to Member and exists once per form instance. Nothing here sets
    ''' an initial value, so V and the strings start as Nothing, and the numeric fields start at
    ''' zero.
    ''' </summary>
    Dim V As Vfunction
    'Declare Variable
    Dim Oid_card As String
    Dim RetValue As Short
    ''' <summary>
    ''' Declared without bounds, ReaderList stays Nothing until it is assigned or given a size with
    ''' ReDim. Reading its Length or an element before that throws NullReferenceException.
    ''' </summary>
    Dim ReaderList() As String
    ''' <summary>
    ''' As a Short, ReaderNum holds -32768 to 32767. Assigning a larger count raises
    ''' OverflowException.
    ''' </summary>
    Dim ReaderNum As Short
    Dim CardObj As Integer
    Dim ReaderNameString As String
    Dim CardNIDNum As String
    Dim AllCardData As String
    Dim PhotoData As String
    ''' <summary>
    ''' ReadingFg starts False for every new form instance.
    ''' </summary>
    Dim ReadingFg As Boolean

    ''' <summary>
    ''' The values run from 0 to 22 without gaps, so they fit zero-based positions in a 23-element
    ''' sequence. For example, Issue_Num = 22 needs at least 23 slots. With Option Strict not set
    ''' and no As clause, each constant takes the type Integer from its literal. Each value is
    ''' written out explicitly, so inserting a constant means renumbering the ones after it.
    ''' </summary>
    Const NID_CODE = 0
    Const Title_T = 1
    Const Name_T = 2
    Const MidName_T = 3
    Const Surname_T = 4
    Const Title_E = 5
    Const Name_E = 6
    Const MidName_E = 7
    Const Surname_E = 8
    ''' <summary>
    ''' The eight constants from Home_No (9) through Province (16) are consecutive, so a For loop
    ''' from Home_No to Province visits them in declared order.
    ''' </summary>
    Const Home_No = 9
    Const Moo = 10
    Const Trok = 11
    Const Soi = 12
    Const Road = 13
    Const Tumbon = 14
    Const Amphoe = 15
    Const Province = 16
    Const Gender = 17
    ''' <summary>
    ''' Birth_Date (18), Issue_Date (20) and Expiry_Date (21) are not contiguous, because
    ''' Issue_Place takes 19. A loop over these three needs them listed rather than a plain range.
    ''' </summary>
    Const Birth_Date = 18
    Const Issue_Place = 19
    Const Issue_Date = 20
    Const Expiry_Date = 21
    Const Issue_Num = 22
End Class
