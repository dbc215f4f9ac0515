' Keeps one shared ODBC connection for the application and builds its connection string from
' either a database file name in the startup folder or server, database, user and password values
' taken from settings. Each builder stores its string in the shared Connection field and also
' returns it. The open methods assign that string and open the shared connection only when it is
' not already open, so CloseConnection must run before switching to another target.
Imports System.Data.Odbc
Imports talteNia.DLL_Miridor
Imports talteNia.DLL_Miridor.Servey

Module ModConnection
    Public Connection As String
    Dim v As New Vfunction
    Public OleCn As New OdbcConnection


    Function MS_Access_ConnectionString(ByVal NameMDB As Object) As String
        Dim appPath As String = Application.StartupPath 'เป็นการดึงเอา Path ของDirectory ที่ Application ทำงานอยู่
        Dim nameconnection As String = "\" & NameMDB

        Dim wPath As String = appPath & "\" & nameconnection

        ' The data source is the startup folder joined to a backslash and the name, so the name
        ' "a.mdb" gives the startup folder followed by "\a.mdb".
        Connection = "provider=microsoft.jet.oledb.4.0;data source=" & appPath & nameconnection
        Return Connection
    End Function
    '----------------------------------------------------------
    Public Ipaddress As String = My.Settings.ServerAddress
    ''' <summary>
    ''' These fields are filled from settings when the module first initialises.
    ''' MS_Sql_ConnectionString reads them on every call, so assigning new values before opening
    ''' changes the next string it builds.
    ''' </summary>
    Public Dataname As String = My.Settings.DatabaseName
    Public Vuid As String = My.Settings.DatabaseUser
    Public Vpwd As String = My.Settings.DatabasePassword

    'ต่อ sqlserver (through the ODBC driver of the settings)
    Function MS_Sql_ConnectionString() As String
        Connection = "Driver={" & My.Settings.OdbcDriver & "};" & _
                     "Server=" & Ipaddress & ";" & _
                     "Database=" & Dataname & ";" & _
                     "uid=" & Vuid & ";" & _
                     "pwd=" & Vpwd
        Return Connection
    End Function

    Public Sub OpenConnection(ByVal NameMDB As String)
        If OleCn.State <> ConnectionState.Open Then
            OleCn.ConnectionString = MS_Access_ConnectionString(NameMDB)
            OleCn.Open()

        End If


    End Sub
    Public Sub OpenConnection()
        If OleCn.State <> ConnectionState.Open Then
            OleCn.ConnectionString = MS_Sql_ConnectionString()
            OleCn.Open()

        End If


    End Sub

    ''' <summary>
    ''' Does the same as the one-argument OpenConnection overload: if the shared connection is
    ''' already open, the name passed in is ignored.
    ''' </summary>
    Public Sub OpenConnectionAccess(ByVal NameMDB As String)
        If OleCn.State <> ConnectionState.Open Then
            OleCn.ConnectionString = MS_Access_ConnectionString(NameMDB)
            OleCn.Open()

        End If


    End Sub


    Public Sub CloseConnection()
        If ConnectionState.Closed <> OleCn.State Then
            OleCn.Close()

        End If
    End Sub
End Module
