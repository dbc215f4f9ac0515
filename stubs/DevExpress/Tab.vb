' Stand-in for the DevExpress XtraTab library, on TabControl.
Imports System.ComponentModel

Namespace DevExpress.XtraTab
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private hiddenFrom As TabControl
        Private hiddenAt As Integer
        ''' <summary>A hidden page is taken out of its tab control and put back at its place when shown.</summary>
        Public Property PageVisible As Boolean
            Get
                Return hiddenFrom Is Nothing
            End Get
            Set(value As Boolean)
                ' Hiding takes the page out of TabPages and notes its index, so a hidden page is
                ' not counted there, unlike DevExpress, where a hidden page stays in TabPages with
                ' only its header hidden.
                If Not value AndAlso hiddenFrom Is Nothing AndAlso TypeOf Parent Is TabControl Then
                    hiddenFrom = CType(Parent, TabControl)
                    hiddenAt = hiddenFrom.TabPages.IndexOf(Me)
                    hiddenFrom.TabPages.Remove(Me)
                ElseIf value AndAlso hiddenFrom IsNot Nothing Then
                    hiddenFrom.TabPages.Insert(Math.Min(hiddenAt, hiddenFrom.TabPages.Count), Me)
                    hiddenFrom = Nothing
                End If
            End Set
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Event SelectedPageChanged As EventHandler(Of TabPageChangedEventArgs)
        Private previous As XtraTabPage
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(previous, SelectedTabPage))
            previous = SelectedTabPage
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
