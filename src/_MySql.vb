' Builds a MySQL connection string once per instance from the application settings for server,
' user, password and database, and exposes it through a property. No connection is opened here.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

Public Class _MySql

    Private _MySqlServer As String = My.Settings.ServerAddress
    Private _MySqlUserId As String = My.Settings.DatabaseUser
    Private _MySqlpassword As String = My.Settings.DatabasePassword
    Private _MySqldatabase As String = My.Settings.DatabaseName
    ''' <summary>
    ''' Field initializers run in declaration order, so the four settings fields above are already
    ''' filled when this string is formatted.
    ''' </summary>
    Private V_MySqlConnectiongString As String = String.Format("Data Source={0}; Initial Catalog={1}; User ID={2}; Password={3};", _MySqlServer, _MySqldatabase, _MySqlUserId, _MySqlpassword)

    Property _MySqlConnectiongString() As String
        Get
            Return V_MySqlConnectiongString
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    
End Class
