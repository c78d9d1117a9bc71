' Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
' This file: one client connection - PRELOGIN, LOGIN7, SQL batches, RPC (sp_executesql) and ATTENTION.

Public Class Session
    Private ReadOnly Client As TcpClient
    Private Ch As TdsChannel
    Private Eng As Engine
    Private Conn As NpgsqlConnection

    Public Sub New(client As TcpClient)
        Me.Client = client
    End Sub

    Public Sub Run()
        Try
            Client.NoDelay = True
            Ch = New TdsChannel(Client.GetStream())
            Do
                Dim msg = Ch.ReadMessage()
                If msg Is Nothing Then Exit Do
                ' The reset-connection bit (status 8) of a pooled connection's next request needs nothing:
                ' a session keeps no state between requests.
                Select Case msg.Type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(msg) Then Exit Do
                    Case 1 : SqlBatch(msg)
                    Case 3 : Rpc(msg)
                    ' Each request runs to its end before the next message is read, so an
                    ' attention cancels nothing here and is only answered with a DONE carrying the
                    ' attention bit, where SQL Server stops the running request.
                    Case 6
                        Dim tw As New TokenWriter()
                        tw.Done(TOKEN_DONE, DONE_ATTN, 0, 0)
                        Ch.WriteMessage(4, tw.ToArray())
                    Case Else
                        Dim tw As New TokenWriter()
                        tw.ErrorToken(50000, "The SQL Server stand-in does not support TDS message type " & msg.Type & ".")
                        tw.Done(TOKEN_DONE, DONE_ERROR, 0, 0)
                        Ch.WriteMessage(4, tw.ToArray())
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("stand-in: connection failed: " & ex.ToString())
        Finally
            If Conn IsNot Nothing Then Conn.Dispose()
            Client.Dispose()
        End Try
    End Sub

    Private Sub PreLogin()
        ' options: VERSION, ENCRYPTION (NOT_SUP), INSTOPT, MARS (off)
        Dim opts = New Byte()() {
            New Byte() {16, 0, &H3, &HE8, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {0}}
        Dim ids = New Byte() {0, 1, 2, 4}
        Dim ms As New MemoryStream()
        Dim offset = ids.Length * 5 + 1
        For k = 0 To ids.Length - 1
            ms.WriteByte(ids(k))
            ms.WriteByte(CByte(offset >> 8)) : ms.WriteByte(CByte(offset And 255))
            ms.WriteByte(0) : ms.WriteByte(CByte(opts(k).Length))
            offset += opts(k).Length
        Next
        ms.WriteByte(&HFF)
        For Each o In opts
            ms.Write(o, 0, o.Length)
        Next
        Ch.WriteMessage(4, ms.ToArray())
    End Sub

    ''' <summary>
    ''' Only the packet size and database name are read; the user name and password are never
    ''' checked, where SQL Server refuses bad credentials with error 18456.
    ''' </summary>
    Private Function Login(msg As TdsMessage) As Boolean
        Dim d = msg.Data
        Dim packetSize = CInt(BitConverter.ToUInt32(d, 8))
        Dim dbOff = BitConverter.ToUInt16(d, 68)
        Dim dbLen = BitConverter.ToUInt16(d, 70)
        Dim db = If(dbLen > 0, Encoding.Unicode.GetString(d, dbOff, dbLen * 2), "master")
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 8000
        Dim tw As New TokenWriter()
        Try
            Conn = Engine.DataSource.OpenConnection()
            Eng = New Engine(Conn)
        Catch ex As Exception
            tw.ErrorToken(4060, "Cannot open database """ & db & """ requested by the login (PostgreSQL: " & ex.Message & ").", 20)
            tw.Done(TOKEN_DONE, DONE_ERROR, 0, 0)
            Ch.WriteMessage(4, tw.ToArray())
            Return False
        End Try
        tw.EnvChange(1, db, "master")
        tw.EnvChangeCollation()
        tw.EnvChange(2, "us_english", "")
        tw.LoginAck()
        tw.EnvChange(4, packetSize.ToString(), "4096")
        tw.Done(TOKEN_DONE, 0, 0, 0)
        Ch.WriteMessage(4, tw.ToArray())
        Ch.PacketSize = packetSize
        Return True
    End Function

    Private Shared Function SkipAllHeaders(d As Byte()) As Integer
        If d.Length < 4 Then Return 0
        Dim total = CInt(BitConverter.ToUInt32(d, 0))
        Return If(total >= 4 AndAlso total <= d.Length, total, 0)
    End Function

    Private Sub SqlBatch(msg As TdsMessage)
        Dim start = SkipAllHeaders(msg.Data)
        Dim sql = Encoding.Unicode.GetString(msg.Data, start, msg.Data.Length - start)
        Dim tw As New TokenWriter()
        Eng.RunBatch(sql, New Dictionary(Of String, Object)(), tw, TOKEN_DONE, True)
        Ch.WriteMessage(4, tw.ToArray())
    End Sub

    Private Sub Rpc(msg As TdsMessage)
        Dim r As New TdsReader(msg.Data, SkipAllHeaders(msg.Data))
        Dim tw As New TokenWriter()
        Try
            Do
                Dim nameLen = r.U16()
                Dim procName As String
                If nameLen = &HFFFF Then
                    Dim id = r.U16()
                    procName = If(id = 10, "sp_executesql", "proc#" & id)
                Else
                    procName = r.UniChars(nameLen)
                End If
                r.U16()                                          ' option flags
                Dim values As New List(Of Object)
                Dim names As New List(Of String)
                While Not r.AtEnd AndAlso r.Data(r.Pos) <> &H80 AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &HFE
                    Dim pn = r.UniChars(r.U8())
                    ' Status flags are skipped, so output parameters never come back, where SQL
                    ' Server returns them after the call.
                    r.U8()                                       ' status flags
                    Dim tdsType As Byte
                    Dim v = r.ReadTypedValue(tdsType)
                    names.Add(pn.ToLowerInvariant())
                    values.Add(New TypedValue With {.TdsType = tdsType, .Value = v})
                End While
                If Not r.AtEnd Then r.Pos += 1                   ' batch separator
                Dim last = r.AtEnd
                Dim ok As Boolean
                Dim pname = procName.ToLowerInvariant()
                If pname = "sp_executesql" OrElse pname.EndsWith(".sp_executesql") Then
                    Dim sql = CStr(CType(values(0), TypedValue).Value)
                    Dim params As New Dictionary(Of String, Object)
                    For k = 2 To values.Count - 1
                        params(names(k)) = values(k)
                    Next
                    ok = Eng.RunBatch(sql, params, tw, TOKEN_DONEINPROC, False)
                Else
                    ' Only sp_executesql runs; any other procedure, which SQL Server would
                    ' execute, gets error 2812.
                    tw.ErrorToken(2812, "Could not find stored procedure '" & procName & "'.")
                    ok = False
                End If
                tw.ReturnStatus(If(ok, 0, 1))
                tw.Done(TOKEN_DONEPROC, If(ok, 0US, DONE_ERROR) Or If(last, 0US, DONE_MORE), 0, 0)
                If last Then Exit Do
            Loop
        Catch ex As Exception
            tw.ErrorToken(50000, "The SQL Server stand-in could not read the request: " & ex.Message)
            tw.Done(TOKEN_DONEPROC, DONE_ERROR, 0, 0)
        End Try
        Ch.WriteMessage(4, tw.ToArray())
    End Sub
End Class
