' Stand-in for the DevExpress WinForms libraries (DevExpress.Utils, LookAndFeel, Skins, Data):
' the members the program calls, on plain Windows Forms.
Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum ToolTipIconType
        None
        Information
    End Enum
    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Font and colours of a part of a control; ApplyTo puts the ones set on a control.</summary>
    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property HAlignment As HorzAlignment
            Get
                Return TextOptions.HAlignment
            End Get
            Set(value As HorzAlignment)
                TextOptions.HAlignment = value
            End Set
        End Property

        ''' <summary>
        ''' Copies only the font, two colours and the horizontal alignment, leaving BackColor2,
        ''' BorderColor, Options and the other text options as they were, whereas the DevExpress
        ''' Assign copies every appearance setting.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            Font = source.Font : ForeColor = source.ForeColor : BackColor = source.BackColor
            TextOptions.HAlignment = source.TextOptions.HAlignment
        End Sub

        Public Sub ApplyTo(c As Control)
            If Font IsNot Nothing Then c.Font = Font
            If Not ForeColor.IsEmpty Then c.ForeColor = ForeColor
            If Not BackColor.IsEmpty AndAlso BackColor.A = 255 Then c.BackColor = BackColor
        End Sub

        Public Function ToContentAlignment() As ContentAlignment
            Select Case TextOptions.HAlignment
                Case HorzAlignment.Center : Return ContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return ContentAlignment.MiddleRight
                Case Else : Return ContentAlignment.MiddleLeft
            End Select
        End Function
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType

        ''' <summary>
        ''' FormatType is never read: any non-empty FormatString is applied to an IFormattable
        ''' value, with a "{0:...}" wrapper cut to its inner format, while DevExpress applies the
        ''' format only when FormatType is not None.
        ''' </summary>
        Public Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Dim f As String = FormatString
                If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then f = f.Substring(3, f.Length - 4)
                Return DirectCast(value, IFormattable).ToString(f, Nothing)
            End If
            Return value.ToString()
        End Function
    End Class

    ''' <summary>A small non-modal window that says the program is busy.</summary>
    Public Class WaitDialogForm
        Inherits Form
        Private ReadOnly label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Public Sub New(caption As String, title As String)
            Text = title
            label.Text = If(caption = "", "Loading...", caption)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(260, 90)
            ShowInTaskbar = False
            Controls.Add(label)
            Show()
            ' Painted at once; the other waiting messages (clicks, timers) wait until the busy caller is done.
            Refresh()
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Private _skinName As String = "DevExpress Style"
        ''' <summary>Takes only a name that SkinManager lists; other names leave the skin as it is.</summary>
        Public Property SkinName As String
            Get
                Return _skinName
            End Get
            Set(value As String)
                If DevExpress.Skins.SkinManager.Default.Skins.Any(Function(s) s.SkinName = value) Then _skinName = value
            End Set
        End Property
    End Class

    Public Class DefaultLookAndFeel
        Inherits System.ComponentModel.Component
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Class SkinContainer
        Public Sub New(name As String)
            SkinName = name
        End Sub
        Public ReadOnly Property SkinName As String
    End Class

    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        ''' <summary>
        ''' A fixed list of four names, to which BonusSkins.Register adds six, whereas DevExpress
        ''' lists every skin its loaded skin assemblies hold.
        ''' </summary>
        Public ReadOnly Property Skins As New List(Of SkinContainer) From {
            New SkinContainer("DevExpress Style"), New SkinContainer("Office 2013"), New SkinContainer("Black"), New SkinContainer("Blue")}
        Public Shared Property FormSkinsEnabled As Boolean
        ''' <summary>
        ''' Only sets the flag, so forms keep their standard window frame, whereas DevExpress then
        ''' paints skinned borders and title bars.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
            FormSkinsEnabled = True
        End Sub
        Friend Sub Register(ParamArray names As String())
            For Each n In names
                If Not Skins.Any(Function(s) s.SkinName = n) Then Skins.Add(New SkinContainer(n))
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
        ''' <summary>Adds the bonus skin names to SkinManager's list.</summary>
        Public Shared Sub Register()
            DevExpress.Skins.SkinManager.Default.Register("Caramel", "Coffee", "Lilian", "Money Twins", "Summer 2008", "Valentine")
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
End Namespace
