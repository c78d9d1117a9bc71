' Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
' This file: runs translated statements on PostgreSQL through Npgsql and turns the results into TDS tokens.

Public Class StatementError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class Engine
    Public Shared DataSource As NpgsqlDataSource
    Public Shared Verbose As Boolean

    ' Functions and operators that give PostgreSQL the T-SQL behaviours the library's queries rely on.
    Public Shared ReadOnly SetupSql As String() = {
        "CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat)",
        "CREATE FUNCTION standin_bool_eq_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)'",
        "CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = standin_bool_eq_int)"}

    Public Shared Sub SetupDatabase()
        Using conn = DataSource.OpenConnection()
            For Each s In SetupSql
                Try
                    Using cmd As New NpgsqlCommand(s, conn)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch ex As PostgresException When ex.SqlState = "42723" OrElse ex.SqlState = "42710"
                    ' already there
                End Try
            Next
        End Using
    End Sub

    ' Runs a T-SQL script (statements separated by ';' or GO) before any client connects.
    Public Shared Sub LoadScript(path As String)
        Dim conn = DataSource.OpenConnection()
        Dim sess As New Engine(conn)
        For Each st In Translator.TranslateBatch(IO.File.ReadAllText(path))
            If st.Kind = StmtKind.Ignored Then Continue For
            Dim tw As New TokenWriter()
            sess.RunStatement(st, New Dictionary(Of String, Object)(), tw, TOKEN_DONE, False)
        Next
        conn.Dispose()
    End Sub

    Private ReadOnly Conn As NpgsqlConnection

    Public Sub New(conn As NpgsqlConnection)
        Me.Conn = conn
    End Sub

    ' Runs a whole batch; writes result tokens, one DONE (or DONEINPROC) per statement.
    ' Returns False when a statement failed (the rest of the batch is skipped, as for most SQL Server errors).
    Public Function RunBatch(sql As String, params As Dictionary(Of String, Object), tw As TokenWriter, doneToken As Byte, isLastRequest As Boolean) As Boolean
        Dim stmts As List(Of PgStatement)
        Try
            stmts = Translator.TranslateBatch(sql)
        Catch ex As Exception
            tw.ErrorToken(102, ex.Message)
            tw.Done(doneToken, DONE_ERROR Or If(isLastRequest, 0US, DONE_MORE), 0, 0)
            Return False
        End Try
        If stmts.Count = 0 Then
            tw.Done(doneToken, If(isLastRequest, 0US, DONE_MORE), 0, 0)
            Return True
        End If
        For k = 0 To stmts.Count - 1
            Dim last = isLastRequest AndAlso k = stmts.Count - 1
            Dim st = stmts(k)
            Dim part As New TokenWriter()
            Try
                RunStatement(st, params, part, doneToken, last)
                tw.Append(part)
            Catch ex As StatementError
                If Verbose Then Console.Error.WriteLine("error: " & ex.Message)
                tw.ErrorToken(ex.Number, ex.Message)
                tw.Done(doneToken, DONE_ERROR Or If(isLastRequest, 0US, DONE_MORE), 0, 0)
                ' Returning here ends the batch at its first failed statement; SQL Server ends
                ' only the failing statement for errors such as 547 or 2627 while XACT_ABORT is
                ' off, and runs the rest of the batch.
                Return False
            End Try
        Next
        Return True
    End Function

    Public Sub RunStatement(st As PgStatement, params As Dictionary(Of String, Object), tw As TokenWriter, doneToken As Byte, last As Boolean)
        Dim more = If(last, 0US, DONE_MORE)
        If Verbose Then Console.Error.WriteLine("T-SQL: " & st.Source & vbLf & "   pg: " & st.Sql)
        If st.Kind = StmtKind.Ignored Then
            tw.Done(doneToken, more, 0, 0)
            Return
        End If
        Dim unknownAsText = False
        Do
            Try
                Execute(st, params, tw, doneToken, more, unknownAsText)
                Return
            Catch ex As Exception
                Dim pg = TryCast(ex, PostgresException)
                If pg IsNot Nothing AndAlso pg.SqlState = "42P18" AndAlso Not unknownAsText Then
                    unknownAsText = True      ' a string parameter whose type PostgreSQL can't infer: retry as text
                    Continue Do
                End If
                If pg IsNot Nothing Then Throw New StatementError(ErrorNumber(pg.SqlState), pg.MessageText)
                If TypeOf ex Is StatementError Then Throw
                Throw New StatementError(50000, ex.Message)
            End Try
        Loop
    End Sub

    Private Shared Function ErrorNumber(state As String) As Integer
        Select Case state
            Case "23503" : Return 547
            Case "23505" : Return 2627
            Case "23502" : Return 515
            Case "22001" : Return 8152
            Case "42P01" : Return 208
            Case "42703" : Return 207
            Case "42601" : Return 102
        End Select
        ' Any other state comes out as 50000, the number SQL Server gives ad hoc RAISERROR
        ' messages, not the number SQL Server itself would report for that error.
        Return 50000
    End Function

    Private Sub Execute(st As PgStatement, params As Dictionary(Of String, Object), tw As TokenWriter, doneToken As Byte, more As UShort, unknownAsText As Boolean)
        Using cmd As New NpgsqlCommand(st.Sql, Conn)
            For Each name In st.Params
                Dim v As Object = Nothing
                If Not params.TryGetValue(name, v) Then
                    Throw New StatementError(137, "Must declare the scalar variable """ & name & """.")
                End If
                cmd.Parameters.Add(MakeParameter(v, unknownAsText))
            Next
            Dim rows As Long = 0
            Dim affected As Integer
            Using reader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Dim cols = DescribeColumns(reader, st)
                    tw.ColMetadata(cols)
                    Dim values(cols.Count - 1) As Object
                    While reader.Read()
                        For c = 0 To cols.Count - 1
                            If reader.IsDBNull(c) Then
                                values(c) = Nothing
                            ElseIf cols(c).Kind = ColKind.DateTimeOffset Then
                                values(c) = reader.GetFieldValue(Of DateTimeOffset)(c)
                            ElseIf cols(c).Kind = ColKind.NVarCharMax OrElse cols(c).Kind = ColKind.NVarChar OrElse cols(c).Kind = ColKind.NChar Then
                                Dim o = reader.GetValue(c)
                                values(c) = If(TypeOf o Is String, o, Convert.ToString(o, Globalization.CultureInfo.InvariantCulture))
                            Else
                                values(c) = reader.GetValue(c)
                            End If
                        Next
                        tw.Row(cols, values)
                        rows += 1
                    End While
                End If
                While reader.NextResult() : End While
                affected = reader.RecordsAffected
            End Using
            Dim status = more
            Dim curCmd As UShort = 0
            Dim count As Long = 0
            Select Case st.Kind
                Case StmtKind.Select : curCmd = CMD_SELECT : count = rows
                Case StmtKind.Insert : curCmd = CMD_INSERT : count = affected
                Case StmtKind.Update : curCmd = CMD_UPDATE : count = affected
                Case StmtKind.Delete : curCmd = CMD_DELETE : count = affected
            End Select
            If curCmd <> 0 Then status = status Or DONE_COUNT
            tw.Done(doneToken, status, curCmd, count)
        End Using
    End Sub

    Private Shared Function MakeParameter(v As Object, unknownAsText As Boolean) As NpgsqlParameter
        Dim p As New NpgsqlParameter()
        Dim tdsType As Byte = 0
        Dim tv = TryCast(v, TypedValue)
        If tv IsNot Nothing Then tdsType = tv.TdsType : v = tv.Value
        Select Case tdsType
            Case &H24 : p.NpgsqlDbType = NpgsqlDbType.Uuid
            Case &H26 : p.NpgsqlDbType = NpgsqlDbType.Integer
            Case &H68 : p.NpgsqlDbType = NpgsqlDbType.Boolean
            Case &H6F
                p.NpgsqlDbType = NpgsqlDbType.Timestamp
                If TypeOf v Is DateTime Then v = DateTime.SpecifyKind(CDate(v), DateTimeKind.Unspecified)
            Case &H2B : p.NpgsqlDbType = NpgsqlDbType.TimestampTz
            Case &HA5 : p.NpgsqlDbType = NpgsqlDbType.Bytea
            Case Else
                ' strings: let PostgreSQL infer the type from the context (char(n) compares as char(n), as on SQL Server)
                p.NpgsqlDbType = If(unknownAsText, NpgsqlDbType.Text, NpgsqlDbType.Unknown)
        End Select
        p.Value = If(v, DBNull.Value)
        Return p
    End Function

    Private Shared Function DescribeColumns(reader As NpgsqlDataReader, st As PgStatement) As List(Of ColInfo)
        Dim cols As New List(Of ColInfo)
        For i = 0 To reader.FieldCount - 1
            Dim c As New ColInfo()
            Dim pgName = reader.GetName(i)
            Dim spelled As String = Nothing
            If st.Names.TryGetValue(pgName.ToLowerInvariant(), spelled) Then
                c.Name = spelled
            Else
                c.Name = pgName
            End If
            Dim typeName = reader.GetDataTypeName(i).ToLowerInvariant()
            Dim baseName = typeName
            Dim args As New List(Of Integer)
            Dim m = Text.RegularExpressions.Regex.Match(typeName, "\(([0-9, ]+)\)")
            If m.Success Then
                baseName = typeName.Remove(m.Index, m.Length)
                For Each a In m.Groups(1).Value.Split(","c)
                    args.Add(CInt(a.Trim()))
                Next
            End If
            Select Case baseName.Trim()
                Case "uuid" : c.Kind = ColKind.Guid
                Case "integer" : c.Kind = ColKind.Int4
                Case "boolean" : c.Kind = ColKind.Bit
                Case "timestamp without time zone", "timestamp" : c.Kind = ColKind.DateTime
                Case "timestamp with time zone", "timestamptz" : c.Kind = ColKind.DateTimeOffset
                Case "bytea" : c.Kind = ColKind.VarBinaryMax
                Case "numeric"
                    c.Kind = ColKind.DecimalN
                    If args.Count >= 1 Then c.Precision = CByte(Math.Min(38, args(0))) : c.Scale = If(args.Count >= 2, CByte(args(1)), CByte(0)) Else c.Precision = 38 : c.Scale = 10
                Case "character varying", "character", "varchar", "bpchar"
                    If args.Count = 1 AndAlso args(0) <= 4000 Then
                        c.Kind = If(baseName.StartsWith("character varying") OrElse baseName = "varchar", ColKind.NVarChar, ColKind.NChar)
                        c.Length = args(0)
                    Else
                        c.Kind = ColKind.NVarCharMax
                    End If
                ' Every other PostgreSQL type, such as bigint or double precision, is sent as
                ' nvarchar(max) text, where SQL Server would send the column in its own numeric
                ' type.
                Case Else : c.Kind = ColKind.NVarCharMax
            End Select
            cols.Add(c)
        Next
        Return cols
    End Function
End Class

' A parameter value with the TDS type it arrived as.
Public Class TypedValue
    Public TdsType As Byte
    Public Value As Object
End Class
