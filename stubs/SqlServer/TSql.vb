' Stands in for SQL Server: reads T-SQL batches and turns each statement into SQL that MariaDB
' (sql_mode MSSQL) takes. Lexer, statement splitter and the per-statement rewrites.
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Translates T-SQL text into MariaDB SQL in three stages. Lex turns a batch into tokens and nests
''' each parenthesized span as a Group token whose Kids hold its contents. StartsStatement is then
''' asked, token by token, whether a word opens a new statement, because T-SQL needs no semicolons.
''' Rewrite takes one statement's top-level tokens and has RewriteLevel walk them and every nested
''' group to rename functions, variables and catalog views. It then applies the passes for table,
''' sequence, index and UPDATE statements, and Emit writes the result back as text with
''' backtick-quoted names. Syntax errors from lexing surface as SqlFault carrying a SQL Server error
''' number.
''' </summary>
Public Enum TK
    Word
    Ident
    Str
    Num
    Var
    Op
    Comma
    Semi
    Dot
    Group
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Kids As List(Of Tok)

    Sub New(k As TK, t As String, Optional kids As List(Of Tok) = Nothing)
        Kind = k : Text = t : Me.Kids = kids
    End Sub

    Function U() As String
        Return If(Kind = TK.Word, Text.ToUpperInvariant(), "")
    End Function

    Function IsW(ParamArray names As String()) As Boolean
        Return Kind = TK.Word AndAlso Array.IndexOf(names, Text.ToUpperInvariant()) >= 0
    End Function

    Function IsOp(o As String) As Boolean
        Return Kind = TK.Op AndAlso Text = o
    End Function

    ' Identifier name of a word or a quoted name.
    Function Name() As String
        Return If(Kind = TK.Word OrElse Kind = TK.Ident, Text, Nothing)
    End Function

    Function IsName() As Boolean
        Return Kind = TK.Word OrElse Kind = TK.Ident
    End Function
End Class

