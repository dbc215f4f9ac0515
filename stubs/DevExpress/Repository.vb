' Stand-in for DevExpress.XtraEditors.Repository: the Properties objects of the editors. Settings
' that plain Windows Forms controls have (MaxLength, PasswordChar, list items, data source) are
' passed on to the editor that owns them.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
        Public Property AllowNullInput As DefaultBoolean
        Public Property BorderStyle As Controls.BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Friend Owner As TextBox
        ''' <summary>
        ''' Mask settings are stored only and never restrict input, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Property NullText As String
        Public Property MaxLength As Integer
            Get
                Return If(Owner Is Nothing, 0, Owner.MaxLength)
            End Get
            Set(value As Integer)
                ' A value of 0 or less becomes the TextBox limit 32767, which the getter then
                ' reports, whereas DevExpress takes 0 as no limit; with no owner, the value is
                ' dropped and the getter gives 0.
                If Owner IsNot Nothing Then Owner.MaxLength = If(value <= 0, 32767, value)
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return Owner.PasswordChar
            End Get
            Set(value As Char)
                Owner.PasswordChar = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTextEdit
        Public Property NullDate As Object
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private ReadOnly owner As CheckBox
        Friend Sub New(owner As CheckBox)
            Me.owner = owner
        End Sub
        Public Property Caption As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem
        Private ReadOnly owner As ComboBox
        Friend Sub New(owner As ComboBox)
            Me.owner = owner
        End Sub
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return owner.Items
            End Get
        End Property
        Public Property TextEditStyle As Controls.TextEditStyles
        Public Property PopupFormSize As Size
    End Class

    Public Class CheckedItemCollection
        Inherits List(Of Object)
        ''' <summary>
        ''' isChecked is ignored, so only the value is kept, whereas DevExpress keeps each item's
        ''' check state.
        ''' </summary>
        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            Add(value)
        End Sub
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItem
        Public ReadOnly Property Items As New CheckedItemCollection
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItem
        Private ReadOnly owner As LookUpEditBase
        Private _dataSource As Object
        Friend Sub New(owner As LookUpEditBase)
            Me.owner = owner
        End Sub
        Private _displayMember As String = "", _valueMember As String = ""
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                owner.Bind()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                owner.Bind()
            End Set
        End Property
        ''' <summary>Setting the data source fills the owner's list.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                owner.Bind()
            End Set
        End Property
        Public Property NullText As String
        Public Property NullValuePrompt As String
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowNullValuePromptWhenFocused As Boolean
        Public Property PopupFormSize As Size
        Public Property PopupSizeable As Boolean
        Public Property PopupView As DevExpress.XtraGrid.Views.Grid.GridView
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem
        Public ReadOnly Property Columns As New List(Of Controls.LookUpColumnInfo)
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private ReadOnly owner As PictureBox
        Friend Sub New(owner As PictureBox)
            Me.owner = owner
        End Sub
        Public Property ShowCameraMenuItem As Controls.CameraMenuItemVisibility
        Public Property ZoomAccelerationFactor As Double
        Public Property SizeMode As Controls.PictureSizeMode
            Get
                ' Clip is stored as PictureBoxSizeMode.Normal, which this getter reports back as
                ' Zoom.
                Return If(owner.SizeMode = PictureBoxSizeMode.StretchImage, Controls.PictureSizeMode.Stretch, Controls.PictureSizeMode.Zoom)
            End Get
            Set(value As Controls.PictureSizeMode)
                owner.SizeMode = If(value = Controls.PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, If(value = Controls.PictureSizeMode.Clip, PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom))
            End Set
        End Property
    End Class

    Public Class RadioItemCollection
        Inherits List(Of Controls.RadioGroupItem)
        Private ReadOnly owner As RadioGroup
        Friend Sub New(owner As RadioGroup)
            Me.owner = owner
        End Sub
        ''' <summary>
        ''' Only this overload rebuilds the owner's buttons, so items added through the inherited
        ''' Add show only after the next AddRange, unlike DevExpress, which updates the editor on
        ''' any change.
        ''' </summary>
        Public Overloads Sub AddRange(items As Controls.RadioGroupItem())
            MyBase.AddRange(items)
            owner.Rebuild()
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Friend Sub New(owner As RadioGroup)
            Items = New RadioItemCollection(owner)
        End Sub
        Public ReadOnly Property Items As RadioItemCollection
    End Class
End Namespace
