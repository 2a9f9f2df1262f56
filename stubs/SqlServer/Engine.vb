' Stands in for SQL Server: the catalogs (one SQLite file each), the statement parser, and the
' interpreter that runs batches and stored procedures against SQLite.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Public Module Engine
    Private ReadOnly catalogs As New Dictionary(Of String, Catalog)(StringComparer.OrdinalIgnoreCase)

    Public Function OpenCatalog(name As String) As Catalog
        SyncLock catalogs
            If Not catalogs.ContainsKey(name) Then catalogs(name) = New Catalog(name, IO.Path.Combine(Program.DataFolder, name & ".db"))
            Return catalogs(name)
        End SyncLock
    End Function

    Public Function FindCatalog(name As String) As Catalog
        SyncLock catalogs
            If catalogs.ContainsKey(name) Then Return catalogs(name)
        End SyncLock
        If IO.File.Exists(IO.Path.Combine(Program.DataFolder, name & ".db")) Then Return OpenCatalog(name)
        Return Nothing
    End Function
End Module

' ---------------------------------------------------------------- statements
Public MustInherit Class Stmt
End Class
Public Class SqlStmt : Inherits Stmt
    Public Toks As List(Of Token)
End Class
Public Class IfStmt : Inherits Stmt
    Public Cond As List(Of Token)
    Public ThenS As Stmt
    Public ElseS As Stmt
End Class
Public Class BlockStmt : Inherits Stmt
    Public Body As New List(Of Stmt)
End Class
Public Class DeclareItem
    Public Name As String
    Public Type As ColInfo
    Public Init As List(Of Token)
End Class
Public Class DeclareStmt : Inherits Stmt
    Public Items As New List(Of DeclareItem)
End Class
Public Class SetVarStmt : Inherits Stmt
    Public Name As String
    Public Op As String
    Public Expr As List(Of Token)
End Class
Public Class ReturnStmt : Inherits Stmt
    Public Expr As List(Of Token)
End Class
Public Class NopStmt : Inherits Stmt
    Public NoCount As Integer = -1   ' 1 on, 0 off
End Class
Public Class CreateProcStmt : Inherits Stmt
    Public Name As String
    Public Source As String
    Public IsAlter As Boolean
End Class
Public Class DropProcStmt : Inherits Stmt
    Public Names As New List(Of String)
    Public IfExists As Boolean
End Class
Public Class ExecStmt : Inherits Stmt
    Public Proc As String
    Public ReturnVar As String
    Public Args As New List(Of KeyValuePair(Of String, List(Of Token)))
End Class

Public Class ProcParam
    Public Name As String
    Public Type As ColInfo
    Public HasDefault As Boolean
    Public DefaultValue As Object = DBNull.Value
    Public IsOutput As Boolean
End Class

Public Class ProcDef
    Public Name As String
    Public Params As New List(Of ProcParam)
    Public Body As List(Of Stmt)
End Class

