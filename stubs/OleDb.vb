' Stand-in for System.Data.OleDb (System.Data.dll): the connection, command, data reader, data
' adapter, transaction and parameters the program uses. The Access engine behind OleDb can't be
' had here and Mono's own OleDbConnection throws NotImplementedException; declared in the
' program's own source, these types take precedence over System.Data.dll's and hand each call on
' to SQLite through Mono.Data.Sqlite. The connection string's Data Source names the database
' file (|DataDirectory| is AppDomain's "DataDirectory" data where set, else the program's folder;
' backslashes work on Linux). A database file missing when opened is made from the SQL text of
' the same base name beside the program (Recipe.db from Recipe.sql), with a write-ahead journal.
Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection

        Private ReadOnly _connectionString As String
        Friend ReadOnly Inner As New Global.Mono.Data.Sqlite.SqliteConnection()

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Sub Open()
            Dim file As String = DataFile(_connectionString)
            If Not Global.System.IO.File.Exists(file) Then Create(file)
            ' Journal Mode=Default keeps the file's own (write-ahead) journal, so that a reader
            ' left open, as OleDb allowed, does not lock out writes on another connection.
            Inner.ConnectionString = "Data Source=" & file & ";Journal Mode=Default"
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        ''' <summary>The file named by the connection string's Data Source.</summary>
        Friend Shared Function DataFile(ByVal connectionString As String) As String
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim source As String = CStr(builder("Data Source"))
            Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If folder Is Nothing Then folder = ProgramFolder()
            source = Replace(source, "|DataDirectory|", CStr(folder), , , CompareMethod.Text)
            Return Global.System.IO.Path.GetFullPath(source.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar))
        End Function

        Private Shared Function ProgramFolder() As String
            Return Global.System.IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location)
        End Function

        ''' <summary>Makes the database file from the SQL text of the same base name.</summary>
        Private Shared Sub Create(ByVal file As String)
            Dim sql As String = Global.System.IO.File.ReadAllText(Global.System.IO.Path.Combine(ProgramFolder(), Global.System.IO.Path.GetFileNameWithoutExtension(file) & ".sql"))
            Global.System.IO.Directory.CreateDirectory(Global.System.IO.Path.GetDirectoryName(file))
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
                connection.Open()
                Using command As New Global.Mono.Data.Sqlite.SqliteCommand("PRAGMA journal_mode=WAL;" & vbLf & sql, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

    Public NotInheritable Class OleDbCommand

        Private ReadOnly _inner As Global.Mono.Data.Sqlite.SqliteCommand
        Private ReadOnly _parameters As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _inner = New Global.Mono.Data.Sqlite.SqliteCommand(cmdText, connection.Inner)
            _parameters = New OleDbParameterCollection(_inner)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return _inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return _inner.ExecuteScalar()
        End Function

        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(_inner.ExecuteReader(behavior))
        End Function

    End Class

    ''' <summary>Values bind to the command's ? marks in the order they are added.</summary>
    Public NotInheritable Class OleDbParameterCollection

        Private ReadOnly _command As Global.Mono.Data.Sqlite.SqliteCommand

        Friend Sub New(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand)
            _command = command
        End Sub

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter()
            parameter.Value = If(value, DBNull.Value)
            _command.Parameters.Add(parameter)
            Return New OleDbParameter(parameter)
        End Function

    End Class

    Public NotInheritable Class OleDbParameter

        Friend ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteParameter

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteParameter)
            Me.Inner = inner
        End Sub

    End Class

    Public NotInheritable Class OleDbDataReader

        Private ReadOnly _inner As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteDataReader)
            _inner = inner
        End Sub

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _inner(name)
            End Get
        End Property

        Public Sub Close()
            _inner.Close()
        End Sub

    End Class

    ''' <summary>Declared by the TableAdapter; no member of it is called.</summary>
    Public NotInheritable Class OleDbDataAdapter
    End Class

    ''' <summary>Declared by the TableAdapter; no member of it is called.</summary>
    Public NotInheritable Class OleDbTransaction
    End Class

End Namespace
