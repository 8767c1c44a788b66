' Stand-in for System.Data.OleDb's OleDbCommand and OleDbDataAdapter (Jet provider) over SQLite, written from the program's use.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _params As New OleDbParameterCollection
        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As OleDbConnection
        ''' <summary>
        ''' Transaction is stored but never given to the SQLite command, so a command runs inside
        ''' its connection's pending transaction even when this is left unset, whereas the
        ''' framework's OleDbCommand throws InvalidOperationException when the connection has a
        ''' pending local transaction and the command has none.
        ''' </summary>
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Private Function Open(method As String) As SqliteConnection
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then Throw New InvalidOperationException(method & " requires an open and available Connection. The connection's current state is closed.")
            Return Connection.Inner
        End Function

        ' The SQLite command for this Jet statement, with the parameters bound by position.
        Private Function Build(method As String) As SqliteCommand
            Dim cn = Open(method)
            Dim c As New SqliteCommand(JetSql.Translate(CommandText, _params.Names, Function(k) _params(k).OleDbType = OleDbType.VarChar OrElse _params(k).OleDbType = OleDbType.Char OrElse _params(k).OleDbType = OleDbType.LongVarChar, AddressOf Connection.IsKnownName), cn)
            Dim alvos = JetSql.Targets(c.CommandText)
            For i = 0 To _params.Count - 1
                If Not Regex.IsMatch(c.CommandText, "@p" & i & "\b") Then Continue For
                Dim v = _params(i).Stored(), n As Double
                ' Jet converts a text written into a numeric field by the regional settings ("168,75" in pt-BR is 168.75).
                If TypeOf v Is String AndAlso alvos.ContainsKey(i) AndAlso OleDbDataReader.IsNumber(Connection.ColumnType(alvos(i)(0), alvos(i)(1))) AndAlso
                   Double.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, n) Then v = n
                c.Parameters.Add(New SqliteParameter("@p" & i) With {.Value = v})
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            If JetSql.IsDdl(CommandText) Then
                JetSql.RunDdl(Open("ExecuteNonQuery"), CommandText)
                Connection.SchemaChanged()
                Return 0
            End If
            Using c = Build("ExecuteNonQuery")
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                Return If(r.Read(), r.GetValue(0), Nothing)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Dim r As New OleDbDataReader(Build("ExecuteReader"))
            Connection.Readers.RemoveAll(Function(x) x.IsClosed)
            Connection.Readers.Add(r)
            Return r
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            ' The behavior argument is ignored, so flags such as CommandBehavior.CloseConnection
            ' or SingleRow have no effect here, unlike the framework class, which honours them.
            Return ExecuteReader()
        End Function

        ''' <summary>
        ''' Cancel does nothing in this stub, while the framework's OleDbCommand asks the provider
        ''' to stop the executing command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
