' Stand-in for the DevExpress XtraEditors library: each editor on a plain Windows Forms control,
' with the members the program calls.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Class LookAndFeelSettings
        Public Property SkinName As String
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' SkinName is only stored and never read here, so no skin is painted, whereas a DevExpress
        ''' form draws the named skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings
        Protected Overrides Sub OnLoad(e As EventArgs)
            Appearance.ApplyTo(Me)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>True while a dialog handles WM_CLOSE: Windows closes a dialog without validating its
        ''' fields, where Mono's Form runs ValidateChildren and stays open if one cancels.</summary>
        Private closingDialog As Boolean
        Protected Overrides Sub WndProc(ByRef m As Message)
            closingDialog = m.Msg = &H10 AndAlso Modal ' WM_CLOSE
            Try
                MyBase.WndProc(m)
            Finally
                closingDialog = False
            End Try
        End Sub
        Public Overrides Function ValidateChildren() As Boolean
            Return closingDialog OrElse MyBase.ValidateChildren()
        End Function
    End Class

    Public Class XtraInputBox
        ''' <summary>Asks for one line of text; returns defaultResponse's type of answer, "" when cancelled.</summary>
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As Object
            Using f As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .Size = New Size(360, 150), .MinimizeBox = False, .MaximizeBox = False}
                Dim l As New Label With {.Text = prompt, .Bounds = New Rectangle(10, 10, 330, 20)}
                Dim t As New TextBox With {.Text = defaultResponse, .Bounds = New Rectangle(10, 35, 330, 24), .Name = "Answer"}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Bounds = New Rectangle(180, 70, 75, 26)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(265, 70, 75, 26)}
                f.Controls.AddRange({l, t, ok, cancel})
                f.AcceptButton = ok : f.CancelButton = cancel
                Return If(f.ShowDialog() = DialogResult.OK, t.Text, "")
            End Using
        End Function
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum
    Public Enum ImageLocation
        [Default]
        MiddleLeft
        MiddleCenter
    End Enum
    Public Enum FindMode
        [Default]
        Always
        FindClick
    End Enum

    Public Class XtraMessageBox
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    Public Class ImageOptions
        Private ReadOnly owner As ButtonBase
        Public Sub New(owner As ButtonBase)
            Me.owner = owner
        End Sub
        ''' <summary>
        ''' Location is only stored: the Image setter below always puts the image left of the text,
        ''' where DevExpress places it by this value.
        ''' </summary>
        Public Property Location As ImageLocation
        Public Property Image As Image
            Get
                Return owner.Image
            End Get
            Set(value As Image)
                owner.Image = value
                owner.ImageAlign = ContentAlignment.MiddleLeft
                owner.TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button
        Public Sub New()
            ImageOptions = New ImageOptions(Me)
        End Sub
        Public ReadOnly Property ImageOptions As ImageOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ToolTipIconType As ToolTipIconType
        Public Property StyleController As Object
        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property StyleController As Object
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.ToContentAlignment()
            If AutoSizeMode <> LabelAutoSizeMode.None Then AutoSize = True ' DevExpress sizes a label to its text
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' Shadows Panel.BorderStyle and is never applied, so the panel keeps the Panel default of
        ''' no border whatever is set; PanelControl draws the chosen border.
        ''' </summary>
        Public Shadows Property BorderStyle As Controls.BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The text editor: a TextBox whose EditValue is its text.</summary>
    Public Class TextEdit
        Inherits TextBox
        Private _properties As Repository.RepositoryItemTextEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateProperties()
            _properties.Owner = Me
        End Sub

        Protected Overridable Function CreateProperties() As Repository.RepositoryItemTextEdit
            Return New Repository.RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property
        ''' <summary>
        ''' Only stored here, so a style controller's shared appearance never reaches the editor as
        ''' it does in DevExpress.
        ''' </summary>
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean

        Public ReadOnly Property MaskBox As TextBox
            Get
                Return Me
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                ' Reads back the display text, so a number assigned to EditValue returns as its
                ' formatted string; a DevExpress TextEdit returns the object that was assigned.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", FormatValue(value))
            End Set
        End Property

        Protected Overridable Function FormatValue(value As Object) As String
            Return Properties.DisplayFormat.Format(value)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not Multiline Then
                Parent?.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            Properties.Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
            AcceptsReturn = True
        End Sub
    End Class

    ''' <summary>A date editor: the text shows the date in its display format; EditValue is the Date or Nothing.</summary>
    Public Class DateEdit
        Inherits TextEdit
        Protected Overrides Function CreateProperties() As Repository.RepositoryItemTextEdit
            Return New Repository.RepositoryItemDateEdit
        End Function
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, Repository.RepositoryItemDateEdit)
            End Get
        End Property
        Public Overrides Property EditValue As Object
            Get
                Dim d As Date
                ' The value is read back by parsing the shown text in the current culture: a time
                ' hidden by the short date format is lost, and a custom format the parser cannot
                ' read gives Nothing, where DevExpress returns the Date that was set.
                If Date.TryParse(Text, d) Then Return d
                Return Nothing
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d
                End If
                MyBase.EditValue = value
            End Set
        End Property
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date AndAlso Properties.DisplayFormat.FormatString = "" Then Return CDate(value).ToShortDateString()
            Return MyBase.FormatValue(value)
        End Function
    End Class

    Public Class TimeEdit
        Inherits TextEdit
        Public Overrides Property EditValue As Object
            Get
                Dim d As Date
                ' Parsing text such as "14:05" yields today's date at that time, so the date part
                ' of an assigned Date is lost; DevExpress returns the assigned value with its
                ' date.
                If Date.TryParse(Text, d) Then Return d
                Return Nothing
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then
                    Text = CDate(value).ToString(If(Properties.Mask.EditMask = "", "HH:mm", Properties.Mask.EditMask))
                Else
                    MyBase.EditValue = value
                End If
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            Properties = New Repository.RepositoryItemCheckEdit(Me)
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                ' CBool converts any value, so 1 checks, 0 clears and a string such as "Y" throws;
                ' DevExpress instead compares the value with ValueChecked and ValueUnchecked.
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
        ''' <summary>As DevExpress' AutoHeight: tall enough for its font (Mono draws no caption that does not fit).</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Height = Math.Max(Height, Font.Height + 2)
        End Sub
    End Class

    ''' <summary>A drop-down list editor: Properties.Items fill its list; the text can also be typed.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            Properties = New Repository.RepositoryItemComboBox(Me)
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemComboBox
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnCreateControl()
            Properties.Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>A list whose items carry check marks; Text holds the checked items joined by ", ".</summary>
    Public Class CheckedComboBoxEdit
        Inherits ComboBox
        Public Sub New()
            Properties = New Repository.RepositoryItemCheckedComboBoxEdit
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemCheckedComboBoxEdit
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean
        Private checkedText As String = ""
        ' The list is filled when the editor is entered: Mono builds the drop-down before OnDropDown runs.
        Protected Overrides Sub OnEnter(e As EventArgs)
            checkedText = Text
            Items.Clear()
            For Each i In Properties.Items
                Items.Add(i)
            Next
            Text = checkedText
            MyBase.OnEnter(e)
        End Sub
        ' A pick toggles its item in the checked text as it was before (Mono has already put the pick in Text).
        Protected Overrides Sub OnSelectionChangeCommitted(e As EventArgs)
            MyBase.OnSelectionChangeCommitted(e)
            Dim picked = CStr(SelectedItem)
            Dim parts = checkedText.Split({", "}, StringSplitOptions.RemoveEmptyEntries).ToList()
            If parts.Contains(picked) Then parts.Remove(picked) Else parts.Add(picked)
            checkedText = String.Join(", ", parts)
            BeginInvoke(Sub() Text = checkedText)
        End Sub
    End Class

    ''' <summary>A look-up editor over Properties.DataSource: shows DisplayMember, EditValue is ValueMember.</summary>
    Public Class LookUpEditBase
        Inherits ComboBox
        Public Event EditValueChanged As EventHandler
        Private pending As Object, binding As Boolean
        Public Sub New()
            Properties = New Repository.RepositoryItemGridLookUpEdit(Me)
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemGridLookUpEdit
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean

        Friend Sub Bind()
            ' The value asked for survives the rebinding (which selects rows of its own on the way).
            Dim asked = pending
            binding = True
            DisplayMember = Properties.DisplayMember
            ValueMember = Properties.ValueMember
            DataSource = Properties.DataSource
            binding = False
            pending = asked
            If pending IsNot Nothing Then EditValue = pending Else SelectedIndex = -1
        End Sub

        Public Property EditValue As Object
            Get
                If SelectedIndex < 0 Then Return pending
                Return SelectedValue
            End Get
            Set(value As Object)
                pending = If(IsDBNull(value), Nothing, value)
                If DataSource Is Nothing Then Return
                If pending Is Nothing Then
                    SelectedIndex = -1
                Else
                    For i = 0 To Items.Count - 1
                        If Object.Equals(Convert.ToString(GetItemValue(i)), Convert.ToString(pending)) Then
                            SelectedIndex = i
                            Return
                        End If
                    Next
                    SelectedIndex = -1
                End If
            End Set
        End Property

        Private Function GetItemValue(i As Integer) As Object
            Dim drv = TryCast(Items(i), DataRowView)
            If drv IsNot Nothing AndAlso ValueMember <> "" Then Return drv(ValueMember)
            Return Items(i)
        End Function

        Public Function GetSelectedDataRow() As Object
            Return SelectedItem
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If SelectedIndex >= 0 AndAlso Not binding Then pending = SelectedValue
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class GridLookUpEdit
        Inherits LookUpEditBase
    End Class

    ''' <summary>
    ''' The same plain drop-down list as the other look-ups, with no search box; the DevExpress
    ''' editor filters its rows as the user types.
    ''' </summary>
    Public Class SearchLookUpEdit
        Inherits LookUpEditBase
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase
    End Class

    ''' <summary>A picture box; EditValue takes an Image or its bytes. Its menu loads or deletes the picture, as the user's way to give one.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            Properties = New Repository.RepositoryItemPictureEdit(Me)
            SizeMode = PictureBoxSizeMode.Zoom
            ' Only Load and Delete are offered; the DevExpress picture menu also has cut, copy,
            ' paste and save.
            ContextMenuStrip = New ContextMenuStrip
            ContextMenuStrip.Items.Add("Load...", Nothing, Sub() LoadImage())
            ContextMenuStrip.Items.Add("Delete", Nothing, Sub() Image = Nothing)
        End Sub
        Private Sub LoadImage()
            Using d As New OpenFileDialog With {.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif"}
                If d.ShowDialog() = DialogResult.OK Then EditValue = IO.File.ReadAllBytes(d.FileName)
            End Using
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemPictureEdit
        Public Property StyleController As Object
        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property
    End Class

    ''' <summary>A set of radio buttons made from Properties.Items; EditValue is the chosen item's value.</summary>
    Public Class RadioGroup
        Inherits FlowLayoutPanel
        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            Properties = New Repository.RepositoryItemRadioGroup(Me)
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemRadioGroup
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean

        Friend Sub Rebuild()
            Controls.Clear()
            For Each item In Properties.Items
                Dim rb As New RadioButton With {.Text = item.Description, .AutoSize = True}
                AddHandler rb.CheckedChanged, Sub(s, e)
                                                  ' Only a button becoming checked raises the events,
                                                  ' so setting EditValue to a value with no item
                                                  ' clears every button silently, where DevExpress
                                                  ' raises EditValueChanged for the change to no
                                                  ' value.
                                                  If DirectCast(s, RadioButton).Checked Then
                                                      RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                                                      RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                                                  End If
                                              End Sub
                Controls.Add(rb)
            Next
        End Sub

        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Controls.Count - 1
                    If DirectCast(Controls(i), RadioButton).Checked Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                For i = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = value)
                Next
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Dim i = SelectedIndex
                Return If(i < 0, Nothing, Properties.Items(i).Value)
            End Get
            Set(value As Object)
                SelectedIndex = Properties.Items.FindIndex(Function(it) Object.Equals(it.Value, value))
            End Set
        End Property
    End Class

    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property StyleController As Object
        Public Shadows ReadOnly Property Items As New CheckedItems(Me)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub

        Public Class CheckedItems
            Private ReadOnly owner As CheckedListBoxControl
            Friend Sub New(owner As CheckedListBoxControl)
                Me.owner = owner
            End Sub
            Default Public ReadOnly Property Item(i As Integer) As Controls.CheckedListBoxItem
                Get
                    ' Each read builds a fresh item bound to the index, so its CheckState reads
                    ' and writes the list directly, whereas DevExpress returns the stored item
                    ' object.
                    Return New Controls.CheckedListBoxItem(owner, i)
                End Get
            End Property
            Public Sub AddRange(items As Controls.CheckedListBoxItem())
                For Each it In items
                    ' Only the description, or the value when there is none, is kept in the list,
                    ' so an item read back through Items has that text as both Value and
                    ' Description; DevExpress keeps the Value it was given.
                    DirectCast(owner, CheckedListBox).Items.Add(If(it.Description, it.Value), it.CheckState = CheckState.Checked)
                Next
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    ''' <summary>An ErrorProvider that remembers which controls carry an error.</summary>
    Public Class DXErrorProvider
        Inherits ErrorProvider
        Private ReadOnly marked As New HashSet(Of Control)
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Shadows Sub SetError(c As Control, text As String)
            MyBase.SetError(c, text)
            If String.IsNullOrEmpty(text) Then marked.Remove(c) Else marked.Add(c)
        End Sub
        Public Sub ClearErrors()
            For Each c In marked.ToList()
                MyBase.SetError(c, "")
            Next
            marked.Clear()
        End Sub
        Public ReadOnly Property HasErrors As Boolean
            Get
                Return marked.Count > 0
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        Simple
        Numeric
        RegEx
        DateTime
    End Enum
    Public Class MaskProperties
        Public Property BeepOnError As Boolean
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property EditMask As String = ""
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Combo
        Ellipsis
        Glyph
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum
    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Office2003
    End Enum
    Public Enum FilterButtonShowMode
        [Default]
        SmartTag
        Button
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class CheckedListBoxItem
        Private ReadOnly owner As CheckedListBoxControl
        Private ReadOnly index As Integer = -1
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String, state As CheckState)
            Me.Value = value
            Me.Description = description
            _state = state
        End Sub
        Friend Sub New(owner As CheckedListBoxControl, index As Integer)
            Me.owner = owner
            Me.index = index
            Value = DirectCast(owner, CheckedListBox).Items(index)
            Description = CStr(Value)
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Private _state As CheckState
        Public Property CheckState As CheckState
            Get
                Return If(owner Is Nothing, _state, owner.GetItemCheckState(index))
            End Get
            Set(value As CheckState)
                If owner Is Nothing Then _state = value Else owner.SetItemCheckState(index, value)
            End Set
        End Property
    End Class
End Namespace