Public Class TSql
    Public Shared ReadOnly DateRx As New Regex("^\s*(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2}))?)?\s*$")

    ' Lexes a batch into a tree: each (...) becomes one Group token holding its contents.
    Public Shared Function Lex(s As String) As List(Of Tok)
        Dim stack As New Stack(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim i = 0, n = s.Length
        While i < n
            Dim c = s(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim e = s.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                cur.Add(New Tok(TK.Str, ReadQuoted(s, i, "'"c, "'"c)))
            ElseIf c = "["c Then
                cur.Add(New Tok(TK.Ident, ReadQuoted(s, i, "["c, "]"c)))
            ElseIf c = """"c Then
                cur.Add(New Tok(TK.Ident, ReadQuoted(s, i, """"c, """"c)))
            ElseIf c = "`"c Then
                cur.Add(New Tok(TK.Ident, ReadQuoted(s, i, "`"c, "`"c)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                Dim st = i
                If c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(s(i)) : i += 1 : End While
                Else
                    While i < n AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (s(i) = "e"c OrElse s(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(s(i + 1)) OrElse ((s(i + 1) = "-"c OrElse s(i + 1) = "+"c) AndAlso i + 2 < n AndAlso Char.IsDigit(s(i + 2)))) Then
                        i += 2
                        While i < n AndAlso Char.IsDigit(s(i)) : i += 1 : End While
                    End If
                End If
                cur.Add(New Tok(TK.Num, s.Substring(st, i - st)))
            ElseIf c = "@"c Then
                Dim st = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_@#$".Contains(s(i))) : i += 1 : End While
                cur.Add(New Tok(TK.Var, s.Substring(st, i - st)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim st = i
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_$#".Contains(s(i))) : i += 1 : End While
                cur.Add(New Tok(TK.Word, s.Substring(st, i - st)))
            ElseIf c = "("c Then
                stack.Push(cur) : cur = New List(Of Tok) : i += 1
            ElseIf c = ")"c Then
                If stack.Count = 0 Then Throw New SqlFault(102, "Incorrect syntax near ')'.")
                Dim g = New Tok(TK.Group, "", cur)
                cur = stack.Pop() : cur.Add(g) : i += 1
            ElseIf c = ","c Then
                cur.Add(New Tok(TK.Comma, ",")) : i += 1
            ElseIf c = ";"c Then
                cur.Add(New Tok(TK.Semi, ";")) : i += 1
            ElseIf c = "."c Then
                cur.Add(New Tok(TK.Dot, ".")) : i += 1
            Else
                Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>", ":=", "||", "+=", "-=", "*=", "/="}.Contains(two) Then
                    cur.Add(New Tok(TK.Op, two)) : i += 2
                Else
                    cur.Add(New Tok(TK.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        If stack.Count > 0 Then Throw New SqlFault(102, "Incorrect syntax near '('.")
        Return cur
    End Function

    Private Shared Function ReadQuoted(s As String, ByRef i As Integer, open As Char, close As Char) As String
        Dim sb As New StringBuilder
        i += 1
        While i < s.Length
            If s(i) = close Then
                If i + 1 < s.Length AndAlso s(i + 1) = close Then
                    sb.Append(close) : i += 2 : Continue While
                End If
                i += 1
                Return sb.ToString()
            End If
            sb.Append(s(i)) : i += 1
        End While
        Throw New SqlFault(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
    End Function

    ' Writes tokens back as MariaDB text.
    Public Shared Function Emit(L As List(Of Tok)) As String
        Dim sb As New StringBuilder
        Dim prev As Tok = Nothing
        For Each t In L
            Dim glue = prev Is Nothing OrElse prev.Kind = TK.Dot OrElse t.Kind = TK.Dot OrElse t.Kind = TK.Comma OrElse t.Kind = TK.Semi OrElse
                (t.Kind = TK.Group AndAlso prev.IsName())
            If Not glue Then sb.Append(" "c)
            Select Case t.Kind
                Case TK.Ident : sb.Append("`"c).Append(t.Text.Replace("`", "``")).Append("`"c)
                Case TK.Str : sb.Append("'"c).Append(t.Text.Replace("'", "''")).Append("'"c)
                Case TK.Group : sb.Append("("c).Append(Emit(t.Kids)).Append(")"c)
                Case Else : sb.Append(t.Text)
            End Select
            prev = t
        Next
        Return sb.ToString()
    End Function

    Public Shared Function IsoDate(s As String) As String
        Dim m = DateRx.Match(s)
        If Not m.Success Then Return s
        Dim d = CInt(m.Groups(1).Value), mo = CInt(m.Groups(2).Value)
        If d < 1 OrElse d > 31 OrElse mo < 1 OrElse mo > 12 Then Return s
        Dim r = m.Groups(3).Value & "-" & mo.ToString("00") & "-" & d.ToString("00")
        If m.Groups(4).Success Then r &= " " & CInt(m.Groups(4).Value).ToString("00") & ":" & m.Groups(5).Value & ":" & If(m.Groups(6).Success, m.Groups(6).Value, "00")
        Return r
    End Function

    ' ---------- statement splitting (T-SQL needs no ';' between statements) ----------

    Private Shared ReadOnly StartWords As String() = {"DECLARE", "IF", "BEGIN", "WHILE", "PRINT", "EXEC", "EXECUTE", "RETURN", "RECONFIGURE",
        "USE", "COMMIT", "ROLLBACK", "RAISERROR", "THROW", "DEALLOCATE", "TRUNCATE", "GO", "GRANT", "MERGE", "ELSE", "END"}
    Private Shared ReadOnly ObjectWords As String() = {"TABLE", "VIEW", "SEQUENCE", "INDEX", "TRIGGER", "PROCEDURE", "PROC", "FUNCTION",
        "UNIQUE", "CLUSTERED", "NONCLUSTERED", "FULLTEXT", "DATABASE", "SCHEMA", "SYNONYM", "TYPE", "OR"}

    ' Does token j start a new statement, given the statement collected so far (st)?
    Public Shared Function StartsStatement(L As List(Of Tok), j As Integer, st As List(Of Tok)) As Boolean
        Dim t = L(j)
        If t.Kind <> TK.Word Then Return False
        Dim u = t.U()
        Dim prev = If(j > 0, L(j - 1), Nothing)
        If prev IsNot Nothing AndAlso prev.Kind = TK.Dot Then Return False
        Dim pu = If(prev Is Nothing, "", prev.U())
        Dim first = If(st.Count > 0, st(0).U(), "")
        Dim nxt = If(j + 1 < L.Count, L(j + 1).U(), "")
        Select Case u
            Case "SELECT"
                If {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(pu) Then Return False
                If first = "INSERT" AndAlso Not st.Any(Function(x) x.IsW("VALUES")) Then Return False
                If (first = "CREATE" OrElse first = "ALTER") AndAlso st.Any(Function(x) x.IsW("VIEW")) Then Return False
                If first = "DECLARE" AndAlso st.Any(Function(x) x.IsW("CURSOR")) Then Return False
                Return True
            Case "INSERT", "UPDATE", "DELETE"
                Return Not {"ON", "FOR", "AFTER", "OF"}.Contains(pu) AndAlso Not (prev IsNot Nothing AndAlso prev.Kind = TK.Comma AndAlso first = "CREATE")
            Case "SET"
                Return first <> "UPDATE" AndAlso first <> "ALTER" AndAlso pu <> "DELETE" AndAlso pu <> "UPDATE"
            Case "CREATE", "ALTER", "DROP"
                If Not ObjectWords.Contains(nxt) Then Return first <> "ALTER" AndAlso first <> "CREATE"
                If first = "ALTER" AndAlso u = "DROP" AndAlso nxt = "INDEX" AndAlso j + 3 < L.Count Then
                    Return L(j + 3).Kind = TK.Dot OrElse L(j + 3).IsW("ON")
                End If
                Return True
            Case "ENABLE", "DISABLE"
                Return first <> "ALTER"
            Case "IF"
                If {"TABLE", "VIEW", "SEQUENCE", "INDEX", "TRIGGER", "DATABASE", "PROCEDURE", "FUNCTION", "COLUMN", "CONSTRAINT", "KEY", "EXISTS"}.Contains(pu) Then Return False
                If prev IsNot Nothing AndAlso (prev.Kind = TK.Op OrElse prev.Kind = TK.Comma OrElse {"SELECT", "WHEN", "THEN", "AND", "OR", "NOT", "RETURN"}.Contains(pu)) Then Return False
                Return True
            Case "OPEN", "CLOSE", "FETCH"
                Return first = "" OrElse first = "DECLARE" OrElse first = "FETCH" OrElse first = "OPEN" OrElse first = "CLOSE"
            Case "WITH"
                Return prev Is Nothing OrElse prev.Kind = TK.Semi
            Case Else
                Return StartWords.Contains(u)
        End Select
    End Function

    ' ---------- per-statement rewrites ----------

    Private Shared ReadOnly TypeNames As String() = {"int", "integer", "bigint", "smallint", "tinyint", "bit", "float", "real", "decimal", "numeric", "money", "smallmoney",
        "datetime", "datetime2", "smalldatetime", "date", "time", "datetimeoffset", "char", "varchar", "nchar", "nvarchar", "text", "ntext",
        "image", "binary", "varbinary", "uniqueidentifier", "xml", "sql_variant", "timestamp", "rowversion"}

    ' Rewrites one statement (top-level tokens) into MariaDB SQL text.
    Public Shared Function Rewrite(L As List(Of Tok), Optional paramNames As ICollection(Of String) = Nothing) As String
        Dim first = If(L.Count > 0, L(0).U(), "")
        Dim second = If(L.Count > 1, L(1).U(), "")
        Dim ddl = (first = "CREATE" OrElse first = "ALTER") AndAlso (second = "TABLE" OrElse second = "SEQUENCE")
        L = RewriteLevel(L, ddl, paramNames)
        If ddl Then L = RewriteTableDdl(L)
        If first = "CREATE" OrElse first = "DROP" OrElse first = "ALTER" Then L = RewriteIndexDdl(L)
        If first = "UPDATE" Then L = RewriteUpdateFrom(RewriteSetVar(L))
        ' A trailing OPTION (...) query-hint clause is dropped, so its hints have no effect,
        ' unlike in SQL Server.
        If L.Count > 1 AndAlso L(L.Count - 2).IsW("OPTION") AndAlso L(L.Count - 1).Kind = TK.Group Then L = L.Take(L.Count - 2).ToList()
        If first = "CREATE" AndAlso second = "OR" AndAlso L.Count > 2 AndAlso L(2).IsW("ALTER") Then L(2) = New Tok(TK.Word, "REPLACE")
        Return Emit(L)
    End Function

    Private Shared Function Txt(s As String) As List(Of Tok)
        Return Lex(s)
    End Function

    ' Splits the contents of a group on its top-level commas.
    Public Shared Function Args(g As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        For Each t In g
            If t.Kind = TK.Comma Then r.Add(New List(Of Tok)) Else r(r.Count - 1).Add(t)
        Next
        Return r
    End Function

    Private Shared Function JoinArgs(a As IEnumerable(Of List(Of Tok))) As List(Of Tok)
        Dim r As New List(Of Tok)
        For Each x In a
            If r.Count > 0 Then r.Add(New Tok(TK.Comma, ","))
            r.AddRange(x)
        Next
        Return r
    End Function

    Private Shared Function NameExpr(arg As List(Of Tok)) As String
        Return "REPLACE(REPLACE(SUBSTRING_INDEX(" & Emit(arg) & ",'.',-1),'[',''),']','')"
    End Function

    Private Shared Function RewriteLevel(L As List(Of Tok), ddl As Boolean, pn As ICollection(Of String)) As List(Of Tok)
        Dim R As New List(Of Tok)
        Dim i = 0
        While i < L.Count
            Dim t = L(i)
            Dim nx = If(i + 1 < L.Count, L(i + 1), Nothing)
            ' dbo. / [dbo]. prefixes
            If t.IsName() AndAlso String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.Dot Then
                i += 2 : Continue While
            End If
            If t.Kind = TK.Group Then
                R.Add(New Tok(TK.Group, "", RewriteLevel(t.Kids, ddl, pn))) : i += 1 : Continue While
            End If
            If t.Kind = TK.Str Then
                ' Every string literal shaped like day/month/year, with an optional time, is
                ' rewritten to year-month-day wherever it appears, even when it is not used as a
                ' date. SQL Server leaves literals as written and reads dates by its DATEFORMAT
                ' setting.
                R.Add(New Tok(TK.Str, IsoDate(t.Text))) : i += 1 : Continue While
            End If
            If t.Kind = TK.Var Then
                Dim lv = t.Text.ToLowerInvariant()
                Select Case lv
                    Case "@@identity" : R.AddRange(Txt("LAST_INSERT_ID()"))
                    Case "@@rowcount" : R.AddRange(Txt("ROW_COUNT()"))
                    ' @@in_transaction is only 0 or 1, so nested transactions do not raise the
                    ' count the way SQL Server's @@TRANCOUNT does.
                    Case "@@trancount" : R.AddRange(Txt("@@in_transaction"))
                    ' @@ERROR is always 0 here, whereas SQL Server gives the error number of the
                    ' last statement.
                    Case "@@error" : R.Add(New Tok(TK.Num, "0"))
                    Case "@@spid" : R.AddRange(Txt("CONNECTION_ID()"))
                    Case Else : R.Add(New Tok(TK.Var, If(pn IsNot Nothing AndAlso pn.Contains(lv), lv, t.Text)))
                End Select
                i += 1 : Continue While
            End If
            ' sys.indexes (name, object_id) from information_schema
            If t.IsW("SYS") AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.Dot AndAlso i + 2 < L.Count AndAlso L(i + 2).IsW("INDEXES") Then
                ' object_id is fixed at 1 for every index, unlike SQL Server's per-table object
                ' ids.
                R.Add(New Tok(TK.Group, "", Txt("SELECT DISTINCT INDEX_NAME AS name, 1 AS object_id FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE()")))
                R.Add(New Tok(TK.Word, "sys_indexes"))
                i += 3 : Continue While
            End If
            ' sys.fulltext_indexes (object_id) from information_schema
            If t.IsW("SYS") AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.Dot AndAlso i + 2 < L.Count AndAlso L(i + 2).IsW("FULLTEXT_INDEXES") Then
                R.Add(New Tok(TK.Group, "", Txt("SELECT DISTINCT 1 AS object_id FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND INDEX_TYPE = 'FULLTEXT'")))
                R.Add(New Tok(TK.Word, "sys_fulltext_indexes"))
                i += 3 : Continue While
            End If
            ' INFORMATION_SCHEMA.x holds the current database only, as in SQL Server
            If t.IsW("INFORMATION_SCHEMA") AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.Dot AndAlso i + 2 < L.Count AndAlso L(i + 2).IsName() AndAlso
                    (i + 3 >= L.Count OrElse L(i + 3).Kind <> TK.Dot) Then
                Dim v = L(i + 2).Text.ToUpperInvariant()
                Dim col = If(v = "TABLE_CONSTRAINTS" OrElse v = "REFERENTIAL_CONSTRAINTS", "CONSTRAINT_SCHEMA", If(v = "ROUTINES", "ROUTINE_SCHEMA", If(v = "TRIGGERS", "TRIGGER_SCHEMA", "TABLE_SCHEMA")))
                R.Add(New Tok(TK.Group, "", Txt("SELECT * FROM information_schema." & v & " WHERE " & col & " = DATABASE()")))
                Dim al = If(i + 3 < L.Count, L(i + 3), Nothing)
                If al Is Nothing OrElse Not al.IsName() OrElse NotOperand.Contains(al.U()) OrElse al.IsW("GROUP", "ORDER", "CROSS", "FULL") Then R.Add(New Tok(TK.Ident, v))
                i += 3 : Continue While
            End If
            If t.Kind = TK.Word AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.Group Then
                Dim g = RewriteLevel(nx.Kids, ddl, pn)
                Dim a = Args(g)
                Dim fn = t.U()
                Select Case fn
                    Case "ISNULL"
                        If a.Count = 2 Then fn = "IFNULL"
                    Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : fn = "NOW"
                    Case "GETUTCDATE" : fn = "UTC_TIMESTAMP"
                    Case "NEWID" : fn = "UUID"
                    ' The arguments are discarded, so IDENT_CURRENT('t') gives this connection's
                    ' last generated id rather than table t's last identity value from any
                    ' session, as in SQL Server.
                    Case "SCOPE_IDENTITY", "IDENT_CURRENT" : fn = "LAST_INSERT_ID" : g = New List(Of Tok)
                    Case "DATALENGTH" : fn = "OCTET_LENGTH"
                    Case "CHARINDEX" : fn = "LOCATE"
                    Case "IIF" : fn = "IF"
                    Case "LEN"
                        fn = "CHAR_LENGTH" : g = New List(Of Tok) From {New Tok(TK.Word, "RTRIM"), New Tok(TK.Group, "", g)}
                    Case "CONCAT"
                        fn = "CONCAT_WS" : g.InsertRange(0, {New Tok(TK.Str, ""), New Tok(TK.Comma, ",")})
                    Case "FORMAT"
                        ' FORMAT(x,'N2') in French: 1 234 567,89 (no-break space between thousands)
                        If a.Count = 2 AndAlso a(1).Count = 1 AndAlso a(1)(0).Kind = TK.Str AndAlso Regex.IsMatch(a(1)(0).Text, "^[NnFf]\d$") Then
                            Dim inner = Txt("FORMAT(x, " & a(1)(0).Text.Substring(1) & ", 'de_DE')")
                            inner(1).Kids.RemoveAt(0) : inner(1).Kids.InsertRange(0, a(0))
                            Dim sep = If(a(1)(0).Text.ToUpperInvariant() = "F" & a(1)(0).Text.Substring(1), "", ChrW(160).ToString())
                            fn = "REPLACE" : g = JoinArgs({inner, New List(Of Tok) From {New Tok(TK.Str, ".")}, New List(Of Tok) From {New Tok(TK.Str, sep)}})
                        End If
                    Case "OBJECT_ID"
                        ' OBJECT_ID yields 1 when a table, a non-primary-key constraint, a trigger
                        ' or an index of that name exists, and NULL otherwise, never a real object
                        ' id as in SQL Server. Only the part after the last dot is matched, and
                        ' any object-type argument is ignored.
                        Dim nm = NameExpr(a(0))
                        R.Add(New Tok(TK.Group, "", Txt("SELECT 1 FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = " & nm &
                            " UNION SELECT 1 FROM information_schema.TABLE_CONSTRAINTS WHERE CONSTRAINT_SCHEMA = DATABASE() AND CONSTRAINT_TYPE <> 'PRIMARY KEY' AND CONSTRAINT_NAME = " & nm &
                            " UNION SELECT 1 FROM information_schema.TRIGGERS WHERE TRIGGER_SCHEMA = DATABASE() AND TRIGGER_NAME = " & nm &
                            " UNION SELECT 1 FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND INDEX_NAME <> 'PRIMARY' AND INDEX_NAME = " & nm &
                            " UNION SELECT 1 FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND INDEX_NAME = 'PRIMARY' AND INDEX_COMMENT = " & nm & " LIMIT 1")))
                        i += 2 : Continue While
                    Case "COL_LENGTH"
                        ' COL_LENGTH gives the character octet length, else the numeric precision
                        ' (a digit count, not bytes), else 8. SQL Server returns the defined
                        ' length in bytes.
                        R.Add(New Tok(TK.Group, "", Txt("SELECT COALESCE(CHARACTER_OCTET_LENGTH, NUMERIC_PRECISION, 8) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = " &
                            NameExpr(a(0)) & " AND COLUMN_NAME = " & Emit(a(1)) & " LIMIT 1")))
                        i += 2 : Continue While
                    Case "INDEXPROPERTY"
                        ' The object and property arguments are ignored: any index with that name
                        ' in the database gives 1, whatever property SQL Server would report.
                        R.Add(New Tok(TK.Group, "", Txt("SELECT 1 FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND INDEX_NAME = " & Emit(a(1)) & " LIMIT 1")))
                        i += 2 : Continue While
                    Case "CAST"
                        Dim k = g.FindLastIndex(Function(x) x.IsW("AS"))
                        If k >= 0 Then
                            Dim ty = MapCastType(g.Skip(k + 1).ToList())
                            g = g.Take(k + 1).Concat(ty).ToList()
                        End If
                    Case "CONVERT"
                        If a.Count >= 2 Then
                            Dim ty = MapCastType(a(0))
                            ' Only style 103 is honoured. Any other style argument is dropped and
                            ' the value is simply cast.
                            If a.Count = 3 AndAlso Emit(a(2)) = "103" Then
                                fn = "DATE_FORMAT" : g = JoinArgs({a(1), New List(Of Tok) From {New Tok(TK.Str, "%d/%m/%Y")}})
                            Else
                                fn = "CAST" : g = a(1).Concat({New Tok(TK.Word, "AS")}).Concat(ty).ToList()
                            End If
                        End If
                End Select
                R.Add(New Tok(TK.Word, If(fn = t.U(), t.Text, fn)))
                R.Add(New Tok(TK.Group, "", g))
                i += 2 : Continue While
            End If
            R.Add(t) : i += 1
        End While
        R = RewriteTop(R)
        R = RewritePlus(R)
        ' SELECT @v = x  ->  SELECT @v := x
        If R.Count > 2 AndAlso R(0).IsW("SELECT") Then
            For k = 1 To R.Count - 2
                If R(k).Kind = TK.Var AndAlso R(k + 1).IsOp("=") AndAlso (k = 1 OrElse R(k - 1).Kind = TK.Comma) Then R(k + 1) = New Tok(TK.Op, ":=")
            Next
        End If
        Return R
    End Function

    Private Shared Function MapCastType(ty As List(Of Tok)) As List(Of Tok)
        If ty.Count = 0 OrElse Not ty(0).IsName() Then Return ty
        Select Case ty(0).Text.ToLowerInvariant()
            ' Lengths on the target type are dropped, so CAST(x AS varchar(5)) is not cut to 5
            ' characters, nor to 30 without a length, as SQL Server does.
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname" : Return Txt("CHAR")
            Case "int", "integer", "bigint", "smallint", "tinyint" : Return Txt("SIGNED")
            Case "float", "real" : Return Txt("DOUBLE")
            Case "money", "smallmoney" : Return Txt("DECIMAL(19,4)")
            ' bit maps to UNSIGNED, so nonzero values keep their value instead of becoming 1 as a
            ' SQL Server bit cast does.
            Case "bit" : Return Txt("UNSIGNED")
            Case "datetime2", "smalldatetime", "datetime" : Return Txt("DATETIME")
            Case Else
                Dim r = New List(Of Tok)(ty) : r(0) = New Tok(TK.Word, ty(0).Text) : Return r
        End Select
    End Function

    ' TOP n / TOP (n) -> LIMIT n at the end of the same query level.
    Private Shared Function RewriteTop(L As List(Of Tok)) As List(Of Tok)
        Dim s = L.FindIndex(Function(x) x.IsW("SELECT"))
        If s < 0 Then Return L
        Dim k = s + 1
        If k < L.Count AndAlso L(k).IsW("DISTINCT", "ALL") Then k += 1
        If k + 1 < L.Count AndAlso L(k).IsW("TOP") AndAlso (L(k + 1).Kind = TK.Group OrElse L(k + 1).Kind = TK.Num OrElse L(k + 1).Kind = TK.Var) Then
            Dim n = If(L(k + 1).Kind = TK.Group, L(k + 1).Kids, New List(Of Tok) From {L(k + 1)})
            L = New List(Of Tok)(L)
            L.RemoveRange(k, 2)
            Dim at = L.Count
            If at > 0 AndAlso L(at - 1).Kind = TK.Semi Then at -= 1
            L.InsertRange(at, {New Tok(TK.Word, "LIMIT")}.Concat(n))
        End If
        Return L
    End Function

    Private Shared ReadOnly NotOperand As String() = {"SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "LIKE", "AS", "ON", "SET", "WHEN", "THEN", "ELSE", "END",
        "IS", "IN", "BETWEEN", "VALUES", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "UNION", "ORDER", "GROUP", "BY", "HAVING", "INTO", "EXISTS", "DISTINCT", "TOP", "LIMIT"}
    Private Shared ReadOnly StringFns As String() = {"RTRIM", "LTRIM", "TRIM", "UPPER", "LOWER", "REPLACE", "SUBSTRING", "LEFT", "RIGHT", "CONCAT", "CONCAT_WS",
        "FORMAT", "CHAR", "NCHAR", "SPACE", "REPLICATE", "STR", "DATE_FORMAT"}

    Private Shared Function OperandEnd(L As List(Of Tok), i As Integer) As Integer
        If i >= L.Count Then Return -1
        Dim t = L(i)
        Select Case t.Kind
            Case TK.Str, TK.Num, TK.Var, TK.Group : Return i + 1
            Case TK.Word, TK.Ident
                If t.Kind = TK.Word AndAlso NotOperand.Contains(t.U()) Then Return -1
                If t.IsW("CASE") Then
                    Dim d = 0
                    For j = i To L.Count - 1
                        If L(j).IsW("CASE") Then d += 1
                        If L(j).IsW("END") Then d -= 1 : If d = 0 Then Return j + 1
                    Next
                    Return -1
                End If
                Dim e = i + 1
                While e + 1 < L.Count AndAlso L(e).Kind = TK.Dot AndAlso L(e + 1).IsName() : e += 2 : End While
                If e < L.Count AndAlso L(e).Kind = TK.Group Then e += 1
                Return e
        End Select
        Return -1
    End Function

    Private Shared Function IsStringOperand(L As List(Of Tok), a As Integer, b As Integer) As Boolean
        If b - a = 1 AndAlso L(a).Kind = TK.Str Then Return True
        If b - a = 2 AndAlso L(a).Kind = TK.Word AndAlso L(a + 1).Kind = TK.Group Then
            If StringFns.Contains(L(a).U()) Then Return True
            If L(a).IsW("CAST") Then
                Dim k = L(a + 1).Kids.FindLastIndex(Function(x) x.IsW("AS"))
                Return k >= 0 AndAlso k + 1 < L(a + 1).Kids.Count AndAlso L(a + 1).Kids(k + 1).IsW("CHAR")
            End If
        End If
        Return False
    End Function

    ' a + 'x' + b  ->  CONCAT(a, 'x', b) where one operand is a string.
    Private Shared Function RewritePlus(L As List(Of Tok)) As List(Of Tok)
        If Not L.Any(Function(x) x.IsOp("+")) Then Return L
        Dim R As New List(Of Tok)
        Dim i = 0
        While i < L.Count
            Dim e = OperandEnd(L, i)
            If e < 0 OrElse e >= L.Count OrElse Not L(e).IsOp("+") Then
                R.Add(L(i)) : i += 1 : Continue While
            End If
            Dim ops As New List(Of Tuple(Of Integer, Integer)) From {Tuple.Create(i, e)}
            Dim j = e
            While j < L.Count AndAlso L(j).IsOp("+")
                Dim e2 = OperandEnd(L, j + 1)
                If e2 < 0 Then Exit While
                ops.Add(Tuple.Create(j + 1, e2)) : j = e2
            End While
            Dim arith = (i > 0 AndAlso L(i - 1).Kind = TK.Op AndAlso "-*/%".Contains(L(i - 1).Text)) OrElse (j < L.Count AndAlso L(j).Kind = TK.Op AndAlso "*/%".Contains(L(j).Text))
            If ops.Count >= 2 AndAlso Not arith AndAlso ops.Any(Function(o) IsStringOperand(L, o.Item1, o.Item2)) Then
                R.Add(New Tok(TK.Word, "CONCAT"))
                R.Add(New Tok(TK.Group, "", JoinArgs(ops.Select(Function(o) L.GetRange(o.Item1, o.Item2 - o.Item1)))))
            Else
                R.AddRange(L.GetRange(i, j - i))
            End If
            i = j
        End While
        Return R
    End Function

    ' Column types of CREATE/ALTER TABLE and sequences written as SQL Server has them.
    Private Shared Function MapDdlType(t As Tok, size As Tok) As List(Of Tok)
        Dim n = t.Text.ToLowerInvariant()
        Dim isMax = size IsNot Nothing AndAlso size.Kids.Count = 1 AndAlso size.Kids(0).IsW("MAX")
        Dim sz = If(size Is Nothing, "", "(" & Emit(size.Kids) & ")")
        Select Case n
            Case "float" : Return Txt("DOUBLE")
            Case "real" : Return Txt("FLOAT")
            Case "nvarchar", "varchar" : Return Txt(If(isMax, "LONGTEXT", "VARCHAR" & If(sz = "", "(1)", sz)))
            Case "nchar", "char" : Return Txt(If(size IsNot Nothing AndAlso Val(sz.Trim("("c, ")"c)) > 255, "VARCHAR", "CHAR") & sz)
            Case "ntext", "text", "xml" : Return Txt("LONGTEXT")
            Case "image" : Return Txt("LONGBLOB")
            Case "varbinary" : Return Txt(If(isMax, "LONGBLOB", "VARBINARY" & If(sz = "", "(1)", sz)))
            Case "bit" : Return Txt("TINYINT(1)")
            Case "tinyint" : Return Txt("TINYINT UNSIGNED")
            Case "money" : Return Txt("DECIMAL(19,4)")
            Case "smallmoney" : Return Txt("DECIMAL(10,4)")
            ' datetimeoffset keeps no time-zone offset here.
            Case "datetime2", "datetimeoffset" : Return Txt("DATETIME(6)")
            Case "smalldatetime", "datetime" : Return Txt("DATETIME")
            Case "uniqueidentifier" : Return Txt("CHAR(36)")
            Case "sql_variant" : Return Txt("VARCHAR(8000)")
            ' rowversion and timestamp become a plain 8-byte column that nothing fills in, while
            ' SQL Server sets it on every insert and update.
            Case "timestamp", "rowversion" : Return Txt("BINARY(8)")
            Case Else : Return Txt(n & sz)
        End Select
    End Function

    Private Shared Function RewriteTableDdl(L As List(Of Tok)) As List(Of Tok)
        Dim seq = L(1).IsW("SEQUENCE")
        Dim seed As String = Nothing
        Dim R = MapTypes(L, seq, seed)
        If seq Then
            ' AS type is dropped above; CACHE (with or without size) -> NOCACHE, so that the
            ' sequence table shows the current value to every session
            If L(0).IsW("CREATE") AndAlso Not R.Any(Function(x) x.IsW("CACHE", "NOCACHE")) Then R.Add(New Tok(TK.Word, "NOCACHE"))
            Dim S As New List(Of Tok)
            For k = 0 To R.Count - 1
                If R(k).IsW("CACHE") Then
                    If k > 0 AndAlso S.Count > 0 AndAlso S(S.Count - 1).IsW("NO") Then S.RemoveAt(S.Count - 1)
                    S.Add(New Tok(TK.Word, "NOCACHE"))
                    If k + 1 < R.Count AndAlso R(k + 1).Kind = TK.Num Then k += 1
                ElseIf R(k).IsW("CYCLE") AndAlso S.Count > 0 AndAlso S(S.Count - 1).IsW("NO") Then
                    S(S.Count - 1) = New Tok(TK.Word, "NOCYCLE")
                Else
                    S.Add(R(k))
                End If
            Next
            Return S
        End If
        If L(0).IsW("ALTER") Then
            Dim A As New List(Of Tok)
            Dim k = 0
            While k < R.Count
                Dim t = R(k)
                If t.IsW("WITH") AndAlso k + 1 < R.Count AndAlso R(k + 1).IsW("CHECK", "NOCHECK") Then
                    k += 2 : Continue While
                End If
                If t.IsW("ALTER") AndAlso k > 0 AndAlso k + 1 < R.Count AndAlso R(k + 1).IsW("COLUMN") Then
                    A.Add(New Tok(TK.Word, "MODIFY")) : k += 1 : Continue While
                End If
                ' ADD [CONSTRAINT n] DEFAULT v FOR c  ->  ALTER COLUMN c SET DEFAULT v
                If t.IsW("ADD") Then
                    Dim d = k + 1
                    If d < R.Count AndAlso R(d).IsW("CONSTRAINT") Then d += 2
                    If d < R.Count AndAlso R(d).IsW("DEFAULT") Then
                        Dim f = R.FindIndex(d, Function(x) x.IsW("FOR"))
                        If f > 0 AndAlso f + 1 < R.Count Then
                            A.AddRange({New Tok(TK.Word, "ALTER"), New Tok(TK.Word, "COLUMN"), R(f + 1), New Tok(TK.Word, "SET"), New Tok(TK.Word, "DEFAULT")})
                            Dim v = R.GetRange(d + 1, f - d - 1)
                            A.AddRange(If(v.Count = 1 AndAlso v(0).Kind <> TK.Group AndAlso v(0).Kind <> TK.Word, v, New List(Of Tok) From {New Tok(TK.Group, "", If(v.Count = 1 AndAlso v(0).Kind = TK.Group, v(0).Kids, v))}))
                            k = f + 2 : Continue While
                        End If
                    End If
                End If
                A.Add(t) : k += 1
            End While
            R = A
        End If
        If seed IsNot Nothing Then
            If L(0).IsW("ALTER") Then R.Add(New Tok(TK.Comma, ","))
            R.AddRange(Txt("AUTO_INCREMENT = " & seed))
        End If
        Return R
    End Function

    ' Bracketed and SQL Server type names in column definitions -> MariaDB types. Also drops
    ' CLUSTERED/NONCLUSTERED, ON [PRIMARY], WITH (index options); IDENTITY(s,i) -> AUTO_INCREMENT.
    Private Shared Function MapTypes(L As List(Of Tok), seq As Boolean, ByRef seed As String) As List(Of Tok)
        Dim R As New List(Of Tok)
        Dim k = 0
        While k < L.Count
            Dim t = L(k)
            Dim prev = If(R.Count > 0, R(R.Count - 1), Nothing)
            Dim prev2 = If(R.Count > 1, R(R.Count - 2), Nothing)
            If t.Kind = TK.Group Then
                Dim s As String = Nothing
                R.Add(New Tok(TK.Group, "", MapTypes(t.Kids, seq, s)))
                If s IsNot Nothing Then seed = s
                k += 1 : Continue While
            End If
            If t.IsW("CLUSTERED", "NONCLUSTERED") OrElse t.IsW("TEXTIMAGE_ON") Then
                k += If(t.IsW("TEXTIMAGE_ON"), 2, 1) : Continue While
            End If
            If t.IsW("ON") AndAlso k + 1 < L.Count AndAlso L(k + 1).Kind = TK.Ident AndAlso L(k + 1).Text.ToUpperInvariant() = "PRIMARY" Then
                k += 2 : Continue While
            End If
            If t.IsW("WITH") AndAlso k + 1 < L.Count AndAlso L(k + 1).Kind = TK.Group AndAlso L(k + 1).Kids.Any(Function(x) x.IsOp("=")) Then
                k += 2 : Continue While
            End If
            If t.IsW("CONSTRAINT") AndAlso k + 2 < L.Count AndAlso L(k + 2).IsW("DEFAULT") AndAlso prev IsNot Nothing AndAlso Not prev.IsW("ADD") Then
                k += 2 : Continue While
            End If
            ' CONSTRAINT n PRIMARY KEY (…): MariaDB names every primary key PRIMARY; n is kept as its comment
            If t.IsW("CONSTRAINT") AndAlso k + 4 < L.Count AndAlso L(k + 2).IsW("PRIMARY") AndAlso L(k + 3).IsW("KEY") Then
                Dim g = L.FindIndex(k + 4, Function(x) x.Kind = TK.Group)
                If g > 0 Then
                    R.AddRange(L.GetRange(k, g - k + 1).Where(Function(x) Not x.IsW("CLUSTERED", "NONCLUSTERED")))
                    R.Add(New Tok(TK.Word, "COMMENT")) : R.Add(New Tok(TK.Str, L(k + 1).Text))
                    k = g + 1 : Continue While
                End If
            End If
            If t.IsW("IDENTITY") Then
                If k + 1 < L.Count AndAlso L(k + 1).Kind = TK.Group Then
                    ' Only the seed of IDENTITY(seed, increment) is kept, as the table's
                    ' AUTO_INCREMENT start. The increment is ignored.
                    seed = Args(L(k + 1).Kids)(0).FirstOrDefault()?.Text
                    k += 1
                End If
                R.Add(New Tok(TK.Word, "AUTO_INCREMENT"))
                ' An identity column with no PRIMARY or UNIQUE later at this level gets UNIQUE
                ' added, which SQL Server does not impose.
                If Not L.Skip(k).Any(Function(x) x.IsW("PRIMARY", "UNIQUE")) Then R.Add(New Tok(TK.Word, "UNIQUE"))
                k += 1 : Continue While
            End If
            If t.IsName() AndAlso TypeNames.Contains(t.Text.ToLowerInvariant()) Then
                Dim colPos = prev IsNot Nothing AndAlso prev.IsName() AndAlso Not prev.IsW("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "KEY", "INDEX", "DEFAULT", "ADD", "COLUMN", "TABLE", "AS", "REFERENCES") AndAlso
                    (prev2 Is Nothing OrElse prev2.Kind = TK.Comma OrElse prev2.IsW("ADD", "COLUMN"))
                If seq AndAlso prev IsNot Nothing AndAlso prev.IsW("AS") Then
                    R.RemoveAt(R.Count - 1) : k += 1 : Continue While
                End If
                If colPos Then
                    Dim size = If(k + 1 < L.Count AndAlso L(k + 1).Kind = TK.Group, L(k + 1), Nothing)
                    R.AddRange(MapDdlType(t, size))
                    k += If(size Is Nothing, 1, 2) : Continue While
                End If
            End If
            R.Add(t) : k += 1
        End While
        Return R
    End Function

    Private Shared Function RewriteIndexDdl(L As List(Of Tok)) As List(Of Tok)
        Dim R = L.Where(Function(x) Not x.IsW("CLUSTERED", "NONCLUSTERED")).ToList()
        ' DROP INDEX t.i -> DROP INDEX i ON t
        If R.Count >= 5 AndAlso R(0).IsW("DROP") AndAlso R(1).IsW("INDEX") AndAlso R(3).Kind = TK.Dot Then
            Return New List(Of Tok) From {R(0), R(1), R(4), New Tok(TK.Word, "ON"), R(2)}
        End If
        ' CREATE FULLTEXT INDEX ON t(c) KEY INDEX k -> CREATE FULLTEXT INDEX ft_t ON t(c)
        If R.Count >= 5 AndAlso R(0).IsW("CREATE") AndAlso R(1).IsW("FULLTEXT") AndAlso R(2).IsW("INDEX") AndAlso R(3).IsW("ON") Then
            Dim kk = R.FindIndex(Function(x) x.IsW("KEY"))
            If kk > 0 Then R = R.Take(kk).ToList()
            R.Insert(3, New Tok(TK.Ident, "ft_" & R(4).Text))
        End If
        If R.Count > 3 AndAlso R(0).IsW("CREATE") AndAlso R.Any(Function(x) x.IsW("INDEX")) Then
            Dim w = R.FindIndex(Function(x) x.IsW("WITH"))
            If w > 0 Then R = R.Take(w).ToList()
        End If
        Return R
    End Function

    ' UPDATE t SET @v = c = expr  ->  UPDATE t SET c = (@v := expr)
    Private Shared Function RewriteSetVar(L As List(Of Tok)) As List(Of Tok)
        Dim R As New List(Of Tok)(L)
        Dim k = 1
        While k + 3 < R.Count
            If R(k).Kind = TK.Var AndAlso R(k + 1).IsOp("=") AndAlso R(k + 2).IsName() AndAlso R(k + 3).IsOp("=") AndAlso (R(k - 1).IsW("SET") OrElse R(k - 1).Kind = TK.Comma) Then
                Dim e = R.FindIndex(k + 4, Function(x) x.Kind = TK.Comma OrElse x.IsW("WHERE", "OPTION", "FROM"))
                If e < 0 Then e = R.Count
                Dim g As New List(Of Tok) From {R(k), New Tok(TK.Op, ":=")}
                g.AddRange(R.GetRange(k + 4, e - k - 4))
                Dim col = R(k + 2)
                R.RemoveRange(k, e - k)
                R.InsertRange(k, {col, New Tok(TK.Op, "="), New Tok(TK.Group, "", g)})
            End If
            k += 1
        End While
        Return R
    End Function

    ' UPDATE a SET ... FROM t a JOIN ... WHERE ...  ->  UPDATE t a JOIN ... SET ... WHERE ...
    Private Shared Function RewriteUpdateFrom(L As List(Of Tok)) As List(Of Tok)
        Dim s = L.FindIndex(Function(x) x.IsW("SET"))
        If s < 0 Then Return L
        Dim f = L.FindIndex(s, Function(x) x.IsW("FROM"))
        If f < 0 Then Return L
        Dim w = L.FindIndex(f, Function(x) x.IsW("WHERE"))
        If w < 0 Then w = L.Count
        Dim target = L.GetRange(1, s - 1)
        Dim from = L.GetRange(f + 1, w - f - 1)
        Dim R As New List(Of Tok) From {L(0)}
        Dim tname = target.Last().Text
        If Not from.Any(Function(x) x.IsName() AndAlso String.Equals(x.Text, tname, StringComparison.OrdinalIgnoreCase)) Then
            R.AddRange(target) : R.Add(New Tok(TK.Comma, ","))
        End If
        R.AddRange(from)
        R.AddRange(L.GetRange(s, f - s))
        R.AddRange(L.GetRange(w, L.Count - w))
        Return R
    End Function
End Class

Public Class SqlFault
    Inherits Exception
    Public Number As Integer, Klass As Byte
    Sub New(number As Integer, msg As String, Optional klass As Byte = 16)
        MyBase.New(msg)
        Me.Number = number : Me.Klass = klass
    End Sub
End Class
