' Stand-in for the Access OLE DB provider (System.Data.OleDb), which Mono can't run: compiled
' into the program only off Windows, it hands the program's SQL to SQLite through Mono.Data.Sqlite.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim source As String = CStr(builder("Data Source"))
            Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
            source = source.Replace("|DataDirectory|", CStr(folder) & "\").Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & source & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        ''' <summary>
        ''' CommandType is kept, but ToSqlite never reads it, so the text always runs as plain SQL;
        ''' System.Data.OleDb would call a stored procedure for StoredProcedure.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Sqlite)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    ' The values are bound by position to the ? marks of the command; their names are not used.
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        ''' <summary>
        ''' This returns nothing, whereas System.Data.OleDb's AddWithValue returns the
        ''' OleDbParameter it added.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
    End Class

End Namespace
