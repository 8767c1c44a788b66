' Stand-in for the Jet SQL engine behind System.Data.OleDb, written from the program's use: turns its Jet SQL into SQLite SQL.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private Shared ReadOnly TokenRx As New Regex("\s+|'(?:[^']|'')*'|#[^#]*#|\[[^\]]*\]|@[\p{L}\p{N}_]+|[\p{L}_][\p{L}\p{N}_]*|\d+(?:\.\d+)?(?:[eE][-+]?\d+)?|<>|<=|>=|!=|\|\||.", RegexOptions.Compiled)
        Private Shared _registered As Boolean
        Private Shared ReadOnly Keywords As New HashSet(Of String)(("select distinct distinctrow top percent from where and or not null is in like between as on inner left right outer " &
            "join full cross order by group having asc desc insert into values update set delete union all exists case when then else end true false limit escape mod").Split(" "c), StringComparer.OrdinalIgnoreCase)

        Private Shared Function Tokens(sql As String) As List(Of String)
            Return TokenRx.Matches(sql).Cast(Of Match)().Select(Function(m) m.Value).ToList()
        End Function

        Private Shared Function IsWord(t As String) As Boolean
            Return t.Length > 0 AndAlso (Char.IsLetter(t(0)) OrElse t(0) = "_"c)
        End Function

        Private Shared Function NextTok(tk As List(Of String), i As Integer) As Integer
            i += 1
            While i < tk.Count AndAlso tk(i).Trim() = "" : i += 1 : End While
            Return i
        End Function

        Private Shared Function PrevTok(tk As List(Of String), i As Integer) As Integer
            i -= 1
            While i >= 0 AndAlso tk(i).Trim() = "" : i -= 1 : End While
            Return i
        End Function

        Private Shared Function Tok(tk As List(Of String), i As Integer) As String
            Return If(i >= 0 AndAlso i < tk.Count, tk(i), "")
        End Function

        Private Shared Function Kw(tk As List(Of String), i As Integer, word As String) As Boolean
            Return String.Equals(Tok(tk, i), word, StringComparison.OrdinalIgnoreCase)
        End Function

        ' Jet statement -> SQLite statement with @pN markers; N is the position in the command's Parameters (Jet binds by position).
        Friend Shared Function Translate(sql As String, names As IList(Of String), Optional isText As Func(Of Integer, Boolean) = Nothing, Optional known As Func(Of String, Boolean) = Nothing) As String
            ' Jet's @@IDENTITY: the last counter value that this connection inserted.
            Dim tk = Tokens(Regex.Replace(sql, "@@identity\b", "last_insert_rowid()", RegexOptions.IgnoreCase))
            Dim n = tk.Count
            Dim after(n) As String, before(n) As String
            Dim markers As New List(Of Integer)
            ' Jet takes a name that is no column, table or alias for a parameter.
            Dim declared As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For i = 0 To n - 1
                Dim p = Tok(tk, PrevTok(tk, i))
                If Tok(tk, NextTok(tk, i)) = "." OrElse {"as", "from", "join", "into", "update"}.Contains(p.ToLowerInvariant()) OrElse (IsWord(p) AndAlso Not Keywords.Contains(p)) Then declared.Add(tk(i))
            Next
            For i = 0 To n - 1
                Dim t = tk(i)
                If t = "?" OrElse t.StartsWith("@") Then
                    markers.Add(i)
                ElseIf names.Count > 0 AndAlso IsWord(t) AndAlso Not declared.Contains(t) AndAlso Not Keywords.Contains(t) AndAlso Tok(tk, PrevTok(tk, i)) <> "." AndAlso
                        Tok(tk, NextTok(tk, i)) <> "(" AndAlso If(known Is Nothing, names.Contains(t, StringComparer.OrdinalIgnoreCase), Not known(t)) Then
                    markers.Add(i)
                End If
            Next
            ' A name repeated in the statement is one Jet parameter, unless the command added one value per occurrence.
            Dim distinct = markers.Select(Function(i) If(tk(i) = "?", "?" & i, tk(i).ToLowerInvariant())).Distinct().ToList()
            Dim perOccurrence = names.Count = markers.Count AndAlso distinct.Count < markers.Count
            For k = 0 To markers.Count - 1
                Dim i = markers(k)
                Dim pos = If(perOccurrence, k, distinct.IndexOf(If(tk(i) = "?", "?" & i, tk(i).ToLowerInvariant())))
                If pos >= names.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                tk(i) = "@p" & pos
                If isText IsNot Nothing AndAlso isText(pos) Then tk(i) = "@p" & pos & "'"
            Next
            Dim depth = 0
            Dim limits As New Dictionary(Of Integer, String)
            For i = 0 To n - 1
                Dim t = tk(i)
                If t = "(" Then
                    depth += 1
                ElseIf t = ")" Then
                    If limits.ContainsKey(depth) Then before(i) = " LIMIT " & limits(depth) : limits.Remove(depth)
                    depth -= 1
                ElseIf Kw(tk, i, "top") AndAlso (Kw(tk, PrevTok(tk, i), "select") OrElse Kw(tk, PrevTok(tk, i), "distinct")) Then
                    Dim j = NextTok(tk, i)
                    ' TOP n becomes LIMIT n here, so rows tied with the last one on the ORDER BY
                    ' keys are cut off, unlike Jet, whose TOP also returns those ties; a PERCENT
                    ' word after the number is left in the statement instead of being taken as a
                    ' share of the rows.
                    limits(depth) = tk(j)
                    tk(i) = "" : tk(j) = ""
                ElseIf (Kw(tk, i, "true") OrElse Kw(tk, i, "false")) AndAlso Tok(tk, PrevTok(tk, i)) <> "." Then
                    tk(i) = If(Kw(tk, i, "true"), "-1", "0")
                ElseIf t.Length > 2 AndAlso t.StartsWith("#") Then
                    tk(i) = "'" & Date.Parse(t.Trim("#"c), CultureInfo.InvariantCulture).ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
                ElseIf t = "+" AndAlso (Tok(tk, PrevTok(tk, i)).StartsWith("'") OrElse Tok(tk, NextTok(tk, i)).StartsWith("'")) Then
                    ' + turns into || only when a neighbouring token is a quoted literal, so two
                    ' text columns or text parameters joined with + are added as numbers by
                    ' SQLite, unlike Jet, where + concatenates text operands.
                    tk(i) = "||"
                ElseIf t = "=" OrElse t = "<>" OrElse t = "<" OrElse t = ">" OrElse t = "<=" OrElse t = ">=" OrElse t = "!=" Then
                    ' Jet compares text without regard to case (only text values get the collation, so that keys keep their indexes).
                    For Each j In {PrevTok(tk, i), NextTok(tk, i)}
                        If Tok(tk, j).StartsWith("'") OrElse Tok(tk, j).EndsWith("'") AndAlso Tok(tk, j).StartsWith("@") Then after(j) = " COLLATE JETTEXT"
                    Next
                ElseIf (Kw(tk, i, "order") OrElse Kw(tk, i, "group")) AndAlso Kw(tk, NextTok(tk, i), "by") Then
                    CollateList(tk, NextTok(tk, i) + 1, depth, after, before)
                End If
            Next
            Dim sb As New StringBuilder
            For i = 0 To n - 1
                If tk(i).StartsWith("@") Then tk(i) = tk(i).TrimEnd("'"c)
                sb.Append(before(i)).Append(tk(i)).Append(after(i))
            Next
            If limits.ContainsKey(0) Then sb.Append(" LIMIT ").Append(limits(0))
            Return sb.ToString()
        End Function

        ' The field that each @pN marker of an INSERT's VALUES list or an UPDATE's SET list writes into: N -> {table, column}.
        Friend Shared Function Targets(sql As String) As Dictionary(Of Integer, String())
            Dim r As New Dictionary(Of Integer, String())
            Dim tk = Tokens(sql).Where(Function(t) t.Trim() <> "").ToList()
            If Kw(tk, 0, "insert") AndAlso Kw(tk, 1, "into") AndAlso Tok(tk, 3) = "(" Then
                Dim cols As New List(Of String), i = 4
                While i < tk.Count AndAlso tk(i) <> ")"
                    If tk(i) <> "," Then cols.Add(tk(i))
                    i += 1
                End While
                If Not Kw(tk, i + 1, "values") OrElse Tok(tk, i + 2) <> "(" Then Return r
                Dim k = 0, d = 1
                For j = i + 3 To tk.Count - 1
                    If tk(j) = "(" Then d += 1
                    If tk(j) = ")" Then d -= 1
                    If d = 0 Then Exit For
                    If d = 1 AndAlso tk(j) = "," Then k += 1
                    If d = 1 AndAlso tk(j).StartsWith("@p") AndAlso {"(", ","}.Contains(tk(j - 1)) AndAlso {")", ","}.Contains(Tok(tk, j + 1)) AndAlso k < cols.Count Then r(CInt(tk(j).Substring(2))) = {tk(2), cols(k)}
                Next
            ElseIf Kw(tk, 0, "update") AndAlso Kw(tk, 2, "set") Then
                For j = 4 To tk.Count - 1
                    If Kw(tk, j, "where") Then Exit For
                    If tk(j).StartsWith("@p") AndAlso tk(j - 1) = "=" Then r(CInt(tk(j).Substring(2))) = {tk(1), tk(j - 2)}
                Next
            End If
            Return r
        End Function

        ' Adds the Jet text collation to each item of an ORDER BY / GROUP BY list starting at token i.
        Private Shared Sub CollateList(tk As List(Of String), i As Integer, depth As Integer, after() As String, before() As String)
            Dim d = depth, last = -1, dirTok = -1
            While True
                Dim t = Tok(tk, i)
                Dim atEnd = i >= tk.Count OrElse (d = depth AndAlso (t = ")" OrElse t = "," OrElse Kw(tk, i, "having") OrElse Kw(tk, i, "order") OrElse Kw(tk, i, "limit") OrElse Kw(tk, i, "union")))
                If atEnd Then
                    If dirTok >= 0 Then
                        before(dirTok) = "COLLATE JETTEXT " & before(dirTok)
                    ElseIf last >= 0 Then
                        after(last) &= " COLLATE JETTEXT"
                    End If
                    If t <> "," Then Exit Sub
                    last = -1 : dirTok = -1
                ElseIf t.Trim() <> "" Then
                    If t = "(" Then d += 1
                    If t = ")" Then d -= 1
                    If d = depth AndAlso (Kw(tk, i, "asc") OrElse Kw(tk, i, "desc")) Then dirTok = i Else last = i
                End If
                i += 1
            End While
        End Sub

        Friend Shared Function IsDdl(sql As String) As Boolean
            Return Regex.IsMatch(sql, "^\s*(create|alter)\s+table\b", RegexOptions.IgnoreCase)
        End Function

        ' Jet column definition -> SQLite column definition (identity, DEFAULT True/False and bare letters).
        Private Shared Function ColumnDef(def As String) As String
            Dim tk = Tokens(def.Trim())
            If tk.Any(Function(t) Regex.IsMatch(t, "^(identity|counter|autoincrement)$", RegexOptions.IgnoreCase)) Then
                ' An identity field becomes INTEGER PRIMARY KEY AUTOINCREMENT and the rest of its
                ' definition is dropped, so a seed and step such as COUNTER(100, 5) are ignored
                ' and the field is made the primary key, unlike Jet, where a counter keeps its
                ' seed and step and is not a key by itself.
                Return tk(0) & " INTEGER PRIMARY KEY AUTOINCREMENT"
            End If
            For i = 0 To tk.Count - 1
                If Kw(tk, i, "default") Then
                    Dim j = NextTok(tk, i)
                    If Kw(tk, j, "true") Then
                        tk(j) = "-1"
                    ElseIf Kw(tk, j, "false") Then
                        tk(j) = "0"
                    ElseIf IsWord(Tok(tk, j)) AndAlso Not Kw(tk, j, "null") Then
                        tk(j) = "'" & tk(j) & "'"
                    End If
                End If
            Next
            Return String.Concat(tk)
        End Function

        ' Splits a list on the commas that are outside parentheses.
        Private Shared Function SplitTop(s As String) As List(Of String)
            Dim r As New List(Of String), d = 0
            Dim tk = Tokens(s), sb As New StringBuilder
            For Each t In tk
                If t = "(" Then d += 1
                If t = ")" Then d -= 1
                If t = "," AndAlso d = 0 Then r.Add(sb.ToString().Trim()) : sb.Clear() Else sb.Append(t)
            Next
            If sb.ToString().Trim() <> "" Then r.Add(sb.ToString().Trim())
            Return r
        End Function

        Private Shared Function FirstWord(def As String) As String
            Return Tokens(def.Trim())(0).Trim("["c, "]"c, """"c)
        End Function

        Private Shared Function IsConstraint(def As String) As Boolean
            Return Regex.IsMatch(def, "^\s*(constraint|primary|unique|check|foreign)\b", RegexOptions.IgnoreCase)
        End Function

        Friend Shared Sub RunDdl(cn As SqliteConnection, sql As String)
            Dim m = Regex.Match(sql, "^\s*create\s+table\s+([^\s(]+)\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Exec(cn, "CREATE TABLE " & m.Groups(1).Value & " (" & String.Join(", ", SplitTop(m.Groups(2).Value).Select(Function(d) If(IsConstraint(d), d, ColumnDef(d)))) & ")")
                Return
            End If
            m = Regex.Match(sql, "^\s*alter\s+table\s+([^\s]+)\s+(add|alter|drop)(\s+column)?\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Exec(cn, sql) : Return
            Dim table = m.Groups(1).Value, rest = m.Groups(4).Value
            Select Case m.Groups(2).Value.ToLowerInvariant()
                Case "add"
                    For Each d In SplitTop(rest)
                        If IsConstraint(d) Then
                            ' The constraint's name is stripped before the table is rebuilt,
                            ' unlike Jet, which keeps the name so that the constraint can later be
                            ' referred to by it.
                            Rebuild(cn, table, Sub(defs) defs.Add(Regex.Replace(d, "^\s*constraint\s+\S+\s+", "", RegexOptions.IgnoreCase)))
                        ElseIf Regex.IsMatch(d, "\b(identity|counter|autoincrement|primary|unique)\b", RegexOptions.IgnoreCase) Then
                            Rebuild(cn, table, Sub(defs) defs.Add(ColumnDef(d)))
                        Else
                            Exec(cn, "ALTER TABLE " & table & " ADD COLUMN " & ColumnDef(d))
                        End If
                    Next
                Case "alter"
                    Dim col = FirstWord(rest)
                    Rebuild(cn, table, Sub(defs)
                                           Dim k = defs.FindIndex(Function(x) Not IsConstraint(x) AndAlso String.Equals(FirstWord(x), col, StringComparison.OrdinalIgnoreCase))
                                           If k < 0 Then Throw New InvalidOperationException("Field '" & col & "' not found in table '" & table & "'.")
                                           ' Jet keeps the field's default value when only its type changes.
                                           Dim padrao = Regex.Match(defs(k), "\sdefault\s+\S+", RegexOptions.IgnoreCase)
                                           defs(k) = ColumnDef(rest) & If(padrao.Success AndAlso Not Regex.IsMatch(rest, "\bdefault\b", RegexOptions.IgnoreCase), padrao.Value, "")
                                       End Sub)
                Case Else
                    For Each c In SplitTop(rest)
                        Exec(cn, "ALTER TABLE " & table & " DROP COLUMN " & c)
                    Next
            End Select
        End Sub

        ' SQLite cannot change a column's type or add a key column: the table is made again with the new definitions.
        Private Shared Sub Rebuild(cn As SqliteConnection, table As String, change As Action(Of List(Of String)))
            Dim create As String = Nothing
            Dim indexes As New List(Of String)
            Using c As New SqliteCommand("SELECT type, sql FROM sqlite_master WHERE tbl_name = @t COLLATE NOCASE AND sql IS NOT NULL", cn)
                c.Parameters.AddWithValue("@t", table)
                Using r = c.ExecuteReader()
                    While r.Read()
                        If r.GetString(0) = "table" Then create = r.GetString(1) Else If r.GetString(0) = "index" Then indexes.Add(r.GetString(1))
                    End While
                End Using
            End Using
            If create Is Nothing Then Throw New InvalidOperationException("Table '" & table & "' not found.")
            Dim open = create.IndexOf("("c)
            Dim defs = SplitTop(create.Substring(open + 1, create.LastIndexOf(")"c) - open - 1))
            Dim oldCols = defs.Where(Function(d) Not IsConstraint(d)).Select(AddressOf FirstWord).ToList()
            change(defs)
            Dim cols = String.Join(", ", defs.Where(Function(d) Not IsConstraint(d)).Select(AddressOf FirstWord).
                                   Where(Function(c) oldCols.Contains(c, StringComparer.OrdinalIgnoreCase)).Select(Function(c) """" & c & """"))
            Dim tmp = """" & table.Trim("["c, "]"c, """"c) & "_jet_new"""
            Exec(cn, "PRAGMA legacy_alter_table=ON")
            Exec(cn, "CREATE TABLE " & tmp & " (" & String.Join(", ", defs) & ")")
            Exec(cn, "INSERT INTO " & tmp & " (" & cols & ") SELECT " & cols & " FROM " & table)
            Exec(cn, "DROP TABLE " & table)
            Exec(cn, "ALTER TABLE " & tmp & " RENAME TO " & table)
            Exec(cn, "PRAGMA legacy_alter_table=OFF")
            For Each ix In indexes
                Exec(cn, ix)
            Next
        End Sub

        Friend Shared Sub Exec(cn As SqliteConnection, sql As String)
            Using c As New SqliteCommand(sql, cn)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Friend Shared Sub Register()
            If _registered Then Return
            _registered = True
            For Each t In {GetType(JetMonth), GetType(JetDay), GetType(JetYear), GetType(JetIsDate), GetType(JetLike), GetType(JetText)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        ' Stored text 'yyyy-MM-dd HH:mm:ss' (or any date text) -> Date.
        Friend Shared Function ToDate(v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is Date Then Return v
            If TypeOf v Is Double OrElse TypeOf v Is Long Then Return Date.FromOADate(CDbl(v))
            Dim s = CStr(v), d As Date
            If Date.TryParseExact(s, {DateFormat, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(s, d) Then Return d
            Return DBNull.Value
        End Function

        Friend Shared Function IsStoredDate(s As String) As Boolean
            Return s.Length = 19 AndAlso Regex.IsMatch(s, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")
        End Function

        Friend Shared Function ResolvePath(path As String) As String
            path = path.Replace("\"c, "/"c)
            ' A drive letter is dropped, so C:\Data\a.mdb is looked up as /Data/a.mdb, unlike
            ' Windows, where the drive chooses the volume.
            If Regex.IsMatch(path, "^[A-Za-z]:/") Then path = path.Substring(2)
            If File.Exists(path) Then Return path
            ' Windows paths ignore case.
            Dim cur = If(path.StartsWith("/"), "/", ".")
            For Each part In path.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                If Not Directory.Exists(cur) Then Return path
                Dim hit = Directory.GetFileSystemEntries(cur).FirstOrDefault(Function(e) String.Equals(IO.Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase))
                If hit Is Nothing Then Return path
                cur = hit
            Next
            Return cur
        End Function

    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' Text that is not a date gives Null here, unlike Jet's Month, Day and Year, which
            ' raise a type mismatch for it; JetDay and JetYear below do the same.
            Dim d = JetSql.ToDate(args(0))
            Return If(IsDBNull(d), d, CType(d, Date).Month)
        End Function
    End Class

    <SqliteFunction(Name:="day", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetDay
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = JetSql.ToDate(args(0))
            Return If(IsDBNull(d), d, CType(d, Date).Day)
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = JetSql.ToDate(args(0))
            Return If(IsDBNull(d), d, CType(d, Date).Year)
        End Function
    End Class

    <SqliteFunction(Name:="isdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetIsDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' Only text arguments can count as dates, so a number passed in gives 0 (False),
            ' unlike Jet's IsDate, which gives True for a date value.
            Return If(TypeOf args(0) Is String AndAlso Not IsDBNull(JetSql.ToDate(args(0))), -1, 0)
        End Function
    End Class

    ' Jet's LIKE ignores case also for accented letters; wildcards % and _ (ANSI-92, as OLE DB sends them).
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits SqliteFunction
        Private Shared ReadOnly Cache As New Dictionary(Of String, Regex)
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
            Dim p = Convert.ToString(args(0), CultureInfo.InvariantCulture)
            Dim rx As Regex = Nothing
            If Not Cache.TryGetValue(p, rx) Then
                If Cache.Count > 1000 Then Cache.Clear()
                ' Brackets are escaped with the rest of the pattern, so [a-c] only matches those
                ' five characters literally, unlike Jet's LIKE, where brackets give a set or range
                ' of characters.
                rx = New Regex("^" & Regex.Escape(p).Replace("%", ".*").Replace("_", ".") & "$", RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                Cache(p) = rx
            End If
            ' A match gives 1, unlike Jet, where a true comparison has the value -1.
            Return If(rx.IsMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture)), 1, 0)
        End Function
    End Class

    <SqliteFunction(Name:="JETTEXT", FuncType:=FunctionType.Collation)>
    Friend Class JetText
        Inherits SqliteFunction
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Return String.Compare(param1, param2, CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
        End Function
    End Class

End Namespace
