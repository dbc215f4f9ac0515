Imports MySql.Data.MySqlClient

''' <summary>The test database: reloaded from the shipped schema and seed, and read back directly.</summary>
Public Class Db
    Private Shared ReadOnly Settings As Global.talteNia.My.MySettings = Configured()
    Private Shared ReadOnly Server As String = "Server=" & Settings.ServerAddress & ";Port=3306;User ID=" & Settings.DatabaseUser & ";Password=" & Settings.DatabasePassword & ";CharSet=utf8mb4;"
    Private Shared ReadOnly Name As String = Settings.DatabaseName
    Private Shared ReadOnly SqlFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Database")

    ''' <summary>The program's settings as src/app.config gives them (under the test runner, Mono reads
    ''' only the settings' defaults), with the database switched to the tests' own (DIP_Servey_Tests),
    ''' so that the tests never touch what the program keeps in DIP_Servey.</summary>
    Private Shared Function Configured() As Global.talteNia.My.MySettings
        For Each s As Configuration.SettingElement In CType(Configuration.ConfigurationManager.GetSection("applicationSettings/talteNia.My.MySettings"), Configuration.ClientSettingsSection).Settings
            Global.talteNia.My.MySettings.Default(s.Name) = s.Value.ValueXml.InnerText
        Next
        Global.talteNia.My.MySettings.Default("DatabaseName") = Global.talteNia.My.MySettings.Default.DatabaseName & "_Tests"
        Return Global.talteNia.My.MySettings.Default
    End Function

    ''' <summary>Drops the settings' database and loads schema.sql and seed.sql again.</summary>
    Public Shared Sub Reset()
        Using cn As New MySqlConnection(Server)
            cn.Open()
            Dim cmd As New MySqlCommand("DROP DATABASE IF EXISTS " & Name & "; CREATE DATABASE " & Name & " CHARACTER SET utf8mb4; USE " & Name & ";", cn)
            cmd.ExecuteNonQuery()
            For Each f In {"schema.sql", "seed.sql"}
                Dim script As New MySqlScript(cn, File.ReadAllText(Path.Combine(SqlFolder, f)))
                script.Execute()
            Next
        End Using
    End Sub

    Public Shared Function Table(sql As String) As DataTable
        Dim dt As New DataTable
        Using cn As New MySqlConnection(Server & "Database=" & Name & ";")
            Call New MySqlDataAdapter(sql, cn).Fill(dt)
        End Using
        Return dt
    End Function

    Public Shared Function Scalar(sql As String) As Object
        Dim dt = Table(sql)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Public Shared Sub Exec(sql As String)
        Using cn As New MySqlConnection(Server & "Database=" & Name & ";")
            cn.Open()
            Call New MySqlCommand(sql, cn).ExecuteNonQuery()
        End Using
    End Sub
End Class

''' <summary>The folders of the servers that stubs/start.sh runs (files over FTP and HTTP, saved mails).</summary>
Public Class Server
    Public Shared ReadOnly Run As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".run"))
    Public Shared ReadOnly Files As String = Path.Combine(Run, "files")
    Public Shared ReadOnly Mail As String = Path.Combine(Run, "mail")
End Class
