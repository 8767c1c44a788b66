' Stand-in for System.Data.OleDb's OleDbConnection and OleDbTransaction (Jet provider) over SQLite, written from the program's use.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection
        Private _cs As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _cs = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                _cs = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim m = Regex.Match(_cs, "(?:^|;)\s*Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
                Return If(m.Success, m.Groups(1).Value.Trim(), "")
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Data Source=<path>.mdb opens that file as an SQLite database; the Jet password is not used.
        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim path = JetSql.ResolvePath(DataSource)
            If Not File.Exists(path) Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            JetSql.Register()
            Dim c As New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            c.Open()
            JetSql.Exec(c, "PRAGMA busy_timeout=10000")
            Inner = c
            _path = path
            _key = Nothing
        End Sub

        Private Shared ReadOnly KnownNames As New Dictionary(Of String, HashSet(Of String))
        Private _path, _key As String

        ' Names of the tables and their columns (cached per schema version), to tell Jet's bare parameter names from them.
        Friend Function IsKnownName(name As String) As Boolean
            If _key Is Nothing Then
                Using c As New SqliteCommand("PRAGMA schema_version", Inner)
                    _key = _path & "|" & c.ExecuteScalar().ToString()
                End Using
            End If
            If Not KnownNames.ContainsKey(_key) Then
                Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Using c As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table', 'view') UNION SELECT p.name FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table', 'view')", Inner)
                    Using r = c.ExecuteReader()
                        While r.Read() : names.Add(r.GetString(0)) : End While
                    End Using
                End Using
                KnownNames(_key) = names
            End If
            Return KnownNames(_key).Contains(name)
        End Function

        ' The declared type of a table's column ("" when there is none).
        Friend Function ColumnType(table As String, column As String) As String
            Using c As New SqliteCommand("SELECT type FROM pragma_table_info(@t) WHERE name = @c COLLATE NOCASE", Inner)
                c.Parameters.AddWithValue("@t", table.Trim("["c, "]"c))
                c.Parameters.AddWithValue("@c", column.Trim("["c, "]"c))
                Return Convert.ToString(c.ExecuteScalar())
            End Using
        End Function

        Friend Sub SchemaChanged()
            _key = Nothing
        End Sub

        ' Readers opened on this connection: Jet closes them with it, so a reader left open does not keep a lock.
        Friend ReadOnly Readers As New List(Of OleDbDataReader)

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            For Each r In Readers.ToArray()
                r.Close()
            Next
            Readers.Clear()
            Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return DirectCast(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If Inner Is Nothing Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            ' The isolationLevel argument is dropped and SQLite's default transaction is begun,
            ' whereas the framework's OleDbConnection passes the requested level to the provider.
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' There is no closed-state check here: with no open connection Inner is Nothing,
                ' while the framework's OleDbConnection throws InvalidOperationException when
                ' ServerVersion is read on a closed connection.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _cn As OleDbConnection
        Private ReadOnly _tr As SqliteTransaction

        Friend Sub New(cn As OleDbConnection, tr As SqliteTransaction)
            _cn = cn
            _tr = tr
        End Sub

        Public Overrides Sub Commit()
            Usable().Commit()
        End Sub

        Public Overrides Sub Rollback()
            Usable().Rollback()
        End Sub

        Private Function Usable() As SqliteTransaction
            If _tr.Connection Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            Return _tr
        End Function

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                ' Nothing once the transaction is committed or rolled back, as in the framework.
                Return If(_tr.Connection Is Nothing, Nothing, _cn)
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _tr.IsolationLevel
            End Get
        End Property

    End Class

End Namespace
