' Stand-in for System.Management (WMI through .NET), whose Mono build throws
' NotImplementedException: the members src/GetSystemInfo.vb calls, over the Win32_* classes in
' Win32Classes.vb. The program references this assembly instead of System.Management.
Imports System.Collections
Imports WmiStandIn

Namespace System.Management

    Public Class ManagementException
        Inherits SystemException
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class SelectQuery
        Public Sub New(className As String)
            ' Unlike System.Management, whose SelectQuery(String) also accepts a whole WQL query,
            ' this stub keeps the string only as a class name. A query string passed here
            ' therefore matches no class, and Get throws ManagementException.
            Me.ClassName = className
        End Sub
        Public ReadOnly Property ClassName As String
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly _className As String

        ''' <summary>Only root\cimv2 is served; the query's WHERE part, if any, is not applied.</summary>
        Public Sub New(scope As String, queryString As String)
            _className = LinuxFacts.ClassOfQuery(queryString)
        End Sub

        Public Sub New(query As SelectQuery)
            _className = query.ClassName
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found = LinuxFacts.Instances(_className)
            If found Is Nothing Then Throw New ManagementException("Invalid class " & _className)
            Return New ManagementObjectCollection(found.Select(Function(o) New ManagementObject(o)).ToList())
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)
        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            _items = items
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly _props As List(Of PropertyData)

        ''' <summary>The public properties of one Win32_* instance, in declaration order.</summary>
        Friend Sub New(instance As Object)
            _props = instance.GetType().GetProperties().Select(Function(p) New PropertyData(p.Name, p.GetValue(instance, Nothing))).ToList()
            Properties = New PropertyDataCollection(_props)
        End Sub

        Public ReadOnly Property Properties As PropertyDataCollection

        Public Function GetPropertyValue(propertyName As String) As Object
            Dim p = _props.FirstOrDefault(Function(x) String.Equals(x.Name, propertyName, StringComparison.OrdinalIgnoreCase))
            If p Is Nothing Then Throw New ManagementException("Not found: " & propertyName)
            Return p.Value
        End Function
    End Class

    Public Class PropertyData
        Friend Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
    End Class

    Public Class PropertyDataCollection
        Implements IEnumerable
        Private ReadOnly _props As List(Of PropertyData)

        Friend Sub New(props As List(Of PropertyData))
            _props = props
        End Sub

        Public Function GetEnumerator() As PropertyDataEnumerator
            Return New PropertyDataEnumerator(_props)
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Class PropertyDataEnumerator
            Implements IEnumerator
            Private ReadOnly _props As List(Of PropertyData)
            Private _index As Integer = -1

            Friend Sub New(props As List(Of PropertyData))
                _props = props
            End Sub

            Public ReadOnly Property Current As PropertyData
                Get
                    Return _props(_index)
                End Get
            End Property

            Private ReadOnly Property Current1 As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                _index += 1
                Return _index < _props.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                _index = -1
            End Sub
        End Class
    End Class

End Namespace