' ---------------------------------------------------------------- parser
Public Class Parser
    Private ReadOnly toks As List(Of Token)
    Private ReadOnly src As String
    Private pos As Integer

    Public Sub New(sql As String)
        src = sql
        toks = Tokenize(sql)
    End Sub

    Private Function Cur() As Token
        Return If(pos < toks.Count, toks(pos), Nothing)
    End Function

    Private Function Syntax(Optional at As Token = Nothing) As TSqlError
        If at Is Nothing Then at = Cur()
        Return New TSqlError(102, "Incorrect syntax near '" & If(at Is Nothing, "end of batch", at.S) & "'.", 15)
    End Function

    Public Function ParseBatch() As List(Of Stmt)
        Dim r As New List(Of Stmt)
        While pos < toks.Count
            If toks(pos).IsOp(";") Then pos += 1 : Continue While
            r.Add(ParseStatement())
        End While
        Return r
    End Function

    Private Shared ReadOnly Starts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "IF", "ELSE", "BEGIN", "END", "RETURN", "CREATE",
        "DROP", "ALTER", "PRINT", "EXEC", "EXECUTE", "WHILE", "COMMIT", "ROLLBACK", "TRUNCATE", "GO"}

    ' Index where the statement or expression that begins at toks(start) ends.
    Private Function ScanEnd(start As Integer, kind As String, stopAtComma As Boolean) As Integer
        Dim depth As Integer = 0, caseDepth As Integer = 0
        Dim sawSet As Boolean = False, sawSource As Boolean = False
        Dim j As Integer = start
        While j < toks.Count
            Dim t As Token = toks(j)
            If t.IsOp("(") Then
                depth += 1
            ElseIf t.IsOp(")") Then
                If depth = 0 Then Return j
                depth -= 1
            ElseIf depth = 0 Then
                If t.IsOp(";") Then Return j
                If stopAtComma AndAlso t.IsOp(",") Then Return j
                If t.T = TokType.Word AndAlso j > start - If(kind = "EXPR", 1, 0) Then
                    Dim u As String = t.Up
                    If u = "CASE" Then
                        caseDepth += 1
                    ElseIf u = "END" Then
                        If caseDepth = 0 Then Return j
                        caseDepth -= 1
                    ElseIf u = "ELSE" Then
                        If caseDepth = 0 Then Return j
                    ElseIf u = "VALUES" Then
                        sawSource = True
                    ElseIf u = "SELECT" Then
                        Dim prev As Token = If(j > 0, toks(j - 1), Nothing)
                        If prev IsNot Nothing AndAlso prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then
                        ElseIf kind = "INSERT" AndAlso Not sawSource Then
                            sawSource = True
                        ElseIf j <> start Then
                            Return j
                        End If
                    ElseIf u = "SET" Then
                        If kind = "UPDATE" AndAlso Not sawSet Then sawSet = True Else If j <> start Then Return j
                    ElseIf Starts.Contains(u) AndAlso j <> start Then
                        Return j
                    End If
                End If
            End If
            j += 1
        End While
        Return j
    End Function

    Private Function Take(from As Integer, [to] As Integer) As List(Of Token)
        Return toks.GetRange(from, [to] - from)
    End Function

    Private Function Expr(Optional stopAtComma As Boolean = False) As List(Of Token)
        Dim e As Integer = ScanEnd(pos, "EXPR", stopAtComma)
        If e = pos Then Throw Syntax()
        Dim r As List(Of Token) = Take(pos, e)
        pos = e
        Return r
    End Function

    Private Function SqlStatement() As Stmt
        Dim kind As String = toks(pos).Up
        Dim e As Integer = ScanEnd(pos, kind, False)
        Dim s As New SqlStmt With {.Toks = Take(pos, e)}
        pos = e
        Return s
    End Function

    Private Function ReadName() As String
        Dim name As String = ""
        While pos < toks.Count AndAlso (toks(pos).T = TokType.Word OrElse toks(pos).T = TokType.Quoted)
            name = toks(pos).S
            pos += 1
            If pos < toks.Count AndAlso toks(pos).IsOp(".") Then pos += 1 Else Exit While
        End While
        If name = "" Then Throw Syntax()
        Return name
    End Function

    Public Function ParseStatement() As Stmt
        Dim t As Token = toks(pos)
        Select Case t.Up
            Case "BEGIN"
                If pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("TRAN", "TRANSACTION") Then
                    pos += 2
                    If pos < toks.Count AndAlso toks(pos).T = TokType.Word AndAlso Not Starts.Contains(toks(pos).S) Then pos += 1
                    ' BEGIN TRAN and its optional name become a no-op in this stub. SQL Server
                    ' opens a transaction that a later ROLLBACK can undo. Here the whole batch
                    ' runs inside one SQLite transaction, and InTransaction commits it even when
                    ' the batch fails.
                    Return New NopStmt
                End If
                pos += 1
                Dim b As New BlockStmt
                While True
                    If pos >= toks.Count Then Throw Syntax()
                    If toks(pos).IsOp(";") Then pos += 1 : Continue While
                    If toks(pos).IsWord("END") Then pos += 1 : Exit While
                    b.Body.Add(ParseStatement())
                End While
                Return b
            Case "IF"
                pos += 1
                Dim s As New IfStmt With {.Cond = Expr()}
                If pos >= toks.Count Then Throw Syntax()
                s.ThenS = ParseStatement()
                While pos < toks.Count AndAlso toks(pos).IsOp(";")
                    pos += 1
                End While
                If pos < toks.Count AndAlso toks(pos).IsWord("ELSE") Then
                    pos += 1
                    s.ElseS = ParseStatement()
                End If
                Return s
            Case "DECLARE"
                pos += 1
                Dim d As New DeclareStmt
                Do
                    If Cur() Is Nothing OrElse Cur().T <> TokType.Var Then Throw Syntax()
                    Dim item As New DeclareItem With {.Name = Cur().S}
                    pos += 1
                    If Cur() IsNot Nothing AndAlso Cur().IsWord("AS") Then pos += 1
                    Dim text As String = ""
                    If Cur() Is Nothing Then Throw Syntax()
                    ' SQL Server accepts DECLARE @name TABLE (...) and keeps a table variable for
                    ' the batch; this stub rejects every table variable with error 102.
                    If Cur().IsWord("TABLE") Then Throw New TSqlError(102, "Table variables are not supported by this stand-in.", 15)
                    item.Type = ReadType(toks, pos, text)
                    If Cur() IsNot Nothing AndAlso Cur().IsOp("=") Then
                        pos += 1
                        item.Init = Expr(True)
                    End If
                    d.Items.Add(item)
                    If Cur() IsNot Nothing AndAlso Cur().IsOp(",") Then pos += 1 Else Exit Do
                Loop
                Return d
            Case "SET"
                pos += 1
                If Cur() IsNot Nothing AndAlso Cur().T = TokType.Var Then
                    Dim s As New SetVarStmt With {.Name = Cur().S}
                    pos += 1
                    If Cur() Is Nothing OrElse Not (Cur().IsOp("=") OrElse Cur().IsOp("+=") OrElse Cur().IsOp("-=")) Then Throw Syntax()
                    s.Op = Cur().S
                    pos += 1
                    s.Expr = Expr()
                    Return s
                End If
                ' Any SET that does not assign a variable is accepted and ignored here, except
                ' NOCOUNT. SQL Server applies such options, for example XACT_ABORT or DATEFORMAT,
                ' and can change later results through them.
                Dim n As New NopStmt
                If Cur() IsNot Nothing AndAlso Cur().IsWord("NOCOUNT") AndAlso pos + 1 < toks.Count Then
                    n.NoCount = If(toks(pos + 1).IsWord("ON"), 1, 0)
                End If
                pos = ScanEnd(pos, "EXPR", False)
                Return n
            Case "RETURN"
                pos += 1
                Dim s As New ReturnStmt
                If pos < toks.Count AndAlso Not toks(pos).IsOp(";") AndAlso Not (toks(pos).T = TokType.Word AndAlso Starts.Contains(toks(pos).S)) Then
                    s.Expr = Expr()
                End If
                Return s
            Case "PRINT"
                pos += 1
                ' This stub only skips past the PRINT expression and never evaluates it, so
                ' nothing reaches the client and a bad expression raises no error. SQL Server
                ' evaluates it and sends the text to the client as an informational message.
                Expr()
                Return New NopStmt
            Case "COMMIT", "ROLLBACK"
                pos += 1
                If Cur() IsNot Nothing AndAlso Cur().IsWord("TRAN", "TRANSACTION", "WORK") Then pos += 1
                If Cur() IsNot Nothing AndAlso Cur().T = TokType.Word AndAlso Not Starts.Contains(Cur().S) Then pos += 1
                ' COMMIT and ROLLBACK are no-ops in this stub, so a ROLLBACK keeps every change
                ' the batch has made. In SQL Server, ROLLBACK undoes the work of the open
                ' transaction.
                Return New NopStmt
            Case "CREATE", "ALTER"
                Dim what As Token = If(pos + 1 < toks.Count, toks(pos + 1), Nothing)
                If what IsNot Nothing AndAlso what.IsWord("PROCEDURE", "PROC") Then
                    pos += 2
                    ' The procedure takes the source from CREATE or ALTER to the end of the batch,
                    ' even when other statements come before it in the batch. SQL Server raises
                    ' error 111 unless CREATE or ALTER PROCEDURE is the first statement in its
                    ' batch.
                    Dim s As New CreateProcStmt With {.Name = ReadName(), .Source = src.Substring(t.Start), .IsAlter = t.IsWord("ALTER")}
                    pos = toks.Count
                    Return s
                End If
                If what IsNot Nothing AndAlso what.IsWord("VIEW") Then
                    Dim s As New SqlStmt With {.Toks = Take(pos, toks.Count)}
                    pos = toks.Count
                    Return s
                End If
                Return SqlStatement()
            Case "DROP"
                Dim what As Token = If(pos + 1 < toks.Count, toks(pos + 1), Nothing)
                If what IsNot Nothing AndAlso what.IsWord("PROCEDURE", "PROC") Then
                    pos += 2
                    Dim s As New DropProcStmt
                    If Cur() IsNot Nothing AndAlso Cur().IsWord("IF") Then pos += 2 : s.IfExists = True
                    Do
                        s.Names.Add(ReadName())
                        If Cur() IsNot Nothing AndAlso Cur().IsOp(",") Then pos += 1 Else Exit Do
                    Loop
                    Return s
                End If
                Return SqlStatement()
            Case "EXEC", "EXECUTE"
                pos += 1
                Dim s As New ExecStmt
                If Cur() IsNot Nothing AndAlso Cur().T = TokType.Var AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).IsOp("=") Then
                    s.ReturnVar = Cur().S
                    pos += 2
                End If
                s.Proc = ReadName()
                While pos < toks.Count AndAlso Not toks(pos).IsOp(";") AndAlso Not (toks(pos).T = TokType.Word AndAlso Starts.Contains(toks(pos).S))
                    Dim name As String = ""
                    If Cur().T = TokType.Var AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).IsOp("=") Then
                        name = Cur().S
                        pos += 2
                    End If
                    Dim e As List(Of Token) = Expr(True)
                    If e.Count > 1 AndAlso e(e.Count - 1).IsWord("OUTPUT", "OUT") Then e.RemoveAt(e.Count - 1)
                    s.Args.Add(New KeyValuePair(Of String, List(Of Token))(name, e))
                    If Cur() IsNot Nothing AndAlso Cur().IsOp(",") Then pos += 1 Else Exit While
                End While
                Return s
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "TRUNCATE", "WITH"
                Return SqlStatement()
            ' WHILE stops ScanEnd because it is in Starts, but it reaches this branch and fails
            ' with error 102. SQL Server runs WHILE loops.
            Case Else
                Throw Syntax(t)
        End Select
    End Function

    ' CREATE PROCEDURE name [(] @p type [= default] [OUTPUT], ... [)] [WITH ...] AS body
    Public Function ParseProc() As ProcDef
        Dim p As New ProcDef
        pos = 2
        p.Name = ReadName()
        If Cur() IsNot Nothing AndAlso Cur().IsOp(";") Then pos += 2
        Dim paren As Boolean = Cur() IsNot Nothing AndAlso Cur().IsOp("(")
        If paren Then pos += 1
        While Cur() IsNot Nothing AndAlso Cur().T = TokType.Var
            Dim pp As New ProcParam With {.Name = Cur().S}
            pos += 1
            If Cur().IsWord("AS") Then pos += 1
            Dim text As String = ""
            pp.Type = ReadType(toks, pos, text)
            If Cur() IsNot Nothing AndAlso Cur().IsOp("=") Then
                pos += 1
                pp.HasDefault = True
                Dim neg As Boolean = False
                If Cur().IsOp("-") Then neg = True : pos += 1
                Dim d As Token = Cur()
                pos += 1
                Select Case d.T
                    Case TokType.Num
                        Dim v As Double = Double.Parse(d.S, CultureInfo.InvariantCulture)
                        If neg Then v = -v
                        pp.DefaultValue = If(d.S.Contains("."), CObj(v), CObj(CLng(v)))
                    Case TokType.Str : pp.DefaultValue = d.S
                    Case Else
                        If d.IsWord("NULL") Then pp.DefaultValue = DBNull.Value Else pp.DefaultValue = d.S
                End Select
                If Not (TypeOf pp.DefaultValue Is DBNull) Then pp.DefaultValue = Values.ConvertTo(pp.DefaultValue, pp.Type)
            End If
            While Cur() IsNot Nothing AndAlso Cur().IsWord("OUTPUT", "OUT", "READONLY")
                If Not Cur().IsWord("READONLY") Then pp.IsOutput = True
                pos += 1
            End While
            p.Params.Add(pp)
            If Cur() IsNot Nothing AndAlso Cur().IsOp(",") Then pos += 1 Else Exit While
        End While
        If paren AndAlso Cur() IsNot Nothing AndAlso Cur().IsOp(")") Then pos += 1
        If Cur() IsNot Nothing AndAlso Cur().IsWord("WITH") Then
            While Cur() IsNot Nothing AndAlso Not Cur().IsWord("AS")
                pos += 1
            End While
        End If
        If Cur() Is Nothing OrElse Not Cur().IsWord("AS") Then Throw Syntax()
        pos += 1
        p.Body = ParseBatch()
        Return p
    End Function
