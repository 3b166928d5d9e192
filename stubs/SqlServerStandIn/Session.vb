' Stand-in for SQL Server, not a real one: a small TDS server that hands the work to PostgreSQL.
' This file: one client connection (PRELOGIN, LOGIN7, SQL batches, RPC, transaction manager requests).
'
' What it does with the requests:
' - Login: any login is accepted (SQL or integrated; no sign-in is checked). The database comes from
'   LOGIN7 and from `USE name` at the start of a batch. SQL Server's `master` is PostgreSQL's `postgres`;
'   other names are lower-cased (RecipeHolderDatabase -> recipeholderdatabase). Tables and functions
'   are looked up with search_path dbo, public.
' - SQL batches and sp_executesql run on PostgreSQL as they are (several statements, $$ bodies and
'   `create/drop database` work), with only this T-SQL mapped: [name] -> name,
'   master.dbo.sysdatabases (from pg_database; `NAME=@x` compared case-insensitively),
'   SCOPE_IDENTITY() -> lastval(). @name parameters become PostgreSQL parameters.
' - RPC calls of a procedure `dbo.Name` (or `Name`) call the PostgreSQL function dbo.name (lower case).
'
' Conventions for the PostgreSQL functions that stand for the stored procedures:
' - Arguments are named like the T-SQL parameters without '@', in lower case (@userName -> username).
'   The caller's parameters are matched to IN/INOUT arguments by name, case-insensitively; arguments the
'   caller does not send must have defaults. Values are cast to the argument's type.
' - A function that returns a set (RETURNS TABLE / RETURNS SETOF) sends its rows back as a result set,
'   with the column names the function gives.
' - OUT/INOUT arguments: their values go back to the caller's OUTPUT parameters of the same name.
'   An OUT argument named `rowcount` is reported as the number of rows affected (what ExecuteNonQuery
'   returns and DataAdapter.Update checks). A function `returns integer` without OUT arguments: its
'   value is that row count. A function returning void reports no count (ExecuteNonQuery gives -1).
'   A function returning one other value (no OUT arguments) sends it as a one-row result set.
' - The return status is always 0 (what a procedure without RETURN gives).
' - Errors (also RAISE EXCEPTION) reach the caller as SqlException (number 50000, class 16) with
'   PostgreSQL's message text; the connection stays usable.
' - Transaction manager requests (SqlConnection.BeginTransaction, TransactionScope) map to
'   BEGIN/COMMIT/ROLLBACK on the connection's PostgreSQL session. Distributed transactions are not served.
'   (Mono 6.8's own System.Transactions then throws at TransactionScope.Dispose, after the commit or
'   rollback has been done here: a client-side matter.)

