' Stands in for SQL Server: listens on 127.0.0.1 for TDS clients and runs their T-SQL on MariaDB.
'   SqlServer [--port 1433] [--mariadb "<MySqlConnector connection string>"]
'   SqlServer --create <database> <script.sql>   creates the database from a GO-separated script when absent
' The MariaDB connection string may also come from the environment (MIMENIA_MARIADB).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports MySqlConnector

''' <summary>
''' Main either creates a database from a script or accepts TDS connections forever. When creating,
''' it does nothing if the database already exists and drops it again when a batch fails. Each
''' accepted connection is served on its own background thread.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Dim port = 1433
        Dim cs = If(Environment.GetEnvironmentVariable("MIMENIA_MARIADB"), "Server=127.0.0.1;Port=3307;User ID=root")
        Dim create As String = Nothing, script As String = Nothing
        Dim i = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--mariadb" : i += 1 : cs = args(i)
                Case "--create" : create = args(i + 1) : script = args(i + 2) : i += 2
            End Select
            i += 1
        End While
        cs &= ";NoBackslashEscapes=true;AllowUserVariables=true;ConvertZeroDateTime=true;GuidFormat=None;TreatTinyAsBoolean=true;Pooling=false;CharacterSet=utf8mb4;DefaultCommandTimeout=0;AllowPublicKeyRetrieval=true"
        If create IsNot Nothing Then Return CreateDatabase(cs, create, script)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim c = listener.AcceptTcpClient()
            c.NoDelay = True
            Dim t As New Thread(Sub() Call New TdsSession(c, cs).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Function CreateDatabase(cs As String, name As String, script As String) As Integer
        Using db As New MySqlConnection(cs)
            db.Open()
            Using c As New MySqlCommand("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @n", db)
                c.Parameters.AddWithValue("@n", name)
                If Convert.ToInt32(c.ExecuteScalar()) > 0 Then Return 0
            End Using
            Dim q = "`" & name.Replace("`", "``") & "`"
            Using c As New MySqlCommand("SET SESSION sql_mode = 'MSSQL,NO_BACKSLASH_ESCAPES', NAMES utf8mb4 COLLATE utf8mb4_uca1400_as_ci; CREATE DATABASE " & q &
                                        "; USE " & q, db)
                c.ExecuteNonQuery()
            End Using
            Dim n = 0
            Try
                For Each b In Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(script), "^\s*GO\s*;?\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                    n += 1
                    If b.Trim() = "" Then Continue For
                    Dim r As New Runner(db)
                    r.RunBatch(b)
                Next
            Catch ex As Exception
                Console.Error.WriteLine(script & ", batch " & n & ": " & ex.Message)
                Using c As New MySqlCommand("DROP DATABASE " & q, db) : c.ExecuteNonQuery() : End Using
                Return 1
            End Try
            Console.WriteLine("database " & name & " created from " & script)
        End Using
        Return 0
    End Function
End Module
