' Stands in for SQL Server: runs a T-SQL batch on MariaDB, statement by statement, with
' IF/ELSE/BEGIN…END, DECLARE, exec('…') and the rest evaluated here; every row comes from MariaDB.
Imports MySqlConnector

''' <summary>
''' Parser turns lexed tokens into a tree of IF, TRY, BLOCK and plain statements, and Runner walks
''' that tree. It evaluates IF conditions through a MariaDB SELECT, maps or skips session and
''' control commands, and sends every other statement through TSql.Rewrite to MariaDB. Each result
''' set and DONE count is collected in Results, with Params attached as parameters to every command.
''' exec('…') re-enters RunBatch on the same Runner.
''' </summary>
Public Class Col
    Public Name As String, Type As Type, Precision As Integer, Scale As Integer, Size As Integer
End Class

' One result set (Cols set) or one statement's DONE (Cols Nothing).
Public Class Result
    Public Cols As List(Of Col)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public CurCmd As UShort
End Class

Public Class Stmt
    Public Kind As String = "SQL"
    Public Toks As List(Of Tok)
    Public Cond As List(Of Tok)
    Public A As Stmt, B As Stmt
    Public Items As New List(Of Stmt)
End Class

Public Class Parser
    Private ReadOnly L As List(Of Tok)
    Private p As Integer

    Sub New(tokens As List(Of Tok))
        L = tokens
    End Sub

    Function ParseList(block As Boolean) As List(Of Stmt)
        Dim res As New List(Of Stmt)
        While p < L.Count
            If L(p).Kind = TK.Semi Then p += 1 : Continue While
            If L(p).IsW("END") Then
                If block Then p += 1 : Return res
                Throw New SqlFault(156, "Incorrect syntax near the keyword 'END'.", 15)
            End If
            res.Add(ParseStmt())
        End While
        If block Then Throw New SqlFault(102, "Incorrect syntax near 'BEGIN': END expected.", 15)
        Return res
    End Function

    Private Function ParseStmt() As Stmt
        If p >= L.Count Then Throw New SqlFault(102, "Incorrect syntax near the end of the batch.", 15)
        Dim t = L(p)
        Dim nx = If(p + 1 < L.Count, L(p + 1), New Tok(TK.Semi, ";"))
        If t.IsW("IF") Then
            p += 1
            Dim s As New Stmt With {.Kind = "IF", .Cond = Read(True)}
            s.A = ParseStmt()
            While p < L.Count AndAlso L(p).Kind = TK.Semi : p += 1 : End While
            If p < L.Count AndAlso L(p).IsW("ELSE") Then p += 1 : s.B = ParseStmt()
            Return s
        End If
        If t.IsW("BEGIN") AndAlso nx.IsW("TRY") Then
            p += 2
            Dim s As New Stmt With {.Kind = "TRY", .A = New Stmt With {.Kind = "BLOCK", .Items = ParseList(True)}}
            If p < L.Count AndAlso L(p).IsW("TRY") Then p += 1
            If p + 1 < L.Count AndAlso L(p).IsW("BEGIN") AndAlso L(p + 1).IsW("CATCH") Then
                p += 2
                s.B = New Stmt With {.Kind = "BLOCK", .Items = ParseList(True)}
                If p < L.Count AndAlso L(p).IsW("CATCH") Then p += 1
            End If
            Return s
        End If
        If t.IsW("BEGIN") AndAlso Not nx.IsW("TRAN", "TRANSACTION", "DISTRIBUTED") Then
            p += 1
            Return New Stmt With {.Kind = "BLOCK", .Items = ParseList(True)}
        End If
        If t.IsW("CREATE", "ALTER") AndAlso L.Skip(p + 1).Take(3).Any(Function(x) x.IsW("TRIGGER", "PROCEDURE", "PROC", "FUNCTION")) Then
            Dim s As New Stmt With {.Toks = L.Skip(p).ToList()}
            p = L.Count
            Return s
        End If
        Return New Stmt With {.Toks = Read(False)}
    End Function

    Private Function Read(cond As Boolean) As List(Of Tok)
        Dim st As New List(Of Tok)
        Dim caseDepth = 0
        While p < L.Count
            Dim t = L(p)
            If t.Kind = TK.Semi Then
                If Not cond Then p += 1
                Exit While
            End If
            If caseDepth = 0 AndAlso (st.Count > 0 OrElse cond) AndAlso TSql.StartsStatement(L, p, st) Then Exit While
            If t.IsW("CASE") Then caseDepth += 1
            If t.IsW("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            st.Add(t) : p += 1
        End While
        Return st
    End Function
End Class

Public Class Runner
    Public Db As MySqlConnection
    Public Params As New Dictionary(Of String, Object)
    Public Results As New List(Of Result)

    Sub New(db As MySqlConnection)
        Me.Db = db
    End Sub

    Sub RunBatch(sql As String)
        For Each s In New Parser(TSql.Lex(sql)).ParseList(False)
            Exec(s)
        Next
    End Sub

    Private Sub Exec(s As Stmt)
        Select Case s.Kind
            Case "IF"
                If Eval(s.Cond) Then
                    Exec(s.A)
                ElseIf s.B IsNot Nothing Then
                    Exec(s.B)
                End If
            Case "BLOCK"
                For Each x In s.Items : Exec(x) : Next
            Case "TRY"
                Try
                    Exec(s.A)
                Catch ex As Exception When s.B IsNot Nothing AndAlso (TypeOf ex Is SqlFault OrElse TypeOf ex Is MySqlException)
                    Exec(s.B)
                End Try
            Case Else
                RunStmt(s.Toks)
        End Select
    End Sub

    Private Function Rw(L As List(Of Tok)) As String
        Return TSql.Rewrite(L, Params.Keys)
    End Function

    Private Function Eval(cond As List(Of Tok)) As Boolean
        Dim L = TSql.Lex("SELECT CASE WHEN 1=1 THEN 1 ELSE 0 END")
        L.RemoveRange(3, 3)
        L.InsertRange(3, cond)
        Return Convert.ToInt32(Scalar(Rw(L))) = 1
    End Function

    Private Sub RunStmt(L As List(Of Tok))
        If L.Count = 0 Then Return
        Dim u0 = L(0).U(), u1 = If(L.Count > 1, L(1).U(), "")
        Select Case u0
            Case "SET"
                If L(1).Kind = TK.Var Then Query(Rw(L), L)
                Return ' SET NOCOUNT, DATEFORMAT, LANGUAGE …: session options MariaDB has no use for
            Case "DECLARE"
                For Each a In TSql.Args(L.Skip(1).ToList())
                    If a.Any(Function(x) x.IsW("CURSOR", "TABLE")) Then Throw New SqlFault(102, "DECLARE " & a(0).Text & " CURSOR/TABLE is not supported by this server.")
                    Dim eq = a.FindIndex(Function(x) x.IsOp("="))
                    ' The declared type is dropped, so the variable keeps whatever type MariaDB
                    ' gives the assigned value, and a bare DECLARE sets it to NULL. SQL Server
                    ' converts an assigned value to the declared type.
                    Dim v = If(eq < 0, TSql.Lex("NULL"), a.Skip(eq + 1).ToList())
                    Dim st = New List(Of Tok) From {New Tok(TK.Word, "SET"), a(0), New Tok(TK.Op, "=")}
                    st.AddRange(v)
                    Query(Rw(st), st)
                Next
                Return
            ' PRINT sends nothing to the client, where SQL Server returns its text as a message.
            ' RETURN does not end the batch here, so the statements after it still run.
            Case "PRINT", "RECONFIGURE", "GO", "RETURN", "SP_CONFIGURE"
                Return ' sp_configure: server options (language); this server always reads dd/MM/yyyy
            Case "EXEC", "EXECUTE"
                If L.Count = 2 AndAlso L(1).Kind = TK.Group Then
                    Dim g = L(1).Kids
                    RunBatch(If(g.Count = 1 AndAlso g(0).Kind = TK.Str, g(0).Text, CStr(Scalar("SELECT " & Rw(g)))))
                    Return
                End If
                ' A named stored procedure always fails with 2812 here, even if one exists, while
                ' SQL Server would run it.
                If u1 = "SP_CONFIGURE" Then Return
                Throw New SqlFault(2812, "Could not find stored procedure '" & If(L.Count > 1, L(1).Text, "") & "'.")
            Case "BEGIN"
                ' MariaDB's START TRANSACTION commits any open transaction, so a nested BEGIN TRAN
                ' does not nest as in SQL Server, where it raises @@TRANCOUNT.
                Query("START TRANSACTION", L) : Return
            Case "COMMIT", "ROLLBACK"
                Query(u0, L) : Return
            Case "USE"
                Query("USE `" & L(1).Text & "`", L) : Return
            Case "BACKUP"
                If u1 = "DATABASE" Then Backup(L) : Return
            Case "ENABLE", "DISABLE"
                ' ENABLE/DISABLE TRIGGER ALL ON t looks for a trigger named ALL and fails with
                ' 1088, while SQL Server applies it to every trigger of t. The ALTER TABLE form
                ' below does handle ALL.
                For Each n In TSql.Args(L.Skip(2).TakeWhile(Function(x) Not x.IsW("ON")).ToList())
                    SetTrigger(u0 = "ENABLE", n(0).Text, Nothing)
                Next
                Return
        End Select
        Dim strict = ""
        If u0 = "ALTER" AndAlso u1 = "TABLE" Then
            Dim k = L.FindIndex(Function(x) x.IsW("ENABLE", "DISABLE"))
            If k > 0 AndAlso k + 2 < L.Count AndAlso L(k + 1).IsW("TRIGGER") Then
                SetTrigger(L(k).IsW("ENABLE"), L(k + 2).Text, If(L(k + 2).IsW("ALL"), TableName(L), Nothing))
                Return
            End If
            ' ALTER COLUMN keeps the column's default in SQL Server; MariaDB's MODIFY would drop it
            ' (and the column's own name: MODIFY would rename it to the case written here); a value
            ' that no longer fits fails it, as in SQL Server, instead of being cut
            k = L.FindIndex(1, Function(x) x.IsW("ALTER"))
            If k > 0 AndAlso k + 2 < L.Count AndAlso L(k + 1).IsW("COLUMN") Then
                strict = "SET STATEMENT sql_mode = CONCAT(@@sql_mode, ',STRICT_ALL_TABLES') FOR "
                Dim where = " FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = '" & TableName(L).Replace("'", "''") &
                               "' AND COLUMN_NAME = '" & L(k + 2).Text.Replace("'", "''") & "'"
                Dim nm = Scalar("SELECT COLUMN_NAME" & where)
                L = New List(Of Tok)(L)
                If nm IsNot Nothing AndAlso Not IsDBNull(nm) Then L(k + 2) = New Tok(TK.Ident, CStr(nm))
                Dim d = If(L.Any(Function(x) x.IsW("DEFAULT")), Nothing, Scalar("SELECT COLUMN_DEFAULT" & where))
                If d IsNot Nothing AndAlso Not IsDBNull(d) AndAlso CStr(d) <> "NULL" Then
                    Dim at = If(L(L.Count - 1).Kind = TK.Semi, L.Count - 1, L.Count)
                    L.InsertRange(at, {New Tok(TK.Word, "DEFAULT"), New Tok(TK.Group, "", TSql.Lex(CStr(d)))})
                End If
            End If
            If L.Any(Function(x) x.IsW("CHECK", "NOCHECK")) AndAlso Not L.Any(Function(x) x.IsW("ADD")) Then Return ' (re)enabling a constraint MariaDB always checks
            k = L.FindIndex(Function(x) x.IsW("DROP"))
            If k > 0 AndAlso k + 2 < L.Count AndAlso L(k + 1).IsW("CONSTRAINT") Then
                Dim tn = TableName(L).Replace("'", "''"), cn = L(k + 2).Text.Replace("'", "''")
                Dim ty = Scalar("SELECT CONSTRAINT_TYPE FROM information_schema.TABLE_CONSTRAINTS WHERE CONSTRAINT_SCHEMA = DATABASE() AND TABLE_NAME = '" & tn & "' AND CONSTRAINT_NAME = '" & cn &
                                "' UNION SELECT 'PRIMARY KEY' FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = '" & tn & "' AND INDEX_NAME = 'PRIMARY' AND INDEX_COMMENT = '" & cn & "'")
                If CStr(ty) = "PRIMARY KEY" Then Query("ALTER TABLE `" & TableName(L) & "` DROP PRIMARY KEY", L) : Return
                If ty Is Nothing OrElse IsDBNull(ty) Then Throw New SqlFault(3728, "'" & L(k + 2).Text & "' is not a constraint.")
                Dim what = If(CStr(ty) = "FOREIGN KEY", "FOREIGN KEY", If(CStr(ty) = "CHECK", "CONSTRAINT", "INDEX"))
                Query("ALTER TABLE `" & TableName(L) & "` DROP " & what & " `" & L(k + 2).Text & "`", L)
                Return
            End If
        End If
        If (u0 = "CREATE" OrElse u0 = "ALTER") AndAlso L.Count > 3 AndAlso L.Take(3).Any(Function(x) x.IsW("TRIGGER")) Then
            Dim ti = L.FindIndex(Function(x) x.IsW("TRIGGER"))
            Dim ni = ti + 1
            If ni + 2 < L.Count AndAlso L(ni).IsW("IF") AndAlso L(ni + 1).IsW("NOT") Then ni += 3
            If ni + 2 < L.Count AndAlso L(ni + 1).Kind = TK.Dot Then ni += 2
            Dim nm = L(ni).Text
            If ni + 1 < L.Count AndAlso L(ni + 1).IsW("ON") Then
                ' A trigger in SQL Server's own form (statement-level, inserted/deleted): MariaDB keeps the
                ' row-level trigger of the same name that the schema gives; an unknown one is refused.
                If Scalar("SELECT COUNT(*) FROM information_schema.TRIGGERS WHERE TRIGGER_SCHEMA = DATABASE() AND TRIGGER_NAME = '" & nm.Replace("'", "''") & "'") > 0 AndAlso u0 = "ALTER" Then Return
                Throw New SqlFault(102, "Trigger '" & nm & "': this server takes triggers in MariaDB's form only.")
            End If
            If u0 = "ALTER" Then Query("DROP TRIGGER IF EXISTS `" & nm & "`", L) : L = New List(Of Tok)(L) : L(0) = New Tok(TK.Word, "CREATE")
            Query(TSql.Emit(L.Where(Function(x, i) Not (x.IsName() AndAlso x.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso i + 1 < L.Count AndAlso L(i + 1).Kind = TK.Dot) AndAlso
                                                  Not (x.Kind = TK.Dot AndAlso i > 0 AndAlso L(i - 1).IsName() AndAlso L(i - 1).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase))).ToList()), L)
            Return
        End If
        ' SELECT current_value FROM sys.sequences WHERE name = 's': the value this session drew last,
        ' else the sequence's current value for everyone.
        If u0 = "SELECT" AndAlso L.Count >= 10 AndAlso L(1).IsW("CURRENT_VALUE") AndAlso L(3).IsW("SYS") AndAlso L(5).IsW("SEQUENCES") AndAlso L(9).Kind = TK.Str Then
            Dim q = "`" & L(9).Text.Replace("`", "``") & "`"
            Query("SELECT COALESCE(LASTVAL(" & q & "), (SELECT next_not_cached_value - increment FROM " & q & ")) AS current_value", L)
            Return
        End If
        Try
            Query(strict & Rw(L), L)
        Catch ex As MySqlException When u0 = "INSERT" AndAlso (ex.Number = 1471 OrElse ex.Number = 1393 OrElse ex.Number = 1394)
            Query(Rw(InsertIntoViewBase(L)), L)
        End Try
    End Sub

    ' BACKUP DATABASE name|@v TO DISK = 'file'|@v: a dump of that MariaDB database (mariadb-dump) in the file.
    Private Sub Backup(L As List(Of Tok))
        Dim val = Function(t As Tok) If(t.Kind = TK.Var OrElse t.Kind = TK.Str, CStr(Scalar("SELECT " & Rw({t}.ToList()))), t.Text)
        ' The file gets mariadb-dump's SQL text, not a SQL Server backup set that RESTORE could
        ' read, and WITH options after the path are ignored.
        Dim k = L.FindIndex(Function(x) x.IsW("DISK"))
        Dim b As New MySqlConnectionStringBuilder(Db.ConnectionString)
        Dim psi As New ProcessStartInfo("mariadb-dump") With {.RedirectStandardError = True}
        ' (--port would make mariadb-dump leave the socket for TCP)
        Dim where = If(b.ConnectionProtocol = MySqlConnectionProtocol.UnixSocket, {"--socket=" & b.Server}, {"--host=" & b.Server, "--port=" & b.Port})
        For Each a In {"--no-defaults"}.Concat(where).Concat({"--user=" & b.UserID, "--result-file=" & val(L(k + 2)), val(L(2))})
            psi.ArgumentList.Add(a)
        Next
        Using pr = Process.Start(psi)
            Dim err = pr.StandardError.ReadToEnd()
            pr.WaitForExit()
            If pr.ExitCode <> 0 Then Throw New SqlFault(3013, "BACKUP DATABASE is terminating abnormally. " & err.Trim())
        End Using
        Results.Add(New Result)
    End Sub

    Private Shared Function TableName(L As List(Of Tok)) As String
        Dim k = 2
        While k + 2 < L.Count AndAlso L(k + 1).Kind = TK.Dot : k += 2 : End While
        Return L(k).Text
    End Function

    ' DISABLE/ENABLE TRIGGER: a row in DISABLED_TRIGGERS, which the MariaDB triggers read.
    Private Sub SetTrigger(enable As Boolean, name As String, table As String)
        Query("CREATE TABLE IF NOT EXISTS DISABLED_TRIGGERS (NAME VARCHAR(128) PRIMARY KEY)", Nothing)
        Dim names As New List(Of String)
        Using c As New MySqlCommand("SELECT TRIGGER_NAME FROM information_schema.TRIGGERS WHERE TRIGGER_SCHEMA = DATABASE() AND " &
                                    If(table Is Nothing, "TRIGGER_NAME = @n", "EVENT_OBJECT_TABLE = @n"), Db)
            c.Parameters.AddWithValue("@n", If(table, name))
            Using r = c.ExecuteReader()
                While r.Read() : names.Add(r.GetString(0)) : End While
            End Using
        End Using
        If names.Count = 0 Then Throw New SqlFault(1088, "Cannot find the object """ & name & """ because it does not exist or you do not have permissions.")
        For Each n In names
            Using c As New MySqlCommand(If(enable, "DELETE FROM DISABLED_TRIGGERS WHERE NAME = @n", "INSERT IGNORE INTO DISABLED_TRIGGERS (NAME) VALUES (@n)"), Db)
                c.Parameters.AddWithValue("@n", n)
                c.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' INSERT INTO a view MariaDB can't insert into (outer join): into its first base table, with
    ' the view's column names turned back into the table's.
    Private Function InsertIntoViewBase(L As List(Of Tok)) As List(Of Tok)
        Dim vi = If(L(1).IsW("INTO"), 2, 1)
        While vi + 2 < L.Count AndAlso L(vi + 1).Kind = TK.Dot : vi += 2 : End While
        Dim def = Scalar("SELECT VIEW_DEFINITION FROM information_schema.VIEWS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = '" & L(vi).Text.Replace("'", "''") & "'")
        Dim V = TSql.Lex(CStr(def))
        Dim f = V.FindIndex(Function(x) x.IsW("FROM"))
        Dim src = V.Skip(f + 1).ToList()
        While src(0).Kind = TK.Group : src = src(0).Kids : End While
        Dim k = 0
        While k + 2 < src.Count AndAlso src(k + 1).Kind = TK.Dot : k += 2 : End While
        Dim table = src(k).Text
        Dim als = If(k + 1 < src.Count AndAlso src(k + 1).IsName() AndAlso Not src(k + 1).IsW("LEFT", "RIGHT", "INNER", "JOIN", "WHERE", "CROSS", "AS"), src(k + 1).Text,
                       If(k + 2 < src.Count AndAlso src(k + 1).IsW("AS"), src(k + 2).Text, table))
        Dim map As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each it In TSql.Args(V.Skip(1).Take(f - 1).ToList())
            Dim a = it.FindIndex(Function(x) x.IsW("AS"))
            Dim expr = If(a < 0, it, it.Take(a).ToList())
            Dim nm = If(a < 0, expr.Last().Text, it(a + 1).Text)
            If expr.Count = 3 AndAlso expr(1).Kind = TK.Dot AndAlso expr(0).Text.Equals(als, StringComparison.OrdinalIgnoreCase) Then map(nm) = expr(2).Text
        Next
        Dim R = New List(Of Tok)(L)
        R.RemoveRange(If(L(1).IsW("INTO"), 2, 1), vi - If(L(1).IsW("INTO"), 2, 1) + 1)
        Dim ti = If(L(1).IsW("INTO"), 2, 1)
        R.Insert(ti, New Tok(TK.Ident, table))
        Dim cols = R(ti + 1)
        If cols.Kind <> TK.Group Then Throw New SqlFault(4405, "View '" & L(vi).Text & "' is not updatable because the modification affects multiple base tables.")
        Dim nk As New List(Of Tok)
        For Each c In cols.Kids
            If c.IsName() Then
                If Not map.ContainsKey(c.Text) Then Throw New SqlFault(4405, "View '" & L(vi).Text & "' is not updatable because the modification affects multiple base tables.")
                nk.Add(New Tok(TK.Ident, map(c.Text)))
            Else
                nk.Add(c)
            End If
        Next
        R(ti + 1) = New Tok(TK.Group, "", nk)
        Return R
    End Function

    Private Function NewCommand(sql As String) As MySqlCommand
        Dim c As New MySqlCommand(sql, Db) With {.CommandTimeout = 0}
        For Each kv In Params
            c.Parameters.AddWithValue(kv.Key, kv.Value)
        Next
        Return c
    End Function

    Function Scalar(sql As String) As Object
        Using c = NewCommand(sql)
            Return c.ExecuteScalar()
        End Using
    End Function

    ' Runs one statement; keeps its rows (unless it only sets variables) or its DONE count.
    Private Sub Query(sql As String, L As List(Of Tok))
        If Environment.GetEnvironmentVariable("MIMENIA_SQL_TRACE") = "1" Then Console.Error.WriteLine("  > " & sql)
        Dim u0 = If(L Is Nothing OrElse L.Count = 0, "", L(0).U())
        Dim assign = u0 = "SELECT" AndAlso L.Count > 2 AndAlso L(1).Kind = TK.Var AndAlso L(2).IsOp("=")
        Dim hadSet = False
        Using c = NewCommand(sql)
            Using r = c.ExecuteReader()
                Do
                    If r.FieldCount > 0 Then
                        hadSet = True
                        Dim res As New Result With {.Cols = New List(Of Col), .CurCmd = &HC1}
                        For Each dc In r.GetColumnSchema()
                            res.Cols.Add(New Col With {.Name = dc.ColumnName, .Type = If(dc.DataType, GetType(String)), .Precision = If(dc.NumericPrecision, 0),
                                                       .Scale = If(dc.NumericScale, 0), .Size = If(dc.ColumnSize, 0)})
                        Next
                        While r.Read()
                            Dim row(r.FieldCount - 1) As Object
                            For i = 0 To r.FieldCount - 1
                                Try
                                    row(i) = r.GetValue(i)
                                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is FormatException
                                    row(i) = DBNull.Value
                                End Try
                            Next
                            res.Rows.Add(row)
                        End While
                        res.Count = res.Rows.Count
                        If Not assign Then Results.Add(res)
                    End If
                Loop While r.NextResult()
                If Not assign AndAlso Not hadSet AndAlso L IsNot Nothing Then
                    ' SELECT INTO, MERGE and other statements without a result set report no row
                    ' count here, where SQL Server reports the rows they affected.
                    Dim cmd As UShort = If(u0 = "INSERT", &HC3US, If(u0 = "DELETE", &HC4US, If(u0 = "UPDATE", &HC5US, 0US)))
                    Results.Add(New Result With {.Count = If(cmd = 0, -1, Math.Max(0, r.RecordsAffected)), .CurCmd = cmd})
                End If
            End Using
        End Using
    End Sub
End Class
