' Stand-in for Microsoft SQL Server, used because SQL Server can't be had on this machine.
' This file is one client connection: the TDS 7.4 messages that System.Data.SqlClient sends
' (PRELOGIN, LOGIN7, SQL batch, RPC of sp_executesql, transaction manager requests, attention)
' and the token stream SQL Server answers with. Every client gets its own SQLite connection,
' so its transaction (BEGIN/COMMIT/ROLLBACK in SQLite) is its own, as in SQL Server. SQLite's
' BEGIN is sent with the transaction's first statement, and taken back when that statement fails,
' so that a transaction the client opened but never used, or whose only statement failed and
' that it then leaves open, does not keep SQLite's write lock from the other clients.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Mono.Data.Sqlite

Public Class TdsSession

    ' Message types (packet header)
    Private Const SqlBatch As Byte = &H1
    Private Const Rpc As Byte = &H3
    Private Const Attention As Byte = &H6
    Private Const TransactionManager As Byte = &HE
    Private Const Login7 As Byte = &H10
    Private Const PreLogin As Byte = &H12
    Private Const TabularResult As Byte = &H4

    ' DONE token status bits
    Private Const DoneMore As UShort = &H1
    Private Const DoneError As UShort = &H2
    Private Const DoneCount As UShort = &H10
    Private Const DoneAttn As UShort = &H20

    ''' <summary>SQL_Latin1_General_CP1_CI_AS: the collation sent for the database and every string column.</summary>
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly VarcharEncoding As Encoding = Encoding.GetEncoding(1252)
    Private Shared _lastTransactionId As Long

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private _packetSize As Integer = 4096
    Private _packetId As Byte
    Private _db As SqliteConnection
    Private _transactionId As Long     ' the client's transaction; 0: none open
    Private _sqliteTransaction As Boolean

    Public Sub New(client As TcpClient)
        _client = client
        _client.NoDelay = True
        _stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim payload = ReadMessage(type, status)
                Dim w As New TokenWriter()
                ' A pooled connection taken again asks for a reset: its open transaction is rolled
                ' back (unless it asks to keep it, 0x10), and the reset is acknowledged.
                If (status And &H18) <> 0 Then
                    If (status And &H8) <> 0 AndAlso _transactionId <> 0 Then EndTransaction(w, False)
                    w.EnvChange(18, {0}, {0})
                End If
                Select Case type
                    Case PreLogin : AnswerPreLogin(w)
                    Case Login7 : AnswerLogin(payload, w)
                    Case SqlBatch
                        Dim start = BitConverter.ToInt32(payload, 0)   ' after ALL_HEADERS
                        ExecuteSql(Encoding.Unicode.GetString(payload, start, payload.Length - start), Nothing, False, w)
                    Case Rpc : AnswerRpc(payload, w)
                    Case TransactionManager : AnswerTransactionRequest(payload, w)
                    Case Attention : w.Done(&HFD, DoneAttn, 0, 0)
                    Case Else : Throw New InvalidDataException("unknown TDS message type " & type)
                End Select
                Send(w.ToArray())
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException
            ' The client went away.
        Catch ex As Exception
            Console.Error.WriteLine("session ended: " & ex.ToString())
        Finally
            If _db IsNot Nothing Then
                If _transactionId <> 0 Then EndTransaction(New TokenWriter(), False)
                _db.Dispose()
            End If
            _client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Sub ReadFully(buffer As Byte(), count As Integer)
        Dim got = 0
        While got < count
            Dim n = _stream.Read(buffer, got, count - got)
            If n = 0 Then Throw New IOException("connection closed")
            got += n
        End While
    End Sub

    ''' <summary>Reads the packets of one message; an IOException when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        ReadFully(header, 8)
        type = header(0)
        status = header(1)
        Do
            Dim body(header(2) * 256 + header(3) - 8 - 1) As Byte
            ReadFully(body, body.Length)
            message.Write(body, 0, body.Length)
            If (header(1) And &H1) <> 0 Then Return message.ToArray()
            ReadFully(header, 8)
        Loop
    End Function

    ''' <summary>Sends one tabular-result message, split into packets of the agreed size.</summary>
    Private Sub Send(data As Byte())
        If data.Length = 0 Then Return
        Dim chunk = _packetSize - 8
        Dim offset = 0
        Do
            Dim n = Math.Min(chunk, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            Dim header As Byte() = {TabularResult, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, _packetId, 0}
            header.CopyTo(packet, 0)
            Array.Copy(data, offset, packet, 8, n)
            _packetId = CByte((_packetId + 1) And &HFF)
            _stream.Write(packet, 0, packet.Length)
            offset += n
            If last Then Exit Do
        Loop
    End Sub

    ' ---------------------------------------------------------------- login

    Private Sub AnswerPreLogin(w As TokenWriter)
        ' VERSION 11.0.3000, ENCRYPTION NOT_SUP (so no TLS), INSTOPT 0, THREADID, MARS off.
        Dim options As Byte()() = {New Byte() {11, 0, &HB, &HB8, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Bytes({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        w.Bytes({&HFF})
        For Each o In options
            w.Bytes(o)
        Next
    End Sub

    Private Sub AnswerLogin(p As Byte(), w As TokenWriter)
        ' Any SQL login is accepted; the database name is taken as given.
        Dim requestedPacketSize = BitConverter.ToInt32(p, 8)
        Dim database = Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, 68), BitConverter.ToUInt16(p, 70) * 2)
        If database = "" Then database = "master"
        _db = SqliteBackend.Open()

        w.EnvChange(1, TokenWriter.BVarchar(database), TokenWriter.BVarchar("master"))
        w.EnvChange(7, TokenWriter.VarByte(Collation), {0})
        w.EnvChange(2, TokenWriter.BVarchar("us_english"), {0})
        Dim program = TokenWriter.BVarchar("Microsoft SQL Server")
        w.Bytes({&HAD})
        w.Word(CUShort(1 + 4 + program.Length + 4))
        w.Bytes({1, &H74, 0, 0, &H4})      ' interface SQL, TDS 7.4
        w.Bytes(program)
        w.Bytes({11, 0, &HB, &HB8})        ' server version 11.0.3000
        w.EnvChange(4, TokenWriter.BVarchar(requestedPacketSize.ToString()), TokenWriter.BVarchar("4096"))
        w.Done(&HFD, 0, 0, 0)
        Send(w.ToArray())
        w.Clear()
        _packetSize = requestedPacketSize
    End Sub

    ' ---------------------------------------------------------------- statements

    ''' <summary>
    ''' Runs a T-SQL batch statement by statement. Each gives its rowset and a DONE (DONEINPROC
    ''' inside an RPC) with its row count; the first failing one gives an ERROR token with SQLite's
    ''' message and ends the batch. Returns False after an error.
    ''' </summary>
    Private Function ExecuteSql(sql As String, params As Dictionary(Of String, Object), inProc As Boolean, w As TokenWriter) As Boolean
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim begunHere = _transactionId <> 0 AndAlso Not _sqliteTransaction
        Dim more As UShort = If(inProc, DoneMore, 0US)
        Dim statements As List(Of String)
        Try
            statements = TSqlRewriter.Translate(sql)
        Catch ex As Exception
            w.ErrorToken(ex.Message)
            w.Done(doneToken, more Or DoneError, 0, 0)
            Return False
        End Try
        If statements.Count = 0 Then w.Done(doneToken, more, 0, 0)
        For i = 0 To statements.Count - 1
            Dim result As StatementResult
            Try
                If _transactionId <> 0 AndAlso Not _sqliteTransaction Then
                    SqliteBackend.Run(_db, "BEGIN", Nothing)
                    _sqliteTransaction = True
                End If
                result = SqliteBackend.Run(_db, statements(i), params)
            Catch ex As Exception
                If begunHere AndAlso i = 0 AndAlso _sqliteTransaction Then
                    SqliteBackend.Run(_db, "ROLLBACK", Nothing)
                    _sqliteTransaction = False
                End If
                w.ErrorToken(ex.Message.Replace(vbCrLf, vbLf).Replace(vbLf, ": "))
                w.Done(doneToken, more Or DoneError, 0, 0)
                Return False
            End Try
            If result.Columns IsNot Nothing Then w.Rowset(result, Collation)
            Dim status = If(i < statements.Count - 1, DoneMore, more)
            Dim command As UShort = 0
            Select Case result.Verb
                Case "SELECT" : command = &HC1
                Case "INSERT" : command = &HC3
                Case "DELETE" : command = &HC4
                Case "UPDATE" : command = &HC5
            End Select
            If command <> 0 OrElse result.Columns IsNot Nothing Then status = status Or DoneCount
            w.Done(doneToken, status, command, result.Count)
        Next
        Return True
    End Function

    ''' <summary>RPC: sp_executesql (ProcID 10, or by name) with its statement, declarations and parameters.</summary>
    Private Sub AnswerRpc(p As Byte(), w As TokenWriter)
        Dim pos = BitConverter.ToInt32(p, 0)
        Dim nameLength = BitConverter.ToUInt16(p, pos)
        pos += 2
        Dim procName As String
        If nameLength = &HFFFF Then
            procName = If(BitConverter.ToUInt16(p, pos) = 10, "sp_executesql", "procedure " & BitConverter.ToUInt16(p, pos))
            pos += 2
        Else
            procName = Encoding.Unicode.GetString(p, pos, nameLength * 2)
            pos += nameLength * 2
        End If
        pos += 2    ' option flags

        Dim ok As Boolean
        Try
            If Not procName.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Could not find stored procedure '" & procName & "'.")
            End If
            Dim values As New List(Of KeyValuePair(Of String, Object))
            While pos < p.Length
                Dim name = Encoding.Unicode.GetString(p, pos + 1, p(pos) * 2)
                pos += 1 + p(pos) * 2 + 1    ' name, status flags
                values.Add(New KeyValuePair(Of String, Object)(name, ParameterReader.Read(p, pos, VarcharEncoding)))
            End While
            Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each v In values.Skip(2)    ' after @stmt and @params
                params(v.Key) = v.Value
            Next
            ok = ExecuteSql(CStr(values(0).Value), params, True, w)
        Catch ex As Exception
            w.ErrorToken(ex.Message)
            ok = False
        End Try
        w.Bytes({&H79})             ' RETURNSTATUS
        w.Int32(If(ok, 0, 1))
        w.Done(&HFE, If(ok, 0US, DoneError), &HE0, 0)
    End Sub

    ''' <summary>Transaction manager request: begin, commit or rollback of a local transaction.</summary>
    Private Sub AnswerTransactionRequest(p As Byte(), w As TokenWriter)
        Dim request = BitConverter.ToUInt16(p, BitConverter.ToInt32(p, 0))
        Try
            Select Case request
                Case 5      ' TM_BEGIN_XACT
                    _transactionId = Threading.Interlocked.Increment(_lastTransactionId)
                    w.EnvChange(8, TokenWriter.VarByte(BitConverter.GetBytes(_transactionId)), {0})
                Case 7 : EndTransaction(w, True)      ' TM_COMMIT_XACT
                Case 8 : EndTransaction(w, False)     ' TM_ROLLBACK_XACT
                Case Else : Throw New NotSupportedException("transaction request " & request & " is not supported by this stand-in")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            w.ErrorToken(ex.Message.Replace(vbCrLf, vbLf).Replace(vbLf, ": "))
            w.Done(&HFD, DoneError, 0, 0)
        End Try
    End Sub

    Private Sub EndTransaction(w As TokenWriter, commit As Boolean)
        If _sqliteTransaction Then
            If commit Then
                SqliteBackend.Run(_db, "COMMIT", Nothing)
            Else
                Try
                    SqliteBackend.Run(_db, "ROLLBACK", Nothing)
                Catch ex As SqliteException
                    ' SQLite had already ended it.
                End Try
            End If
            _sqliteTransaction = False
        End If
        w.EnvChange(CByte(If(commit, 9, 10)), {0}, TokenWriter.VarByte(BitConverter.GetBytes(_transactionId)))
        _transactionId = 0
    End Sub

End Class
