Imports System.Data.SqlClient
''' <summary>
''' The dashboard: how many Stock items there are of each kind and in each status.
''' </summary>
Public Class Xtradashborad
    Dim M As New _MySql

    Private Sub Xtradashborad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.DataSource = Counts("Stock_Kind")
        GridControl2.DataSource = Counts("Stock_Status")
    End Sub

    ''' <summary>One row per value of the column, with the number of Stock rows that hold it.</summary>
    Function Counts(ByVal column As String) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(M._MySqlConnectiongString)
            Dim da As New SqlDataAdapter("Select " & column & ",Count(*) As Total From Stock Group By " & column & " Order By " & column, cn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub Xtradashborad_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
