' T-SQL text: tokens, batches, statements, and the translation to SQLite of what the program and
' its schema use.
Enum TokKind
    Str
    Ident
    Word
    Var
    Num
    Punct
End Enum

Class Tok
    Public Kind As TokKind
    Public Text As String

    Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ' A name, bracketed or not.
    Function IsName(name As String) As Boolean
        Return (Kind = TokKind.Word OrElse Kind = TokKind.Ident) AndAlso String.Equals(Text, name, StringComparison.OrdinalIgnoreCase)
    End Function

    ReadOnly Property Sql As String
        Get
            Select Case Kind
                Case TokKind.Str : Return "'" & Text.Replace("'", "''") & "'"
                Case TokKind.Ident : Return "[" & Text.Replace("]", "]]") & "]"
                Case Else : Return Text
            End Select
        End Get
    End Property
End Class

Module TSql

    ' Tokens without white space and comments.
    Function Tokenize(sql As String) As List(Of Tok)
        Dim list As New List(Of Tok)()
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim nextC = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nextC = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf(0)
                    i += 1
                End While
            ElseIf c = "/"c AndAlso nextC = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, sql.Length, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nextC = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < sql.Length
                    If sql(i) = "'"c Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                list.Add(New Tok(TokKind.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < sql.Length
                    If sql(i) = close Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = close Then
                            sb.Append(close) : i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                list.Add(New Tok(TokKind.Ident, sb.ToString()))
            ElseIf c = "@"c Then
                Dim s = i
                i += 1
                If i < sql.Length AndAlso sql(i) = "@"c Then i += 1
                While i < sql.Length AndAlso IsWordChar(sql(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Var, sql.Substring(s, i - s)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nextC)) Then
                Dim s = i
                While i < sql.Length AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Num, sql.Substring(s, i - s)))
            ElseIf IsWordChar(c) Then
                Dim s = i
                While i < sql.Length AndAlso IsWordChar(sql(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Word, sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < sql.Length, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "+=" Then
                    list.Add(New Tok(TokKind.Punct, two)) : i += 2
                Else
                    list.Add(New Tok(TokKind.Punct, c.ToString())) : i += 1
                End If
            End If
        End While
        Return list
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse (AscW(c) > 127 AndAlso Not Char.IsWhiteSpace(c))
    End Function

    ' A script's batches, split at the lines that say GO.
    Function SplitBatches(script As String) As List(Of String)
        Dim batches As New List(Of String)()
        Dim current As New StringBuilder()
        For Each line In script.Replace(vbCrLf, vbLf).Split(vbLf(0))
            ' A count after GO is matched, but the batch is kept only once, whereas sqlcmd and
            ' Management Studio run the preceding batch that many times.
            If Text.RegularExpressions.Regex.IsMatch(line, "^\s*GO\s*(\d+\s*)?(;\s*)?$", Text.RegularExpressions.RegexOptions.IgnoreCase) Then
                batches.Add(current.ToString())
                current.Clear()
            Else
                current.Append(line).Append(vbLf)
            End If
        Next
        batches.Add(current.ToString())
        Return batches
    End Function

    ' The statements of a batch: at semicolons, or where a keyword starts a new statement.
    Function SplitStatements(s As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))()
        Dim cur As New List(Of Tok)()
        Dim depth = 0, caseDepth = 0
        Dim flush = Sub()
                        If cur.Count > 0 Then result.Add(cur)
                        cur = New List(Of Tok)()
                    End Sub
        For i = 0 To s.Count - 1
            Dim t = s(i)
            If cur.Count = 0 AndAlso IsWholeBatch(s, i) Then
                cur.AddRange(s.Skip(i))
                Exit For
            End If
            If t.Text = "(" AndAlso t.Kind = TokKind.Punct Then depth += 1
            If t.Text = ")" AndAlso t.Kind = TokKind.Punct Then depth -= 1
            If depth = 0 Then
                If t.Kind = TokKind.Punct AndAlso t.Text = ";" Then
                    flush()
                    Continue For
                End If
                If t.IsWord("CASE") Then
                    caseDepth += 1
                ElseIf t.IsWord("END") AndAlso caseDepth > 0 Then
                    caseDepth -= 1
                ElseIf t.IsWord("END") OrElse (t.IsWord("BEGIN") AndAlso Not (i + 1 < s.Count AndAlso s(i + 1).IsWord("TRAN", "TRANSACTION"))) Then
                    flush()
                    Continue For
                ElseIf cur.Count > 0 AndAlso StartsStatement(t, cur, s(i - 1)) Then
                    flush()
                End If
            End If
            cur.Add(t)
        Next
        flush()
        Return result
    End Function

    Private Function IsWholeBatch(s As List(Of Tok), i As Integer) As Boolean
        If Not s(i).IsWord("CREATE", "ALTER") Then Return False
        Dim j = i + 1
        If j + 1 < s.Count AndAlso s(j).IsWord("OR") Then j += 2
        Return j < s.Count AndAlso s(j).IsWord("PROC", "PROCEDURE", "VIEW", "FUNCTION", "TRIGGER")
    End Function

    Private Function StartsStatement(t As Tok, cur As List(Of Tok), prev As Tok) As Boolean
        If t.Kind <> TokKind.Word Then Return False
        Dim first = cur(0)
        Select Case t.Text.ToUpperInvariant()
            Case "SELECT"
                If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return False
                If first.IsWord("INSERT") AndAlso Not cur.Any(Function(x) x.IsWord("VALUES")) Then Return False
                Return True
            Case "UPDATE", "DELETE"
                Return Not prev.IsWord("ON")
            Case "SET"
                If first.IsWord("UPDATE") AndAlso Not cur.Any(Function(x) x.IsWord("SET")) Then Return False
                Return True
            Case "INSERT", "BACKUP", "DECLARE", "EXEC", "EXECUTE", "CREATE", "ALTER", "DROP", "USE", "PRINT",
                 "TRUNCATE", "IF", "RETURN", "COMMIT", "ROLLBACK", "GRANT"
                Return True
        End Select
        Return False
    End Function

    Function Render(s As IEnumerable(Of Tok)) As String
        Return String.Join(" ", s.Select(Function(t) t.Sql))
    End Function

    Private Class Frame
        Public Func As String = ""
        Public Limit As String
        Public HasText As Boolean
        Public TypeText As String = ""
    End Class

    Private ReadOnly StringFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LTRIM", "RTRIM", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "UPPER", "LOWER", "SPACE", "REPLICATE"}
    Private ReadOnly DateTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "datetime", "date", "smalldatetime", "datetime2"}

    ' Translates one statement's tokens to SQLite. isText tells the names of text columns and
    ' text variables, so that + between strings becomes ||.
    Function Translate(s As List(Of Tok), isText As Func(Of Tok, Boolean)) As String
        Dim o As New List(Of String)()
        Dim frames As New Stack(Of Frame)()
        frames.Push(New Frame())
        Dim lastClosed As Frame = Nothing
        Dim concat = False
        Dim at = Function(k As Integer) As Tok
                     Return If(k < s.Count, s(k), New Tok(TokKind.Punct, ""))
                 End Function
        Dim i = 0
        While i < s.Count
            Dim t = s(i)
            Dim nx = at(i + 1)
            Dim closedNow As Frame = Nothing
            If (t.IsName("dbo")) AndAlso nx.Text = "." AndAlso nx.Kind = TokKind.Punct Then
                i += 2 : Continue While
            End If
            If t.Kind = TokKind.Word Then
                Dim u = t.Text.ToUpperInvariant()
                If u = "COLLATE" Then i += 2 : Continue While
                If u = "CLUSTERED" OrElse u = "NONCLUSTERED" Then i += 1 : Continue While
                If (u = "ON" OrElse u = "TEXTIMAGE_ON") AndAlso nx.IsName("PRIMARY") AndAlso Not at(i + 2).IsWord("KEY") Then i += 2 : Continue While
                If u = "WITH" AndAlso nx.Text = "(" Then
                    Dim d = 0
                    Do
                        i += 1
                        If s(i).Text = "(" Then d += 1
                        If s(i).Text = ")" Then d -= 1
                    Loop Until d = 0
                    i += 1 : Continue While
                End If
                If (u = "GETDATE" AndAlso nx.Text = "(") OrElse u = "CURRENT_TIMESTAMP" Then
                    o.Add("datetime('now','localtime')")
                    i += If(u = "GETDATE", 3, 1) : Continue While
                End If
                ' SCOPE_IDENTITY here and @@IDENTITY below both become last_insert_rowid(), so
                ' they give the same value. In SQL Server, @@IDENTITY differs from SCOPE_IDENTITY
                ' when a trigger inserts into a table with an identity column.
                If u = "SCOPE_IDENTITY" AndAlso nx.Text = "(" Then
                    o.Add("last_insert_rowid()") : i += 3 : Continue While
                End If
                If nx.Text = "(" AndAlso nx.Kind = TokKind.Punct Then
                    Select Case u
                        Case "ISNULL" : t = New Tok(TokKind.Word, "ifnull")
                        Case "LEN" : t = New Tok(TokKind.Word, "length")
                        Case "SUBSTRING" : t = New Tok(TokKind.Word, "substr")
                        Case "LEFT" : t = New Tok(TokKind.Word, "tsql_left")
                        Case "RIGHT" : t = New Tok(TokKind.Word, "tsql_right")
                        Case "DATEADD", "DATEDIFF", "DATEPART"
                            o.Add(u) : o.Add("(") : o.Add("'" & at(i + 2).Text & "'")
                            frames.Push(New Frame With {.Func = u})
                            i += 3 : Continue While
                        Case "CONVERT"
                            Dim typeText As New StringBuilder()
                            Dim k = i + 2, d = 0
                            While k < s.Count AndAlso Not (d = 0 AndAlso s(k).Text = ",")
                                If s(k).Text = "(" Then d += 1
                                If s(k).Text = ")" Then d -= 1
                                typeText.Append(s(k).Text)
                                k += 1
                            End While
                            o.Add("CONVERT") : o.Add("(") : o.Add("'" & typeText.ToString() & "'")
                            frames.Push(New Frame With {.Func = u, .TypeText = typeText.ToString()})
                            i = k : Continue While
                    End Select
                End If
                If u = "TOP" Then
                    Dim n As String
                    If nx.Text = "(" Then
                        n = at(i + 2).Text : i += 4
                    Else
                        n = nx.Text : i += 2
                    End If
                    ' With PERCENT, no LIMIT is recorded, so every row comes back, while SQL
                    ' Server returns only that percentage of the rows.
                    If at(i).IsWord("PERCENT") Then
                        i += 1
                    Else
                        frames.Peek().Limit = n
                    End If
                    Continue While
                End If
                If u = "AS" AndAlso frames.Peek().Func = "CAST" Then
                    frames.Peek().TypeText = nx.Text
                    If DateTypes.Contains(nx.Text) Then
                        o.Add("AS") : o.Add("TEXT") : i += 2 : Continue While
                    End If
                End If
                If u = "AS" OrElse u = "FROM" OrElse u = "WHERE" OrElse u = "AND" OrElse u = "OR" OrElse u = "WHEN" OrElse u = "THEN" OrElse u = "ELSE" OrElse u = "END" OrElse u = "ON" Then concat = False
            End If
            If t.Kind = TokKind.Var AndAlso t.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                o.Add("last_insert_rowid()") : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Var AndAlso t.Text.Equals("@@TRANCOUNT", StringComparison.OrdinalIgnoreCase) Then
                o.Add("tsql_trancount()") : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Punct Then
                Select Case t.Text
                    Case "("
                        If nx.IsWord("max") AndAlso at(i + 2).Text = ")" Then i += 3 : Continue While
                        Dim prev = If(i > 0, s(i - 1), Nothing)
                        frames.Push(New Frame With {.Func = If(prev IsNot Nothing AndAlso prev.Kind = TokKind.Word, prev.Text.ToUpperInvariant(), "")})
                    Case ")"
                        closedNow = frames.Pop()
                        If closedNow.Limit IsNot Nothing Then o.Add("LIMIT " & closedNow.Limit)
                    Case "+"
                        Dim prevText = IsTextToken(s(i - 1), lastClosed, isText)
                        If concat OrElse prevText OrElse IsTextToken(nx, Nothing, isText) Then
                            concat = True
                            o.Add("||") : i += 1 : Continue While
                        End If
                    Case ",", "=", "<", ">", "<=", ">=", "<>", "!="
                        concat = False
                End Select
            End If
            If frames.Count > 0 AndAlso (t.Kind = TokKind.Str OrElse isText(t)) Then frames.Peek().HasText = True
            o.Add(t.Sql)
            lastClosed = closedNow
            i += 1
        End While
        If frames.Count > 0 AndAlso frames.Peek().Limit IsNot Nothing Then o.Add("LIMIT " & frames.Peek().Limit)
        Return String.Join(" ", o)
    End Function

    Private Function IsTextToken(t As Tok, closed As Frame, isText As Func(Of Tok, Boolean)) As Boolean
        If t.Kind = TokKind.Str Then Return True
        If t.Kind = TokKind.Punct AndAlso t.Text = ")" AndAlso closed IsNot Nothing Then
            If StringFunctions.Contains(closed.Func) Then Return True
            If closed.Func = "CONVERT" OrElse closed.Func = "CAST" Then Return closed.TypeText.ToLowerInvariant().Contains("char")
            Return closed.HasText
        End If
        Return isText(t)
    End Function

End Module