End Class

' ---------------------------------------------------------------- execution
Public Class VarSlot
    Public Type As ColInfo
    Public Value As Object = DBNull.Value
End Class

Public Class Scope
    Public Vars As New Dictionary(Of String, VarSlot)(StringComparer.OrdinalIgnoreCase)
    Public Reply As Reply
    Public NoCount As Boolean
    Public Returned As Boolean
    Public ReturnStatus As Integer
    Public Depth As Integer
End Class

Public Class Catalog
    Public ReadOnly Name As String
    Private ReadOnly conn As SqliteConnection
    Private lastIdentity As Object = DBNull.Value
    Private lastRowCount As Long = 0
    Private textColumns As Dictionary(Of String, String)
    Private identityColumns As Dictionary(Of String, String)

    Public Sub New(name As String, file As String)
        Me.Name = name
        conn = New SqliteConnection("Data Source=" & file)
        conn.Open()
        SqlFunctions.Register(conn)
        NonQuery("PRAGMA journal_mode=WAL")
        NonQuery("PRAGMA synchronous=NORMAL")
        NonQuery("CREATE TABLE IF NOT EXISTS __proc (name TEXT PRIMARY KEY COLLATE NOCASE, src TEXT)")
    End Sub

    Private Sub NonQuery(sql As String, ParamArray args As Object())
        Using c As SqliteCommand = conn.CreateCommand()
            c.CommandText = sql
            For k As Integer = 0 To args.Length - 1
                c.Parameters.AddWithValue("@p" & k, If(args(k), DBNull.Value))
            Next
            c.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Scalar(sql As String, ParamArray args As Object()) As Object
        Using c As SqliteCommand = conn.CreateCommand()
            c.CommandText = sql
            For k As Integer = 0 To args.Length - 1
                c.Parameters.AddWithValue("@p" & k, If(args(k), DBNull.Value))
            Next
            Return c.ExecuteScalar()
        End Using
    End Function

    ' ---- schema helpers
    Private Sub SchemaChanged()
        textColumns = Nothing
        identityColumns = Nothing
    End Sub

    Public Function IsTextColumn(col As String) As Boolean
        Return ColumnClass(col) = "T"
    End Function

    Public Function IsNumberColumn(col As String) As Boolean
        Return ColumnClass(col) = "N"
    End Function

    ' "T" when every table's column of that name is text, "N" when every one is a number, else "".
    Private Function ColumnClass(col As String) As String
        If textColumns Is Nothing Then
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim tables As New List(Of String)
            Using c As SqliteCommand = conn.CreateCommand()
                c.CommandText = "SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%'"
                Using r = c.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
            End Using
            For Each t As String In tables
                Using c As SqliteCommand = conn.CreateCommand()
                    c.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
                    c.Parameters.AddWithValue("@t", t)
                    Using r = c.ExecuteReader()
                        While r.Read()
                            Dim type As String = r.GetString(1).ToUpperInvariant()
                            Dim cls As String = ""
                            If (type.Contains("CHAR") OrElse type.Contains("TEXT")) AndAlso Not type.StartsWith("DATE") AndAlso Not type.StartsWith("TIME") Then
                                cls = "T"
                            ElseIf type.Contains("INT") OrElse type.Contains("REAL") OrElse type = "FLOAT" OrElse type = "BIT" Then
                                cls = "N"
                            End If
                            Dim n As String = r.GetString(0)
                            d(n) = If(d.ContainsKey(n) AndAlso d(n) <> cls, "", cls)
                        End While
                    End Using
                End Using
            Next
            textColumns = d
        End If
        Return If(textColumns.ContainsKey(col), textColumns(col), "")
    End Function

    Private Function IdentityColumn(table As String) As String
        If identityColumns Is Nothing Then
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using c As SqliteCommand = conn.CreateCommand()
                c.CommandText = "SELECT name FROM sqlite_master WHERE type='trigger' AND name LIKE '\_\_id\_\_%' ESCAPE '\'"
                Using r = c.ExecuteReader()
                    While r.Read()
                        Dim parts As String() = r.GetString(0).Split(New String() {"__"}, StringSplitOptions.RemoveEmptyEntries)
                        If parts.Length >= 3 Then d(parts(1)) = parts(2)
                    End While
                End Using
            End Using
            identityColumns = d
        End If
        Return If(identityColumns.ContainsKey(table), identityColumns(table), Nothing)
    End Function

    Public Function ObjectId(name As String) As Long
        Dim n As String = name.Trim()
        If n.Contains(".") Then n = n.Substring(n.LastIndexOf("."c) + 1)
        n = n.Trim("["c, "]"c)
        Dim id As Object = Scalar("SELECT rowid FROM sqlite_master WHERE type IN ('table','view') AND name = @p0 COLLATE NOCASE", n)
        If id IsNot Nothing AndAlso Not TypeOf id Is DBNull Then Return CLng(id)
        id = Scalar("SELECT rowid FROM __proc WHERE name = @p0", n)
        If id IsNot Nothing AndAlso Not TypeOf id Is DBNull Then Return 1000000 + CLng(id)
        Return 0
    End Function

    ' ---- entry points (one request at a time per catalog)
    Public Sub RunBatch(sql As String, reply As Reply)
        SyncLock Me
            Dim scope As New Scope With {.Reply = reply}
            Dim stmts As List(Of Stmt) = New Parser(sql).ParseBatch()
            InTransaction(Sub() RunList(stmts, scope), sql)
        End SyncLock
    End Sub

    Public Function RunRpc(procName As String, ps As List(Of RpcParam), reply As Reply, ByRef outputs As Dictionary(Of String, Object)) As Integer
        SyncLock Me
            Dim scope As New Scope With {.Reply = reply}
            Dim name As String = BareName(procName)
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                If ps.Count = 0 Then Throw New TSqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.", 16, 4)
                Dim sql As String = Values.ToText(ps(0).Value)
                Dim outNames As New List(Of String)
                If ps.Count > 1 Then
                    Dim decl As String = Values.ToText(ps(1).Value)
                    If Not String.IsNullOrEmpty(decl) Then
                        Dim dt As List(Of Token) = Tokenize(decl)
                        Dim i As Integer = 0
                        While i < dt.Count
                            If dt(i).T <> TokType.Var Then i += 1 : Continue While
                            Dim vn As String = dt(i).S
                            i += 1
                            If i < dt.Count AndAlso dt(i).IsWord("AS") Then i += 1
                            Dim text As String = ""
                            Dim slot As New VarSlot With {.Type = ReadType(dt, i, text)}
                            If i < dt.Count AndAlso dt(i).IsWord("OUTPUT", "OUT") Then outNames.Add(vn) : i += 1
                            scope.Vars(vn) = slot
                        End While
                    End If
                End If
                For k As Integer = 2 To ps.Count - 1
                    Dim p As RpcParam = ps(k)
                    If Not scope.Vars.ContainsKey(p.Name) Then scope.Vars(p.Name) = New VarSlot With {.Type = p.Type}
                    If Not p.IsDefault Then scope.Vars(p.Name).Value = Values.ConvertTo(p.Value, scope.Vars(p.Name).Type)
                Next
                Dim stmts As List(Of Stmt) = New Parser(sql).ParseBatch()
                InTransaction(Sub() RunList(stmts, scope), sql)
                outputs = New Dictionary(Of String, Object)
                For Each kv In scope.Vars
                    outputs(kv.Key.ToLowerInvariant()) = kv.Value.Value
                Next
                Return 0
            End If
            Dim args As New List(Of KeyValuePair(Of String, Object))
            For Each p As RpcParam In ps
                If Not p.IsDefault Then args.Add(New KeyValuePair(Of String, Object)(p.Name, p.Value))
            Next
            Dim called As Scope = Nothing
            InTransaction(Sub() called = CallProc(name, args, scope), name)
            outputs = New Dictionary(Of String, Object)
            For Each kv In called.Vars
                outputs(kv.Key.ToLowerInvariant()) = kv.Value.Value
            Next
            Return called.ReturnStatus
        End SyncLock
    End Function

    Private Sub InTransaction(body As Action, what As String)
        NonQuery("BEGIN")
        Try
            body()
        Catch e As TSqlError
            Console.Error.WriteLine("error " & e.Number & ": " & e.Message & " [" & Left1(what) & "]")
            Throw
        Catch e As Exception
            Console.Error.WriteLine(e.ToString())
            Throw New TSqlError(50000, e.Message)
        Finally
            NonQuery("COMMIT")
        End Try
    End Sub

    Private Shared Function Left1(s As String) As String
        s = s.Replace(vbCr, " ").Replace(vbLf, " ")
        Return If(s.Length > 200, s.Substring(0, 200) & "...", s)
    End Function

    Private Shared Function BareName(n As String) As String
        n = n.Trim()
        If n.Contains(".") Then n = n.Substring(n.LastIndexOf("."c) + 1)
        Return n.Trim("["c, "]"c)
    End Function

    Private Function LoadProc(name As String) As ProcDef
        Dim src As Object = Scalar("SELECT src FROM __proc WHERE name = @p0", name)
        If src Is Nothing OrElse TypeOf src Is DBNull Then Throw New TSqlError(2812, "Could not find stored procedure '" & name & "'.")
        Return New Parser(CStr(src)).ParseProc()
    End Function

    ' Runs a stored procedure with arguments by name ("" = by position); returns its status.
    Private Function CallProc(name As String, args As List(Of KeyValuePair(Of String, Object)), caller As Scope) As Scope
        Dim def As ProcDef = LoadProc(name)
        Dim scope As New Scope With {.Reply = caller.Reply, .Depth = caller.Depth + 1}
        If scope.Depth > 32 Then Throw New TSqlError(217, "Maximum stored procedure nesting level exceeded (limit 32).")
        Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim position As Integer = 0
        For Each a In args
            If a.Key = "" Then
                If position >= def.Params.Count Then Throw New TSqlError(8144, "Procedure or function " & def.Name & " has too many arguments specified.")
                given(def.Params(position).Name) = a.Value
                position += 1
            Else
                If Not def.Params.Exists(Function(p) p.Name.Equals(a.Key, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New TSqlError(8145, a.Key & " is not a parameter for procedure " & def.Name & ".")
                End If
                given(a.Key) = a.Value
            End If
        Next
        For Each p As ProcParam In def.Params
            Dim slot As New VarSlot With {.Type = p.Type}
            If given.ContainsKey(p.Name) Then
                slot.Value = Values.ConvertTo(given(p.Name), p.Type)
            ElseIf p.HasDefault Then
                slot.Value = p.DefaultValue
            ElseIf p.IsOutput Then
                slot.Value = DBNull.Value
            Else
                Throw New TSqlError(201, "Procedure or function '" & def.Name & "' expects parameter '" & p.Name & "', which was not supplied.", 16, 4)
            End If
            scope.Vars(p.Name) = slot
        Next
        RunList(def.Body, scope)
        Return scope
    End Function

    Private Sub RunList(stmts As List(Of Stmt), scope As Scope)
        For Each s As Stmt In stmts
            If scope.Returned Then Exit For
            Run(s, scope)
        Next
    End Sub

    Private Sub Run(s As Stmt, scope As Scope)
        If TypeOf s Is SqlStmt Then
            RunSql(DirectCast(s, SqlStmt).Toks, scope)
        ElseIf TypeOf s Is BlockStmt Then
            RunList(DirectCast(s, BlockStmt).Body, scope)
        ElseIf TypeOf s Is IfStmt Then
            Dim i As IfStmt = DirectCast(s, IfStmt)
            Dim c As New List(Of Token) From {W("SELECT"), W("CASE"), W("WHEN"), O("(")}
            c.AddRange(i.Cond)
            c.AddRange({O(")"), W("THEN"), New Token(TokType.Num, "1"), W("ELSE"), New Token(TokType.Num, "0"), W("END")})
            If Values.ToLong(Eval(c, scope)) = 1 Then
                Run(i.ThenS, scope)
            ElseIf i.ElseS IsNot Nothing Then
                Run(i.ElseS, scope)
            End If
        ElseIf TypeOf s Is DeclareStmt Then
            For Each item As DeclareItem In DirectCast(s, DeclareStmt).Items
                Dim slot As New VarSlot With {.Type = item.Type}
                If item.Init IsNot Nothing Then slot.Value = Values.ConvertTo(EvalExpr(item.Init, scope), item.Type)
                scope.Vars(item.Name) = slot
            Next
        ElseIf TypeOf s Is SetVarStmt Then
            Dim sv As SetVarStmt = DirectCast(s, SetVarStmt)
            If Not scope.Vars.ContainsKey(sv.Name) Then Throw New TSqlError(137, "Must declare the scalar variable """ & sv.Name & """.", 15, 2)
            Dim e As New List(Of Token)
            If sv.Op <> "=" Then
                e.Add(New Token(TokType.Var, sv.Name)) : e.Add(O(sv.Op.Substring(0, 1))) : e.Add(O("("))
                e.AddRange(sv.Expr) : e.Add(O(")"))
            Else
                e.AddRange(sv.Expr)
            End If
            Dim slot As VarSlot = scope.Vars(sv.Name)
            slot.Value = Values.ConvertTo(EvalExpr(e, scope), slot.Type)
        ElseIf TypeOf s Is ReturnStmt Then
            Dim r As ReturnStmt = DirectCast(s, ReturnStmt)
            If r.Expr IsNot Nothing Then
                Dim v As Object = EvalExpr(r.Expr, scope)
                scope.ReturnStatus = If(TypeOf v Is DBNull, 0, CInt(Values.ToLong(v)))
            End If
            scope.Returned = True
        ElseIf TypeOf s Is NopStmt Then
            Dim n As NopStmt = DirectCast(s, NopStmt)
            If n.NoCount >= 0 Then scope.NoCount = (n.NoCount = 1)
        ElseIf TypeOf s Is CreateProcStmt Then
            Dim cp As CreateProcStmt = DirectCast(s, CreateProcStmt)
            Dim name As String = cp.Name
            Dim src As String = cp.Source
            Dim p As New Parser(src)
            p.ParseProc()   ' syntax check now, as SQL Server does
            Dim exists As Boolean = Scalar("SELECT COUNT(*) FROM __proc WHERE name = @p0", name) IsNot Nothing AndAlso CLng(Scalar("SELECT COUNT(*) FROM __proc WHERE name = @p0", name)) > 0
            If cp.IsAlter Then
                If Not exists Then Throw New TSqlError(208, "Invalid object name '" & name & "'.")
                NonQuery("UPDATE __proc SET src = @p1 WHERE name = @p0", name, src)
            Else
                If exists OrElse ObjectId(name) <> 0 Then Throw New TSqlError(2714, "There is already an object named '" & name & "' in the database.")
                NonQuery("INSERT INTO __proc (name, src) VALUES (@p0, @p1)", name, src)
            End If
        ElseIf TypeOf s Is DropProcStmt Then
            Dim dp As DropProcStmt = DirectCast(s, DropProcStmt)
            For Each name As String In dp.Names
                Dim n As Long = CLng(Scalar("SELECT COUNT(*) FROM __proc WHERE name = @p0", name))
                If n = 0 AndAlso Not dp.IfExists Then Throw New TSqlError(3701, "Cannot drop the procedure '" & name & "', because it does not exist or you do not have permission.", 11, 5)
                NonQuery("DELETE FROM __proc WHERE name = @p0", name)
            Next
        ElseIf TypeOf s Is ExecStmt Then
            Dim es As ExecStmt = DirectCast(s, ExecStmt)
            Dim args As New List(Of KeyValuePair(Of String, Object))
            For Each a In es.Args
                args.Add(New KeyValuePair(Of String, Object)(a.Key, EvalExpr(a.Value, scope)))
            Next
            Dim called As Scope = CallProc(BareName(es.Proc), args, scope)
            Dim vars As Dictionary(Of String, VarSlot) = called.Vars
            Dim status As Integer = called.ReturnStatus
            ' OUTPUT arguments given as @param = @variable
            For Each a In es.Args
                If a.Key <> "" AndAlso a.Value.Count = 1 AndAlso a.Value(0).T = TokType.Var AndAlso scope.Vars.ContainsKey(a.Value(0).S) AndAlso vars.ContainsKey(a.Key) Then
                    scope.Vars(a.Value(0).S).Value = Values.ConvertTo(vars(a.Key).Value, scope.Vars(a.Value(0).S).Type)
                End If
            Next
            If es.ReturnVar IsNot Nothing AndAlso scope.Vars.ContainsKey(es.ReturnVar) Then scope.Vars(es.ReturnVar).Value = CLng(status)
        End If
    End Sub

    Private Function EvalExpr(expr As List(Of Token), scope As Scope) As Object
        Dim c As New List(Of Token) From {W("SELECT")}
        c.AddRange(expr)
        Return Eval(c, scope)
    End Function

    Private Function Eval(toks As List(Of Token), scope As Scope) As Object
        Dim rs As ResultSet = Query(toks, scope, Nothing)
        If rs.Rows.Count = 0 Then Return DBNull.Value
        Return rs.Rows(0)(0)
    End Function

    Private Function NewRewriter(scope As Scope) As Rewriter
        Return New Rewriter With {.Cat = Me,
            .IsStringVar = Function(n As String) scope.Vars.ContainsKey(n) AndAlso scope.Vars(n).Type.Kind = Kind.NVarChar,
            .IsNumberVar = Function(n As String) scope.Vars.ContainsKey(n) AndAlso scope.Vars(n).Type.Kind <> Kind.NVarChar AndAlso scope.Vars(n).Type.Kind <> Kind.DateTime AndAlso scope.Vars(n).Type.Kind <> Kind.VarBinary}
    End Function

    Private Function Command(sql As String, scope As Scope) As SqliteCommand
        Dim c As SqliteCommand = conn.CreateCommand()
        c.CommandText = sql
        For Each t As Token In Tokenize(sql)
            If t.T <> TokType.Var OrElse c.Parameters.Contains(t.S) Then Continue For
            Dim v As Object
            If t.S.Equals("@__identity", StringComparison.OrdinalIgnoreCase) Then
                v = lastIdentity
            ElseIf t.S.Equals("@__rowcount", StringComparison.OrdinalIgnoreCase) Then
                v = lastRowCount
            ElseIf scope.Vars.ContainsKey(t.S) Then
                v = scope.Vars(t.S).Value
            Else
                Throw New TSqlError(137, "Must declare the scalar variable """ & t.S & """.", 15, 2)
            End If
            c.Parameters.AddWithValue(t.S, If(v, DBNull.Value))
        Next
        Return c
    End Function

    ' Runs a row-returning statement and types its columns.
    Private Function Query(toks As List(Of Token), scope As Scope, rw As Rewriter) As ResultSet
        If rw Is Nothing Then rw = NewRewriter(scope)
        Dim sql As String = rw.Rewrite(toks)
        Dim rs As New ResultSet
        Try
            Using c As SqliteCommand = Command(sql, scope)
                Using r As SqliteDataReader = c.ExecuteReader()
                    Dim n As Integer = r.FieldCount
                    Dim names(n - 1) As String, decls(n - 1) As String
                    For k As Integer = 0 To n - 1
                        names(k) = r.GetName(k)
                        If names(k).StartsWith("__noname") Then names(k) = ""
                        Try
                            decls(k) = r.GetDataTypeName(k)
                        Catch ex As Exception
                            decls(k) = ""
                        End Try
                    Next
                    While r.Read()
                        Dim row(n - 1) As Object
                        For k As Integer = 0 To n - 1
                            row(k) = r.GetValue(k)
                        Next
                        rs.Rows.Add(row)
                    End While
                    For k As Integer = 0 To n - 1
                        Dim col As ColInfo = Typing.ForColumn(decls(k), rs.Rows, k)
                        col.Name = names(k)
                        rs.Columns.Add(col)
                    Next
                End Using
            End Using
        Catch e As SqliteException
            Console.Error.WriteLine("sqlite: " & sql)
            Throw Errors.FromSqlite(e)
        End Try
        Return rs
    End Function

    Private Sub RunSql(toks As List(Of Token), scope As Scope)
        Dim first As String = toks(0).Up
        Dim second As String = If(toks.Count > 1, toks(1).Up, "")
        If first = "SELECT" OrElse first = "WITH" Then
            Dim rw As Rewriter = NewRewriter(scope)
            Dim rs As ResultSet = Query(toks, scope, rw)
            lastRowCount = rs.Rows.Count
            If rw.Assigned.Count > 0 Then
                If rs.Rows.Count > 0 Then
                    Dim last As Object() = rs.Rows(rs.Rows.Count - 1)
                    For k As Integer = 0 To rw.Assigned.Count - 1
                        Dim name As String = rw.Assigned(k)
                        If Not scope.Vars.ContainsKey(name) Then Throw New TSqlError(137, "Must declare the scalar variable """ & name & """.", 15, 2)
                        scope.Vars(name).Value = Values.ConvertTo(last(k), scope.Vars(name).Type)
                    Next
                End If
                Return
            End If
            scope.Reply.Result(rs)
            scope.Reply.StatementDone(Not scope.NoCount, rs.Rows.Count, &HC1)
            Return
        End If
        If first = "CREATE" AndAlso second = "TABLE" Then
            CreateTable(toks, scope)
            Return
        End If
        If first = "ALTER" AndAlso second = "TABLE" Then
            AlterTable(toks, scope)
            Return
        End If
        If first = "ALTER" AndAlso second = "VIEW" Then
            Dim name As String = toks(2).S
            If toks.Count > 4 AndAlso toks(3).IsOp(".") Then name = toks(4).S
            Exec("DROP VIEW IF EXISTS """ & name & """", scope)
            Dim t2 As New List(Of Token)(toks)
            t2(0) = W("CREATE")
            Exec(NewRewriter(scope).Rewrite(t2), scope)
            SchemaChanged()
            Return
        End If
        If first = "CREATE" AndAlso (second = "INDEX" OrElse second = "UNIQUE" OrElse second = "CLUSTERED" OrElse second = "NONCLUSTERED") Then
            Dim t2 As List(Of Token) = CleanDdl(toks)
            Exec(NewRewriter(scope).Rewrite(t2), scope)
            Return
        End If
        If first = "TRUNCATE" Then
            Exec("DELETE FROM """ & toks(toks.Count - 1).S & """", scope)
            Return
        End If
        If first = "CREATE" AndAlso second = "VIEW" Then
            Dim name As String = If(toks.Count > 4 AndAlso toks(3).IsOp("."), toks(4).S, toks(2).S)
            If Scalar("SELECT COUNT(*) FROM __proc WHERE name = @p0", name) IsNot Nothing AndAlso CLng(Scalar("SELECT COUNT(*) FROM __proc WHERE name = @p0", name)) > 0 Then
                Throw New TSqlError(2714, "There is already an object named '" & name & "' in the database.")
            End If
        End If
        Dim sql As String = NewRewriter(scope).Rewrite(toks)
        Dim count As Long = Exec(sql, scope)
        If first = "INSERT" OrElse first = "UPDATE" OrElse first = "DELETE" Then
            lastRowCount = count
            If first = "INSERT" AndAlso count > 0 Then
                Dim k As Integer = If(second = "INTO", 2, 1)
                If k + 1 < toks.Count AndAlso toks(k).S.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso toks(k + 1).IsOp(".") Then k += 2
                Dim table As String = toks(k).S
                Dim idCol As String = IdentityColumn(table)
                If idCol IsNot Nothing Then
                    lastIdentity = Scalar("SELECT """ & idCol & """ FROM """ & table & """ WHERE rowid = last_insert_rowid()")
                End If
            End If
            scope.Reply.StatementDone(Not scope.NoCount, count, If(first = "INSERT", &HC3, If(first = "DELETE", &HC4, &HC5)))
        Else
            If first = "CREATE" OrElse first = "DROP" OrElse first = "ALTER" Then SchemaChanged()
        End If
    End Sub

    Private Function Exec(sql As String, scope As Scope) As Long
        Try
            Using c As SqliteCommand = Command(sql, scope)
                Return c.ExecuteNonQuery()
            End Using
        Catch e As SqliteException
            Console.Error.WriteLine("sqlite: " & sql)
            Throw Errors.FromSqlite(e)
        End Try
    End Function

    ' Drops what SQLite does not know in DDL: CLUSTERED, WITH (...), ON [PRIMARY], TEXTIMAGE_ON x.
    Private Function CleanDdl(toks As List(Of Token)) As List(Of Token)
        Dim r As New List(Of Token)
        Dim k As Integer = 0
        While k < toks.Count
            Dim t As Token = toks(k)
            If t.IsWord("CLUSTERED", "NONCLUSTERED") Then k += 1 : Continue While
            If t.IsWord("WITH") AndAlso k + 1 < toks.Count AndAlso toks(k + 1).IsOp("(") Then k = MatchClose(toks, k + 1) + 1 : Continue While
            If t.IsWord("TEXTIMAGE_ON") Then k += 2 : Continue While
            If t.IsWord("ON") AndAlso k + 1 < toks.Count AndAlso (toks(k + 1).IsWord("PRIMARY") OrElse toks(k + 1).T = TokType.Quoted) Then k += 2 : Continue While
            If t.IsWord("ASC", "DESC") AndAlso r.Count > 0 AndAlso r(r.Count - 1).IsOp(")") Then k += 1 : Continue While
            r.Add(t)
            k += 1
        End While
        Return r
    End Function

    ' SQLite declared type for a SQL Server type: keeps the name (for result types) and gives the
    ' affinity that stores the value right (REAL for decimal and money, TEXT for dates).
    Private Shared Function SqliteType(name As String, c As ColInfo, typeText As String) As String
        Select Case name
            Case "int", "integer" : Return "INT"
            Case "bigint", "smallint", "tinyint", "bit" : Return name.ToUpperInvariant()
            ' Decimal, numeric and money columns get REAL affinity here, so values are held as
            ' doubles and rounded by the normalizing triggers. SQL Server stores them exactly,
            ' with up to 38 digits, so long values lose digits in this stub.
            Case "decimal", "numeric", "dec" : Return "DECIMAL_S" & c.Scale & "_REAL"
            Case "money" : Return "MONEY_REAL"
            Case "smallmoney" : Return "SMALLMONEY_REAL"
            Case "float", "double" : Return "FLOAT"
            Case "real" : Return "FLOAT4_REAL"
            Case "date" : Return "DATE_TEXT"
            Case "time" : Return "TIME_TEXT"
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return "DATETIME_TEXT"
            Case "uniqueidentifier" : Return "UNIQUEIDENTIFIER_TEXT"
            Case "varbinary", "binary", "image" : Return "VARBINARY_BLOB"
            Case Else
                Return "NVARCHAR(" & If(c.IsMax OrElse c.Size = 0, 2147483647, c.Size) & ")"
        End Select
    End Function

    Private Function ColumnDef(def As List(Of Token), ByRef isIdentity As Boolean) As List(Of Token)
        Dim out As New List(Of Token) From {def(0)}
        Dim i As Integer = 1
        Dim typeText As String = ""
        Dim typeName As String = def(1).S.ToLowerInvariant()
        Dim c As ColInfo = ReadType(def, i, typeText)
        out.Add(W(SqliteType(typeName, c, typeText)))
        If c.Kind = Kind.NVarChar AndAlso typeName <> "uniqueidentifier" Then out.Add(W("COLLATE")) : out.Add(W("TSQL"))
        isIdentity = False
        For j As Integer = i To def.Count - 1
            If def(j).IsWord("IDENTITY") Then isIdentity = True
        Next
        While i < def.Count
            Dim t As Token = def(i)
            If t.IsWord("IDENTITY") Then
                i += 1
                ' The seed and increment in IDENTITY(seed, increment) are skipped. The trigger
                ' made in CreateTable always numbers from the column's current maximum plus one.
                If i < def.Count AndAlso def(i).IsOp("(") Then i = MatchClose(def, i) + 1
                Continue While
            End If
            If t.IsWord("NOT") AndAlso i + 1 < def.Count AndAlso def(i + 1).IsWord("NULL") AndAlso isIdentity Then i += 2 : Continue While
            If t.IsWord("COLLATE") Then i += 2 : Continue While
            If t.IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then i += 1 : Continue While
            If t.IsWord("DEFAULT") AndAlso i + 1 < def.Count Then
                out.Add(t)
                i += 1
                If def(i).T = TokType.Word AndAlso i + 1 < def.Count AndAlso def(i + 1).IsOp("(") Then
                    Dim close As Integer = MatchClose(def, i + 1)
                    out.Add(O("(")) : out.AddRange(def.GetRange(i, close - i + 1)) : out.Add(O(")"))
                    i = close + 1
                    Continue While
                End If
                Continue While
            End If
            out.Add(t)
            i += 1
        End While
        Return out
    End Function

    Private Sub CreateTable(toks As List(Of Token), scope As Scope)
        Dim k As Integer = 2
        If k + 1 < toks.Count AndAlso toks(k).S.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso toks(k + 1).IsOp(".") Then k += 2
        Dim table As String = toks(k).S
        Dim open As Integer = k + 1
        If open >= toks.Count OrElse Not toks(open).IsOp("(") Then Throw New TSqlError(102, "Incorrect syntax near '" & table & "'.", 15)
        Dim close As Integer = MatchClose(toks, open)
        Dim defs As List(Of List(Of Token)) = SplitArgs(toks, open + 1, close)
        Dim out As New List(Of Token) From {W("CREATE"), W("TABLE"), New Token(TokType.Quoted, table), O("(")}
        Dim identity As String = Nothing
        For d As Integer = 0 To defs.Count - 1
            Dim def As List(Of Token) = defs(d)
            If def.Count = 0 Then Continue For
            If d > 0 Then out.Add(O(","))
            If def(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                out.AddRange(CleanDdl(def))
            Else
                Dim isId As Boolean
                out.AddRange(ColumnDef(def, isId))
                If isId Then identity = def(0).S
            End If
        Next
        out.Add(O(")"))
        Exec(NewRewriter(scope).Rewrite(out), scope)
        If identity IsNot Nothing Then
            Dim q As String = """" & identity & """"
            ' Numbering here is MAX + 1 and fires only when the inserted value is NULL. Deleting
            ' the highest row therefore lets its value be handed out again, and explicit values
            ' are stored as given. SQL Server follows the declared seed and increment, does not
            ' reuse values, and rejects explicit identity values with error 544 unless
            ' IDENTITY_INSERT is ON.
            Exec("CREATE TRIGGER ""__id__" & table & "__" & identity & """ AFTER INSERT ON """ & table & """ WHEN NEW." & q & " IS NULL BEGIN UPDATE """ & table & """ SET " & q & " = (SELECT IFNULL(MAX(" & q & "), 0) + 1 FROM """ & table & """) WHERE rowid = NEW.rowid; END", scope)
        End If
        NormalizeTriggers(table, scope)
        SchemaChanged()
    End Sub

    ' Values are kept as SQL Server keeps them: dates as 'yyyy-MM-dd HH:mm:ss.fff', decimals rounded
    ' to their scale. Two triggers per table do it after INSERT and UPDATE.
    Private Sub NormalizeTriggers(table As String, scope As Scope)
        Exec("DROP TRIGGER IF EXISTS ""__nti__" & table & """", scope)
        Exec("DROP TRIGGER IF EXISTS ""__ntu__" & table & """", scope)
        Dim sets As New List(Of String)
        Dim cols As New List(Of String)
        Using c As SqliteCommand = conn.CreateCommand()
            c.CommandText = "SELECT name, upper(type) FROM pragma_table_info(@t)"
            c.Parameters.AddWithValue("@t", table)
            Using r = c.ExecuteReader()
                While r.Read()
                    Dim q As String = """" & r.GetString(0).Replace("""", """""") & """"
                    Dim type As String = r.GetString(1)
                    If type = "DATETIME_TEXT" OrElse type = "DATE_TEXT" Then
                        sets.Add(q & " = t_dt(" & q & ")") : cols.Add(q)
                    ElseIf type.StartsWith("DECIMAL_S") AndAlso type.EndsWith("_REAL") Then
                        sets.Add(q & " = ROUND(" & q & ", " & type.Substring(9, type.Length - 14) & ")") : cols.Add(q)
                    ElseIf type = "MONEY_REAL" OrElse type = "SMALLMONEY_REAL" Then
                        sets.Add(q & " = ROUND(" & q & ", 4)") : cols.Add(q)
                    End If
                End While
            End Using
        End Using
        If sets.Count = 0 Then Return
        Dim body As String = " BEGIN UPDATE """ & table & """ SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END"
        Exec("CREATE TRIGGER ""__nti__" & table & """ AFTER INSERT ON """ & table & """" & body, scope)
        Exec("CREATE TRIGGER ""__ntu__" & table & """ AFTER UPDATE OF " & String.Join(", ", cols) & " ON """ & table & """" & body, scope)
    End Sub

    ' ALTER TABLE t ADD col type ... | ALTER TABLE t DROP COLUMN c | other forms as written
    Private Sub AlterTable(toks As List(Of Token), scope As Scope)
        Dim k As Integer = 2
        If k + 1 < toks.Count AndAlso toks(k).S.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso toks(k + 1).IsOp(".") Then k += 2
        Dim table As String = toks(k).S
        If k + 2 < toks.Count AndAlso toks(k + 1).IsWord("ADD") AndAlso Not toks(k + 2).IsWord("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK") Then
            Dim defs As List(Of List(Of Token)) = SplitArgs(toks, k + 2, toks.Count)
            For Each def As List(Of Token) In defs
                Dim isId As Boolean
                Dim out As New List(Of Token) From {W("ALTER"), W("TABLE"), New Token(TokType.Quoted, table), W("ADD"), W("COLUMN")}
                ' ColumnDef reports whether the added column is an identity, but nothing here
                ' creates a numbering trigger for it, so it stays NULL unless values are given.
                ' SQL Server fills an added identity column for existing rows and for every later
                ' insert.
                out.AddRange(ColumnDef(def, isId))
                Exec(NewRewriter(scope).Rewrite(out), scope)
            Next
            NormalizeTriggers(table, scope)
        Else
            Exec(NewRewriter(scope).Rewrite(CleanDdl(toks)), scope)
        End If
        SchemaChanged()
    End Sub
End Class

' ---------------------------------------------------------------- result column types
Public Module Typing
    ' The column's type from its declared type where SQLite knows it, otherwise from its values.
    Public Function ForColumn(decl As String, rows As List(Of Object()), k As Integer) As ColInfo
        Dim c As ColInfo = FromDecl(If(decl, ""))
        If c IsNot Nothing AndAlso Fits(c, rows, k) Then Return c
        Return FromValues(rows, k)
    End Function

    Private Function FromDecl(decl As String) As ColInfo
        Dim d As String = decl.ToUpperInvariant().Trim()
        If d = "" OrElse d = "INTEGER" OrElse d = "REAL" OrElse d = "TEXT" OrElse d = "BLOB" OrElse d = "NUMERIC" Then Return Nothing
        Dim name As String = d, a2 As String = ""
        Dim p As Integer = d.IndexOf("("c)
        Dim a1 As String = ""
        If p > 0 Then
            name = d.Substring(0, p).Trim()
            Dim args As String() = d.Substring(p + 1).TrimEnd(")"c).Split(","c)
            a1 = args(0).Trim()
            If args.Length > 1 Then a2 = args(1).Trim()
        End If
        Dim c As New ColInfo
        Select Case name
            Case "INT" : c.Kind = Kind.Int : c.Size = 4
            Case "BIGINT" : c.Kind = Kind.Int : c.Size = 8
            Case "SMALLINT" : c.Kind = Kind.Int : c.Size = 2
            Case "TINYINT" : c.Kind = Kind.Int : c.Size = 1
            Case "BIT" : c.Kind = Kind.Bit
            Case "DECIMAL", "NUMERIC" : c.Kind = Kind.Dec : c.Scale = If(a2 = "", 0, CInt(a2))
            Case "MONEY_REAL", "SMALLMONEY_REAL", "MONEY", "SMALLMONEY" : c.Kind = Kind.Dec : c.Scale = 4
            Case "FLOAT", "DOUBLE" : c.Kind = Kind.Float : c.Size = 8
            Case "FLOAT4_REAL" : c.Kind = Kind.Float : c.Size = 4
            Case "DATETIME_TEXT", "DATE_TEXT", "DATETIME", "DATE", "SMALLDATETIME" : c.Kind = Kind.DateTime
            Case "VARBINARY_BLOB", "VARBINARY", "IMAGE" : c.Kind = Kind.VarBinary : c.IsMax = True
            Case Else
                If name.StartsWith("DECIMAL_S") AndAlso name.EndsWith("_REAL") Then
                    c.Kind = Kind.Dec
                    c.Scale = CInt(name.Substring(9, name.Length - 14))
                ElseIf name.Contains("CHAR") OrElse name.Contains("TEXT") Then
                    c.Kind = Kind.NVarChar
                Else
                    Return Nothing
                End If
        End Select
        Return c
    End Function

    ' Can every value of the column be sent as this type?
    Private Function Fits(c As ColInfo, rows As List(Of Object()), k As Integer) As Boolean
        For Each r As Object() In rows
            Dim v As Object = r(k)
            If TypeOf v Is DBNull Then Continue For
            Dim d As Double
            Select Case c.Kind
                Case Kind.Int
                    If TypeOf v Is Long Then
                        Dim n As Long = CLng(v)
                        If c.Size = 4 AndAlso (n > Integer.MaxValue OrElse n < Integer.MinValue) Then c.Size = 8
                        If c.Size = 2 AndAlso (n > Short.MaxValue OrElse n < Short.MinValue) Then c.Size = 8
                        If c.Size = 1 AndAlso (n > 255 OrElse n < 0) Then c.Size = 8
                    ElseIf Not (TypeOf v Is String AndAlso Long.TryParse(CStr(v), New Long)) Then
                        Return False
                    End If
                Case Kind.Bit, Kind.Float, Kind.Dec
                    If Not Values.TryNumber(v, d) Then Return False
                    If c.Kind = Kind.Dec AndAlso Math.Abs(d) > 1.0E+28 Then Return False
                Case Kind.DateTime
                    Dim t As Date
                    If Not (TypeOf v Is String AndAlso Values.TryDate(v, t)) Then Return False
                Case Kind.NVarChar
                    If TypeOf v Is Byte() Then Return False
                    If Values.ToText(v).Length > 4000 Then c.IsMax = True
            End Select
        Next
        Return True
    End Function

    Private Function FromValues(rows As List(Of Object()), k As Integer) As ColInfo
        Dim anyLong As Boolean, anyDouble As Boolean, anyText As Boolean, anyBlob As Boolean, allDates As Boolean = True
        Dim maxLong As Long = 0, minLong As Long = 0, scale As Integer = 0, longText As Boolean
        For Each r As Object() In rows
            Dim v As Object = r(k)
            If TypeOf v Is DBNull Then Continue For
            If TypeOf v Is Long Then
                anyLong = True : allDates = False
                maxLong = Math.Max(maxLong, CLng(v)) : minLong = Math.Min(minLong, CLng(v))
            ElseIf TypeOf v Is Double Then
                anyDouble = True : allDates = False
                Dim dd As Double = CDbl(v)
                If Math.Abs(dd) < 1.0E+28 Then
                    Dim m As Decimal = CDec(dd)
                    scale = Math.Max(scale, (Decimal.GetBits(m)(3) >> 16) And &HFF)
                End If
            ElseIf TypeOf v Is Byte() Then
                anyBlob = True : allDates = False
            Else
                anyText = True
                Dim s As String = v.ToString()
                If Not Values.IsDateText(s) Then allDates = False
                If s.Length > 4000 Then longText = True
            End If
        Next
        Dim c As New ColInfo
        If anyBlob Then
            c.Kind = Kind.VarBinary : c.IsMax = True
        ElseIf anyText Then
            If allDates AndAlso Not anyLong AndAlso Not anyDouble Then c.Kind = Kind.DateTime Else c.Kind = Kind.NVarChar : c.IsMax = longText
        ElseIf anyDouble Then
            c.Kind = Kind.Dec : c.Scale = Math.Min(scale, 10)
        Else
            c.Kind = Kind.Int
            c.Size = If(maxLong > Integer.MaxValue OrElse minLong < Integer.MinValue, 8, 4)
        End If
        Return c
    End Function
End Module

' ---------------------------------------------------------------- SQLite errors as SQL Server's
Public Module Errors
    Public Function FromSqlite(e As SqliteException) As TSqlError
        Dim m As String = e.Message
        Dim mm As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(m, "^SQLite Error \d+: '(.*)'\.?$", Text.RegularExpressions.RegexOptions.Singleline)
        If mm.Success Then m = mm.Groups(1).Value
        Dim x As Text.RegularExpressions.Match
        x = Text.RegularExpressions.Regex.Match(m, "^#(\d+)#(.*)$", Text.RegularExpressions.RegexOptions.Singleline)
        If x.Success Then Return New TSqlError(CInt(x.Groups(1).Value), x.Groups(2).Value)
        x = Text.RegularExpressions.Regex.Match(m, "^no such table: (?:main\.)?(.*)$")
        If x.Success Then Return New TSqlError(208, "Invalid object name '" & x.Groups(1).Value & "'.")
        x = Text.RegularExpressions.Regex.Match(m, "^no such column: (?:.*\.)?(.*)$")
        If x.Success Then Return New TSqlError(207, "Invalid column name '" & x.Groups(1).Value & "'.")
        x = Text.RegularExpressions.Regex.Match(m, "^(?:table|view|index|trigger) ""?([^ ""]*)""? already exists$")
        If x.Success Then Return New TSqlError(2714, "There is already an object named '" & x.Groups(1).Value & "' in the database.")
        x = Text.RegularExpressions.Regex.Match(m, "^UNIQUE constraint failed: ([^.]*)\.")
        ' Every SQLite UNIQUE failure becomes error 2627 and names the constraint PK_ followed by
        ' the table. SQL Server names the constraint that actually failed, and reports a duplicate
        ' in a unique index as error 2601.
        If x.Success Then Return New TSqlError(2627, "Violation of PRIMARY KEY constraint 'PK_" & x.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & x.Groups(1).Value & "'.", 14)
        x = Text.RegularExpressions.Regex.Match(m, "^NOT NULL constraint failed: ([^.]*)\.(.*)$")
        If x.Success Then Return New TSqlError(515, "Cannot insert the value NULL into column '" & x.Groups(2).Value & "', table 'dbo." & x.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
        x = Text.RegularExpressions.Regex.Match(m, "^no such (?:view|table): (.*)$")
        If x.Success Then Return New TSqlError(3701, "Cannot drop the object '" & x.Groups(1).Value & "', because it does not exist or you do not have permission.", 11)
        x = Text.RegularExpressions.Regex.Match(m, "^near ""(.*)"": syntax error$", Text.RegularExpressions.RegexOptions.Singleline)
        If x.Success Then Return New TSqlError(102, "Incorrect syntax near '" & x.Groups(1).Value & "'.", 15)
        x = Text.RegularExpressions.Regex.Match(m, "^ambiguous column name: (?:.*\.)?(.*)$")
        If x.Success Then Return New TSqlError(209, "Ambiguous column name '" & x.Groups(1).Value & "'.")
        x = Text.RegularExpressions.Regex.Match(m, "^no such function: (.*)$")
        If x.Success Then Return New TSqlError(195, "'" & x.Groups(1).Value & "' is not a recognized built-in function name.", 15)
        Return New TSqlError(50000, m)
    End Function
End Module
