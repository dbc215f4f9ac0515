' Stand-in for the WMI scripting moniker "winmgmts:" (SWbemServices with InstancesOf and
' ExecQuery, as src/GetSystemInfo.vb calls them late bound). Mono's GetObject cannot bind a
' moniker (Marshal.BindToMoniker is not implemented, so it raises error 429), so this module, in
' the global namespace, is what an unqualified GetObject in the program names: VB looks in the
' containing namespaces, the global one included, before the imported Microsoft.VisualBasic.
' Any other GetObject goes on to Microsoft.VisualBasic.Interaction.GetObject unchanged.
Imports System.Runtime.InteropServices
Imports WmiStandIn

Public Module WmiMoniker
    Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
        If String.IsNullOrEmpty([Class]) AndAlso PathName IsNot Nothing AndAlso
           PathName.TrimStart().StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return New SWbemServices()
        End If
        Return Interaction.GetObject(PathName, [Class])
    End Function
End Module

Namespace WmiStandIn
    ''' <summary>Serves root\cimv2 whatever namespace the moniker names.</summary>
    Public Class SWbemServices
        Public Function InstancesOf(strClass As String) As Object()
            Return Query(strClass)
        End Function

        ''' <summary>Takes the class after FROM; a WHERE part, if any, is not applied.</summary>
        Public Function ExecQuery(strQuery As String) As Object()
            Return Query(LinuxFacts.ClassOfQuery(strQuery))
        End Function

        Private Shared Function Query(className As String) As Object()
            Dim found = LinuxFacts.Instances(className)
            ' WBEM_E_INVALID_CLASS, as WMI answers for a class it does not have.
            If found Is Nothing Then Throw New COMException("Invalid class " & className, &H80041010)
            Return found
        End Function
    End Class
End Namespace
