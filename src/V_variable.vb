Friend Module V_variable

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

    ''' <summary>The Runrecno (or order number) of the row that an add/edit form opens.</summary>
    Public P_Number As Long
    ''' <summary>The trader id that XtraShowStore opens.</summary>
    Public P_Char As String = ""
    ''' <summary>Set by a form when it has saved, so that its caller reloads.</summary>
    Public Saveform As Boolean

End Module
