' Stands in for SQL Server: a small server that speaks SQL Server's network protocol (TDS 7.4, as
' System.Data.SqlClient sends it) on 127.0.0.1 and hands the SQL to SQLite (Microsoft.Data.Sqlite),
' after rewriting the T-SQL forms listed below. It keeps and runs stored procedures. It is not SQL
' Server: only what this project's programs and scripts use is there.
'
' Start:  dotnet run -c Release --project stubs/SqlServer -- --port 1433 --data <folder> --password <pwd>
'         [--user sa] [--catalog BD_Galronex]   (prints "listening" once ready)
' One SQLite file per catalog in the data folder (<catalog>.db), created empty when missing; a login
' to any other catalog gets error 4060. UDP 1434 answers the instance lookup for instance SQLWP.
' It listens on 127.0.0.1 and on this machine's own IPv4 addresses (Mono resolves the computer
' name to those, not to 127.0.0.1), and serves only connections coming from this machine.
'
' ============================ WHAT IT SUPPORTS ============================
' Protocol: PRELOGIN (no encryption), LOGIN7 with SQL login (wrong user/password: error 18456),
'   SQL batches, RPC sp_executesql (parameterised commands), RPC by procedure name (parameters by
'   name, OUTPUT parameters, return status, defaults; a missing parameter without default: error 201;
'   an unknown parameter name: error 8145), attention (cancel).
' Batches: several statements in one command, with or without ';' between them; comments -- and
'   /* */. No GO (as with SqlCommand). CREATE PROCEDURE / CREATE VIEW must be alone in their batch.
'   An error stops the batch or procedure and is returned as SQL Server's error (number, message).
' Names: [brackets], dbo. prefix ([dbo].[X] too), table aliases with or without AS; column aliases
'   AS name, AS 'text', AS [text], bare name, bare 'text'. Names are case-insensitive.
' Types (CREATE TABLE, DECLARE, procedure parameters): int, bigint, smallint, tinyint, bit,
'   decimal(p,s), numeric(p,s), money, smallmoney, float, real, datetime, smalldatetime, date,
'   char(n), varchar(n|max), nchar(n), nvarchar(n|max), text, ntext, varbinary(n|max), image,
'   uniqueidentifier (as text).
' Text columns (char types) compare ignoring case and trailing spaces, as SQL Server's default
'   collation does. decimal/money are kept as floating point (rounded to the scale on CAST/CONVERT).
' Dates are stored as text 'yyyy-MM-dd HH:mm:ss.fff' (so they compare and sort); date columns,
'   date parameters and date variables convert other text ('yyyy-MM-dd', 'yyyyMMdd',
'   'MM/dd/yyyy' as SQL Server's us_english) to that form.
' DDL: CREATE TABLE t (col type [IDENTITY(1,1)] [NULL|NOT NULL] [PRIMARY KEY] [UNIQUE]
'   [DEFAULT value|(expr)] [CONSTRAINT x ...], ... [, [CONSTRAINT x] PRIMARY KEY [CLUSTERED] (cols)])
'   [ON [PRIMARY]] (WITH (...) / ON [PRIMARY] / TEXTIMAGE_ON are ignored);
'   DROP TABLE t; CREATE VIEW v AS SELECT ...; DROP VIEW v; CREATE [UNIQUE] INDEX i ON t (cols);
'   ALTER TABLE t ADD col type; SET IDENTITY_INSERT t ON|OFF (explicit identity values always allowed).
' DML: SELECT [DISTINCT] [TOP n | TOP (n)] ... FROM ... [INNER|LEFT [OUTER]|CROSS] JOIN ... ON ...
'   WHERE ... GROUP BY ... HAVING ... ORDER BY ...; UNION [ALL]; WITH (NOLOCK) (ignored); subqueries,
'   IN, NOT IN, EXISTS, BETWEEN, LIKE, CASE WHEN ... / CASE x WHEN ... END, IS [NOT] NULL.
'   INSERT [INTO] t [(cols)] VALUES (...)[, (...)] | INSERT [INTO] t [(cols)] SELECT ...
'   UPDATE t SET c = expr, ... [WHERE ...] (subqueries allowed; no UPDATE ... FROM/JOIN)
'   DELETE [FROM] t [WHERE ...]
' Expressions and functions: + - * / %, string concatenation with + (see below), ISNULL(a,b),
'   COALESCE, NULLIF, GETDATE(), CONVERT(type, x [, style 101|103|108|111|112|120|23]),
'   CAST(x AS type), ROUND(x, n [, 0]), ABS, FLOOR, CEILING, LEN, LTRIM, RTRIM, UPPER, LOWER,
'   SUBSTRING(s, start, n), LEFT(s, n), RIGHT(s, n), REPLACE, REPLICATE, SPACE, CHARINDEX(find, s), STR(n),
'   YEAR(d), MONTH(d), DAY(d), DATEADD(day|month|year|hour|minute, n, d), DATEDIFF(day|month|year, a, b),
'   COUNT, SUM, AVG, MIN, MAX, SCOPE_IDENTITY(), @@IDENTITY, @@ROWCOUNT, OBJECT_ID('name')
'   (tables, views, procedures), INFORMATION_SCHEMA.TABLES (TABLE_NAME, TABLE_TYPE),
'   INFORMATION_SCHEMA.ROUTINES (ROUTINE_NAME). N'text' is plain 'text'.
'   + concatenates when a side next to it is a 'literal', a char-typed variable or parameter, a
'   column whose name is a char column in every table that has it, or a string function
'   (CONVERT/CAST to a char type, ISNULL/LTRIM/RTRIM/UPPER/LOWER/SUBSTRING/LEFT/RIGHT/REPLACE);
'   otherwise it adds. (Write '' + x or CONVERT(varchar, x) to force text.)
' Procedures: CREATE PROCEDURE|PROC name [(]@p type [= default] [OUTPUT|OUT], ...[)] AS body
'   (kept in the catalog, survives a restart; exists already: error 2714); ALTER PROCEDURE;
'   DROP PROCEDURE|PROC name. Body statements: SET NOCOUNT ON|OFF (other SET options ignored),
'   DECLARE @v type [= expr] [, ...], SET @v = expr, SELECT @v = expr [, @w = expr] [FROM ...]
'   (last row wins), IF cond / ELSE IF / ELSE with a single statement or BEGIN ... END,
'   IF [NOT] EXISTS (SELECT ...), RETURN [n], PRINT
'   (ignored), EXEC proc @p = value, ... and SELECT / INSERT / UPDATE / DELETE using @parameters and
'   @variables. Each SELECT that is not an assignment sends a result set (even with no rows).
' Not supported: WHILE, cursors, #temp tables, table variables, UPDATE ... FROM/JOIN, MERGE,
'   TRY/CATCH, RAISERROR, transactions (BEGIN TRAN/COMMIT/ROLLBACK are accepted and ignored).
' ==========================================================================
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Public Port As Integer = 1433
    Public DataFolder As String = "."
    Public LoginUser As String = "sa"
    Public LoginPassword As String = ""
    Public Catalogs As New List(Of String)

    Sub Main(args As String())
        Dim catalogArg As String = "BD_Galronex"
        Dim i As Integer = 0
        While i < args.Length
            Dim a As String = args(i).ToLowerInvariant()
            Dim v As String = If(i + 1 < args.Length, args(i + 1), "")
            Select Case a
                Case "--port" : Port = CInt(v) : i += 1
                Case "--data" : DataFolder = v : i += 1
                Case "--password" : LoginPassword = v : i += 1
                Case "--user" : LoginUser = v : i += 1
                Case "--catalog" : catalogArg = v : i += 1
            End Select
            i += 1
        End While
        IO.Directory.CreateDirectory(DataFolder)
        For Each c As String In catalogArg.Split(","c)
            If c.Trim() <> "" Then
                Catalogs.Add(c.Trim())
                Engine.OpenCatalog(c.Trim())
            End If
        Next

        ' 127.0.0.1, and this machine's own addresses: Mono resolves the computer name to those (not
        ' to 127.0.0.1), and Conexion offers <ComputerName>\SQLWP. Only this machine's own
        ' addresses may connect.
        LocalAddresses.Add(IPAddress.Loopback)
        For Each ni As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If ni.OperationalStatus <> OperationalStatus.Up OrElse ni.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
            For Each ua As UnicastIPAddressInformation In ni.GetIPProperties().UnicastAddresses
                If ua.Address.AddressFamily = AddressFamily.InterNetwork Then LocalAddresses.Add(ua.Address)
            Next
        Next
        Dim listeners As New List(Of TcpListener)
        For Each a As IPAddress In LocalAddresses
            Dim listener As New TcpListener(a, Port)
            listener.Start()
            listeners.Add(listener)
            Dim address As IPAddress = a
            Dim udp As New Thread(Sub() BrowserLoop(address)) With {.IsBackground = True}
            udp.Start()
        Next
        For Each l As TcpListener In listeners
            Dim listener As TcpListener = l
            Dim t As New Thread(Sub() AcceptLoop(listener)) With {.IsBackground = True}
            t.Start()
        Next
        Console.WriteLine("listening")
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private ReadOnly LocalAddresses As New List(Of IPAddress)

    Private Function IsLocal(a As IPAddress) As Boolean
        If IPAddress.IsLoopback(a) Then Return True
        If a.IsIPv4MappedToIPv6 Then a = a.MapToIPv4()
        Return LocalAddresses.Contains(a)
    End Function

    Private Sub AcceptLoop(listener As TcpListener)
        While True
            Dim client As TcpClient = listener.AcceptTcpClient()
            If Not IsLocal(DirectCast(client.Client.RemoteEndPoint, IPEndPoint).Address) Then
                client.Close()
                Continue While
            End If
            Dim t As New Thread(Sub() Call New TdsSession(client).Run()) With {.IsBackground = True}
            t.Start()
        End While
    End Sub

    ' Instance lookup (SQL Server Browser): a request for instance SQLWP gets the TCP port.
    Private Sub BrowserLoop(address As IPAddress)
        Dim udp As UdpClient
        Try
            udp = New UdpClient(New IPEndPoint(address, 1434))
        Catch ex As Exception
            Console.Error.WriteLine("UDP 1434: " & ex.Message)
            Return
        End Try
        While True
            Try
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                Dim req As Byte() = udp.Receive(from)
                If req.Length = 0 OrElse Not IsLocal(from.Address) Then Continue While
                Dim instance As String = ""
                If req(0) = 4 AndAlso req.Length > 1 Then
                    instance = Text.Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd(ChrW(0))
                    If Not instance.Equals("SQLWP", StringComparison.OrdinalIgnoreCase) Then Continue While
                ElseIf req(0) <> 2 AndAlso req(0) <> 3 Then
                    Continue While
                End If
                Dim msg As String = "ServerName;" & Environment.MachineName & ";InstanceName;SQLWP;IsClustered;No;Version;15.0.2000.5;tcp;" & Port & ";;"
                Dim body As Byte() = Text.Encoding.ASCII.GetBytes(msg)
                Dim resp(body.Length + 2) As Byte
                resp(0) = 5
                resp(1) = CByte(body.Length And &HFF)
                resp(2) = CByte(body.Length >> 8)
                Array.Copy(body, 0, resp, 3, body.Length)
                udp.Send(resp, resp.Length, from)
            Catch ex As Exception
            End Try
        End While
    End Sub

End Module
