' Stand-in for System.Data.SqlClient.SqlDataAdapter: SQL Server LocalDB can't be had here. It runs
' the form's SQL on SQLite (Mono.Data.Sqlite), in a database made anew from the script named after
' the connection string's Initial Catalog (SAMPLE_DB.sql) beside the program.
Namespace Global.System.Data.SqlClient

    Friend Class SqlDataAdapter
        Private ReadOnly selectCommandText As String
        Private ReadOnly catalog As String

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.selectCommandText = selectCommandText
            catalog = New SqlConnectionStringBuilder(selectConnectionString).InitialCatalog
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Return Fill(dataSet, Common.DbDataAdapter.DefaultSourceTableName)
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Dim script As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, catalog & ".sql")
            If Not IO.File.Exists(script) Then
                Throw New InvalidOperationException("Cannot open database """ & catalog & """ requested by the login.")
            End If
            Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=:memory:")
                connection.Open()
                Using create As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(script), connection)
                    create.ExecuteNonQuery()
                End Using
                Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, connection)
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            End Using
        End Function
    End Class
End Namespace
