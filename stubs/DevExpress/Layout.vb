' Stand-in for the DevExpress XtraLayout library: LayoutControl places each item's control (and
' its caption) at the position and size that the designer gave the item.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Structure Padding
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Left, Right, Top, Bottom As Integer
    End Structure
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum
    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum
    Public Enum MoveFocusDirection
        AcrossThenDown
        DownThenAcross
    End Enum

    Public Class OptionsFocus
        Public Property EnableAutoTabOrder As Boolean = True
        Public Property MoveFocusDirection As MoveFocusDirection
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Friend Owner As LayoutControl
        Private _visibility As Utils.LayoutVisibility
        Private _enabled As Boolean = True
        Public Property Name As String
        Public Property Text As String = ""
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property Padding As New Utils.Padding(2, 2, 2, 2)
        Public Property AllowHotTrack As Boolean
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property ControlAlignment As ContentAlignment
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject

        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As Utils.LayoutVisibility)
                _visibility = value
                Owner?.PerformLayout()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Owner?.PerformLayout()
            End Set
        End Property

        Friend ReadOnly Property Shown As Boolean
            Get
                ' Only Never hides an item here, so OnlyInCustomization items count as shown,
                ' whereas DevExpress hides them at runtime.
                Return _visibility <> Utils.LayoutVisibility.Never
            End Get
        End Property

        Friend Overridable Sub Arrange(owner As LayoutControl, origin As Point, shown As Boolean)
            Me.Owner = owner
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private caption As Label
        Public Property Control As Control

        Friend Overrides Sub Arrange(owner As LayoutControl, origin As Point, shown As Boolean)
            MyBase.Arrange(owner, origin, shown)
            shown = shown AndAlso Me.Shown
            ' Bounds come straight from the stored Location and Size, so items never stretch or
            ' shrink when the control is resized, and MinSize, MaxSize and SizeConstraintsType
            ' have no effect; DevExpress instead spreads items to fill the control within those
            ' constraints.
            Dim r As New Rectangle(origin.X + Location.X + Padding.Left, origin.Y + Location.Y + Padding.Top,
                                   Size.Width - Padding.Left - Padding.Right, Size.Height - Padding.Top - Padding.Bottom)
            Dim hasCaption = TextVisible AndAlso Text <> ""
            If hasCaption Then
                If caption Is Nothing Then
                    ' captions are in the layout's own font (DevExpress' Tahoma 8.25, the font TextSize was measured in), not the parent's
                    caption = New Label With {.AutoSize = False, .AutoEllipsis = True, .Font = New Font("Tahoma", 8.25F)}
                    owner.Controls.Add(caption)
                End If
                caption.Text = Text
                AppearanceItemCaption.ApplyTo(caption)
                caption.TextAlign = AppearanceItemCaption.ToContentAlignment()
                Dim w = If(TextSize.Width > 0, TextSize.Width, TextRenderer.MeasureText(Text, caption.Font).Width)
                Dim h = Math.Max(TextSize.Height, caption.Font.Height)
                If TextLocation = Locations.Top Then
                    caption.Bounds = New Rectangle(r.X, r.Y, r.Width, h)
                    r = New Rectangle(r.X, r.Y + h + 2, r.Width, Math.Max(r.Height - h - 2, 10))
                Else
                    caption.Bounds = New Rectangle(r.X, r.Y, w, Math.Min(r.Height, Math.Max(h, 20)))
                    r = New Rectangle(r.X + w + TextToControlDistance, r.Y, Math.Max(r.Width - w - TextToControlDistance, 10), r.Height)
                End If
                caption.Visible = shown
            ElseIf caption IsNot Nothing Then
                caption.Visible = False
            End If
            If Control IsNot Nothing Then
                Control.Bounds = r
                Control.Visible = shown
                If Not Enabled Then Control.Enabled = False
            End If
        End Sub
    End Class

    Public Class LayoutItemCollection
        Inherits List(Of BaseLayoutItem)
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New LayoutItemCollection
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean

        ''' <summary>
        ''' Children are offset by the group's Location only, and no border, caption or indent is
        ''' drawn whatever GroupBordersVisible says; in DevExpress a bordered group frames its items
        ''' under its caption.
        ''' </summary>
        Friend Overrides Sub Arrange(owner As LayoutControl, origin As Point, shown As Boolean)
            MyBase.Arrange(owner, origin, shown)
            Dim inner As New Point(origin.X + Location.X, origin.Y + Location.Y)
            For Each item In Items
                item.Arrange(owner, inner, shown AndAlso Me.Shown)
            Next
        End Sub
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Private _root As LayoutControlGroup
        Public ReadOnly Property OptionsFocus As New OptionsFocus
        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                PerformLayout()
            End Set
        End Property
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            _root?.Arrange(Me, Point.Empty, True)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
