' Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
' This file: rewrites T-SQL statements into PostgreSQL statements.

Public Enum TokKind
    Word
    QIdent
    Str
    Num
    Param
    Sym
    Space
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String     ' text as written (strings: the PostgreSQL literal)
    Public Name As String     ' identifiers and parameters: the bare name
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Enum StmtKind
    [Select]
    Insert
    Update
    Delete
    Other
    Ignored      ' answered with a plain DONE (SET options, USE, ...)
End Enum

Public Class PgStatement
    Public Sql As String
    Public Kind As StmtKind
    Public Params As New List(Of String)                 ' $n -> T-SQL parameter name (lower case, with @)
    Public Names As New Dictionary(Of String, String)    ' lower-case column name -> spelling in the statement
    Public Source As String
End Class

Public Class Translator
    ' Column spellings from CREATE TABLE statements: table (lower) -> column (lower) -> spelling.
    Private Shared ReadOnly DdlNames As New Dictionary(Of String, Dictionary(Of String, String))
    Private Shared ReadOnly DdlLock As New Object()

    Private Shared ReadOnly Reserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "all", "analyse", "analyze", "and", "any", "array", "as", "asc", "both", "case", "cast", "check", "collate",
        "column", "constraint", "create", "current_date", "current_time", "current_user", "default", "desc",
        "distinct", "do", "else", "end", "except", "false", "fetch", "for", "foreign", "from", "grant", "group",
        "having", "in", "initially", "intersect", "into", "leading", "limit", "not", "null", "offset", "on",
        "only", "or", "order", "placing", "primary", "references", "returning", "select", "session_user", "some",
        "symmetric", "table", "then", "to", "trailing", "true", "union", "unique", "user", "using", "variadic",
        "when", "where", "window", "with", "authorization", "binary", "join", "left", "right", "inner", "outer",
        "full", "cross", "natural", "is", "isnull", "notnull", "like", "ilike", "similar", "verbose", "freeze"}

    Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "select", "from", "where", "and", "or", "not", "null", "is", "in", "as", "on", "join", "inner", "left",
        "right", "outer", "full", "cross", "case", "when", "then", "else", "end", "between", "like", "insert",
        "into", "values", "update", "set", "delete", "order", "by", "group", "having", "asc", "desc", "distinct",
        "top", "union", "all", "exists", "convert", "cast", "isnull", "coalesce", "create", "table"}

    ' ---------- tokenizer ----------
    Public Shared Function Tokenize(sql As String) As List(Of Tok)
        Dim list As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                list.Add(New Tok With {.Kind = TokKind.Space, .Text = sql.Substring(start, i - start)})
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                list.Add(New Tok With {.Kind = TokKind.Space, .Text = " "})
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
                list.Add(New Tok With {.Kind = TokKind.Space, .Text = " "})
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder("'")
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("''") : i += 2 : Continue While
                        End If
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                sb.Append("'")
                list.Add(New Tok With {.Kind = TokKind.Str, .Text = sb.ToString()})
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                list.Add(New Tok With {.Kind = TokKind.QIdent, .Name = sb.ToString(), .Text = sb.ToString()})
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0) : i += 1 : End While
                Dim t = sql.Substring(start, i - start)
                list.Add(New Tok With {.Kind = If(t.StartsWith("@@"), TokKind.Word, TokKind.Param), .Text = t, .Name = t.ToLowerInvariant()})
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_$#".IndexOf(sql(i)) >= 0) : i += 1 : End While
                Dim t = sql.Substring(start, i - start)
                list.Add(New Tok With {.Kind = TokKind.Word, .Text = t, .Name = t})
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                list.Add(New Tok With {.Kind = TokKind.Num, .Text = sql.Substring(start, i - start)})
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "::" Then
                    i += 2
                Else
                    i += 1
                End If
                list.Add(New Tok With {.Kind = TokKind.Sym, .Text = sql.Substring(start, i - start)})
            End If
        End While
        Return list
    End Function

    ' Splits a T-SQL batch into statements on ';' outside quotes and parentheses; GO lines separate too.
    Public Shared Function SplitStatements(batch As String) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        For Each part In Regex.Split(batch, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim cur As New List(Of Tok)
            Dim depth = 0
            For Each t In Tokenize(part)
                If t.Kind = TokKind.Sym AndAlso t.Text = "(" Then depth += 1
                If t.Kind = TokKind.Sym AndAlso t.Text = ")" Then depth -= 1
                If t.Kind = TokKind.Sym AndAlso t.Text = ";" AndAlso depth <= 0 Then
                    If cur.Exists(Function(x) x.Kind <> TokKind.Space) Then result.Add(cur)
                    cur = New List(Of Tok)
                Else
                    cur.Add(t)
                End If
            Next
            If cur.Exists(Function(x) x.Kind <> TokKind.Space) Then result.Add(cur)
        Next
        Return result
    End Function

    Public Shared Function TranslateBatch(batch As String) As List(Of PgStatement)
        Dim list As New List(Of PgStatement)
        For Each part In SplitStatements(batch)
            list.Add(New Translator(part).Translate())
        Next
        Return list
    End Function

    ' ---------- one statement ----------
    Private ReadOnly Toks As List(Of Tok)
    Private ReadOnly St As New PgStatement()

    Private Sub New(source As List(Of Tok))
        ' trim spaces at both ends
        Dim a = source.FindIndex(Function(x) x.Kind <> TokKind.Space)
        Dim b = source.FindLastIndex(Function(x) x.Kind <> TokKind.Space)
        Toks = source.GetRange(a, b - a + 1)
        St.Source = String.Concat(Toks.Select(Function(x) If(x.Kind = TokKind.QIdent, "[" & x.Name & "]", x.Text)))
    End Sub

    Private Function W(i As Integer) As String
        If i < 0 OrElse i >= Toks.Count Then Return ""
        If Toks(i).Kind = TokKind.Word Then Return Toks(i).Name.ToUpperInvariant()
        If Toks(i).Kind = TokKind.Sym Then Return Toks(i).Text
        Return ""
    End Function

    Private Function NextNonSpace(i As Integer) As Integer
        While i < Toks.Count AndAlso Toks(i).Kind = TokKind.Space : i += 1 : End While
        Return i
    End Function

    Private Function MatchParen(open As Integer) As Integer
        Dim depth = 0
        For i = open To Toks.Count - 1
            If Toks(i).Kind = TokKind.Sym Then
                If Toks(i).Text = "(" Then depth += 1
                If Toks(i).Text = ")" Then depth -= 1 : If depth = 0 Then Return i
            End If
        Next
        Throw New Exception("Incorrect syntax: unbalanced parentheses.")
    End Function

    Private Function Translate() As PgStatement
        Dim first = W(0)
        Select Case first
            Case "SELECT", "WITH" : St.Kind = StmtKind.Select
            Case "INSERT" : St.Kind = StmtKind.Insert
            Case "UPDATE" : St.Kind = StmtKind.Update
            Case "DELETE" : St.Kind = StmtKind.Delete
            ' PRINT is dropped with no message, whereas SQL Server sends its text to the client as
            ' an informational message; SET options such as NOCOUNT and USE likewise change
            ' nothing here.
            Case "SET", "USE", "PRINT"
                St.Kind = StmtKind.Ignored
                Return St
            Case Else : St.Kind = StmtKind.Other
        End Select
        Dim isCreateTable = first = "CREATE" AndAlso W(NextNonSpace(1)) = "TABLE"
        St.Sql = Render(0, Toks.Count - 1, isCreateTable)
        CollectNames(isCreateTable)
        Return St
    End Function

    ' Renders tokens from..to (inclusive) as PostgreSQL text.
    Private Function Render(from As Integer, [to] As Integer, Optional createTable As Boolean = False) As String
        Dim sb As New StringBuilder()
        Dim depth = 0
        Dim colStart = False          ' CREATE TABLE: at the start of a column definition
        Dim i = from
        While i <= [to]
            Dim tok = Toks(i)
            Dim up = W(i)
            Select Case tok.Kind
                Case TokKind.Space
                    sb.Append(tok.Text)
                Case TokKind.Str, TokKind.Num
                    sb.Append(tok.Text)
                Case TokKind.Param
                    Dim k = St.Params.IndexOf(tok.Name)
                    If k < 0 Then St.Params.Add(tok.Name) : k = St.Params.Count - 1
                    sb.Append("$" & (k + 1))
                Case TokKind.QIdent
                    If tok.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso W(i + 1) = "." Then
                        i += 2 : Continue While
                    End If
                    If colStart Then
                        sb.Append(Ident(tok.Name)) : i = RenderColumnType(i + 1, sb) : colStart = False : Continue While
                    End If
                    sb.Append(Ident(tok.Name))
                Case TokKind.Sym
                    If tok.Text = "(" Then
                        depth += 1
                        If createTable AndAlso depth = 1 Then colStart = True
                        sb.Append("(")
                    ElseIf tok.Text = ")" Then
                        depth -= 1
                        sb.Append(")")
                    ElseIf tok.Text = "," Then
                        If createTable AndAlso depth = 1 Then colStart = True
                        sb.Append(",")
                    Else
                        sb.Append(tok.Text)
                    End If
                Case TokKind.Word
                    Dim nx = NextNonSpace(i + 1)
                    If up = "DBO" AndAlso W(i + 1) = "." Then i += 2 : Continue While
                    If colStart Then
                        colStart = False
                        If up <> "CONSTRAINT" AndAlso up <> "PRIMARY" AndAlso up <> "FOREIGN" AndAlso up <> "UNIQUE" AndAlso up <> "CHECK" Then
                            sb.Append(Ident(tok.Name)) : i = RenderColumnType(i + 1, sb) : Continue While
                        End If
                    End If
                    If (up = "CONVERT" OrElse up = "CAST") AndAlso W(nx) = "(" Then
                        Dim close = MatchParen(nx)
                        sb.Append(If(up.EndsWith("CAST"), RenderCast(nx, close), RenderConvert(nx, close)))
                        i = close + 1 : Continue While
                    End If
                    ' ISNULL becomes COALESCE, whose result type follows the type precedence of
                    ' all its arguments, while SQL Server's ISNULL takes the type of its first
                    ' argument, so a result can differ in type or length.
                    If up = "ISNULL" AndAlso W(nx) = "(" Then sb.Append("COALESCE") : i += 1 : Continue While
                    If Reserved.Contains(tok.Name) OrElse Keywords.Contains(tok.Name) OrElse tok.Name.StartsWith("@@") OrElse tok.Name.Contains("#") Then
                        sb.Append(tok.Name)
                    Else
                        sb.Append(Ident(tok.Name))
                    End If
            End Select
            i += 1
        End While
        Return sb.ToString()
    End Function

    Private Shared Function Ident(name As String) As String
        If Regex.IsMatch(name, "^[A-Za-z_][A-Za-z0-9_]*$") AndAlso Not Reserved.Contains(name) Then Return name
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    ' Reads a T-SQL type at i (name and optional "(args)"); returns the PostgreSQL type and sets i past it.
    Private Function ReadType(ByRef i As Integer) As String
        i = NextNonSpace(i)
        Dim name = Toks(i).Name.ToUpperInvariant()
        i += 1
        Dim args As New List(Of String)
        Dim j = NextNonSpace(i)
        If W(j) = "(" Then
            Dim close = MatchParen(j)
            For Each a In String.Concat(Toks.GetRange(j + 1, close - j - 1).Select(Function(x) x.Text)).Split(","c)
                args.Add(a.Trim())
            Next
            i = close + 1
        End If
        Dim isMax = args.Count = 1 AndAlso args(0).Equals("MAX", StringComparison.OrdinalIgnoreCase)
        Dim argText = If(args.Count > 0, "(" & String.Join(",", args) & ")", "")
        Select Case name
            Case "UNIQUEIDENTIFIER" : Return "uuid"
            Case "BIT" : Return "boolean"
            ' timestamp(3) rounds to whole milliseconds, whereas SQL Server's datetime rounds to
            ' increments of .000, .003 or .007 seconds, so stored fractions can differ slightly.
            Case "DATETIME" : Return "timestamp(3)"
            Case "SMALLDATETIME" : Return "timestamp(0)"
            ' timestamptz keeps the instant but not the offset, so values come back in the session
            ' time zone, whereas SQL Server's datetimeoffset returns the offset that was stored.
            Case "DATETIMEOFFSET" : Return "timestamptz"
            Case "NVARCHAR", "VARCHAR"
                If isMax Then Return "text"
                ' A VARCHAR or NVARCHAR with no length becomes varchar with no limit, whereas SQL
                ' Server gives it length 1 in a column definition and 30 in CAST or CONVERT.
                Return "varchar" & argText
            ' A CHAR or NCHAR with no length gets 30 in every context here, whereas SQL Server
            ' uses 1 in a column definition and 30 only in CAST or CONVERT.
            Case "NCHAR", "CHAR" : Return "char" & If(args.Count > 0, argText, "(30)")
            ' bytea has no length limit, so a VARBINARY(n) column here accepts values longer than
            ' n, which SQL Server rejects on insert.
            Case "VARBINARY" : Return "bytea"
            Case "INT" : Return "integer"
            ' A DECIMAL with no arguments becomes unconstrained numeric here, whereas SQL Server
            ' treats it as decimal(18,0) and rounds away the fraction.
            Case "DECIMAL" : Return "numeric" & argText
        End Select
        Return name.ToLowerInvariant() & argText
    End Function

    ' CREATE TABLE column: the type after the column name, plus the rest of the definition.
    Private Function RenderColumnType(i As Integer, sb As StringBuilder) As Integer
        Dim before = NextNonSpace(i)
        sb.Append(" ")
        sb.Append(ReadType(before))
        Return before
    End Function

    ' CAST(expr AS type)
    Private Function RenderCast(open As Integer, close As Integer) As String
        Dim depth = 0
        Dim asAt = -1
        For k = open + 1 To close - 1
            If W(k) = "(" Then depth += 1
            If W(k) = ")" Then depth -= 1
            If depth = 0 AndAlso W(k) = "AS" Then asAt = k
        Next
        If asAt < 0 Then Throw New Exception("Incorrect syntax near CAST.")
        Dim p = asAt + 1
        Dim pgType = ReadType(p)
        Return CastTo(Render(open + 1, asAt - 1), pgType)
    End Function

    ' CONVERT(type, expr [, style]) - the style is ignored.
    Private Function RenderConvert(open As Integer, close As Integer) As String
        Dim p = open + 1
        Dim pgType = ReadType(p)
        p = NextNonSpace(p)
        If W(p) <> "," Then Throw New Exception("Incorrect syntax near CONVERT.")
        Dim depth = 0
        Dim e = p + 1
        While e < close
            If W(e) = "(" Then depth += 1
            If W(e) = ")" Then depth -= 1
            If depth = 0 AndAlso W(e) = "," Then Exit While
            e += 1
        End While
        Return CastTo(Render(p + 1, e - 1), pgType)
    End Function

    Private Shared Function CastTo(expr As String, pgType As String) As String
        ' uuid from char(n): go through text, which drops the char padding
        If pgType = "uuid" Then Return "CAST(CAST((" & expr.Trim() & ") AS text) AS uuid)"
        Return "CAST((" & expr.Trim() & ") AS " & pgType & ")"
    End Function

    ' ---------- result column spellings ----------
    Private Sub CollectNames(isCreateTable As Boolean)
        ' 1. the top-level select list: the last identifier of each item (alias or column)
        Dim sel = -1
        Dim depth = 0
        For k = 0 To Toks.Count - 1
            If W(k) = "(" Then depth += 1
            If W(k) = ")" Then depth -= 1
            If depth = 0 AndAlso W(k) = "SELECT" Then sel = k : Exit For
        Next
        If sel >= 0 Then
            depth = 0
            Dim last As Tok = Nothing
            For k = sel + 1 To Toks.Count
                Dim endItem = k = Toks.Count
                If Not endItem Then
                    If W(k) = "(" Then depth += 1
                    If W(k) = ")" Then depth -= 1
                    If depth = 0 AndAlso (W(k) = "FROM" OrElse W(k) = "INTO") Then endItem = True
                End If
                If endItem OrElse (depth = 0 AndAlso W(k) = ",") Then
                    If last IsNot Nothing AndAlso Not St.Names.ContainsKey(last.Name.ToLowerInvariant()) Then St.Names(last.Name.ToLowerInvariant()) = last.Name
                    last = Nothing
                    If endItem Then Exit For
                    Continue For
                End If
                If Toks(k).Kind = TokKind.QIdent OrElse (Toks(k).Kind = TokKind.Word AndAlso Not Keywords.Contains(Toks(k).Name)) Then
                    last = Toks(k)
                ElseIf Toks(k).Kind <> TokKind.Space Then
                    last = Nothing
                End If
            Next
        End If
        ' 2. columns of the tables named in the statement, as CREATE TABLE spelled them
        Dim idents = Toks.Where(Function(x) x.Kind = TokKind.QIdent OrElse x.Kind = TokKind.Word).ToList()
        SyncLock DdlLock
            If isCreateTable Then
                Dim tableTok = Toks.Skip(2).Where(Function(x) (x.Kind = TokKind.QIdent OrElse x.Kind = TokKind.Word) AndAlso Not x.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase)).FirstOrDefault()
                If tableTok IsNot Nothing Then
                    Dim cols As New Dictionary(Of String, String)
                    For Each x In idents
                        Dim key = x.Name.ToLowerInvariant()
                        If Not cols.ContainsKey(key) Then cols(key) = x.Name
                    Next
                    DdlNames(tableTok.Name.ToLowerInvariant()) = cols
                End If
            End If
            For Each x In idents
                Dim cols As Dictionary(Of String, String) = Nothing
                If DdlNames.TryGetValue(x.Name.ToLowerInvariant(), cols) Then
                    For Each kv In cols
                        If Not St.Names.ContainsKey(kv.Key) Then St.Names(kv.Key) = kv.Value
                    Next
                End If
            Next
        End SyncLock
        ' 3. any other identifier in the statement; a function name (COUNT, COALESCE...) names an unnamed column: ""
        For k = 0 To Toks.Count - 1
            Dim x = Toks(k)
            If x.Kind <> TokKind.QIdent AndAlso x.Kind <> TokKind.Word Then Continue For
            Dim key = x.Name.ToLowerInvariant()
            If St.Names.ContainsKey(key) Then Continue For
            If x.Kind = TokKind.Word AndAlso W(NextNonSpace(k + 1)) = "(" Then
                St.Names(key) = ""
            ElseIf Not Keywords.Contains(key) Then
                St.Names(key) = x.Name
            End If
        Next
        St.Names("?column?") = ""
    End Sub
End Class
