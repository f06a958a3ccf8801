' Stands in for the shop's SQL Server (TDS wire protocol over SQLite).
' This file: one SQLite file per database in the data folder, the statements that change databases
' and tables, and the T-SQL helper functions and collation registered with SQLite.
Public Enum K
    Int
    SmallInt
    Bit
    Money
    Real
    DateTime
    Str
End Enum

Public Class Col
    Public Name As String
    Public Kind As K
    Public Max As Boolean
End Class

Public Class Result
    Public Cols As List(Of Col)
    Public Rows As New List(Of Object())
    Public Count As Integer = -1
    Public NewDb As String
    Public ErrNum As Integer
    Public ErrText As String
End Class

Public Class TsqlError
    Inherits Exception
    Public Number As Integer
    Sub New(n As Integer, msg As String)
        MyBase.New(msg)
        Number = n
    End Sub
End Class

Module Store
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DtFmt As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private ReadOnly Gate As New Object
    Private ReadOnly Conns As New Dictionary(Of String, SqliteConnection)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly ColCache As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private Const RO As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

    Sub Init()
        For Each f In {GetType(CollTsql), GetType(FnLeft), GetType(FnRight), GetType(FnDatePart), GetType(FnConv)}
            SqliteFunction.RegisterFunction(f)
        Next
        If FileOf("deli") Is Nothing Then File.Create(Path.Combine(DataDir, "deli.db")).Close()
        If FileOf("ZipDB") Is Nothing Then
            ' ZipDB is kept by the shop's server: its postal table comes from zipdata.sql.
            Dim db = "master"
            Dim script = "CREATE DATABASE ZipDB;USE ZipDB;" & String.Join(vbLf, File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "zipdata.sql")).Where(Function(l) Not l.StartsWith("--")))
            For Each r In Run(db, script, Nothing)
                If r.ErrText IsNot Nothing Then Throw New Exception("zipdata.sql: " & r.ErrText)
            Next
        End If
    End Sub

    Function FileOf(name As String) As String
        For Each f In Directory.GetFiles(DataDir, "*.db")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    Function Exists(name As String) As Boolean
        Return name.ToLower() = "master" OrElse FileOf(name) IsNot Nothing
    End Function

    Function ProperName(name As String) As String
        Return If(name.ToLower() = "master", "master", Path.GetFileNameWithoutExtension(FileOf(name)))
    End Function

    Private Function Open(db As String) As SqliteConnection
        Dim c As SqliteConnection = Nothing
        If Conns.TryGetValue(db, c) Then Return c
        ' master is an in-memory SQLite database held only by this process, so anything made in it
        ' is gone when the process ends; SQL Server's master persists.
        Dim f = If(db.ToLower() = "master", ":memory:", FileOf(db))
        If f Is Nothing Then Throw New TsqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
        c = New SqliteConnection("Data Source=" & f)
        c.Open()
        Conns(db) = c
        Return c
    End Function

    ' Runs a batch: its statements one after the other, stopping at the first error.
    Function Run(ByRef db As String, text As String, pars As Dictionary(Of String, Object)) As List(Of Result)
        Dim res As New List(Of Result)
        If pars Is Nothing Then pars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        SyncLock Gate
            ' Statements are split only at semicolons, so T-SQL statements written one after
            ' another without a semicolon reach RunOne as a single statement, unlike SQL Server.
            For Each stmt In SplitTop(text, ";"c)
                stmt = stmt.Trim()
                If stmt = "" Then Continue For
                Dim r As Result
                Try
                    r = RunOne(db, stmt, pars)
                Catch ex As TsqlError
                    r = New Result With {.ErrNum = ex.Number, .ErrText = ex.Message}
                Catch ex As Exception
                    r = MapError(ex.Message)
                End Try
                res.Add(r)
                ' Any error ends the rest of the batch here; SQL Server goes on after
                ' statement-level errors such as a key violation.
                If r.ErrText IsNot Nothing Then
                    Console.Error.WriteLine("error " & r.ErrNum & ": " & r.ErrText & " in: " & Left(stmt, 120))
                    Exit For
                End If
            Next
        End SyncLock
        Return res
    End Function

    Private Function MapError(msg As String) As Result
        Dim m = Regex.Match(msg, "(no such table|already exists|no such column|duplicate column name|UNIQUE constraint failed|NOT NULL constraint failed)\W*([\w\.]*)", RO)
        Dim n = 50000, text = msg.Replace(vbLf, " ")
        If m.Success Then
            Dim name = m.Groups(2).Value
            Select Case m.Groups(1).Value.ToLower()
                Case "no such table" : n = 208 : text = "Invalid object name '" & name & "'."
                Case "already exists" : n = 2714 : text = "There is already an object named '" & Regex.Match(msg, "table ""?([^""\s]+)""? already", RO).Groups(1).Value & "' in the database."
                Case "no such column" : n = 207 : text = "Invalid column name '" & name & "'."
                Case "duplicate column name" : n = 2705 : text = "Column names in each table must be unique. Column name '" & name & "' is specified more than once."
                Case "unique constraint failed" : n = 2627 : text = "Violation of PRIMARY KEY constraint. Cannot insert duplicate key (" & name & ")."
                Case Else : n = 515 : text = "Cannot insert the value NULL into column '" & name & "'; column does not allow nulls. INSERT fails."
            End Select
        End If
        Return New Result With {.ErrNum = n, .ErrText = text}
    End Function

    Private Function RunOne(ByRef db As String, sql As String, pars As Dictionary(Of String, Object)) As Result
        Dim m = Regex.Match(sql, "^use\s+\[?(\w+)\]?$", RO)
        If m.Success Then
            Open(m.Groups(1).Value)
            db = ProperName(m.Groups(1).Value)
            Return New Result With {.NewDb = db}
        End If
        m = Regex.Match(sql, "^(create|drop)\s+database\s+\[?(\w+)\]?$", RO)
        If m.Success Then
            Dim name = m.Groups(2).Value, f = FileOf(name)
            If m.Groups(1).Value.ToLower() = "create" Then
                If Exists(name) Then Throw New TsqlError(1801, "Database '" & name & "' already exists. Choose a different database name.")
                File.Create(Path.Combine(DataDir, name & ".db")).Close()
            Else
                If f Is Nothing Then Throw New TsqlError(3701, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
                Dim c As SqliteConnection = Nothing
                ' A database with an open connection is closed and deleted here, while SQL Server
                ' refuses to drop a database that is in use.
                If Conns.TryGetValue(name, c) Then c.Dispose() : Conns.Remove(name)
                File.Delete(f)
            End If
            Return New Result
        End If
        ' Every SET statement is accepted and has no effect, so options such as SET
        ' IDENTITY_INSERT or SET DATEFORMAT change nothing here, unlike SQL Server.
        If Regex.IsMatch(sql, "^set\s", RO) Then Return New Result
        Dim conn = Open(db)
        m = Regex.Match(sql, "^create\s+table\s+([\w\.\[\]]+)\s*\((.*)\)$", RO)
        If m.Success Then
            ColCache.Clear()
            Dim table = TableName(m.Groups(1).Value)
            Dim defs As New List(Of String), keys As New List(Of String)
            Dim seed As Object = Nothing
            For Each it In SplitTop(m.Groups(2).Value, ","c)
                it = it.Trim()
                If it = "" Then Continue For ' trailing comma before ")"
                If Regex.IsMatch(it, "^(constraint\s+\S+\s+)?primary\s+key", RO) Then
                    keys.Add(Regex.Replace(Regex.Replace(it, "^constraint\s+\S+\s+", "", RO), "\b(non)?clustered\b", "", RO).Replace("[", """").Replace("]", """")) ' SQLite wants it after the columns
                Else
                    defs.Add(ColumnDef(conn, it, seed))
                End If
            Next
            defs.AddRange(keys)
            Exec(conn, "CREATE TABLE " & Q(table) & " (" & String.Join(", ", defs) & ")")
            If seed IsNot Nothing Then Exec(conn, "INSERT INTO sqlite_sequence(name, seq) VALUES('" & table & "', " & (CLng(seed) - 1) & ")")
            Return New Result
        End If
        m = Regex.Match(sql, "^alter\s+table\s+([\w\.\[\]]+)\s+add\s+(.*)$", RO)
        If m.Success Then
            ColCache.Clear()
            For Each it In SplitTop(m.Groups(2).Value, ","c)
                Exec(conn, "ALTER TABLE " & Q(TableName(m.Groups(1).Value)) & " ADD COLUMN " & ColumnDef(conn, Regex.Replace(it.Trim(), "^column\s+", "", RO), Nothing))
            Next
            Return New Result
        End If
        m = Regex.Match(sql, "^drop\s+table\s+([\w\.\[\]]+)$", RO)
        If m.Success Then
            ColCache.Clear()
            Dim table = TableName(m.Groups(1).Value)
            If Columns(conn, table) Is Nothing Then Throw New TsqlError(3701, "Cannot drop the table '" & table & "', because it does not exist or you do not have permission.")
            Exec(conn, "DROP TABLE " & Q(table))
            Return New Result
        End If
        Return New Query(conn, sql, pars).Execute()
    End Function

    ' One column of CREATE TABLE / ALTER TABLE ADD. The declared SQLite type keeps the T-SQL type as
    ' "tds_<type>", so every result column made from it can be given that type again.
    Private Function ColumnDef(conn As SqliteConnection, text As String, ByRef seed As Object) As String
        Dim m = Regex.Match(text, "^\[?(\w+)\]?\s+(\w+)\s*(\(\s*(\w+)\s*(,\s*\d+\s*)?\))?(.*)$", RO)
        If Not m.Success Then Throw New TsqlError(102, "Incorrect syntax near '" & text & "'.")
        Dim name = Q(m.Groups(1).Value), typ = m.Groups(2).Value.ToLower(), rest = m.Groups(6).Value
        Dim pk = Regex.IsMatch(rest, "primary\s+key", RO)
        Dim idm = Regex.Match(rest, "identity\s*(\(\s*(-?\d+)\s*,\s*-?\d+\s*\))?", RO)
        ' IDENTITY is honoured only on a primary key column and always steps by one; on any other
        ' column it is ignored, whereas SQL Server numbers any identity column by its declared
        ' increment.
        If idm.Success AndAlso pk Then
            seed = If(idm.Groups(2).Success, CLng(idm.Groups(2).Value), 1L)
            Return name & " INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL"
        End If
        If m.Groups(4).Success AndAlso KindOf(typ) = K.Str Then typ &= "(" & m.Groups(4).Value & ")"
        Dim sb As New StringBuilder(name & " tds_" & typ)
        If KindOf(typ) = K.Str Then sb.Append(" COLLATE TSQL")
        If Regex.IsMatch(rest, "not\s+null", RO) Then sb.Append(" NOT NULL")
        If pk Then sb.Append(" PRIMARY KEY")
        Dim dm = Regex.Match(rest, "default\s+(.+?)\s*(not\s+null|null|primary\s+key)?\s*$", RO)
        If dm.Success Then
            ' SQL Server evaluates the default (1900/1/1 is integer arithmetic) and converts it to the column's type.
            Using cmd As New SqliteCommand("SELECT tsql_conv((" & New Query(conn, dm.Groups(1).Value, Nothing).Sql & "), '" & typ & "')", conn)
                ' The default is evaluated once, when the column is defined, and stored as a
                ' constant; SQL Server evaluates the default expression at each insert.
                sb.Append(" DEFAULT " & Literal(cmd.ExecuteScalar()))
            End Using
        End If
        Return sb.ToString()
    End Function

    Private Sub Exec(conn As SqliteConnection, sql As String)
        Using cmd As New SqliteCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Function TableName(s As String) As String
        s = s.Replace("[", "").Replace("]", "")
        Return s.Substring(s.LastIndexOf("."c) + 1)
    End Function

    Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Function Literal(v As Object) As String
        If v Is Nothing OrElse v Is DBNull.Value Then Return "NULL"
        If TypeOf v Is String Then Return "'" & CStr(v).Replace("'", "''") & "'"
        Return Convert.ToString(v, Inv)
    End Function

    ' Column name -> T-SQL type of a table (Nothing when there is no such table).
    Function Columns(conn As SqliteConnection, table As String) As Dictionary(Of String, String)
        Dim key = conn.DataSource & "|" & table
        Dim d As Dictionary(Of String, String) = Nothing
        If ColCache.TryGetValue(key, d) Then Return d
        d = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using cmd As New SqliteCommand("PRAGMA table_info(" & Q(table) & ")", conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    d(CStr(r("name"))) = TypeOfDecl(CStr(r("type")))
                End While
            End Using
        End Using
        If d.Count = 0 Then d = Nothing
        ColCache(key) = d
        Return d
    End Function

    Function IdentityCol(conn As SqliteConnection, table As String) As String
        Using cmd As New SqliteCommand("PRAGMA table_info(" & Q(table) & ")", conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If CStr(r("type")).ToUpper() = "INTEGER" AndAlso CLng(r("pk")) = 1 Then Return CStr(r("name"))
                End While
            End Using
        End Using
        Return Nothing
    End Function

    Function TypeOfDecl(decl As String) As String
        If decl.StartsWith("tds_") Then Return decl.Substring(4)
        If decl.ToUpper() = "INTEGER" Then Return "int" ' IDENTITY column
        Return Nothing
    End Function

    Function KindOf(typ As String) As K
        Select Case Regex.Replace(If(typ, ""), "\(.*$", "").Trim().ToLower()
            Case "int" : Return K.Int
            Case "smallint" : Return K.SmallInt
            Case "bit" : Return K.Bit
            Case "money", "smallmoney" : Return K.Money
            Case "real" : Return K.Real
            Case "datetime" : Return K.DateTime
        End Select
        ' Any type not listed, such as bigint, tinyint, decimal, float or date, is handled as a
        ' string, where SQL Server treats it as a number or a date.
        Return K.Str
    End Function

    ' Splits at sep outside quotes, brackets and parentheses.
    Function SplitTop(s As String, sep As Char) As List(Of String)
        Dim res As New List(Of String)
        Dim depth = 0, start = 0, quote As Char = Nothing
        For i = 0 To s.Length - 1
            Dim ch = s(i)
            If quote <> Nothing Then
                If ch = quote Then quote = Nothing
            ElseIf ch = "'"c OrElse ch = """"c Then
                quote = ch
            ElseIf ch = "["c Then
                quote = "]"c
            ElseIf ch = "("c Then
                depth += 1
            ElseIf ch = ")"c Then
                depth -= 1
            ElseIf ch = sep AndAlso depth = 0 Then
                res.Add(s.Substring(start, i - start)) : start = i + 1
            End If
        Next
        res.Add(s.Substring(start))
        Return res
    End Function

    ' ---- values as SQL Server converts them; stored datetime is text in DtFmt ----

    Function ToDate(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return v
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s = "" Then Return New DateTime(1900, 1, 1)
            Dim d As DateTime
            Dim fmts = {DtFmt, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff",
                        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm", "yyyyMMdd HH:mm:ss.fff",
                        "yyyy/M/d", "yyyy/M/d H:mm:ss", "yyyy/M/d H:mm", "yyyy/M/d H:mm:ss.fff", "yyyy-M-d H:mm:ss", "yyyy.M.d",
                        "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt"}
            If DateTime.TryParseExact(s, fmts, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If DateTime.TryParse(s, CultureInfo.GetCultureInfo("ja-JP"), DateTimeStyles.None, d) Then Return d
            Throw New TsqlError(241, "Conversion failed when converting date and/or time from character string.")
        End If
        Return New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v, Inv)) ' a number: days after 1900-01-01
    End Function

    ' Converts a value to what a column (or CAST) of the given T-SQL type holds in SQLite.
    Function ConvertTo(v As Object, typ As String) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Dim kind = KindOf(typ)
        If TypeOf v Is Boolean AndAlso kind <> K.Str Then v = If(CBool(v), 1L, 0L)
        If TypeOf v Is String AndAlso kind <> K.Str AndAlso kind <> K.DateTime Then
            Dim s = CStr(v).Trim()
            If s = "" Then Return 0L
            If kind = K.Bit AndAlso (s.ToLower() = "true" OrElse s.ToLower() = "false") Then Return If(s.ToLower() = "true", 1L, 0L)
            Dim l As Long, d As Double
            If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then
                v = l
            ElseIf kind <> K.Bit AndAlso Double.TryParse(s, NumberStyles.Float, Inv, d) AndAlso kind >= K.Money Then
                v = d
            Else
                Throw New TsqlError(245, "Conversion failed when converting the varchar value '" & s & "' to data type " & typ & ".")
            End If
        End If
        Select Case kind
            Case K.Str
                If TypeOf v Is DateTime Then Return CDate(v).ToString(DtFmt, Inv)
                If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
                If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
                Dim s = Convert.ToString(v, Inv)
                Dim m = Regex.Match(typ, "\((\d+)\)") ' CAST(x AS varchar(n)) cuts
                Return If(m.Success AndAlso s.Length > CInt(m.Groups(1).Value), s.Substring(0, CInt(m.Groups(1).Value)), s)
            Case K.DateTime
                Return CDate(ToDate(v)).ToString(DtFmt, Inv)
            Case K.Bit
                Return If(Convert.ToDouble(v, Inv) <> 0, 1L, 0L)
            Case K.Money, K.Real
                If TypeOf v Is DateTime Then v = (CDate(v) - New DateTime(1900, 1, 1)).TotalDays
                ' money is kept as a double, so arithmetic on it can carry binary rounding that
                ' SQL Server's fixed four-decimal money does not; ToNet rounds to four places only
                ' when reading.
                Return Convert.ToDouble(v, Inv)
        End Select
        If TypeOf v Is DateTime Then Return CLng(Math.Floor((CDate(v) - New DateTime(1900, 1, 1)).TotalDays))
        ' There is no range check: a value beyond int or smallint is kept as a long here, whereas
        ' SQL Server raises an arithmetic overflow error.
        Return CLng(Math.Truncate(Convert.ToDouble(v, Inv)))
    End Function

    ' A value read from SQLite as the .NET type SqlClient gives for the column's type.
    Function ToNet(v As Object, kind As K, typ As String) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Try
            Select Case kind
                Case K.Str
                    Dim s = If(TypeOf v Is String, CStr(v), Convert.ToString(ConvertTo(v, "varchar"), Inv))
                    Dim m = Regex.Match(If(typ, ""), "^n?char\((\d+)\)$", RegexOptions.IgnoreCase)
                    Return If(m.Success, s.PadRight(CInt(m.Groups(1).Value)), s)
                Case K.DateTime : Return ToDate(v)
                Case K.Bit : Return CLng(ConvertTo(v, "bit")) <> 0
                Case K.Money : Return Decimal.Round(CDec(ConvertTo(v, "money")), 4)
                Case K.Real : Return CSng(ConvertTo(v, "real"))
                Case K.Int : Return CInt(ConvertTo(v, "int"))
            End Select
            Return CShort(ConvertTo(v, "smallint"))
        Catch ex As Exception
            ' A value that can't be converted comes back as NULL here; SQL Server would end the
            ' query with a conversion error.
            Return DBNull.Value
        End Try
    End Function

    ' Value of a request parameter as SQLite binds it.
    Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return CDate(v).ToString(DtFmt, Inv)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single OrElse TypeOf v Is Double Then Return Convert.ToDouble(v, Inv)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return Convert.ToInt64(v)
        Return v
    End Function

    Function DatePart(part As String, d As DateTime) As Long
        ' Only yy and mm are recognised; SQL Server also accepts the other dateparts, such as
        ' year, month, day, dd and hour.
        Select Case part.ToLower()
            Case "yy" : Return d.Year
            Case "mm" : Return d.Month
        End Select
        Throw New TsqlError(155, "'" & part & "' is not a recognized datepart option.")
    End Function
End Module

' SQL Server's default Japanese collation: case, kana and width insensitive; trailing spaces ignored.
<SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
Public Class CollTsql
    Inherits SqliteFunction
    Private Shared ReadOnly Ja As CompareInfo = CultureInfo.GetCultureInfo("ja-JP").CompareInfo
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return Ja.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CompareOptions.IgnoreCase Or CompareOptions.IgnoreKanaType Or CompareOptions.IgnoreWidth)
    End Function
End Class

' Base of the scalar functions: a failed conversion gives NULL (an exception must not cross SQLite).
Public MustInherit Class Fn
    Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Try
            If a.Contains(DBNull.Value) Then Return DBNull.Value
            Return Calc(a)
        Catch ex As Exception
            ' Where this gives NULL, SQL Server ends the statement with a conversion error such as
            ' 245 or 241.
            Return DBNull.Value
        End Try
    End Function
    Protected MustOverride Function Calc(a As Object()) As Object
End Class

<SqliteFunction(Name:="tsql_left", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnLeft
    Inherits Fn
    Protected Overrides Function Calc(a As Object()) As Object
        If a(0) Is DBNull.Value Then Return DBNull.Value
        Dim s = CStr(ConvertTo(a(0), "varchar"))
        ' A negative length gives an empty string here, in FnRight too, where SQL Server's LEFT
        ' and RIGHT raise an invalid length error.
        Return s.Substring(0, Math.Max(0, Math.Min(s.Length, CInt(a(1)))))
    End Function
End Class

<SqliteFunction(Name:="tsql_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnRight
    Inherits Fn
    Protected Overrides Function Calc(a As Object()) As Object
        If a(0) Is DBNull.Value Then Return DBNull.Value
        Dim s = CStr(ConvertTo(a(0), "varchar"))
        Dim n = Math.Max(0, Math.Min(s.Length, CInt(a(1))))
        Return s.Substring(s.Length - n)
    End Function
End Class

<SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnDatePart
    Inherits Fn
    Protected Overrides Function Calc(a As Object()) As Object
        Return DatePart(CStr(a(0)), CDate(ToDate(a(1))))
    End Function
End Class

' tsql_conv(value, 'type'): CAST, and values written to or compared with typed columns.
<SqliteFunction(Name:="tsql_conv", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnConv
    Inherits Fn
    Protected Overrides Function Calc(a As Object()) As Object
        Return ConvertTo(a(0), CStr(a(1)))
    End Function
End Class
