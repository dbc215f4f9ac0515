' Stand-in for the DevExpress XtraBars library: the ribbon is a tool strip with a button for each
' item of its visible page groups; a click raises the item's ItemClick.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class

    Public Class BarItem
        Inherits Component
        Public Event ItemClick As EventHandler(Of ItemClickEventArgs)
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Enabled As Boolean = True
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearances
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearances
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Class RibbonForm
        Inherits XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean
    End Class

    Public Class ItemLinkCollection
        Inherits List(Of BarItem)
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemLinks As New ItemLinkCollection
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonControl
        Inherits ToolStrip
        Implements ISupportInitialize
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.Top
            ImageScalingSize = New Size(32, 32)
        End Sub
        Public Shadows ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public Property ExpandCollapseItem As New BarButtonItem
        Public Property ApplicationButtonDropDownControl As Object
        Public Property MaxItemId As Integer
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property StatusBar As RibbonStatusBar
        ''' <summary>
        ''' Empty body: no menu is attached, unlike DevExpress, which shows it on right-click.
        ''' </summary>
        Public Sub SetPopupContextMenu(control As Control, menu As Object)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>Builds a button for each item of each visible group.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' All visible groups of all pages go onto one flat strip, built only here, so later
            ' changes do not show; DevExpress shows each page as a tab and updates live.
            MyBase.Items.Clear()
            For Each page In Pages
                For Each group In page.Groups.Where(Function(g) g.Visible)
                    For Each item In group.ItemLinks
                        Dim it = item
                        ' Enabled is not copied to the button, so a disabled item still raises
                        ' ItemClick when clicked; a disabled DevExpress item does not.
                        Dim b As New ToolStripButton(it.Caption, it.ImageOptions.LargeImage, Sub(s, e) it.PerformClick()) With {
                            .Name = it.Name, .TextImageRelation = TextImageRelation.ImageAboveText}
                        MyBase.Items.Add(b)
                    Next
                Next
            Next
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public Property Ribbon As RibbonControl
    End Class

    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Property Name As String
        Public Property Ribbon As RibbonControl
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows one wait form at a time, without blocking the caller.</summary>
    Public Class SplashScreenManager
        Private Shared current As Form
        Public Shared Sub ShowForm(formType As Type)
            ' The form shows on the caller's thread, painted once by DoEvents; DevExpress runs it
            ' on a separate thread.
            CloseForm()
            current = CType(Activator.CreateInstance(formType), Form)
            current.Show()
            Application.DoEvents()
        End Sub
        Public Shared Sub CloseForm()
            If current IsNot Nothing Then current.Close() : current = Nothing
        End Sub
    End Class
End Namespace
