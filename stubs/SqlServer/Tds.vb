' Stands in for SQL Server: the part of TDS 7.x that Mono's System.Data.SqlClient uses (PRELOGIN,
' LOGIN7, SQL batch, RPC sp_executesql, transaction manager, attention), answered from MariaDB.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Data.SqlTypes
Imports MySqlConnector

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly ns As NetworkStream
    Private ReadOnly mariaDb As String
    Private db As MySqlConnection
    Private packetSize As Integer = 4096
    Private database As String = ""
    Private tdsVersion As UInteger = &H74000004UI
    Private tran As Long, nextTran As Long = 1
    Private ReadOnly savepoints As New List(Of String)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Day0 As New DateTime(1900, 1, 1)

    Sub New(c As TcpClient, mariaDbConnectionString As String)
        client = c : ns = c.GetStream() : mariaDb = mariaDbConnectionString
    End Sub

    Sub Run()
        Try
            Do
                Dim status As Byte
                Dim type As Byte
                Dim p = ReadMessage(type, status)
                If p Is Nothing Then Exit Do
                If (status And &H8) <> 0 OrElse (status And &H10) <> 0 Then ResetSession((status And &H10) = 0)
                Select Case type
                    Case &H12 : SendPrelogin()
                    Case &H10 : If Not Login(p) Then Exit Do
                    Case &H1 : Batch(p)
                    Case &H3 : Rpc(p)
                    Case &HE : TransactionRequest(p)
                    Case &H6
                        Dim w As New TdsWriter : w.Done(&HFD, &H20, 0, 0) : Send(w)
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            db?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------- packets ----------

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim h(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(h, 8) Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFully(body, len - 8) Then Return Nothing
            ms.Write(body, 0, len - 8)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Function ReadFully(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = ns.Read(buf, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    Private Sub Send(w As TdsWriter, Optional size As Integer = 0)
        Dim data = w.ToArray()
        Dim max = If(size > 0, size, packetSize) - 8
        Dim off = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - off)
            Dim last = off + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = &H4 : pk(1) = If(last, 1, 0) : pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            pk(4) = 0 : pk(5) = 51 : pk(6) = id : pk(7) = 0
            Buffer.BlockCopy(data, off, pk, 8, n)
            ns.Write(pk, 0, pk.Length)
            off += n : id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    ' ---------- login ----------

    Private Sub SendPrelogin()
        ' The PRELOGIN answer always reports encryption as not supported (value 2) and MARS off,
        ' whatever the client sends; a real SQL Server answers by its own configuration and can
        ' negotiate TLS.
        Dim opts = {New Byte() {&HF, &H0, &H7, &HD0, &H0, &H0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim w As New TdsWriter
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            w.B(CByte(i)) : w.U16BE(off) : w.U16BE(opts(i).Length)
            off += opts(i).Length
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o) : Next
        Send(w, 4096)
    End Sub

    ''' <summary>
    ''' No user name or password is checked: any LOGIN7 succeeds once MariaDB connects and the
    ''' database opens, unlike SQL Server, which authenticates the login. Any failure sends both
    ''' errors 4060 and 18456, whatever the cause.
    ''' </summary>
    Private Function Login(p As Byte()) As Boolean
        tdsVersion = BitConverter.ToUInt32(p, 4)
        If tdsVersion > &H74000004UI Then tdsVersion = &H74000004UI
        Dim asked = BitConverter.ToInt32(p, 8)
        Dim fld = Function(off As Integer) Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, off), BitConverter.ToUInt16(p, off + 2) * 2)
        database = fld(68)
        Dim w As New TdsWriter
        Try
            db = New MySqlConnection(mariaDb)
            db.Open()
            Using c As New MySqlCommand("SET SESSION sql_mode = 'MSSQL,NO_BACKSLASH_ESCAPES', NAMES utf8mb4 COLLATE utf8mb4_uca1400_as_ci; SET SESSION TRANSACTION ISOLATION LEVEL READ COMMITTED", db)
                c.ExecuteNonQuery()
            End Using
            If database <> "" Then UseDatabase(database, True)
        Catch ex As Exception
            Console.Error.WriteLine("login: " & ex.Message)
            w.Message(&HAA, 4060, 1, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
            w.Message(&HAA, 18456, 1, 14, "Login failed for user '" & fld(40) & "'.")
            w.Done(&HFD, &H2, 0, 0)
            Send(w, 4096)
            Return False
        End Try
        If database <> "" Then w.EnvChange(1, database, "master")
        w.EnvChangeBytes(7, Collation, New Byte() {})
        w.EnvChange(2, "Français", "us_english")
        ' LOGINACK
        Dim prog = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4) : w.B(1)
        w.B(CByte(tdsVersion >> 24)) : w.B(CByte((tdsVersion >> 16) And &HFF)) : w.B(CByte((tdsVersion >> 8) And &HFF)) : w.B(CByte(tdsVersion And &HFF))
        w.BVar(prog) : w.Bytes({&HF, &H0, &H7, &HD0})
        Dim size = If(asked >= 512 AndAlso asked <= 32767, asked, 4096)
        w.EnvChange(4, size.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Send(w, 4096)
        packetSize = size
        Return True
    End Function

    Private Sub UseDatabase(name As String, Optional login As Boolean = False)
        Dim q = "`" & name.Replace("`", "``") & "`"
        Using c As New MySqlCommand(If(login, "CREATE TABLE IF NOT EXISTS " & q & ".DISABLED_TRIGGERS (NAME VARCHAR(128) PRIMARY KEY); ", "") & "USE " & q, db)
            c.ExecuteNonQuery()
        End Using
    End Sub

    ' Reset flag of a pooled connection: open transaction rolled back, first database again.
    Private Sub ResetSession(withTran As Boolean)
        If db Is Nothing Then Return
        If withTran AndAlso tran <> 0 Then
            Using c As New MySqlCommand("ROLLBACK", db) : c.ExecuteNonQuery() : End Using
            tran = 0
        End If
        If database <> "" Then UseDatabase(database)
    End Sub

    ' ---------- requests ----------

    Private Shared Function SkipHeaders(p As Byte()) As Integer
        Return If(p.Length >= 4, CInt(BitConverter.ToUInt32(p, 0)), 0)
    End Function

    Private Sub Batch(p As Byte())
        Dim h = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, h, p.Length - h)
        Dim w As New TdsWriter
        Run(w, sql, New Dictionary(Of String, Object), False)
        w.EndResponse()
        Send(w)
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New TdsReader(p) With {.Pos = SkipHeaders(p)}
        Dim w As New TdsWriter
        While r.Pos < p.Length
            Dim nl = r.U16()
            Dim proc = If(nl = &HFFFF, "#" & r.U16(), r.UStr(nl))
            r.U16()
            Dim vals As New List(Of Object), names As New List(Of String), missing As String = Nothing
            While r.Pos < p.Length AndAlso p(r.Pos) <> &H80 AndAlso p(r.Pos) <> &HFF AndAlso p(r.Pos) <> &HFE
                names.Add(r.UStr(r.B()))
                If (r.B() And 2) <> 0 AndAlso missing Is Nothing Then missing = names.Last()
                vals.Add(r.Value())
            End While
            ' Only sp_executesql, by name or procedure id 10, is run; any other procedure, which
            ' SQL Server would execute, gets error 2812. Output parameters are never returned and
            ' the return status is always 0.
            If proc = "#10" OrElse proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim prm As New Dictionary(Of String, Object)
                For i = 2 To vals.Count - 1
                    Dim v = vals(i)
                    If TypeOf v Is String Then v = TSql.IsoDate(CStr(v))
                    prm(names(i).ToLowerInvariant()) = v
                Next
                If missing IsNot Nothing Then
                    w.Message(&HAA, 8178, 1, 16, "The parameterized query '(" & CStr(vals(1)) & ")" & CStr(vals(0)) & "' expects the parameter '" & missing & "', which was not supplied.")
                    w.Done(&HFF, &H3, 0, 0)
                Else
                    Run(w, CStr(vals(0)), prm, True)
                End If
                w.B(&H79) : w.I32(0)
                w.Done(&HFE, 0, 0, 0)
            Else
                w.Message(&HAA, 2812, 1, 16, "Could not find stored procedure '" & proc & "'.")
                w.Done(&HFE, &H2, 0, 0)
            End If
            If r.Pos < p.Length Then r.B()
        End While
        w.EndResponse()
        Send(w)
    End Sub

    Private Sub Run(w As TdsWriter, sql As String, prm As Dictionary(Of String, Object), inProc As Boolean)
        Dim runner As New Runner(db) With {.Params = prm}
        If Environment.GetEnvironmentVariable("MIMENIA_SQL_TRACE") = "1" Then Console.Error.WriteLine(sql & If(prm.Count > 0, "  " & String.Join(", ", prm.Select(Function(kv) kv.Key & "=" & Convert.ToString(kv.Value))), ""))
        Dim tok As Byte = If(inProc, &HFF, &HFD)
        Dim fault As Exception = Nothing
        Try
            runner.RunBatch(sql)
        Catch ex As Exception
            fault = ex
        End Try
        For Each res In runner.Results
            If res.Cols IsNot Nothing Then w.Rows(res)
            w.Done(tok, If(res.Count >= 0, &H11, &H1), res.CurCmd, Math.Max(0, res.Count))
        Next
        If fault IsNot Nothing Then
            Dim num = 50000, klass As Byte = 16, msg = fault.Message
            If TypeOf fault Is SqlFault Then
                num = CType(fault, SqlFault).Number : klass = CType(fault, SqlFault).Klass
            ElseIf TypeOf fault Is MySqlException Then
                Dim me_ = CType(fault, MySqlException)
                ' Only the MariaDB numbers listed are turned into near SQL Server numbers with
                ' prefixed text; any other passes through unchanged, so the client gets MariaDB's
                ' number instead of the one SQL Server would raise.
                Select Case me_.Number
                    Case 1062 : num = 2627 : klass = 14 : msg = "Violation of " & If(msg.Contains("'PRIMARY'"), "PRIMARY", "UNIQUE") & " KEY constraint. Cannot insert duplicate key. " & msg
                    Case 1451, 1452 : num = 547 : msg = "The statement conflicted with a FOREIGN KEY constraint. " & msg
                    Case 1146 : num = 208 : msg = "Invalid object name. " & msg
                    Case 1054 : num = 207 : msg = "Invalid column name. " & msg
                    Case 1048, 1364 : num = 515 : msg = "Cannot insert the value NULL into column. " & msg
                    Case 1064 : num = 102 : klass = 15 : msg = "Incorrect syntax. " & msg
                    Case 1050 : num = 2714 : msg = "There is already an object with that name in the database. " & msg
                    Case 1061
                        If sql.IndexOf("FULLTEXT", StringComparison.OrdinalIgnoreCase) >= 0 Then num = 7652 : msg = "A full-text index for this table has already been created. " & msg Else num = 1913
                    Case 1265, 1406 : num = 8152 : msg = "String or binary data would be truncated. " & msg
                    Case 1072 : num = 1911 : msg = "Column name does not exist in the target table or view. " & msg
                    Case 1091
                        If msg.Contains("DROP INDEX") Then num = 3701 : klass = 11 : msg = "Cannot drop the index, because it does not exist or you do not have permission. " & msg Else num = 4924
                    Case Else : num = me_.Number
                End Select
            Else
                Console.Error.WriteLine(fault.ToString())
            End If
            If Environment.GetEnvironmentVariable("MIMENIA_SQL_TRACE") = "1" Then Console.Error.WriteLine("  ! " & num & " " & msg)
            w.Message(&HAA, num, 1, klass, msg)
            w.Done(tok, &H3, 0, 0)
        ElseIf runner.Results.Count = 0 Then
            w.Done(tok, &H1, 0, 0)
        End If
    End Sub

    ' Transaction manager request: begin/commit/rollback/save, named or not.
    Private Sub TransactionRequest(p As Byte())
        Dim r As New TdsReader(p) With {.Pos = SkipHeaders(p)}
        Dim kind = r.U16()
        Dim w As New TdsWriter
        Try
            Select Case kind
                Case 5
                    Dim iso = r.B()
                    ' Level 5, snapshot in a transaction manager request, runs as REPEATABLE READ
                    ' in MariaDB, so it gives none of SQL Server's row-versioned snapshot reads.
                    Dim lvl = {"", "READ UNCOMMITTED", "READ COMMITTED", "REPEATABLE READ", "SERIALIZABLE", "REPEATABLE READ"}
                    If iso > 0 AndAlso iso < lvl.Length Then Exec("SET TRANSACTION ISOLATION LEVEL " & lvl(iso))
                    Exec("START TRANSACTION")
                    tran = nextTran : nextTran += 1 : savepoints.Clear()
                    w.EnvChangeBytes(8, BitConverter.GetBytes(tran), New Byte() {})
                Case 7, 8
                    Dim name = If(r.Pos < p.Length, r.UStr(r.B()), "")
                    If kind = 8 AndAlso name <> "" AndAlso savepoints.Contains(name) Then
                        Exec("ROLLBACK TO SAVEPOINT `" & name & "`")
                    Else
                        Exec(If(kind = 7, "COMMIT", "ROLLBACK"))
                        w.EnvChangeBytes(If(kind = 7, 9, 10), New Byte() {}, BitConverter.GetBytes(tran))
                        tran = 0
                    End If
                Case 9
                    Dim name = r.UStr(r.B())
                    Exec("SAVEPOINT `" & name & "`") : savepoints.Add(name)
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            w.Message(&HAA, 3902, 1, 16, ex.Message)
            w.Done(&HFD, 2, 0, 0)
        End Try
        Send(w)
    End Sub

    Private Sub Exec(sql As String)
        Using c As New MySqlCommand(sql, db) : c.ExecuteNonQuery() : End Using
    End Sub
End Class

' Reads the typed values of RPC parameters.
Public Class TdsReader
    Private ReadOnly p As Byte()
    Public Pos As Integer

    Sub New(data As Byte())
        p = data
    End Sub

    Function B() As Byte
        Pos += 1 : Return p(Pos - 1)
    End Function
    Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(p, Pos - 2)
    End Function
    Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(p, Pos - 4)
    End Function
    Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(p, Pos, r, 0, n) : Pos += n : Return r
    End Function
    Function UStr(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(p, Pos - chars * 2, chars * 2)
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(p, Pos) : Pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(p, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Dt(days As Integer, ticks As Long) As DateTime
        Return New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(ticks * 10000000.0 / 300)))
    End Function

    Private Function TimeOf(scale As Integer, n As Integer) As TimeSpan
        Dim b = Take(n)
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(i) : Next
        Return TimeSpan.FromTicks(v * CLng(Math.Pow(10, 7 - scale)))
    End Function

    Private Function DateOf() As DateTime
        Dim d = p(Pos) Or (CInt(p(Pos + 1)) << 8) Or (CInt(p(Pos + 2)) << 16) : Pos += 3
        Return New DateTime(1, 1, 1).AddDays(d)
    End Function

    Function Value() As Object
        Dim t = B()
        Select Case t
            Case &H30 : Return CInt(B())
            Case &H34 : Return CInt(BitConverter.ToInt16(Take(2), 0))
            Case &H38 : Return I32()
            Case &H7F : Return BitConverter.ToInt64(Take(8), 0)
            Case &H32 : Return B() <> 0
            Case &H3B : Return CDbl(BitConverter.ToSingle(Take(4), 0))
            Case &H3E : Return BitConverter.ToDouble(Take(8), 0)
            Case &H3D : Dim d = I32() : Return Dt(d, CUInt(I32()))
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                B()
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26 : Return If(n = 1, CInt(B()), If(n = 2, CInt(BitConverter.ToInt16(Take(2), 0)), If(n = 4, CObj(I32()), BitConverter.ToInt64(Take(8), 0))))
                    Case &H68 : Return B() <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(Take(4), 0)), BitConverter.ToDouble(Take(8), 0))
                    Case &H6F
                        If n = 4 Then Dim dd = U16() : Return New DateTime(1900, 1, 1).AddDays(dd).AddMinutes(U16())
                        Dim d = I32() : Return Dt(d, CUInt(I32()))
                    Case &H6E
                        If n = 4 Then Return CDec(I32()) / 10000D
                        Dim hi = CLng(I32()), lo = CLng(CUInt(I32()))
                        Return CDec((hi << 32) Or lo) / 10000D
                    Case Else : Return New Guid(Take(16)).ToString()
                End Select
            Case &H6A, &H6C
                B() : B()
                Dim scale = B()
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim sign = B()
                Dim m = Take(n - 1)
                Dim big = New System.Numerics.BigInteger(m.Concat({CByte(0)}).ToArray())
                Dim v = CDec(big) / CDec(System.Numerics.BigInteger.Pow(10, scale))
                Return If(sign = 0, -v, v)
            Case &H28
                If B() = 0 Then Return DBNull.Value
                Return DateOf()
            Case &H29, &H2A, &H2B
                Dim scale = B()
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                If t = &H29 Then Return TimeOf(scale, n)
                Dim tm = TimeOf(scale, n - If(t = &H2A, 3, 5))
                Dim d = DateOf()
                If t = &H2B Then Pos += 2
                Return d.Add(tm)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = U16()
                Dim text = t = &HE7 OrElse t = &HEF OrElse t = &HA7 OrElse t = &HAF
                ' The five collation bytes are skipped, and varchar and text are always decoded as
                ' Latin-1, unlike SQL Server, which uses the code page of the collation sent.
                If text Then Pos += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Take(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                If Not text Then Return data
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data))
            Case &H22, &H23, &H63
                I32()
                If t <> &H22 Then Pos += 5
                Dim n = I32()
                If n = -1 Then Return DBNull.Value
                Dim data = Take(n)
                Return If(t = &H22, CObj(data), If(t = &H63, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data)))
            Case Else
                Throw New SqlFault(8016, "The incoming RPC protocol stream is incorrect: type 0x" & t.ToString("X2") & " is not supported by this server.")
        End Select
    End Function
End Class

' Builds the tokens of a response.
Public Class TdsWriter
    Private ReadOnly ms As New MemoryStream
    Private lastDone As Integer = -1
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Function ToArray() As Byte()
        Return ms.ToArray()
    End Function
    Sub B(v As Byte)
        ms.WriteByte(v)
    End Sub
    Sub Bytes(v As Byte())
        ms.Write(v, 0, v.Length)
    End Sub
    Sub U16(v As Integer)
        B(CByte(v And &HFF)) : B(CByte((v >> 8) And &HFF))
    End Sub
    Sub U16BE(v As Integer)
        B(CByte((v >> 8) And &HFF)) : B(CByte(v And &HFF))
    End Sub
    Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub UStr(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub BVar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(CByte(s.Length)) : UStr(s)
    End Sub

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        If token <> &HFE Then lastDone = CInt(ms.Length)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    ' The last DONE/DONEINPROC of a response has no DONE_MORE; a procedure's DONEPROC ends it.
    Sub EndResponse()
        Dim buf = ms.GetBuffer()
        Dim endTok = CInt(ms.Length) - 13
        If endTok >= 0 AndAlso buf(endTok) = &HFE Then Return
        If lastDone >= 0 Then buf(lastDone + 1) = CByte(buf(lastDone + 1) And &HFE)
    End Sub

    Sub Message(token As Byte, number As Integer, state As Byte, klass As Byte, msg As String)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        ' Every message carries this fixed server name and line number 1, where SQL Server sends
        ' its instance name and the line within the batch.
        Dim server = "MIMENIA"
        B(token) : U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(state) : B(klass)
        U16(msg.Length) : UStr(msg) : BVar(server) : B(0) : I32(1)
    End Sub

    Sub EnvChange(type As Byte, nv As String, ov As String)
        B(&HE3) : U16(1 + 1 + nv.Length * 2 + 1 + ov.Length * 2) : B(type) : BVar(nv) : BVar(ov)
    End Sub

    Sub EnvChangeBytes(type As Byte, nv As Byte(), ov As Byte())
        B(&HE3) : U16(1 + 1 + nv.Length + 1 + ov.Length) : B(type) : B(CByte(nv.Length)) : Bytes(nv) : B(CByte(ov.Length)) : Bytes(ov)
    End Sub

    ' ---------- result sets ----------

    Private Enum Wire
        Int4
        Int8
        Bit
        Flt4
        Flt8
        Dec
        DateTm
        NVar
        NVarMax
        BinMax
    End Enum

    ''' <summary>
    ''' Columns go out only as int, bigint, bit, real, float, decimal(38), datetime, nvarchar or
    ''' varbinary(max), and a bigint or whole decimal column becomes int when every value fits; SQL
    ''' Server sends each column's declared type, such as smallint, date or varchar.
    ''' </summary>
    Private Shared Function WireOf(c As Col, rows As List(Of Object()), i As Integer) As Wire
        Dim t = c.Type
        If t Is GetType(Boolean) Then Return Wire.Bit
        If t Is GetType(SByte) OrElse t Is GetType(Byte) OrElse t Is GetType(Short) OrElse t Is GetType(UShort) OrElse t Is GetType(Integer) Then Return Wire.Int4
        If t Is GetType(UInteger) OrElse t Is GetType(Long) OrElse t Is GetType(ULong) OrElse (t Is GetType(Decimal) AndAlso c.Scale = 0 AndAlso
                rows.All(Function(r) IsDBNull(r(i)) OrElse (Convert.ToDecimal(r(i)) >= Long.MinValue AndAlso Convert.ToDecimal(r(i)) <= Long.MaxValue))) Then
            ' COUNT(*), sequence values…: int as SQL Server gives them, while every value fits
            Return If(rows.All(Function(r) IsDBNull(r(i)) OrElse (Convert.ToDecimal(r(i)) >= Integer.MinValue AndAlso Convert.ToDecimal(r(i)) <= Integer.MaxValue)), Wire.Int4, Wire.Int8)
        End If
        If t Is GetType(Single) Then Return Wire.Flt4
        If t Is GetType(Double) Then Return Wire.Flt8
        If t Is GetType(Decimal) Then Return Wire.Dec
        If t Is GetType(DateTime) OrElse t Is GetType(DateOnly) Then Return Wire.DateTm
        If t Is GetType(Byte()) Then Return Wire.BinMax
        If c.Size > 4000 OrElse rows.Any(Function(r) Not IsDBNull(r(i)) AndAlso Convert.ToString(r(i), Globalization.CultureInfo.InvariantCulture).Length > 4000) Then Return Wire.NVarMax
        Return Wire.NVar
    End Function

    Sub Rows(res As Result)
        Dim n = res.Cols.Count
        Dim wires(n - 1) As Wire
        Dim scales(n - 1) As Integer
        B(&H81) : U16(n)
        For i = 0 To n - 1
            Dim c = res.Cols(i)
            wires(i) = WireOf(c, res.Rows, i)
            I32(0) : U16(&H9)
            Select Case wires(i)
                Case Wire.Int4 : B(&H26) : B(4)
                Case Wire.Int8 : B(&H26) : B(8)
                Case Wire.Bit : B(&H68) : B(1)
                Case Wire.Flt4 : B(&H6D) : B(4)
                Case Wire.Flt8 : B(&H6D) : B(8)
                Case Wire.Dec
                    scales(i) = Math.Min(Math.Max(c.Scale, 0), 20)
                    B(&H6A) : B(17) : B(38) : B(CByte(scales(i)))
                Case Wire.DateTm : B(&H6F) : B(8)
                Case Wire.NVar : B(&HE7) : U16(8000) : Bytes(Collation)
                Case Wire.NVarMax : B(&HE7) : U16(&HFFFF) : Bytes(Collation)
                Case Wire.BinMax : B(&HA5) : U16(&HFFFF)
            End Select
            BVar(If(c.Name, ""))
        Next
        For Each row In res.Rows
            B(&HD1)
            For i = 0 To n - 1
                Value(wires(i), scales(i), row(i))
            Next
        Next
    End Sub

    Private Sub Value(w As Wire, scale As Integer, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        If Not isNull AndAlso w = Wire.DateTm Then
            Dim d = If(TypeOf v Is DateOnly, CType(v, DateOnly).ToDateTime(TimeOnly.MinValue), CDate(v))
            ' Dates before 1753 are sent as NULL because every date column is sent as datetime;
            ' SQL Server would keep them in date or datetime2 columns.
            If d.Year < 1753 Then isNull = True Else v = d
        End If
        If isNull Then
            Select Case w
                Case Wire.NVar : U16(&HFFFF)
                Case Wire.NVarMax, Wire.BinMax : I64(-1)
                Case Else : B(0)
            End Select
            Return
        End If
        Select Case w
            Case Wire.Int4 : B(4) : I32(Convert.ToInt32(v))
            Case Wire.Int8 : B(8) : I64(Convert.ToInt64(v))
            Case Wire.Bit : B(1) : B(If(Convert.ToBoolean(v), 1, 0))
            Case Wire.Flt4 : B(4) : Bytes(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case Wire.Flt8 : B(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case Wire.Dec
                Dim sd = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Math.Round(Convert.ToDecimal(v), scale)), 38, scale)
                B(17) : B(If(sd.IsPositive, 1, 0))
                For Each part In sd.Data : I32(part) : Next
            Case Wire.DateTm
                Dim d = CDate(v)
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000))
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                B(8) : I32(days) : I32(CInt(ticks))
            Case Wire.NVar
                Dim s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
                U16(s.Length * 2) : UStr(s)
            Case Wire.NVarMax, Wire.BinMax
                Dim data = If(w = Wire.BinMax, CType(v, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
                I64(data.Length)
                If data.Length > 0 Then I32(data.Length) : Bytes(data)
                I32(0)
        End Select
    End Sub
End Class
