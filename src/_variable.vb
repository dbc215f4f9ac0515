Friend Class _variable

    ''' <summary>
    ''' Starts as "EDIT"; the setter accepts any string without checking it.
    ''' </summary>
    Private _add_edit_show As String = "EDIT"

    Property add_edit_show() As String
        Get
            Return _add_edit_show
        End Get
        Set(ByVal value As String)
            _add_edit_show = value
        End Set
    End Property


End Class
