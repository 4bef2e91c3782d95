' The TDS column types this stand-in sends.
Enum ColKind
    Int
    Bit
    Float
    Money
    DateTime
    Text
    Binary
End Enum

Class ResultColumn
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer ' Int: bytes; Text: 4000, or 0 for nvarchar(max)
End Class

' One statement's outcome: a result set (Columns and Rows) or a row count.
Class StmtResult
    Public Columns As List(Of ResultColumn)
    Public Rows As List(Of Object())
    Public Count As Long
    Public Command As Integer
End Class

' One client's connection to a catalog's SQLite file; runs T-SQL statements and procedures.
Class SqlRunner
    Implements IDisposable

    Private ReadOnly _store As CatalogStore
    Private ReadOnly _conn As SqliteConnection
    Private _textColumns As HashSet(Of String)

    Sub New(store As CatalogStore, catalog As String, file As String)
        _store = store
        _conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        _conn.Open()
        Exec("PRAGMA journal_mode=WAL")
        Exec("PRAGMA busy_timeout=30000")
        Exec("CREATE TABLE IF NOT EXISTS __standin_procs (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)")
        SqlFunctions.Register(_conn)
        ' Unlike SQL Server, where @@TRANCOUNT counts nested BEGIN TRANSACTIONs, this gives only 0
        ' or 1, depending on whether SQLite has left autocommit mode.
        _conn.CreateFunction("tsql_trancount", Function() CLng(If(SQLitePCL.raw.sqlite3_get_autocommit(_conn.Handle) = 0, 1, 0)))
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        _conn.Dispose()
    End Sub

    Private Sub Exec(sql As String)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Sub Begin()
        Exec("BEGIN IMMEDIATE")
    End Sub

    Sub Commit()
        Exec("COMMIT")
    End Sub

    Sub Rollback()
        If Not _conn.Handle Is Nothing AndAlso SQLitePCL.raw.sqlite3_get_autocommit(_conn.Handle) = 0 Then Exec("ROLLBACK")
    End Sub

    Sub Save(name As String)
        Exec("SAVEPOINT [" & name & "]")
    End Sub

    Sub RollbackTo(name As String)
        Exec("ROLLBACK TO [" & name & "]")
    End Sub

    ' Runs a schema script, batch by batch, in one transaction.
    Sub RunScript(script As String)
        Exec("BEGIN")
        For Each batch In TSql.SplitBatches(script)
            Execute(batch, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), New List(Of StmtResult)())
        Next
        Exec("COMMIT")
    End Sub

    ' Runs a batch; params (names with @, case-insensitive) also take the variables it sets.
    Sub Execute(sql As String, params As Dictionary(Of String, Object), results As List(Of StmtResult))
        RunTokens(TSql.Tokenize(sql), params, results)
    End Sub

    Private Sub RunTokens(tokens As List(Of Tok), vars As Dictionary(Of String, Object), results As List(Of StmtResult))
        For Each st In TSql.SplitStatements(tokens)
            RunStatement(st, vars, results)
        Next
    End Sub

    Private Sub RunStatement(st As List(Of Tok), vars As Dictionary(Of String, Object), results As List(Of StmtResult))
        Dim first = st(0).Text.ToUpperInvariant()
        Select Case first
            ' Only SET @variable = expression is carried out. Any other SET, such as SET NOCOUNT
            ' ON or SET DATEFIRST, is dropped without effect or error, whereas SQL Server applies
            ' it.
            Case "SET"
                If st.Count > 2 AndAlso st(1).Kind = TokKind.Var AndAlso st(2).Text = "=" Then
                    vars(st(1).Text) = Scalar(st.Skip(3).ToList(), vars)
                End If
                Return
            ' The declared type is ignored, so a variable keeps whatever value SQLite returns. SQL
            ' Server instead converts each assigned value to the declared type.
            Case "DECLARE"
                For Each part In SplitCommas(st.Skip(1).ToList())
                    Dim eq = part.FindIndex(Function(x) x.Text = "=")
                    vars(part(0).Text) = If(eq < 0, DBNull.Value, Scalar(part.Skip(eq + 1).ToList(), vars))
                Next
                Return
            ' These are skipped outright. USE does not switch catalogs, PRINT sends no message,
            ' RETURN does not end the batch or procedure, and an IF statement's condition is never
            ' evaluated.
            Case "USE", "PRINT", "IF", "RETURN", "GRANT", "GO"
                Return
            Case "BACKUP"
                Backup(st, vars)
                Return
            Case "EXEC", "EXECUTE"
                Dim k = 1
                Dim name = st(k).Text
                While k + 2 < st.Count AndAlso st(k + 1).Text = "."
                    k += 2 : name = st(k).Text
                End While
                Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each part In SplitCommas(st.Skip(k + 1).ToList())
                    ' Each argument is taken as @name = value, so part(0) is its name. A
                    ' positional argument, which SQL Server binds by order, is keyed here by its
                    ' first token instead, and OUTPUT values are never passed back.
                    args(part(0).Text) = Scalar(part.Skip(2).ToList(), vars)
                Next
                ExecProc(name, args, results)
                Return
            Case "CREATE", "ALTER", "DROP"
                _textColumns = Nothing
                Dim k = 1
                If st(k).IsWord("OR") Then k += 2
                If st(k).IsWord("PROC", "PROCEDURE") Then
                    Dim name = ObjectName(st, k + 1)
                    Using cmd = _conn.CreateCommand()
                        If first = "DROP" Then
                            cmd.CommandText = "DELETE FROM __standin_procs WHERE name = @n"
                        Else
                            cmd.CommandText = "INSERT OR REPLACE INTO __standin_procs (name, definition) VALUES (@n, @d)"
                            cmd.Parameters.AddWithValue("@d", TSql.Render(st))
                        End If
                        cmd.Parameters.AddWithValue("@n", name)
                        cmd.ExecuteNonQuery()
                    End Using
                    Return
                End If
                If first = "CREATE" AndAlso st(1).IsWord("TABLE") Then st = TableDefinition(st)
                ' Dropping a table or view that does not exist is therefore not an error here,
                ' whereas SQL Server raises one unless the statement says IF EXISTS.
                If first = "DROP" AndAlso Not st(2).IsWord("IF") Then
                    st = st.Take(2).Concat({New Tok(TokKind.Word, "IF"), New Tok(TokKind.Word, "EXISTS")}).Concat(st.Skip(2)).ToList()
                End If
                ' ALTER on anything but a procedure does nothing here, so ALTER TABLE or ALTER
                ' VIEW leaves the SQLite schema unchanged.
                If first = "ALTER" Then Return
        End Select
        RunSql(TSql.Translate(st, IsText(vars)), st, vars, results)
    End Sub

    ' A name after CREATE PROCEDURE and such: the last part of dbo.name.
    Private Shared Function ObjectName(st As List(Of Tok), k As Integer) As String
        Dim name = st(k).Text
        While k + 2 < st.Count AndAlso st(k + 1).Text = "."
            k += 2 : name = st(k).Text
        End While
        Return name
    End Function

    Private Shared Function SplitCommas(s As List(Of Tok)) As List(Of List(Of Tok))
        Dim parts As New List(Of List(Of Tok))()
        Dim cur As New List(Of Tok)()
        Dim depth = 0
        For Each t In s
            If t.Text = "(" Then depth += 1
            If t.Text = ")" Then depth -= 1
            If depth = 0 AndAlso t.Kind = TokKind.Punct AndAlso t.Text = "," Then
                parts.Add(cur) : cur = New List(Of Tok)()
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then parts.Add(cur)
        Return parts
    End Function

    ' CREATE TABLE: an IDENTITY key becomes INTEGER PRIMARY KEY AUTOINCREMENT; bracketed type
    ' names lose their brackets.
    Private Shared Function TableDefinition(st As List(Of Tok)) As List(Of Tok)
        Dim open = st.FindIndex(Function(x) x.Text = "(")
        Dim close = open, depth = 0
        Do
            If st(close).Text = "(" Then depth += 1
            If st(close).Text = ")" Then depth -= 1
            If depth = 0 Then Exit Do
            close += 1
        Loop
        Dim defs = SplitCommas(st.GetRange(open + 1, close - open - 1))
        Dim identity As String = Nothing
        Dim keyed = False
        For Each d In defs
            Dim k = d.FindIndex(Function(x) x.IsWord("IDENTITY"))
            If k > 0 AndAlso Not d(0).IsWord("CONSTRAINT", "PRIMARY") Then
                identity = d(0).Text
                ' IDENTITY and its (seed, increment) are removed. The column numbers itself only
                ' when it is also the key, through AUTOINCREMENT below, and then starts at 1 and
                ' steps by 1, whatever seed and increment were given.
                d.RemoveAt(k)
                If k < d.Count AndAlso d(k).Text = "(" Then d.RemoveRange(k, d.FindIndex(k, Function(x) x.Text = ")") - k + 1)
                Dim p = d.FindIndex(Function(x) x.IsWord("PRIMARY"))
                If p > 0 Then
                    d.RemoveRange(p, 2)
                    keyed = True
                End If
            End If
        Next
        Dim output As New List(Of List(Of Tok))()
        For Each d In defs
            Dim p = d.FindIndex(Function(x) x.IsWord("PRIMARY"))
            If identity IsNot Nothing AndAlso (d(0).IsWord("CONSTRAINT") OrElse d(0).IsWord("PRIMARY")) AndAlso p >= 0 Then
                Dim cols = d.Skip(p + 2).Where(Function(x) x.Kind = TokKind.Word OrElse x.Kind = TokKind.Ident).Where(Function(x) Not x.IsWord("ASC", "DESC", "CLUSTERED", "NONCLUSTERED")).ToList()
                If cols.Count = 1 AndAlso cols(0).Text = identity Then
                    keyed = True
                    Continue For
                End If
            End If
            If d(0).Kind = TokKind.Ident OrElse (d(0).Kind = TokKind.Word AndAlso Not d(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK")) Then
                If d.Count > 1 AndAlso d(1).Kind = TokKind.Ident Then d(1) = New Tok(TokKind.Word, d(1).Text)
            End If
            output.Add(d)
        Next
        If identity IsNot Nothing AndAlso keyed Then
            For Each d In output
                If d(0).Text = identity Then
                    Dim rest = d.Skip(2).ToList()
                    If rest.Count > 0 AndAlso rest(0).Text = "(" Then rest = rest.Skip(rest.FindIndex(Function(x) x.Text = ")") + 1).ToList()
                    d.RemoveRange(1, d.Count - 1)
                    d.Add(New Tok(TokKind.Word, "integer PRIMARY KEY AUTOINCREMENT"))
                    d.AddRange(rest)
                End If
            Next
        End If
        Dim result = st.Take(open + 1).ToList()
        For i = 0 To output.Count - 1
            If i > 0 Then result.Add(New Tok(TokKind.Punct, ","))
            result.AddRange(output(i))
        Next
        result.AddRange(st.Skip(close))
        Return result
    End Function

    Private Function IsText(vars As Dictionary(Of String, Object)) As Func(Of Tok, Boolean)
        If _textColumns Is Nothing Then
            Dim texts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim others As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = _conn.CreateCommand()
                cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type IN ('table', 'view')"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim type = If(r.IsDBNull(1), "", r.GetString(1)).ToLowerInvariant()
                        If type.Contains("char") OrElse type.Contains("text") Then texts.Add(r.GetString(0)) Else others.Add(r.GetString(0))
                    End While
                End Using
            End Using
            texts.ExceptWith(others)
            _textColumns = texts
        End If
        Dim columns = _textColumns
        Return Function(t As Tok) As Boolean
                   If t.Kind = TokKind.Var Then Return vars.ContainsKey(t.Text) AndAlso TypeOf vars(t.Text) Is String
                   Return (t.Kind = TokKind.Word OrElse t.Kind = TokKind.Ident) AndAlso columns.Contains(t.Text)
               End Function
    End Function

    Private Function NewCommand(sql As String, st As IEnumerable(Of Tok), vars As Dictionary(Of String, Object)) As SqliteCommand
        Dim cmd = _conn.CreateCommand()
        cmd.CommandText = sql
        For Each t In st
            If t.Kind = TokKind.Var AndAlso Not t.Text.StartsWith("@@") AndAlso Not cmd.Parameters.Contains(t.Text) Then
                If Not vars.ContainsKey(t.Text) Then Throw New InvalidOperationException("Must declare the scalar variable """ & t.Text & """.")
                cmd.Parameters.AddWithValue(t.Text, If(vars(t.Text), DBNull.Value))
            End If
        Next
        Return cmd
    End Function

    Private Function Scalar(expr As List(Of Tok), vars As Dictionary(Of String, Object)) As Object
        If expr.Count = 0 Then Return DBNull.Value
        Using cmd = NewCommand("SELECT " & TSql.Translate(expr, IsText(vars)), expr, vars)
            Return If(cmd.ExecuteScalar(), DBNull.Value)
        End Using
    End Function

    Private Sub RunSql(sql As String, st As List(Of Tok), vars As Dictionary(Of String, Object), results As List(Of StmtResult))
        Using cmd = NewCommand(sql, st, vars)
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    Dim code = 0
                    Select Case st(0).Text.ToUpperInvariant()
                        Case "INSERT" : code = &HC3
                        Case "DELETE" : code = &HC4
                        Case "UPDATE" : code = &HC5
                        Case Else : Return
                    End Select
                    r.Close()
                    results.Add(New StmtResult With {.Count = r.RecordsAffected, .Command = code})
                    Return
                End If
                Dim declared(r.FieldCount - 1) As String
                For i = 0 To r.FieldCount - 1
                    Try
                        declared(i) = r.GetDataTypeName(i)
                    Catch
                    End Try
                Next
                Dim rows As New List(Of Object())()
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    r.GetValues(row)
                    rows.Add(row)
                End While
                Dim columns As New List(Of ResultColumn)()
                For i = 0 To r.FieldCount - 1
                    Dim c = Values.ColumnFor(declared(i), rows, i)
                    c.Name = r.GetName(i)
                    columns.Add(c)
                Next
                results.Add(New StmtResult With {.Columns = columns, .Rows = rows, .Count = rows.Count, .Command = &HC1})
            End Using
        End Using
    End Sub

    ' Runs a stored procedure kept by CREATE PROCEDURE, its parameters bound by name.
    Sub ExecProc(name As String, args As Dictionary(Of String, Object), results As List(Of StmtResult))
        Dim parts = TSql.Tokenize(name)
        name = parts(parts.Count - 1).Text
        Dim definition As Object
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SELECT definition FROM __standin_procs WHERE name = @n"
            cmd.Parameters.AddWithValue("@n", name)
            definition = cmd.ExecuteScalar()
        End Using
        If definition Is Nothing Then Throw New InvalidOperationException("Could not find stored procedure '" & name & "'.")
        Dim s = TSql.Tokenize(CStr(definition))
        Dim k = s.FindIndex(Function(x) x.IsWord("PROC", "PROCEDURE")) + 1
        While k + 1 < s.Count AndAlso s(k + 1).Text = "."
            k += 2
        End While
        k += 1
        Dim asAt = k, depth = 0
        While Not (depth = 0 AndAlso s(asAt).IsWord("AS"))
            If s(asAt).Text = "(" Then depth += 1
            If s(asAt).Text = ")" Then depth -= 1
            asAt += 1
        End While
        Dim header = s.GetRange(k, asAt - k)
        If header.Count > 0 AndAlso header(0).Text = "(" Then header = header.GetRange(1, header.Count - 2)
        Dim vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each p In SplitCommas(header)
            If p.Count = 0 OrElse p(0).Kind <> TokKind.Var Then Continue For
            Dim eq = p.FindIndex(Function(x) x.Text = "=")
            ' An argument with no matching parameter in the header is silently ignored, whereas
            ' SQL Server reports that it is not a parameter of the procedure.
            If args.ContainsKey(p(0).Text) Then
                vars(p(0).Text) = args(p(0).Text)
            ElseIf eq > 0 Then
                vars(p(0).Text) = Scalar(p.Skip(eq + 1).Where(Function(x) Not x.IsWord("OUTPUT", "OUT", "READONLY")).ToList(), vars)
            Else
                Throw New InvalidOperationException("Procedure or function '" & name & "' expects parameter '" & p(0).Text & "', which was not supplied.")
            End If
        Next
        RunTokens(s.Skip(asAt + 1).ToList(), vars, results)
    End Sub

    ' BACKUP DATABASE name TO DISK = path: a copy of the catalog's file at that path, a Windows path
    ' (C:\SQL_Backup\x.bak) being taken under the data folder (C/SQL_Backup/x.bak).
    Private Sub Backup(st As List(Of Tok), vars As Dictionary(Of String, Object))
        ' Any WITH options, such as INIT or COMPRESSION, are not read. The output is a SQLite copy
        ' of the catalog, not a SQL Server backup set.
        Dim k = st.FindIndex(Function(x) x.IsWord("DISK")) + 2
        Dim e = st.FindIndex(k, Function(x) x.IsWord("WITH"))
        Dim target = CStr(Scalar(st.GetRange(k, If(e < 0, st.Count, e) - k), vars))
        Dim m = Text.RegularExpressions.Regex.Match(target, "^([A-Za-z]):[\\/](.*)$")
        If m.Success Then
            target = Path.Combine(_store.DataFolder, m.Groups(1).Value.ToUpperInvariant(), m.Groups(2).Value.Replace("\"c, "/"c))
        Else
            target = Path.Combine(_store.DataFolder, target.Replace("\"c, "/"c))
        End If
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        ' An existing file is always replaced, whereas SQL Server by default (NOINIT) appends a
        ' new backup set to it.
        If IO.File.Exists(target) Then IO.File.Delete(target)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "VACUUM INTO @p"
            cmd.Parameters.AddWithValue("@p", target)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class

' Conversions between SQLite values and the TDS column types.
Module Values

    Function DateText(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private ReadOnly DatePattern As New Text.RegularExpressions.Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}$")

    Function ToDate(v As Object) As DateTime?
        If TypeOf v Is DateTime Then Return CDate(v)
        Dim s = TryCast(v, String)
        Dim d As DateTime
        If s IsNot Nothing AndAlso DateTime.TryParse(s.Trim(), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    ' The column type for a declared type, or, for an expression, for the values it gave.
    Function ColumnFor(declared As String, rows As List(Of Object()), i As Integer) As ResultColumn
        Dim c As New ResultColumn With {.Kind = ColKind.Text, .Size = 4000}
        Dim t = If(declared, "").ToLowerInvariant().Replace("[", "").Replace("]", "")
        ' Microsoft.Data.Sqlite names a column without a declared type after its first value (TEXT,
        ' BLOB for NULL); it calls an INTEGER PRIMARY KEY "INTEGER".
        Dim known = t <> "" AndAlso declared <> "TEXT" AndAlso declared <> "BLOB"
        Dim vals = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
        If known Then
            If declared = "INTEGER" AndAlso vals.Any(Function(v) TypeOf v Is Double) Then
                c.Kind = ColKind.Float
            ElseIf t.Contains("int") Then
                c.Kind = ColKind.Int
                c.Size = If(t.Contains("bigint"), 8, If(t.Contains("smallint"), 2, If(t.Contains("tinyint"), 1, 4)))
            ElseIf t.Contains("bit") Then
                c.Kind = ColKind.Bit
            ElseIf t.Contains("money") OrElse t.Contains("decimal") OrElse t.Contains("numeric") Then
                ' Decimal and numeric columns are reported as money, so their declared precision
                ' and scale are not carried to the client.
                c.Kind = ColKind.Money
            ElseIf t.Contains("float") OrElse t.Contains("real") OrElse t.Contains("double") Then
                c.Kind = ColKind.Float
            ElseIf t.Contains("char") OrElse t.Contains("text") OrElse t.Contains("clob") Then
                c.Kind = ColKind.Text
            ElseIf t.Contains("date") OrElse t.Contains("time") Then
                c.Kind = ColKind.DateTime
            ElseIf t.Contains("binary") OrElse t.Contains("image") OrElse t.Contains("blob") Then
                c.Kind = ColKind.Binary
            Else
                known = False
            End If
        End If
        If Not known AndAlso vals.Count > 0 Then
            If vals.All(Function(v) TypeOf v Is Long) Then
                c.Kind = ColKind.Int : c.Size = 4
            ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                c.Kind = ColKind.Float
            ElseIf vals.All(Function(v) TypeOf v Is String AndAlso DatePattern.IsMatch(CStr(v))) Then
                c.Kind = ColKind.DateTime
            ElseIf vals.All(Function(v) TypeOf v Is Byte()) Then
                c.Kind = ColKind.Binary
            End If
        End If
        If c.Kind = ColKind.Int AndAlso c.Size < 8 Then
            Dim limit = If(c.Size = 4, Integer.MaxValue, If(c.Size = 2, Short.MaxValue, 255))
            If vals.Any(Function(v) TypeOf v Is Long AndAlso (CLng(v) > limit OrElse CLng(v) < -limit - 1)) Then c.Size = 8
        End If
        If c.Kind = ColKind.Text AndAlso vals.Any(Function(v) TypeOf v Is String AndAlso CStr(v).Length > 4000) Then c.Size = 0
        Return c
    End Function

    ' A SQLite value as the column type takes it; Nothing for NULL or a value that does not fit.
    Function ForKind(kind As ColKind, v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Dim ci = CultureInfo.InvariantCulture
        Dim s = TryCast(v, String)
        Dim d As Double
        Dim isNumber = TypeOf v Is Long OrElse TypeOf v Is Double OrElse (s IsNot Nothing AndAlso Double.TryParse(s, NumberStyles.Float, ci, d))
        If isNumber AndAlso s Is Nothing Then d = Convert.ToDouble(v, ci)
        Select Case kind
            Case ColKind.Int
                If TypeOf v Is Long Then Return v
                Return If(isNumber, CObj(CLng(Math.Truncate(d))), Nothing)
            Case ColKind.Bit
                If isNumber Then Return d <> 0
                If s IsNot Nothing AndAlso (s.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase)) Then Return s.Equals("true", StringComparison.OrdinalIgnoreCase)
                Return Nothing
            Case ColKind.Float
                Return If(isNumber, CObj(d), Nothing)
            Case ColKind.Money
                If TypeOf v Is Long Then Return CDec(CLng(v))
                If s IsNot Nothing Then
                    Dim m As Decimal
                    Return If(Decimal.TryParse(s, NumberStyles.Float, ci, m), CObj(m), Nothing)
                End If
                Return If(isNumber, CObj(CDec(d)), Nothing)
            Case ColKind.DateTime
                Dim dt = ToDate(v)
                Return If(dt.HasValue, CObj(dt.Value), Nothing)
            Case ColKind.Text
                If TypeOf v Is Double Then Return CDbl(v).ToString("R", ci)
                If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
                Return Convert.ToString(v, ci)
            Case Else
                If TypeOf v Is Byte() Then Return v
                Return If(s IsNot Nothing, Encoding.UTF8.GetBytes(s), Nothing)
        End Select
    End Function

End Module

' The T-SQL functions the views and procedures call that SQLite lacks.
Module SqlFunctions

    Sub Register(conn As SqliteConnection)
        conn.CreateFunction(Of String, Object, Object, Object)("DATEADD", AddressOf DateAdd, True)
        conn.CreateFunction(Of String, Object, Object, Object)("DATEDIFF", AddressOf DateDiff, True)
        conn.CreateFunction(Of String, Object, Object)("DATEPART", AddressOf DatePart, True)
        conn.CreateFunction(Of Object, Object)("YEAR", Function(d) DatePart("year", d), True)
        conn.CreateFunction(Of Object, Object)("MONTH", Function(d) DatePart("month", d), True)
        conn.CreateFunction(Of Object, Object)("DAY", Function(d) DatePart("day", d), True)
        conn.CreateFunction(Of String, Object, Object)("CONVERT", Function(t, v) ConvertTo(t, v, Nothing), True)
        conn.CreateFunction(Of String, Object, Object, Object)("CONVERT", AddressOf ConvertTo, True)
        ' The search is ordinal and so case-sensitive, whereas SQL Server follows the collation,
        ' which is usually case-insensitive.
        conn.CreateFunction(Of String, String, Object)("CHARINDEX", Function(a, b) If(a Is Nothing OrElse b Is Nothing, CObj(DBNull.Value), CObj(CLng(b.IndexOf(a, StringComparison.Ordinal) + 1))), True)
        ' A negative length is clamped to 0 here, giving an empty string, whereas SQL Server's
        ' LEFT and RIGHT raise an invalid-length error.
        conn.CreateFunction(Of String, Long, Object)("tsql_left", Function(s, n) If(s Is Nothing, CObj(DBNull.Value), s.Substring(0, CInt(Math.Min(Math.Max(n, 0), s.Length)))), True)
        conn.CreateFunction(Of String, Long, Object)("tsql_right", Function(s, n) If(s Is Nothing, CObj(DBNull.Value), s.Substring(s.Length - CInt(Math.Min(Math.Max(n, 0), s.Length)))), True)
    End Sub

    Private Function Part(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case Else : Throw New ArgumentException("unknown date part " & p)
        End Select
    End Function

    Private Function DateAdd(p As String, n As Object, d As Object) As Object
        Dim dt = Values.ToDate(d)
        If Not dt.HasValue OrElse n Is Nothing OrElse TypeOf n Is DBNull Then Return DBNull.Value
        ' CInt rounds to the nearest even integer, so a count of 2.5 adds 2 and 1.5 adds 2. SQL
        ' Server's DATEADD truncates the fraction instead, giving 2 and 1.
        Dim k = CInt(Convert.ToDouble(n, CultureInfo.InvariantCulture))
        Dim v = dt.Value
        Select Case Part(p)
            Case "year" : v = v.AddYears(k)
            Case "quarter" : v = v.AddMonths(3 * k)
            Case "month" : v = v.AddMonths(k)
            Case "week" : v = v.AddDays(7 * k)
            Case "hour" : v = v.AddHours(k)
            Case "minute" : v = v.AddMinutes(k)
            Case "second" : v = v.AddSeconds(k)
            Case Else : v = v.AddDays(k)
        End Select
        Return Values.DateText(v)
    End Function

    Private Function DateDiff(p As String, a As Object, b As Object) As Object
        Dim x = Values.ToDate(a), y = Values.ToDate(b)
        If Not x.HasValue OrElse Not y.HasValue Then Return DBNull.Value
        Dim d1 = x.Value, d2 = y.Value
        Select Case Part(p)
            Case "year" : Return CLng(d2.Year - d1.Year)
            Case "quarter" : Return CLng((d2.Year - d1.Year) * 4 + (d2.Month - 1) \ 3 - (d1.Month - 1) \ 3)
            Case "month" : Return CLng((d2.Year - d1.Year) * 12 + d2.Month - d1.Month)
            Case "week" : Return CLng(Math.Floor((d2.Date.AddDays(-CInt(d2.DayOfWeek)) - d1.Date.AddDays(-CInt(d1.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng((d2.Date.AddHours(d2.Hour) - d1.Date.AddHours(d1.Hour)).TotalHours)
            Case "minute" : Return CLng((New DateTime(d2.Year, d2.Month, d2.Day, d2.Hour, d2.Minute, 0) - New DateTime(d1.Year, d1.Month, d1.Day, d1.Hour, d1.Minute, 0)).TotalMinutes)
            Case "second" : Return CLng(Math.Truncate((d2 - d1).TotalSeconds))
            Case Else : Return CLng((d2.Date - d1.Date).TotalDays)
        End Select
    End Function

    Private Function DatePart(p As String, d As Object) As Object
        Dim x = Values.ToDate(d)
        If Not x.HasValue Then Return DBNull.Value
        Dim v = x.Value
        Select Case Part(p)
            Case "year" : Return CLng(v.Year)
            Case "quarter" : Return CLng((v.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(v.Month)
            Case "dayofyear" : Return CLng(v.DayOfYear)
            Case "week" : Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(v, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
            ' Sunday is always 1, as in SQL Server with its default DATEFIRST of 7. SET DATEFIRST
            ' has no effect here.
            Case "weekday" : Return CLng(v.DayOfWeek) + 1
            Case "hour" : Return CLng(v.Hour)
            Case "minute" : Return CLng(v.Minute)
            Case "second" : Return CLng(v.Second)
            Case Else : Return CLng(v.Day)
        End Select
    End Function

    ' CONVERT(type, value[, style]) for the types and date styles the views use.
    Private Function ConvertTo(type As String, v As Object, style As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim t = type.ToLowerInvariant().Replace("[", "").Replace("]", "")
        Dim ci = CultureInfo.InvariantCulture
        If t.Contains("char") OrElse t.Contains("text") Then
            Dim s As String
            Dim dt = If(TypeOf v Is String AndAlso style IsNot Nothing AndAlso Not TypeOf style Is DBNull, Values.ToDate(v), Nothing)
            If dt.HasValue Then
                Select Case Convert.ToInt32(style, ci)
                    Case 111 : s = dt.Value.ToString("yyyy/MM/dd", ci)
                    Case 11 : s = dt.Value.ToString("yy/MM/dd", ci)
                    Case 112 : s = dt.Value.ToString("yyyyMMdd", ci)
                    Case 12 : s = dt.Value.ToString("yyMMdd", ci)
                    Case 23 : s = dt.Value.ToString("yyyy-MM-dd", ci)
                    Case 108, 8 : s = dt.Value.ToString("HH:mm:ss", ci)
                    Case 101 : s = dt.Value.ToString("MM/dd/yyyy", ci)
                    Case 103 : s = dt.Value.ToString("dd/MM/yyyy", ci)
                    Case Else : s = dt.Value.ToString("yyyy-MM-dd HH:mm:ss", ci)
                End Select
            Else
                s = CStr(Values.ForKind(ColKind.Text, v))
            End If
            ' A length is applied only when one is written, as in varchar(10). SQL Server cuts a
            ' CONVERT to varchar with no length at 30 characters; this keeps the whole string.
            Dim m = Text.RegularExpressions.Regex.Match(t, "\((\d+)\)")
            If m.Success AndAlso s.Length > CInt(m.Groups(1).Value) Then s = s.Substring(0, CInt(m.Groups(1).Value))
            Return s
        End If
        If t.Contains("int") OrElse t = "bit" Then Return If(Values.ForKind(ColKind.Int, v), DBNull.Value)
        If t.Contains("date") OrElse t.Contains("time") Then
            Dim dt = Values.ToDate(v)
            Return If(dt.HasValue, CObj(Values.DateText(dt.Value)), DBNull.Value)
        End If
        ' Decimal, numeric and money targets end up here and come back as a double, not an exact
        ' decimal as in SQL Server.
        Return If(Values.ForKind(ColKind.Float, v), DBNull.Value)
    End Function

End Module
