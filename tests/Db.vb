' The forms' default instances are shared, so the test classes don't run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Db
    ''' <summary>
    ''' Makes mt.dat in a new folder from src/mt.sql and the test's own SQL, and points the program at it
    ''' (|DataDirectory| for the adapters, the current folder for Fechas_Calificacion).
    ''' </summary>
    Function Make(ByVal rows As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "mt.dat")
        Dim schema As String = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mt.sql"))
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(schema & rows, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Directory.SetCurrentDirectory(folder)
        Return file
    End Function

    ''' <summary>Reads one value from the test's mt.dat.</summary>
    Function Value(ByVal file As String, ByVal sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
