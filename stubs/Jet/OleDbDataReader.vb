' Stand-in for System.Data.OleDb's OleDbDataReader (Jet provider) over SQLite, written from the program's use: values come back in the .NET type of the Jet column type.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _cmd As SqliteCommand
        Private ReadOnly _r As SqliteDataReader
        Private ReadOnly _types() As Type
        Private ReadOnly _rows As List(Of Object())
        Private _pos As Integer = -1

        Friend Sub New(cmd As SqliteCommand)
            _cmd = cmd
            Try
                _r = cmd.ExecuteReader()
            Catch
                cmd.Dispose()
                Throw
            End Try
            _types = Enumerable.Range(0, _r.FieldCount).Select(Function(i) JetType(_r.GetDataTypeName(i))).ToArray()
            ' Expressions have no declared type: the rows are read first and the type is the one that fits all their values.
            If Not _types.Contains(Nothing) Then Return
            _rows = New List(Of Object())
            While _r.Read()
                _rows.Add(Enumerable.Range(0, _types.Length).Select(AddressOf Current).ToArray())
            End While
            For i = 0 To _types.Length - 1
                If _types(i) IsNot Nothing Then Continue For
                Dim col = i
                Dim vals = _rows.Select(Function(r) r(col)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
                If vals.Count = 0 Then
                    _types(i) = GetType(Object)
                ElseIf vals.All(Function(v) TypeOf v Is Long) Then
                    _types(i) = If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), GetType(Integer), GetType(Long))
                ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                    _types(i) = GetType(Double)
                ElseIf vals.All(Function(v) TypeOf v Is String AndAlso JetSql.IsStoredDate(CStr(v))) Then
                    _types(i) = GetType(Date)
                Else
                    _types(i) = If(vals.Any(Function(v) TypeOf v Is String), GetType(String), vals(0).GetType())
                End If
            Next
        End Sub

        ' Jet type names as the schema scripts and the upgrade chain declare them.
        Private Shared Function JetType(decl As String) As Type
            Select Case If(decl, "").Split("("c, " "c)(0).ToUpperInvariant()
                Case "TEXT", "VARCHAR", "CHAR", "MEMO", "LONGTEXT", "NVARCHAR", "NCHAR" : Return GetType(String)
                Case "LONG", "INTEGER", "INT", "COUNTER", "AUTOINCREMENT" : Return GetType(Integer)
                Case "SHORT", "SMALLINT" : Return GetType(Short)
                Case "BYTE", "TINYINT" : Return GetType(Byte)
                Case "SINGLE", "REAL" : Return GetType(Single)
                Case "DOUBLE", "FLOAT" : Return GetType(Double)
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC" : Return GetType(Decimal)
                Case "DATETIME", "DATE", "SMALLDATETIME" : Return GetType(Date)
                Case "BIT", "YESNO", "LOGICAL", "BOOLEAN" : Return GetType(Boolean)
            End Select
            Return Nothing
        End Function

        Friend Shared Function IsNumber(decl As String) As Boolean
            Return {GetType(Integer), GetType(Short), GetType(Byte), GetType(Single), GetType(Double), GetType(Decimal)}.Contains(JetType(decl))
        End Function

        Private Function Raw(i As Integer) As Object
            Return If(_rows Is Nothing, Current(i), _rows(_pos)(i))
        End Function

        Private Function Current(i As Integer) As Object
            Try
                Return _r.GetValue(i)
            Catch ex As FormatException
                ' A date column holding something else (Jet would not have stored it) is read as stored.
                Try
                    Return _r.GetString(i)
                Catch ex2 As InvalidCastException
                    Return _r.GetDouble(i)
                End Try
            End Try
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim v = Raw(ordinal), t = _types(ordinal)
            If TypeOf v Is DBNull OrElse v.GetType() Is t Then Return v
            If t Is GetType(Date) Then Return JetSql.ToDate(v)
            If t Is GetType(String) AndAlso TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
            If t Is GetType(Boolean) AndAlso TypeOf v Is String Then Return Not {"", "0", "false"}.Contains(CStr(v).ToLowerInvariant())
            Try
                Return Convert.ChangeType(v, t, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return DBNull.Value
            End Try
        End Function

        Public Overrides Function Read() As Boolean
            If _rows Is Nothing Then Return _r.Read()
            _pos = Math.Min(_pos + 1, _rows.Count)
            Return _pos < _rows.Count
        End Function

        Public Overrides Sub Close()
            If _r.IsClosed Then Return
            _r.Close()
            _cmd.Dispose()
        End Sub

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        ''' <summary>
        ''' Only a case-insensitive match is tried, so the first column whose name differs only in
        ''' case wins; the framework's OleDbDataReader first looks for an exact case-sensitive match
        ''' and falls back to a case-insensitive search only when that fails.
        ''' </summary>
        Public Overrides Function GetOrdinal(name As String) As Integer
            For i = 0 To _r.FieldCount - 1
                If String.Equals(_r.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return DirectCast(GetValue(ordinal), String)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return DirectCast(GetValue(ordinal), Date)
        End Function

        ''' <summary>
        ''' These typed getters convert whatever GetValue returns through the Convert class, so a
        ''' Double or String column read with GetInt32 is converted, whereas the framework's
        ''' OleDbDataReader throws InvalidCastException when the column is not of the requested
        ''' type.
        ''' </summary>
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return GetString(ordinal)(0)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return DirectCast(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf Raw(ordinal) Is DBNull
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _r.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _r.GetName(ordinal)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _r.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return If(_rows Is Nothing, _r.HasRows, _rows.Count > 0)
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _r.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _r.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Always False, so only the first result set is ever exposed, while the framework class
        ''' advances to the next result set when the command returned more than one.
        ''' </summary>
        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _r.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

    End Class

End Namespace
