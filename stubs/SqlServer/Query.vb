' Stands in for the shop's SQL Server (TDS wire protocol over SQLite).
' This file: one SELECT/INSERT/UPDATE/DELETE in the T-SQL the program sends, rewritten token by token
' into SQLite's dialect, run, and its result columns given the types SQL Server would give them.
Public Class Tok
    Public Kd As String ' s string, n number, w word, p parameter, o operator
    Public T As String
    Public Quoted As Boolean
    Sub New(kind As String, text As String, Optional q As Boolean = False)
        Kd = kind : T = text : Quoted = q
    End Sub
End Class

Public Class Query
    Private Shared ReadOnly TokRx As New Regex("(?<s>[Nn]?'(?:[^']|'')*')|(?<q>\[[^\]]*\]|""(?:[^""]|"""")*"")|(?<p>@@?[\w#$]+)|(?<n>\d+(?:\.\d*)?(?:[eE][-+]?\d+)?)|(?<w>[\p{L}_#][\p{L}\p{N}_$#]*)|(?<o><=|>=|<>|!=|!<|!>|\|\||\S)|\s+")
    Private Shared ReadOnly Keywords As New HashSet(Of String)({"where", "inner", "left", "right", "outer", "full", "cross", "join", "on", "set", "order", "group", "having", "values", "select", "union", "as", "from", "and", "or", "not", "in", "is", "between"}, StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly CmpOps As New HashSet(Of String)({"=", "<>", "!=", "<", ">", "<=", ">=", "!<", "!>"})
    Private ReadOnly conn As SqliteConnection
    Private ReadOnly pars As Dictionary(Of String, Object)
    Private ReadOnly t As New List(Of Tok)
    Private ReadOnly tables As New List(Of KeyValuePair(Of String, String)) ' name or alias -> table
    Private ReadOnly aliases As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly binds As New Dictionary(Of String, Object)
    Private ReadOnly verb As String
    Public ReadOnly Sql As String

    Sub New(c As SqliteConnection, text As String, p As Dictionary(Of String, Object))
        conn = c
        pars = If(p, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
        For Each m As Match In TokRx.Matches(text)
            If m.Groups("s").Success Then
                t.Add(New Tok("s", m.Value.Substring(m.Value.IndexOf("'"c)))) ' N'..' is the same text here
            ElseIf m.Groups("q").Success Then
                t.Add(New Tok("w", m.Value.Substring(1, m.Value.Length - 2).Replace("""""", """"), True))
            ElseIf m.Groups("p").Success Then
                t.Add(New Tok("p", m.Value))
            ElseIf m.Groups("n").Success Then
                t.Add(New Tok("n", m.Value))
            ElseIf m.Groups("w").Success Then
                t.Add(New Tok("w", m.Value))
            ElseIf m.Groups("o").Success Then
                t.Add(New Tok("o", m.Value))
            End If
        Next
        For i = t.Count - 2 To 0 Step -1
            ' Only the dbo schema prefix is dropped; any other schema name stays in place and
            ' SQLite reads it as the name of an attached database, where SQL Server resolves it as
            ' a schema.
            If Lw(i) = "dbo" AndAlso IsO(i + 1, ".") Then t.RemoveRange(i, 2)
        Next
        verb = Lw(0)
        FindTables()
        Functions()
        Concat()
        Comparisons()
        Assignments()
        For i = 0 To t.Count - 2
            If IsW(i, "as") AndAlso t(i + 1).Kd = "w" Then aliases.Add(t(i + 1).T)
        Next
        For Each x In t
            If x.Kd = "p" AndAlso Not binds.ContainsKey(x.T) Then binds(x.T) = ToSqlite(Param(x.T))
        Next
        Sql = String.Join(" ", t.Select(Function(x) If(x.Quoted, Q(x.T), x.T)))
    End Sub

    ' ---- token helpers ----

    Private Function Lw(i As Integer) As String
        Return If(i >= 0 AndAlso i < t.Count AndAlso t(i).Kd = "w", t(i).T.ToLower(), "")
    End Function

    Private Function IsW(i As Integer, s As String) As Boolean
        Return Lw(i) = s
    End Function

    Private Function IsO(i As Integer, s As String) As Boolean
        Return i >= 0 AndAlso i < t.Count AndAlso t(i).Kd = "o" AndAlso t(i).T = s
    End Function

    Private Function CloseOf(i As Integer) As Integer
        Dim d = 0
        For j = i To t.Count - 1
            If IsO(j, "(") Then d += 1
            If IsO(j, ")") Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Throw New TsqlError(102, "Incorrect syntax: ')' expected.")
    End Function

    Private Function OpenOf(i As Integer) As Integer
        Dim d = 0
        For j = i To 0 Step -1
            If IsO(j, ")") Then d += 1
            If IsO(j, "(") Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Throw New TsqlError(102, "Incorrect syntax: '(' expected.")
    End Function

    ' Start and end (exclusive) of the comma-separated items between a and e.
    Private Function Items(a As Integer, e As Integer) As List(Of Integer())
        Dim res As New List(Of Integer()), d = 0, st = a
        For j = a To e - 1
            If IsO(j, "(") Then d += 1
            If IsO(j, ")") Then d -= 1
            If d = 0 AndAlso IsO(j, ",") Then res.Add({st, j}) : st = j + 1
        Next
        res.Add({st, e})
        Return res
    End Function

    Private Shared Function W(s As String) As Tok
        Return New Tok("w", s)
    End Function

    Private Shared Function O(s As String) As Tok
        Return New Tok("o", s)
    End Function

    Private Shared Function S(v As String) As Tok
        Return New Tok("s", "'" & v.Replace("'", "''") & "'")
    End Function

    Private Shared Function Unq(s As String) As String
        Return s.Substring(1, s.Length - 2).Replace("''", "'")
    End Function

    Private Shared Function Lit(v As Object) As Tok
        If v Is DBNull.Value Then Return W("NULL")
        If TypeOf v Is String Then Return S(CStr(v))
        Return New Tok("n", Convert.ToString(v, Inv))
    End Function

    Private Function Param(name As String) As Object
        Dim v As Object = Nothing
        If binds.TryGetValue(name, v) OrElse pars.TryGetValue(name, v) Then Return v
        Throw New TsqlError(137, "Must declare the scalar variable """ & name & """.")
    End Function

    ' ---- column types ----

    Private Sub FindTables()
        For i = 0 To t.Count - 3
            Dim l = Lw(i)
            If (l = "from" OrElse l = "join" OrElse l = "update" OrElse l = "into") AndAlso t(i + 1).Kd = "w" Then
                Dim name = t(i + 1).T, j = i + 2
                tables.Add(New KeyValuePair(Of String, String)(name, name))
                If IsW(j, "as") Then j += 1
                If j < t.Count AndAlso t(j).Kd = "w" AndAlso Not Keywords.Contains(t(j).T) Then tables.Add(New KeyValuePair(Of String, String)(t(j).T, name))
            ElseIf IsO(i, ")") AndAlso IsW(i + 1, "as") AndAlso t(i + 2).Kd = "w" Then
                ' a derived table: its columns are taken from the first table it reads
                For j = OpenOf(i) To i - 1
                    If IsW(j, "from") AndAlso t(j + 1).Kd = "w" Then
                        tables.Add(New KeyValuePair(Of String, String)(t(i + 2).T, t(j + 1).T))
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Private Function ColType(q As String, col As String) As String
        For Each kv In tables
            If q IsNot Nothing AndAlso Not kv.Key.Equals(q, StringComparison.OrdinalIgnoreCase) Then Continue For
            Dim cols = Columns(conn, kv.Value)
            Dim typ As String = Nothing
            If cols IsNot Nothing AndAlso cols.TryGetValue(col, typ) Then Return typ
        Next
        Return Nothing
    End Function

    ' Type of token i when it is a (possibly qualified) column.
    Private Function ColTypeAt(i As Integer) As String
        If i < 0 OrElse t(i).Kd <> "w" OrElse IsO(i + 1, "(") Then Return Nothing
        Return ColType(If(IsO(i - 1, "."), t(i - 2).T, Nothing), t(i).T)
    End Function

    ' ---- rewriting ----

    Private Sub Functions()
        Dim i = 0
        While i < t.Count
            If t(i).Kd = "w" AndAlso Not t(i).Quoted AndAlso IsO(i + 1, "(") Then
                Dim name = Lw(i)
                Select Case name
                    Case "left", "right" : t(i).T = "tsql_" & name
                    Case "datepart"
                        t(i).T = "tsql_" & name
                        If Lw(i + 2) <> "" Then t(i + 2) = S(Lw(i + 2))
                    Case "cast"
                        ' CAST(x AS type) becomes tsql_conv(x, 'type')
                        Dim e = CloseOf(i + 1)
                        Dim a As Integer = -1
                        For j = i + 2 To e - 1
                            If IsW(j, "as") Then a = j
                        Next
                        Dim typ = a + 1
                        Dim tn = Lw(typ) & If(IsO(typ + 1, "("), "(" & t(typ + 2).T & ")", "")
                        Dim value = t.GetRange(i + 2, a - i - 2)
                        t.RemoveRange(i, e - i + 1)
                        value.Insert(0, O("("))
                        value.Insert(0, W("tsql_conv"))
                        value.AddRange({O(","), S(tn), O(")")})
                        t.InsertRange(i, value)
                End Select
            End If
            i += 1
        End While
    End Sub

    ' + joins strings when either side is a string (and the other is no number), else it adds.
    Private Sub Concat()
        For i = 1 To t.Count - 2
            If IsO(i, "+") Then
                Dim l = ClassLeft(i - 1), r = ClassRight(i + 1)
                ' When neither side is known to be a string, + is left as it is and SQLite adds
                ' the values as numbers, whereas SQL Server joins two character values, for
                ' example two datetime-derived or unaliased string expressions.
                If (l = "s" AndAlso r <> "n") OrElse (r = "s" AndAlso l <> "n") Then t(i).T = "||"
            End If
        Next
    End Sub

    ' "s" string, "n" number, "" unknown: the operand ending (ClassLeft) or starting (ClassRight) at i.
    Private Function ClassLeft(i As Integer) As String
        If IsO(i, ")") Then
            Dim o = OpenOf(i)
            If o > 0 AndAlso t(o - 1).Kd = "w" AndAlso Not Keywords.Contains(t(o - 1).T) Then Return ClassFunc(o - 1)
            Return ClassGroup(o, i)
        End If
        Return ClassTok(i, If(IsO(i - 1, "."), t(i - 2).T, Nothing))
    End Function

    Private Function ClassRight(i As Integer) As String
        If IsO(i, "(") Then Return ClassGroup(i, CloseOf(i))
        If t(i).Kd = "w" AndAlso IsO(i + 1, "(") Then Return ClassFunc(i)
        If t(i).Kd = "w" AndAlso IsO(i + 1, ".") Then Return ClassTok(i + 2, t(i).T)
        Return ClassTok(i, Nothing)
    End Function

    Private Function ClassTok(i As Integer, q As String) As String
        Select Case t(i).Kd
            Case "s", "n" : Return t(i).Kd
            Case "p"
                Dim v = Param(t(i).T)
                If TypeOf v Is String Then Return "s"
                Return If(TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse
                          TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single, "n", "")
            Case "w"
                Dim typ = ColType(q, t(i).T)
                If typ Is Nothing OrElse KindOf(typ) = K.DateTime Then Return ""
                Return If(KindOf(typ) = K.Str, "s", "n")
        End Select
        Return ""
    End Function

    Private Function ClassFunc(i As Integer) As String
        Select Case Lw(i)
            Case "tsql_left", "tsql_right" : Return "s"
            Case "tsql_datepart", "count" : Return "n"
            Case "tsql_conv"
                Dim kind = KindOf(Unq(t(CloseOf(i + 1) - 1).T))
                Return If(kind = K.Str, "s", If(kind = K.DateTime, "", "n"))
            Case "max", "min" : Return ClassRight(i + 2)
        End Select
        Return ""
    End Function

    Private Function ClassGroup(o As Integer, e As Integer) As String
        Dim d = 0
        For j = o + 1 To e - 1
            If IsO(j, "(") Then d += 1
            If IsO(j, ")") Then d -= 1
            If d = 0 AndAlso (IsO(j, "||") OrElse t(j).Kd = "s") Then Return "s"
        Next
        Return If(e = o + 2, ClassTok(o + 1, Nothing), "")
    End Function

    Private Function IsValue(i As Integer) As Boolean
        Return i < t.Count AndAlso "spn".Contains(t(i).Kd) AndAlso
            Not (i + 1 < t.Count AndAlso t(i + 1).Kd = "o" AndAlso {"+", "-", "*", "/", "%", "||", "."}.Contains(t(i + 1).T))
    End Function

    ' column op value: the value is converted as SQL Server converts it to the column's type
    ' (dates as text, bit as 0/1, '5' for an int column as 5). x BETWEEN 1 AND 2 compares as numbers.
    Private Sub Comparisons()
        Dim i = 1
        While i < t.Count - 1
            If t(i).Kd = "o" AndAlso CmpOps.Contains(t(i).T) AndAlso IsValue(i + 1) Then
                Dim typ = ColTypeAt(i - 1)
                If typ IsNot Nothing Then
                    If KindOf(typ) <> K.Str Then CoerceTok(i + 1, typ)
                ElseIf IsO(i - 1, ")") AndAlso ClassTok(i + 1, Nothing) = "s" Then
                    t.InsertRange(i + 2, {W("COLLATE"), W("TSQL")})
                End If
            ElseIf IsW(i, "between") AndAlso IsValue(i + 1) AndAlso IsW(i + 2, "and") AndAlso IsValue(i + 3) Then
                If t(i + 1).Kd = "n" AndAlso t(i + 3).Kd = "n" Then
                    Dim st = i - 1
                    If IsO(st, ")") Then
                        st = OpenOf(st)
                        If st > 0 AndAlso t(st - 1).Kd = "w" AndAlso Not Keywords.Contains(t(st - 1).T) Then st -= 1
                    ElseIf IsO(st - 1, ".") Then
                        st -= 2
                    End If
                    t.InsertRange(i, {W("AS"), W("NUMERIC"), O(")")})
                    t.InsertRange(st, {W("CAST"), O("(")})
                    i += 5
                Else
                    Dim typ = ColTypeAt(i - 1)
                    If typ IsNot Nothing AndAlso KindOf(typ) <> K.Str Then CoerceTok(i + 1, typ) : CoerceTok(i + 3, typ)
                End If
            End If
            i += 1
        End While
    End Sub

    ' Values written by INSERT ... VALUES and UPDATE ... SET take the column's type; an IDENTITY column
    ' left out of an INSERT gets the next number after the one kept in sqlite_sequence.
    Private Sub Assignments()
        If verb = "insert" Then
            Dim i = If(IsW(1, "into"), 2, 1)
            If i >= t.Count OrElse t(i).Kd <> "w" Then Return
            Dim table = t(i).T
            Dim cols = Columns(conn, table)
            If cols Is Nothing Then Return
            Dim ident = IdentityCol(conn, table)
            Dim names As New List(Of String)
            Dim listEnd As Integer
            i += 1
            If IsO(i, "(") Then
                listEnd = CloseOf(i)
                For j = i + 1 To listEnd - 1
                    If t(j).Kd = "w" Then names.Add(t(j).T)
                Next
            Else
                Dim list As New List(Of Tok) From {O("(")}
                For Each c In cols.Keys
                    If c.Equals(ident, StringComparison.OrdinalIgnoreCase) Then Continue For
                    names.Add(c)
                    list.Add(New Tok("w", c, True))
                    list.Add(O(","))
                Next
                list(list.Count - 1) = O(")")
                t.InsertRange(i, list)
                listEnd = i + list.Count - 1
            End If
            Dim v = listEnd + 1
            If Not (IsW(v, "values") AndAlso IsO(v + 1, "(")) Then Return
            ' An identity column named in the column list is written with the value given here;
            ' SQL Server refuses an explicit identity value unless IDENTITY_INSERT is ON.
            If ident IsNot Nothing AndAlso Not names.Contains(ident, StringComparer.OrdinalIgnoreCase) Then
                t.InsertRange(CloseOf(v + 1), {O(","), O("("), W("SELECT"), W("seq"), O("+"), New Tok("n", "1"), W("FROM"), W("sqlite_sequence"),
                                               W("WHERE"), W("name"), O("="), S(table), W("COLLATE"), W("NOCASE"), O(")")})
                t.InsertRange(listEnd, {O(","), New Tok("w", ident, True)})
                v += 2
            End If
            Dim vals = Items(v + 2, CloseOf(v + 1))
            For p = Math.Min(vals.Count, names.Count) - 1 To 0 Step -1
                Dim typ As String = Nothing
                cols.TryGetValue(names(p), typ)
                CoerceRange(vals(p)(0), vals(p)(1), typ)
            Next
        ElseIf verb = "update" AndAlso t.Count > 2 Then
            Dim table = t(1).T
            Dim i = t.FindIndex(Function(x) x.Kd = "w" AndAlso x.T.ToLower() = "set") + 1
            If i = 0 Then Return
            Do
                Dim c = If(IsO(i + 1, "."), i + 2, i)
                If Not IsO(c + 1, "=") Then Exit Do
                Dim a = c + 2, b = a, d = 0
                While b < t.Count
                    If d = 0 AndAlso (IsO(b, ",") OrElse IsW(b, "where") OrElse IsW(b, "from")) Then Exit While
                    If IsO(b, "(") Then d += 1
                    If IsO(b, ")") Then d -= 1
                    b += 1
                End While
                Dim n0 = t.Count
                CoerceRange(a, b, ColType(table, t(c).T))
                b += t.Count - n0
                If Not IsO(b, ",") Then Exit Do
                i = b + 1
            Loop
        End If
    End Sub

    Private Sub CoerceRange(a As Integer, b As Integer, typ As String)
        ' Character columns get no conversion, so a value longer than a varchar(n) or nvarchar(n)
        ' column is stored whole; SQL Server ends such an INSERT or UPDATE with a truncation
        ' error.
        If typ Is Nothing OrElse KindOf(typ) = K.Str OrElse b <= a Then Return
        If b = a + 1 AndAlso "spn".Contains(t(a).Kd) Then
            CoerceTok(a, typ)
        Else
            t.InsertRange(b, {O(","), S(typ), O(")")})
            t.InsertRange(a, {W("tsql_conv"), O("(")})
        End If
    End Sub

    Private Sub CoerceTok(i As Integer, typ As String)
        Dim kind = KindOf(typ)
        Select Case t(i).Kd
            Case "s"
                t(i) = Lit(ConvertTo(Unq(t(i).T), typ))
            Case "n"
                If kind = K.DateTime OrElse kind = K.Bit Then t(i) = Lit(ConvertTo(Double.Parse(t(i).T, Inv), typ))
            Case "p"
                Dim name = "@__c" & binds.Count
                binds(name) = ConvertTo(Param(t(i).T), typ)
                t(i) = New Tok("p", name)
        End Select
    End Sub

    ' ---- running ----

    Function Execute() As Result
        Using cmd As New SqliteCommand(Sql, conn)
            For Each kv In binds
                cmd.Parameters.Add(New SqliteParameter(kv.Key, kv.Value))
            Next
            Using rd = cmd.ExecuteReader()
                Dim r As New Result
                If rd.FieldCount = 0 Then
                    If verb = "insert" OrElse verb = "update" OrElse verb = "delete" Then r.Count = rd.RecordsAffected
                    Return r
                End If
                Dim n = rd.FieldCount
                Dim types(n - 1) As String
                r.Cols = New List(Of Col)
                For i = 0 To n - 1
                    Dim name = rd.GetName(i), expr = False
                    types(i) = TypeOfDecl(If(rd.GetDataTypeName(i), ""))
                    If types(i) Is Nothing Then
                        ' an expression: unnamed unless aliased; max/min of a column keep its type
                        expr = Not aliases.Contains(name)
                        Dim m = Regex.Match(name, "^(max|min)\s*\(\s*(?:(\w+)\s*\.\s*)?""?(\w+)""?\s*\)$", RegexOptions.IgnoreCase)
                        If m.Success Then
                            types(i) = ColType(If(m.Groups(2).Success, m.Groups(2).Value, Nothing), m.Groups(3).Value)
                        ElseIf Regex.IsMatch(name, "^count\s*\(", RegexOptions.IgnoreCase) Then
                            types(i) = "int"
                        End If
                    End If
                    r.Cols.Add(New Col With {.Name = If(expr, "", name)})
                Next
                While rd.Read()
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1
                        row(i) = rd.GetValue(i)
                    Next
                    r.Rows.Add(row)
                End While
                For i = 0 To n - 1
                    If types(i) Is Nothing Then types(i) = Infer(r.Rows, i)
                    Dim c = r.Cols(i)
                    c.Kind = KindOf(types(i))
                    For Each row In r.Rows
                        row(i) = ToNet(row(i), c.Kind, types(i))
                        If c.Kind = K.Str AndAlso row(i) IsNot DBNull.Value AndAlso CStr(row(i)).Length > 4000 Then c.Max = True
                    Next
                Next
                r.Count = r.Rows.Count
                Return r
            End Using
        End Using
    End Function

    ' Type of an expression column from its values.
    Private Shared Function Infer(rows As List(Of Object()), i As Integer) As String
        Dim typ As String = Nothing
        For Each row In rows
            Dim v = row(i), tv As String
            If v Is DBNull.Value Then Continue For
            If TypeOf v Is Long Then
                tv = "int"
            ElseIf TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$") Then
                tv = "datetime"
            Else
                ' A real number from an expression is typed nvarchar and read back as its text,
                ' where SQL Server would return a numeric value.
                tv = "nvarchar"
            End If
            If typ Is Nothing OrElse typ = tv Then
                typ = tv
            Else
                typ = "nvarchar"
            End If
        Next
        ' A column with no non-NULL value, or a result with no rows, is typed int here, whatever
        ' type SQL Server would give the expression.
        Return If(typ, "int")
    End Function
End Class