Public Class Session
    Private Const TokDone = TdsOut.TokDone, TokDoneInProc = TdsOut.TokDoneInProc, TokDoneProc = TdsOut.TokDoneProc
    Private Shared nextDescriptor As Long
    Private Shared ReadOnly UseRx As New Regex("^\s*use\s+\[?([A-Za-z_][\w$]*)\]?\s*;?", RegexOptions.IgnoreCase)

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly id As Integer
    Private packetSize As Integer = 4096
    Private loginDatabase As String = "master"
    Private database As String = "master"
    Private pg As NpgsqlConnection
    Private pgDatabase As String
    Private tx As NpgsqlTransaction
    Private txDescriptor As Long

    Private Class RpcParam
        Public Name As String, Status As Byte, Type As TypeInfo, Value As Object, Ordinal As Integer

        Public ReadOnly Property IsOutput As Boolean
            Get
                Return (Status And 1) <> 0
            End Get
        End Property

        Public ReadOnly Property Key As String
            Get
                Return Name.TrimStart("@"c).ToLowerInvariant()
            End Get
        End Property
    End Class

    Public Sub New(client As TcpClient, id As Integer)
        Me.client = client
        Me.id = id
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim packetType As Byte, status As Byte
                Dim payload = ReadMessage(packetType, status)
                If payload Is Nothing Then Exit Do
                ' RESETCONNECTION / RESETCONNECTIONSKIPTRAN: a pooled connection taken again.
                If (status And &H18) <> 0 Then ResetSession((status And &H10) <> 0)
                Dim o As New TdsOut()
                Dim sizeAfter = packetSize
                Select Case packetType
                    Case 18 : PreLogin(o)
                    Case 16 : sizeAfter = Login(New TdsIn(payload), o)
                    Case 1 : Batch(payload, o)
                    Case 3 : Rpc(payload, o)
                    Case 14 : TransactionRequest(payload, o)
                    Case 6 : o.Done(TokDone, TdsOut.DoneAttn, 0, 0)
                    Case Else
                        o.Message(50000, 16, "The SQL Server stand-in does not take TDS messages of type " & packetType & ".")
                        o.Done(TokDone, TdsOut.DoneError, 0, 0)
                End Select
                o.Send(stream, 4, packetSize)
                packetSize = sizeAfter
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Program.Log("#" & id & " connection dropped: " & ex.ToString())
        Finally
            ClosePg()
            client.Close()
        End Try
    End Sub

    ''' <summary>Reads one message (all its packets); Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef packetType As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim header = ReadExact(8)
            If header Is Nothing Then Return Nothing
            If first Then packetType = header(0) : status = header(1) : first = False
            Dim body = ReadExact(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        Do While got < n
            Dim k = stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        Loop
        Return buf
    End Function

    Private Sub PreLogin(o As TdsOut)
        ' VERSION 15.0.2000, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT, THREADID, MARS off.
        Dim options As New List(Of KeyValuePair(Of Byte, Byte()))
        options.Add(New KeyValuePair(Of Byte, Byte())(0, New Byte() {15, 0, 7, &HD0, 0, 0}))
        options.Add(New KeyValuePair(Of Byte, Byte())(1, New Byte() {2}))
        options.Add(New KeyValuePair(Of Byte, Byte())(2, New Byte() {0}))
        options.Add(New KeyValuePair(Of Byte, Byte())(3, New Byte() {0, 0, 0, 0}))
        options.Add(New KeyValuePair(Of Byte, Byte())(4, New Byte() {0}))
        Dim offset = options.Count * 5 + 1
        For Each opt In options
            o.U8(opt.Key) : o.U8(offset >> 8) : o.U8(offset) : o.U8(0) : o.U8(opt.Value.Length)
            offset += opt.Value.Length
        Next
        o.U8(&HFF)
        For Each opt In options
            o.Bytes(opt.Value)
        Next
    End Sub

    ''' <summary>Accepts any LOGIN7; returns the packet size to use from then on.</summary>
    Private Function Login(r As TdsIn, o As TdsOut) As Integer
        r.Pos = 8
        Dim size = r.I32()
        If size < 512 OrElse size > 32767 Then size = 4096
        r.Pos = 68
        Dim dbOffset = r.U16(), dbLength = r.U16()
        r.Pos = dbOffset
        Dim db = r.UStr(dbLength)
        loginDatabase = If(db = "", "master", db)
        database = loginDatabase
        Try
            EnsurePg()
        Catch ex As Exception
            o.Message(4060, 11, "Cannot open database """ & database & """ requested by the login. " & ErrorText(ex))
            o.Done(TokDone, TdsOut.DoneError, 0, 0)
            Return packetSize
        End Try
        o.EnvChange(1, database, "master")
        o.EnvChange(2, "us_english", "")
        o.EnvChangeBytes(7, TypeInfo.DefaultCollation, New Byte() {})
        o.EnvChange(4, size.ToString(), packetSize.ToString())
        o.LoginAck("SQL Server stand-in")
        o.Done(TokDone, 0, 0, 0)
        Program.Log("#" & id & " login, database " & database)
        Return size
    End Function

    Private Sub ResetSession(keepTransaction As Boolean)
        If Not keepTransaction AndAlso tx IsNot Nothing Then
            Try
                tx.Rollback()
            Catch ex As Exception
            End Try
            tx = Nothing
        End If
        database = loginDatabase
    End Sub

    ''' <summary>Opens (or reopens) the PostgreSQL session for the current database.</summary>
    Private Sub EnsurePg()
        Dim want = If(database.Equals("master", StringComparison.OrdinalIgnoreCase), "postgres", database.ToLowerInvariant())
        If pg IsNot Nothing AndAlso pg.FullState = ConnectionState.Open AndAlso pgDatabase = want Then Return
        If tx IsNot Nothing AndAlso pg IsNot Nothing AndAlso pg.FullState = ConnectionState.Open Then
            Throw New InvalidOperationException("The SQL Server stand-in cannot change the database inside a transaction.")
        End If
        tx = Nothing
        ClosePg()
        Dim b As New NpgsqlConnectionStringBuilder(Program.PgConnectionString) With {.Database = want}
        Dim c As New NpgsqlConnection(b.ConnectionString)
        c.Open()
        pg = c
        pgDatabase = want
    End Sub

    Private Sub ClosePg()
        If pg Is Nothing Then Return
        Try
            pg.Dispose()
        Catch ex As Exception
        End Try
        pg = Nothing
    End Sub

    Private Shared Function ErrorText(ex As Exception) As String
        Dim pgEx = TryCast(ex, PostgresException)
        Return If(pgEx IsNot Nothing, pgEx.MessageText, ex.Message)
    End Function

    ''' <summary>Replaces what the response held so far by an ERROR token and a DONE with the error flag.</summary>
    Private Sub Fail(o As TdsOut, mark As Long, ex As Exception, doneToken As Byte)
        Program.Log("#" & id & " error: " & ErrorText(ex))
        o.Ms.SetLength(mark)
        o.Message(50000, 16, ErrorText(ex))
        o.Done(doneToken, TdsOut.DoneError, 0, 0)
    End Sub

    ''' <summary>Takes `USE name` from the start of a batch: switches the database and tells the client.</summary>
    Private Function TakeUse(sql As String, o As TdsOut) As String
        Dim m = UseRx.Match(sql)
        If Not m.Success Then Return sql
        Dim old = database
        database = m.Groups(1).Value
        Try
            EnsurePg()
        Catch
            database = old
            Throw
        End Try
        o.EnvChange(1, database, old)
        o.Message(5701, 0, "Changed database context to '" & database & "'.")
        Return sql.Substring(m.Length)
    End Function

    ''' <summary>The little T-SQL the project's own SQL needs, in PostgreSQL's words.</summary>
    Private Shared Function Translate(sql As String) As String
        If Regex.IsMatch(sql, "master\.dbo\.sysdatabases", RegexOptions.IgnoreCase) Then
            sql = Regex.Replace(sql, "master\.dbo\.sysdatabases", "(select datname::text as name, oid::int as dbid from pg_database) as sysdatabases", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\bname\s*=\s*@(\w+)", "lower(name) = lower(@$1)", RegexOptions.IgnoreCase)
        End If
        sql = Regex.Replace(sql, "\[([A-Za-z_][\w$]*)\]", "$1")
        Return Regex.Replace(sql, "\bscope_identity\s*\(\s*\)", "lastval()", RegexOptions.IgnoreCase)
    End Function

    Private Sub Batch(payload As Byte(), o As TdsOut)
        Dim r As New TdsIn(payload)
        r.SkipAllHeaders()
        Dim sql = r.UStr((payload.Length - r.Pos) \ 2)
        Program.LogSql("#" & id & " batch: " & sql)
        Try
            sql = TakeUse(sql, o)
        Catch ex As Exception
            Fail(o, o.Ms.Length, ex, TokDone)
            Return
        End Try
        Execute(o, TokDone,
            Sub()
                Dim affected As Long = -1
                If sql.Trim().Trim(";"c).Trim() <> "" Then affected = RunSql(o, Translate(sql), Nothing, TokDone)
                If affected >= 0 Then o.Done(TokDone, TdsOut.DoneCount, TdsOut.CmdUpdate, affected) Else o.Done(TokDone, 0, 0, 0)
            End Sub)
    End Sub

    ''' <summary>Does the work of one request; on an error sends it instead. When the PostgreSQL session
    ''' was lost outside a transaction (e.g. its database was dropped and made anew), tries once more on a
    ''' new one.</summary>
    Private Sub Execute(o As TdsOut, doneToken As Byte, work As Action)
        Dim mark = o.Ms.Length
        For attempt = 1 To 2
            Try
                work()
                Return
            Catch ex As Exception When attempt = 1 AndAlso tx Is Nothing AndAlso pg IsNot Nothing AndAlso
                                       (pg.FullState And (ConnectionState.Broken Or ConnectionState.Open)) <> ConnectionState.Open
                Program.Log("#" & id & " PostgreSQL session lost (" & ErrorText(ex) & "), trying again")
                o.Ms.SetLength(mark)
                ClosePg()
            Catch ex As Exception
                Fail(o, mark, ex, doneToken)
                Return
            End Try
        Next
    End Sub

    ''' <summary>Runs SQL on PostgreSQL, sends its result sets; returns the rows that INSERT/UPDATE/DELETE
    ''' statements touched, or -1 when there were none.</summary>
    Private Function RunSql(o As TdsOut, sql As String, params As IEnumerable(Of NpgsqlParameter), doneToken As Byte) As Long
        EnsurePg()
        Using cmd As New NpgsqlCommand(sql, pg)
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.Add(p)
                Next
            End If
            Using rd = cmd.ExecuteReader()
                Do
                    If rd.FieldCount > 0 Then WriteResultSet(o, rd, doneToken)
                Loop While rd.NextResult()
                Dim affected As Long = -1
                For Each st In rd.Statements
                    If st.StatementType = Npgsql.StatementType.Insert OrElse st.StatementType = Npgsql.StatementType.Update OrElse
                       st.StatementType = Npgsql.StatementType.Delete Then affected = Math.Max(affected, 0) + CLng(st.Rows)
                Next
                Return affected
            End Using
        End Using
    End Function

    Private Sub WriteResultSet(o As TdsOut, rd As NpgsqlDataReader, doneToken As Byte)
        Dim schema = rd.GetColumnSchema()
        Dim names As New List(Of String), types As New List(Of TypeInfo)
        For i = 0 To rd.FieldCount - 1
            names.Add(rd.GetName(i))
            types.Add(TypeInfo.ForClrType(rd.GetFieldType(i), schema(i).NumericScale))
        Next
        o.ColMetadata(names, types)
        Dim rows As Long = 0
        Dim values(rd.FieldCount - 1) As Object
        Do While rd.Read()
            rd.GetValues(values)
            o.Row(types, values)
            rows += 1
        Loop
        o.Done(doneToken, TdsOut.DoneMore Or TdsOut.DoneCount, TdsOut.CmdSelect, rows)
    End Sub

    Private Sub Rpc(payload As Byte(), o As TdsOut)
        Dim r As New TdsIn(payload)
        r.SkipAllHeaders()
        Dim nameLength = r.U16()
        Dim name As String
        If nameLength = &HFFFF Then
            Dim procId = r.U16()
            name = If(procId = 10, "sp_executesql", "proc id " & procId)
        Else
            name = r.UStr(nameLength)
        End If
        r.U16() ' option flags
        Dim params As New List(Of RpcParam)
        Try
            ' One RPC per request (batched RPCs are not served).
            Do While Not r.AtEnd
                Dim p As New RpcParam With {.Ordinal = params.Count, .Name = r.BVarChar(), .Status = r.U8()}
                p.Type = r.ReadTypeInfo()
                p.Value = r.ReadValue(p.Type)
                params.Add(p)
            Loop
        Catch ex As Exception
            Fail(o, o.Ms.Length, ex, TokDoneProc)
            Return
        End Try
        Program.LogSql("#" & id & " rpc " & name & "(" & String.Join(", ", params.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))) & ")")
        Execute(o, TokDoneProc,
            Sub()
                If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    Dim pgParams = params.Skip(2).Select(Function(p) New NpgsqlParameter(p.Key, p.Type.PgType()) With {.Value = p.Value})
                    Dim affected = RunSql(o, Translate(Convert.ToString(params(0).Value)), pgParams.ToList(), TokDoneInProc)
                    If affected >= 0 Then o.Done(TokDoneInProc, TdsOut.DoneMore Or TdsOut.DoneCount, TdsOut.CmdUpdate, affected)
                    o.ReturnStatus(0)
                Else
                    CallProcedure(o, name, params)
                End If
                o.Done(TokDoneProc, 0, 0, 0)
            End Sub)
    End Sub

    Private Shared Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ''' <summary>Calls the PostgreSQL function that stands for a stored procedure (see the top comment).</summary>
    Private Sub CallProcedure(o As TdsOut, procName As String, params As List(Of RpcParam))
        Dim parts = procName.Replace("[", "").Replace("]", "").Split("."c)
        Dim fname = parts(parts.Length - 1).ToLowerInvariant()
        Dim schema = If(parts.Length > 1 AndAlso parts(parts.Length - 2) <> "", parts(parts.Length - 2).ToLowerInvariant(), "dbo")
        EnsurePg()
        Dim retset As Boolean, rettype As Integer
        Dim argNames, argModes, argTypes As String()
        Const lookup = "select p.proretset, p.prorettype::int, coalesce(p.proargnames, '{}'), coalesce(p.proargmodes::text[], '{}'), " &
            "array(select format_type(t, null) from unnest(coalesce(p.proallargtypes, p.proargtypes::oid[])) with ordinality u(t, i) order by i) " &
            "from pg_proc p join pg_namespace n on n.oid = p.pronamespace where n.nspname = @s and p.proname = @f order by p.oid limit 1"
        Using cmd As New NpgsqlCommand(lookup, pg)
            cmd.Parameters.AddWithValue("s", schema)
            cmd.Parameters.AddWithValue("f", fname)
            Using rd = cmd.ExecuteReader()
                If Not rd.Read() Then Throw New ApplicationException("Could not find stored procedure '" & procName & "' (no function " & schema & "." & fname & ").")
                retset = rd.GetBoolean(0) : rettype = rd.GetInt32(1)
                argNames = rd.GetFieldValue(Of String())(2)
                argModes = rd.GetFieldValue(Of String())(3)
                argTypes = rd.GetFieldValue(Of String())(4)
            End Using
        End Using

        Dim args As New List(Of String), pgParams As New List(Of NpgsqlParameter)
        Dim hasOut = False
        For i = 0 To argTypes.Length - 1
            Dim mode = If(i < argModes.Length, argModes(i), "i")
            Dim argName = If(i < argNames.Length, argNames(i), "")
            If mode = "o" OrElse mode = "b" Then hasOut = True
            If (mode = "i" OrElse mode = "b") AndAlso argName <> "" Then
                Dim p = params.FirstOrDefault(Function(x) x.Key = argName.ToLowerInvariant())
                If p IsNot Nothing Then
                    Dim pn = "p" & pgParams.Count
                    args.Add(Quote(argName) & " => @" & pn & "::" & argTypes(i))
                    pgParams.Add(New NpgsqlParameter(pn, p.Type.PgType()) With {.Value = p.Value})
                End If
            End If
        Next
        Dim sql = "select * from " & Quote(schema) & "." & Quote(fname) & "(" & String.Join(", ", args) & ")"

        Const int4 = 23, void = 2278
        Dim count As Long = -1
        Dim outValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Using cmd As New NpgsqlCommand(sql, pg)
            cmd.Parameters.AddRange(pgParams.ToArray())
            If rettype = void AndAlso Not hasOut AndAlso Not retset Then
                cmd.ExecuteNonQuery()
            Else
                Using rd = cmd.ExecuteReader()
                    If retset OrElse (Not hasOut AndAlso rettype <> int4) Then
                        WriteResultSet(o, rd, TokDoneInProc)
                    ElseIf rd.Read() Then
                        If hasOut Then
                            For i = 0 To rd.FieldCount - 1
                                outValues(rd.GetName(i)) = rd.GetValue(i)
                            Next
                            If outValues.ContainsKey("rowcount") AndAlso Not TypeOf outValues("rowcount") Is DBNull Then count = Convert.ToInt64(outValues("rowcount"))
                        ElseIf Not rd.IsDBNull(0) Then
                            count = rd.GetInt32(0)
                        End If
                    End If
                End Using
            End If
        End Using
        If count >= 0 Then o.Done(TokDoneInProc, TdsOut.DoneMore Or TdsOut.DoneCount, TdsOut.CmdUpdate, count)
        o.ReturnStatus(0)
        For Each p In params.Where(Function(x) x.IsOutput)
            Dim v = p.Value
            If outValues.ContainsKey(p.Key) Then v = outValues(p.Key)
            o.ReturnValue(p.Ordinal, p.Name, p.Type, v)
        Next
    End Sub

    Private Sub TransactionRequest(payload As Byte(), o As TdsOut)
        Dim r As New TdsIn(payload)
        r.SkipAllHeaders()
        Dim kind = r.U16()
        Program.LogSql("#" & id & " transaction manager request " & kind)
        Try
            Select Case kind
                Case 5 ' TM_BEGIN_XACT: isolation level, name
                    BeginTransaction(o)
                Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT: name, then a flag to begin a new one
                    r.BVarChar()
                    Dim beginAgain = Not r.AtEnd AndAlso (r.U8() And 1) <> 0
                    EndTransaction(o, kind = 7)
                    If beginAgain Then BeginTransaction(o)
                Case Else
                    Throw New NotSupportedException("The SQL Server stand-in does not serve distributed transactions (transaction manager request " & kind & ").")
            End Select
            o.Done(TokDone, 0, 0, 0)
        Catch ex As Exception
            Fail(o, 0, ex, TokDone)
        End Try
    End Sub

    Private Sub BeginTransaction(o As TdsOut)
        EnsurePg()
        If tx IsNot Nothing Then Throw New InvalidOperationException("The SQL Server stand-in does not nest transactions.")
        tx = pg.BeginTransaction()
        txDescriptor = Interlocked.Increment(nextDescriptor)
        o.EnvChangeBytes(8, BitConverter.GetBytes(txDescriptor), New Byte() {})
    End Sub

    Private Sub EndTransaction(o As TdsOut, commit As Boolean)
        Try
            If tx IsNot Nothing Then
                If commit Then tx.Commit() Else tx.Rollback()
            End If
        Finally
            tx = Nothing
        End Try
        o.EnvChangeBytes(If(commit, 9, 10), New Byte() {}, BitConverter.GetBytes(txDescriptor))
        txDescriptor = 0
    End Sub
End Class
