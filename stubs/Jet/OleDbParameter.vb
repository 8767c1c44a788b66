' Stand-in for System.Data.OleDb's OleDbParameter, OleDbParameterCollection and OleDbType (Jet provider), written from the program's use.
Imports System.Data.Common
Imports System.Globalization

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        [Decimal] = 14
        TinyInt = 16
        [Char] = 129
        DBDate = 133
        DBTimeStamp = 135
        VarChar = 200
        LongVarChar = 201
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        ''' <summary>
        ''' OleDbType starts as VarChar and DbType as Object, and setting one never changes the
        ''' other; in System.Data.OleDb the parameter defaults to VarWChar and keeps DbType and
        ''' OleDbType in step.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarChar
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Value As Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property DbType As DbType = DbType.Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        ''' <summary>
        ''' Precision and scale are accepted but not stored, unlike the real OleDbParameter, which
        ''' sets its Precision and Scale from them.
        ''' </summary>
        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.New(name, dataType)
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = If(sourceColumn, "")
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Sub ResetDbType()
        End Sub

        ' The value as stored: dates as sortable text, True as -1, numbers and text as Jet converts them for the parameter's type.
        Friend Function Stored() As Object
            Dim v = Value
            If v Is Nothing Then Throw New InvalidOperationException("Parameter " & ParameterName & " has no default value.")
            If IsDBNull(v) Then Return DBNull.Value
            Select Case OleDbType
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp
                    Dim d = CDate(v)
                    Return If(OleDbType = OleDbType.DBDate, d.Date, d).ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.Boolean
                    Return If(CBool(v), -1L, 0L)
                Case OleDbType.Integer, OleDbType.TinyInt
                    Return CLng(v)
                Case OleDbType.Single
                    Return CDbl(CSng(v))
                Case OleDbType.Double, OleDbType.Decimal
                    Return CDbl(v)
            End Select
            If TypeOf v Is Date Then Return CDate(v).ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), -1L, 0L)
            Return CStr(v)
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        ''' <summary>
        ''' Nothing, or a parameter already held by a collection, is simply added here, where the
        ''' real collection throws ArgumentNullException or ArgumentException.
        ''' </summary>
        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, OleDbType.VarChar) With {.Value = value, .OleDbType = TypeFor(value)})
        End Function

        ''' <summary>
        ''' The type is guessed more coarsely than in System.Data.OleDb. Short, Long and Byte all
        ''' become Integer, Decimal becomes Double, Date becomes Date, and any other value becomes
        ''' VarChar, where the real inference gives SmallInt, BigInt, UnsignedTinyInt, Decimal,
        ''' DBTimeStamp and VarWChar.
        ''' </summary>
        Private Shared Function TypeFor(v As Object) As OleDbType
            If TypeOf v Is Date Then Return OleDbType.Date
            If TypeOf v Is Boolean Then Return OleDbType.Boolean
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Long OrElse TypeOf v Is Byte Then Return OleDbType.Integer
            If TypeOf v Is Single Then Return OleDbType.Single
            If TypeOf v Is Double OrElse TypeOf v Is Decimal Then Return OleDbType.Double
            Return OleDbType.VarChar
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As OleDbParameter
            Get
                Dim i = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
                Return _items(i)
            End Get
            Set(value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Friend ReadOnly Property Names As List(Of String)
            Get
                Return _items.Select(Function(p) p.ParameterName).ToList()
            End Get
        End Property

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        ''' <summary>
        ''' A parameter that is not in the collection is ignored here, while the real collection
        ''' throws ArgumentException.
        ''' </summary>
        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized As Boolean
            Get
                Return False
            End Get
        End Property

    End Class

End Namespace
