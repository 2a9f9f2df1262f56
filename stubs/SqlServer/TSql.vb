' Stands in for SQL Server: reads T-SQL into tokens and rewrites a statement's tokens into SQLite's
' SQL (the forms listed at the top of Program.vb).
Imports System.Text

Public Enum TokType
    Word        ' identifier or keyword
    Quoted      ' [name] or "name"
    Str         ' 'text'
    Num
    Var         ' @name, @@name
    Op
End Enum

Public Class Token
    Public T As TokType
    Public S As String
    Public Start As Integer
    Public Sub New(t As TokType, s As String, Optional start As Integer = 0)
        Me.T = t : Me.S = s : Me.Start = start
    End Sub
    Public ReadOnly Property Up As String
        Get
            Return If(T = TokType.Word, S.ToUpperInvariant(), "")
        End Get
    End Property
    Public Function IsWord(ParamArray words As String()) As Boolean
        If T <> TokType.Word Then Return False
        Dim u As String = Up
        For Each w As String In words
            If u = w Then Return True
        Next
        Return False
    End Function
    Public Function IsOp(s As String) As Boolean
        Return T = TokType.Op AndAlso Me.S = s
    End Function
    Public Function Sql() As String
        Select Case T
            Case TokType.Quoted : Return """" & S.Replace("""", """""") & """"
            Case TokType.Str : Return "'" & S.Replace("'", "''") & "'"
            Case TokType.Var : Return S.ToLowerInvariant()
            Case Else : Return S
        End Select
    End Function
End Class

Public Module TSql

    Public Function Tokenize(sql As String) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                Dim start As Integer = i
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                If i >= n Then Throw New TSqlError(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.", 15)
                i += 1
                r.Add(New Token(TokType.Str, sb.ToString(), start))
            ElseIf c = "["c Then
                ' The first ] ends the name, so the doubled ]] that SQL Server reads as a literal
                ' ] inside a bracketed name is not supported.
                Dim e As Integer = sql.IndexOf("]"c, i + 1)
                If e < 0 Then Throw New TSqlError(105, "Unclosed quotation mark after the character string '" & sql.Substring(i) & "'.", 15)
                r.Add(New Token(TokType.Quoted, sql.Substring(i + 1, e - i - 1), i))
                i = e + 1
            ElseIf c = """"c Then
                Dim e As Integer = sql.IndexOf(""""c, i + 1)
                ' A double quote with no partner gives the rest of the text, less its last
                ' character, as the name, where SQL Server reports an unclosed quotation mark.
                If e < 0 Then e = n - 1
                r.Add(New Token(TokType.Quoted, sql.Substring(i + 1, e - i - 1), i))
                i = e + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim start As Integer = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                r.Add(New Token(TokType.Num, sql.Substring(start, i - start), start))
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim start As Integer = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                Dim s As String = sql.Substring(start, i - start)
                r.Add(New Token(If(c = "@"c, TokType.Var, TokType.Word), s, start))
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "+=" OrElse two = "-=" OrElse two = "||" Then
                    r.Add(New Token(TokType.Op, two, i)) : i += 2
                Else
                    r.Add(New Token(TokType.Op, c.ToString(), i)) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' Words after which a value cannot end (so a following 'text' is not an alias, + is unary, ...).
    Private ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "LIKE", "THEN", "ELSE", "WHEN", "IN", "IS", "AS", "ON",
        "BY", "SET", "VALUES", "RETURN", "PRINT", "BETWEEN", "CASE", "UNION", "ALL", "DISTINCT", "TOP",
        "JOIN", "HAVING", "ESCAPE", "DEFAULT", "EXISTS", "COLLATE", "INTO", "ORDER", "GROUP", "LEFT",
        "RIGHT", "INNER", "OUTER", "CROSS", "FULL", "IF", "WHILE", "DECLARE", "INSERT", "UPDATE", "DELETE",
        "EXCEPT", "INTERSECT", "EXEC", "EXECUTE", "NULL", "ASC", "DESC", "WITH", "TABLE", "VIEW", "PROCEDURE", "PROC"}

    Public Function IsKeyword(t As Token) As Boolean
        Return t.T = TokType.Word AndAlso Keywords.Contains(t.S)
    End Function

    ' True when a value can end at this token (column, literal, variable, closing parenthesis, END).
    Public Function EndsValue(t As Token) As Boolean
        Select Case t.T
            Case TokType.Quoted, TokType.Str, TokType.Num, TokType.Var : Return True
            Case TokType.Word : Return Not IsKeyword(t) OrElse t.IsWord("END", "NULL")
            Case Else : Return t.IsOp(")")
        End Select
    End Function

    Public Function MatchClose(toks As List(Of Token), open As Integer) As Integer
        Dim depth As Integer = 0
        For k As Integer = open To toks.Count - 1
            If toks(k).IsOp("(") Then depth += 1
            If toks(k).IsOp(")") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Throw New TSqlError(102, "Incorrect syntax near '('.", 15)
    End Function

    Public Function MatchOpen(toks As List(Of Token), close As Integer) As Integer
        Dim depth As Integer = 0
        For k As Integer = close To 0 Step -1
            If toks(k).IsOp(")") Then depth += 1
            If toks(k).IsOp("(") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return -1
    End Function

    ' Splits toks(from..to-1) at commas of depth 0.
    Public Function SplitArgs(toks As List(Of Token), from As Integer, [to] As Integer) As List(Of List(Of Token))
        Dim r As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim depth As Integer = 0
        For k As Integer = from To [to] - 1
            Dim t As Token = toks(k)
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            If depth = 0 AndAlso t.IsOp(",") Then
                r.Add(cur) : cur = New List(Of Token)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Public Function Join(toks As IEnumerable(Of Token)) As String
        Dim sb As New StringBuilder
        For Each t As Token In toks
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(t.Sql())
        Next
        Return sb.ToString()
    End Function

    Public Function W(s As String) As Token
        Return New Token(TokType.Word, s)
    End Function
    Public Function O(s As String) As Token
        Return New Token(TokType.Op, s)
    End Function

    ' Reads a type at toks(i): name [ (n [, m]) ]. Returns the ColInfo and moves i past it.
    Public Function ReadType(toks As List(Of Token), ByRef i As Integer, ByRef text As String) As ColInfo
        Dim name As String = toks(i).S.ToLowerInvariant()
        text = name
        i += 1
        Dim a1 As String = "", a2 As String = ""
        If i < toks.Count AndAlso toks(i).IsOp("(") Then
            Dim close As Integer = MatchClose(toks, i)
            Dim args As List(Of List(Of Token)) = SplitArgs(toks, i + 1, close)
            If args.Count > 0 AndAlso args(0).Count > 0 Then a1 = args(0)(0).S.ToLowerInvariant()
            If args.Count > 1 AndAlso args(1).Count > 0 Then a2 = args(1)(0).S
            text &= "(" & a1 & If(a2 <> "", "," & a2, "") & ")"
            i = close + 1
        End If
        Return TypeFromName(name, a1, a2)
    End Function

    Public Function TypeFromName(name As String, a1 As String, a2 As String) As ColInfo
        Dim c As New ColInfo
        Select Case name
            Case "int", "integer" : c.Kind = Kind.Int : c.Size = 4
            Case "bigint" : c.Kind = Kind.Int : c.Size = 8
            Case "smallint" : c.Kind = Kind.Int : c.Size = 2
            Case "tinyint" : c.Kind = Kind.Int : c.Size = 1
            Case "bit" : c.Kind = Kind.Bit
            Case "decimal", "numeric", "dec"
                ' Precision is not read, so values too large for it are accepted, where SQL Server
                ' raises an arithmetic overflow.
                c.Kind = Kind.Dec
                c.Scale = If(a2 <> "", CInt(a2), 0)
            Case "money" : c.Kind = Kind.Dec : c.Scale = 4
            Case "smallmoney" : c.Kind = Kind.Dec : c.Scale = 4
            ' A float(n) argument is ignored, so float(24) stays an 8-byte float, where SQL Server
            ' makes n from 1 to 24 a 4-byte real.
            Case "float", "double" : c.Kind = Kind.Float : c.Size = 8
            Case "real" : c.Kind = Kind.Float : c.Size = 4
            Case "datetime", "smalldatetime", "date", "datetime2", "time", "datetimeoffset" : c.Kind = Kind.DateTime
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "uniqueidentifier", "sysname", "xml"
                c.Kind = Kind.NVarChar
                If a1 = "max" OrElse name.EndsWith("text") OrElse name = "xml" Then
                    c.IsMax = True
                ElseIf a1 <> "" Then
                    c.Size = CInt(a1)
                ElseIf name.Contains("char") Then
                    c.Size = 1
                End If
                If name = "uniqueidentifier" Then c.Size = 36
                If name = "sysname" Then c.Size = 128
            Case "varbinary", "binary", "image"
                c.Kind = Kind.VarBinary
                c.IsMax = True
            Case Else
                Throw New TSqlError(2715, "Column, parameter, or variable: Cannot find data type " & name & ".")
        End Select
        If c.Kind = Kind.NVarChar AndAlso c.IsMax Then c.Size = 0
        Return c
    End Function

    Public Function IsCharType(name As String) As Boolean
        Select Case name.ToLowerInvariant()
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "uniqueidentifier"
                Return True
        End Select
        Return False
    End Function
End Module

' Rewrites one statement's tokens into SQLite SQL.
Public Class Rewriter
    Public Cat As Catalog
    Public IsStringVar As Func(Of String, Boolean)
    Public IsNumberVar As Func(Of String, Boolean)
    Public Assigned As New List(Of String)     ' SELECT @v = ... targets, in order
    Private nonameCount As Integer = 0

    Private Shared ReadOnly StringFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "STR", "CHAR", "NCHAR", "SPACE", "REPLICATE"}

    Public Function Rewrite(src As List(Of Token)) As String
        Dim t As New List(Of Token)(src)
        Basics(t)
        Functions(t)
        Concatenation(t)
        Aliases(t)
        Top(t)
        Statement(t)
        Return Join(t)
    End Function

    ' dbo., hints, @@ variables, INFORMATION_SCHEMA.
    Private Sub Basics(t As List(Of Token))
        Dim k As Integer = 0
        While k < t.Count
            Dim x As Token = t(k)
            If (x.T = TokType.Word OrElse x.T = TokType.Quoted) AndAlso x.S.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso k + 1 < t.Count AndAlso t(k + 1).IsOp(".") Then
                t.RemoveRange(k, 2) : Continue While
            End If
            ' Table hints are dropped, so the locking and index choices they request from SQL
            ' Server have no effect here.
            If x.IsWord("WITH") AndAlso k + 2 < t.Count AndAlso t(k + 1).IsOp("(") AndAlso t(k + 2).IsWord("NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "NOWAIT", "READPAST", "TABLOCK", "PAGLOCK", "INDEX") Then
                Dim close As Integer = MatchClose(t, k + 1)
                t.RemoveRange(k, close - k + 1) : Continue While
            End If
            If x.IsOp("(") AndAlso k + 2 < t.Count AndAlso t(k + 1).IsWord("NOLOCK") AndAlso t(k + 2).IsOp(")") AndAlso k > 0 AndAlso (t(k - 1).T = TokType.Word OrElse t(k - 1).T = TokType.Quoted) Then
                t.RemoveRange(k, 3) : Continue While
            End If
            If x.T = TokType.Var Then
                Select Case x.S.ToUpperInvariant()
                    Case "@@IDENTITY" : t(k) = New Token(TokType.Var, "@__identity")
                    Case "@@ROWCOUNT" : t(k) = New Token(TokType.Var, "@__rowcount")
                    ' @@ERROR and @@TRANCOUNT are fixed at 0, where SQL Server reports the last
                    ' statement's error number and the count of open transactions.
                    Case "@@ERROR" : t(k) = New Token(TokType.Num, "0")
                    Case "@@TRANCOUNT" : t(k) = New Token(TokType.Num, "0")
                End Select
            End If
            If x.IsWord("INFORMATION_SCHEMA") AndAlso k + 2 < t.Count AndAlso t(k + 1).IsOp(".") Then
                Dim view As String = t(k + 2).S.ToUpperInvariant()
                Dim q As String = Nothing
                If view = "TABLES" Then
                    ' TABLE_CATALOG is a fixed string rather than the database name, and only the
                    ' TABLES and ROUTINES views are rewritten; other INFORMATION_SCHEMA views stay
                    ' as written.
                    q = "(SELECT 'BD' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' AND substr(name,1,2) <> '__')"
                ElseIf view = "ROUTINES" Then
                    q = "(SELECT 'dbo' AS ROUTINE_SCHEMA, name AS ROUTINE_NAME, 'PROCEDURE' AS ROUTINE_TYPE FROM __proc)"
                End If
                If q IsNot Nothing Then
                    t.RemoveRange(k, 3)
                    Dim sub1 As List(Of Token) = Tokenize(q)
                    t.InsertRange(k, sub1)
                    k += sub1.Count
                    Continue While
                End If
            End If
            k += 1
        End While
    End Sub

    Private Function Arg(args As List(Of List(Of Token)), n As Integer) As List(Of Token)
        Return If(n < args.Count, args(n), New List(Of Token))
    End Function

    ' The tokens that convert x to the given SQL Server type.
    Private Function CastTo(typeToks As List(Of Token), x As List(Of Token), style As List(Of Token)) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i As Integer = 0
        Dim text As String = ""
        Dim c As ColInfo = ReadType(typeToks, i, text)
        Dim name As String = typeToks(0).S.ToLowerInvariant()
        If c.Kind = Kind.NVarChar AndAlso typeToks.Count = 1 AndAlso Not c.IsMax Then c.Size = 30
        Select Case c.Kind
            Case Kind.Int
                r.Add(W("CAST")) : r.Add(O("(")) : r.AddRange(x) : r.Add(W("AS")) : r.Add(W("INTEGER")) : r.Add(O(")"))
            Case Kind.Bit
                r.Add(W("t_bit")) : r.Add(O("(")) : r.AddRange(x) : r.Add(O(")"))
            Case Kind.Float
                r.Add(W("CAST")) : r.Add(O("(")) : r.AddRange(x) : r.Add(W("AS")) : r.Add(W("REAL")) : r.Add(O(")"))
            Case Kind.Dec
                r.Add(W("ROUND")) : r.Add(O("(")) : r.Add(W("CAST")) : r.Add(O("(")) : r.AddRange(x) : r.Add(W("AS")) : r.Add(W("REAL")) : r.Add(O(")"))
                r.Add(O(",")) : r.Add(New Token(TokType.Num, c.Scale.ToString())) : r.Add(O(")"))
            Case Kind.DateTime
                r.Add(W(If(name = "date", "t_date", "t_dt"))) : r.Add(O("(")) : r.AddRange(x) : r.Add(O(")"))
            Case Kind.NVarChar
                r.Add(W("CAST")) : r.Add(O("("))
                r.Add(W("t_text")) : r.Add(O("(")) : r.AddRange(x) : r.Add(O(","))
                If style IsNot Nothing AndAlso style.Count > 0 Then r.AddRange(style) Else r.Add(New Token(TokType.Num, "0"))
                r.Add(O(",")) : r.Add(New Token(TokType.Num, c.Size.ToString())) : r.Add(O(")"))
                r.Add(W("AS")) : r.Add(W("TEXT")) : r.Add(O(")"))
            Case Else
                r.Add(O("(")) : r.AddRange(x) : r.Add(O(")"))
        End Select
        Return r
    End Function

    ' Function calls: CONVERT, CAST, ISNULL, GETDATE, ROUND, LEN, DATEADD, ... (innermost first).
    Private Sub Functions(t As List(Of Token))
        For k As Integer = t.Count - 2 To 0 Step -1
            Dim x As Token = t(k)
            If x.T <> TokType.Word OrElse Not t(k + 1).IsOp("(") Then Continue For
            If k > 0 AndAlso t(k - 1).IsOp(".") Then Continue For
            Dim close As Integer = MatchClose(t, k + 1)
            Dim args As List(Of List(Of Token)) = SplitArgs(t, k + 2, close)
            Dim repl As List(Of Token) = Nothing
            Select Case x.Up
                Case "CONVERT"
                    repl = CastTo(Arg(args, 0), Arg(args, 1), If(args.Count > 2, args(2), Nothing))
                Case "CAST"
                    Dim inner As List(Of Token) = Arg(args, 0)
                    Dim depth As Integer = 0, asAt As Integer = -1
                    For j As Integer = 0 To inner.Count - 1
                        If inner(j).IsOp("(") Then depth += 1
                        If inner(j).IsOp(")") Then depth -= 1
                        If depth = 0 AndAlso inner(j).IsWord("AS") Then asAt = j
                    Next
                    If asAt > 0 Then
                        repl = CastTo(inner.GetRange(asAt + 1, inner.Count - asAt - 1), inner.GetRange(0, asAt), Nothing)
                    End If
                Case "ISNULL" : t(k) = W("IFNULL")
                Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP"
                    repl = Tokenize("strftime('%Y-%m-%d %H:%M:%f','now','localtime')")
                Case "ROUND"
                    If args.Count = 3 Then
                        Dim trunc As Boolean = Not (args(2).Count = 1 AndAlso args(2)(0).S = "0")
                        repl = New List(Of Token) From {W(If(trunc, "t_trunc", "ROUND")), O("(")}
                        repl.AddRange(args(0)) : repl.Add(O(",")) : repl.AddRange(args(1)) : repl.Add(O(")"))
                    End If
                Case "LEN" : t(k) = W("t_len")
                Case "LEFT" : t(k) = W("t_left")
                Case "RIGHT" : t(k) = W("t_right")
                Case "SUBSTRING" : t(k) = W("substr")
                Case "CHARINDEX" : t(k) = W("t_charindex")
                Case "STR" : t(k) = W("t_str")
                Case "CEILING" : t(k) = W("t_ceiling")
                Case "FLOOR" : t(k) = W("t_floor")
                Case "YEAR" : t(k) = W("t_year")
                Case "MONTH" : t(k) = W("t_month")
                Case "DAY" : t(k) = W("t_day")
                Case "NEWID" : t(k) = W("t_newid")
                ' Both become the one @__identity value: IDENT_CURRENT's table argument is
                ' ignored, and SCOPE_IDENTITY is not separated from @@IDENTITY by scope as it is
                ' in SQL Server.
                Case "SCOPE_IDENTITY", "IDENT_CURRENT"
                    repl = New List(Of Token) From {New Token(TokType.Var, "@__identity")}
                Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                    If args.Count > 0 AndAlso args(0).Count = 1 Then
                        Dim part As Token = args(0)(0)
                        repl = New List(Of Token) From {W("t_" & x.S.ToLowerInvariant()), O("("), New Token(TokType.Str, part.S.ToLowerInvariant())}
                        For j As Integer = 1 To args.Count - 1
                            repl.Add(O(",")) : repl.AddRange(args(j))
                        Next
                        repl.Add(O(")"))
                    End If
                Case "OBJECT_ID"
                    If args.Count > 0 AndAlso args(0).Count = 1 AndAlso args(0)(0).T = TokType.Str Then
                        Dim id As Long = Cat.ObjectId(args(0)(0).S)
                        repl = New List(Of Token) From {If(id = 0, W("NULL"), New Token(TokType.Num, id.ToString()))}
                    End If
            End Select
            If repl IsNot Nothing Then
                t.RemoveRange(k, close - k + 1)
                t.InsertRange(k, repl)
            End If
        Next
    End Sub

    ' Is the value that ends at toks(k) (or starts at it, when forward) text?
    Private Function IsTextAt(t As List(Of Token), k As Integer, forward As Boolean) As Boolean
        If k < 0 OrElse k >= t.Count Then Return False
        Dim x As Token = t(k)
        If x.T = TokType.Str Then Return True
        If x.T = TokType.Var Then Return IsStringVar IsNot Nothing AndAlso IsStringVar(x.S)
        Dim fn As Integer = -1
        If forward Then
            If x.T = TokType.Word AndAlso k + 1 < t.Count AndAlso t(k + 1).IsOp("(") Then fn = k
            If x.IsOp("(") Then
                Return IsTextAt(t, k + 1, True)
            End If
        Else
            If x.IsOp(")") Then
                Dim open As Integer = MatchOpen(t, k)
                If open > 0 AndAlso t(open - 1).T = TokType.Word AndAlso Not IsKeyword(t(open - 1)) Then
                    fn = open - 1
                ElseIf open >= 0 Then
                    Return IsTextAt(t, k - 1, False)
                End If
            End If
        End If
        If fn >= 0 Then
            Dim name As String = t(fn).S
            If name.Equals("CAST", StringComparison.OrdinalIgnoreCase) Then
                Dim cl As Integer = MatchClose(t, fn + 1)
                Return cl > 0 AndAlso t(cl - 1).IsWord("TEXT")
            End If
            If StringFunctions.Contains(name) OrElse name.StartsWith("t_text", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("t_left", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("t_right", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("substr", StringComparison.OrdinalIgnoreCase) Then Return True
            If name.Equals("IFNULL", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("COALESCE", StringComparison.OrdinalIgnoreCase) Then
                Dim close As Integer = MatchClose(t, fn + 1)
                For Each a As List(Of Token) In SplitArgs(t, fn + 2, close)
                    If a.Count > 0 AndAlso (IsTextAt(a, 0, True) OrElse IsTextAt(a, a.Count - 1, False)) Then Return True
                Next
            End If
            Return False
        End If
        ' a column whose name is text in the catalog's tables
        If x.T = TokType.Word OrElse x.T = TokType.Quoted Then
            If Not forward OrElse Not (k + 1 < t.Count AndAlso t(k + 1).IsOp(".")) Then
                Return Cat IsNot Nothing AndAlso Cat.IsTextColumn(x.S)
            ElseIf k + 2 < t.Count Then
                Return Cat IsNot Nothing AndAlso Cat.IsTextColumn(t(k + 2).S)
            End If
        End If
        Return False
    End Function

    Private Shared ReadOnly NumberFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "COUNT", "SUM", "AVG", "ROUND", "ABS", "t_len", "t_year", "t_month", "t_day", "t_datediff", "t_datepart",
        "t_charindex", "t_ceiling", "t_floor", "t_trunc", "t_bit", "length"}

    ' Is the value that ends at toks(k) (or starts at it, when forward) a number?
    Private Function IsNumberAt(t As List(Of Token), k As Integer, forward As Boolean) As Boolean
        If k < 0 OrElse k >= t.Count Then Return False
        Dim x As Token = t(k)
        If x.T = TokType.Num Then Return True
        If x.T = TokType.Var Then Return IsNumberVar IsNot Nothing AndAlso IsNumberVar(x.S)
        Dim fn As Integer = -1, close As Integer = -1
        If forward Then
            If x.T = TokType.Word AndAlso k + 1 < t.Count AndAlso t(k + 1).IsOp("(") Then fn = k : close = MatchClose(t, k + 1)
            If x.IsOp("(") Then Return IsNumberAt(t, k + 1, True)
        ElseIf x.IsOp(")") Then
            Dim open As Integer = MatchOpen(t, k)
            If open > 0 AndAlso t(open - 1).T = TokType.Word AndAlso Not IsKeyword(t(open - 1)) Then
                fn = open - 1 : close = k
            ElseIf open >= 0 Then
                Return IsNumberAt(t, k - 1, False)
            End If
        End If
        If fn >= 0 Then
            If NumberFunctions.Contains(t(fn).S) Then Return True
            If t(fn).IsWord("CAST") AndAlso close > 1 Then Return t(close - 1).IsWord("INTEGER", "REAL")
            Return False
        End If
        If x.T = TokType.Word OrElse x.T = TokType.Quoted Then
            If Not forward OrElse Not (k + 1 < t.Count AndAlso t(k + 1).IsOp(".")) Then
                Return Cat IsNot Nothing AndAlso Cat.IsNumberColumn(x.S)
            ElseIf k + 2 < t.Count Then
                Return Cat IsNot Nothing AndAlso Cat.IsNumberColumn(t(k + 2).S)
            End If
        End If
        Return False
    End Function

    Private Sub Concatenation(t As List(Of Token))
        For k As Integer = 1 To t.Count - 2
            If Not t(k).IsOp("+") Then Continue For
            Dim prev As Token = t(k - 1)
            Dim isBinary As Boolean = prev.IsOp(")") OrElse prev.T = TokType.Str OrElse prev.T = TokType.Num OrElse prev.T = TokType.Var OrElse prev.T = TokType.Quoted OrElse (prev.T = TokType.Word AndAlso (Not IsKeyword(prev) OrElse prev.IsWord("END", "NULL")))
            If Not isBinary Then Continue For
            If IsNumberAt(t, k - 1, False) OrElse IsNumberAt(t, k + 1, True) Then Continue For
            If IsTextAt(t, k - 1, False) OrElse IsTextAt(t, k + 1, True) Then t(k) = O("||")
        Next
    End Sub

    ' Select lists: 'text' aliases, names for unnamed expressions, SELECT @v = ... assignments.
    Private Sub Aliases(t As List(Of Token))
        Dim first As Boolean = True
        Dim k As Integer = -1
        While k + 1 < t.Count
            k += 1
            If Not t(k).IsWord("SELECT") Then Continue While
            ' depth of this SELECT relative to the statement
            Dim startItems As Integer = k + 1
            If startItems < t.Count AndAlso t(startItems).IsWord("DISTINCT", "ALL") Then startItems += 1
            If startItems < t.Count AndAlso t(startItems).IsWord("TOP") Then
                startItems += 1
                If startItems < t.Count AndAlso t(startItems).IsOp("(") Then startItems = MatchClose(t, startItems) + 1 Else startItems += 1
                If startItems < t.Count AndAlso t(startItems).IsWord("PERCENT") Then startItems += 1
            End If
            Dim depth As Integer = 0
            Dim e As Integer = startItems
            While e < t.Count
                If t(e).IsOp("(") Then depth += 1
                If t(e).IsOp(")") Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                If depth = 0 AndAlso (t(e).IsWord("FROM", "WHERE", "GROUP", "ORDER", "UNION", "EXCEPT", "INTERSECT", "HAVING", "INTO") OrElse t(e).IsOp(";")) Then Exit While
                e += 1
            End While
            Dim items As List(Of List(Of Token)) = SplitArgs(t, startItems, e)
            Dim outItems As New List(Of List(Of Token))
            Dim isAssign As Boolean = items.Count > 0 AndAlso items(0).Count > 1 AndAlso items(0)(0).T = TokType.Var AndAlso items(0)(1).IsOp("=")
            For Each item As List(Of Token) In items
                Dim it As New List(Of Token)(item)
                If isAssign AndAlso it.Count > 2 AndAlso it(0).T = TokType.Var AndAlso it(1).IsOp("=") Then
                    If first Then Assigned.Add(it(0).S)
                    it.RemoveRange(0, 2)
                End If
                If Not isAssign AndAlso it.Count > 2 AndAlso (it(0).T = TokType.Word OrElse it(0).T = TokType.Quoted OrElse it(0).T = TokType.Str) AndAlso it(1).IsOp("=") Then
                    Dim aliasTok As New Token(TokType.Quoted, it(0).S)
                    it.RemoveRange(0, 2)
                    it.Add(W("AS")) : it.Add(aliasTok)
                End If
                Dim n As Integer = it.Count
                If n >= 2 AndAlso it(n - 2).IsWord("AS") AndAlso it(n - 1).T = TokType.Str Then
                    it(n - 1) = New Token(TokType.Quoted, it(n - 1).S)
                ElseIf n >= 2 AndAlso it(n - 1).T = TokType.Str AndAlso EndsValue(it(n - 2)) Then
                    it(n - 1) = New Token(TokType.Quoted, it(n - 1).S)
                ElseIf first AndAlso Not isAssign AndAlso Not HasName(it) Then
                    nonameCount += 1
                    ' Unnamed expressions in the first SELECT get generated __noname names here,
                    ' where SQL Server returns such columns with no name.
                    it.Add(W("AS")) : it.Add(New Token(TokType.Quoted, "__noname" & nonameCount))
                End If
                outItems.Add(it)
            Next
            Dim rebuilt As New List(Of Token)
            For j As Integer = 0 To outItems.Count - 1
                If j > 0 Then rebuilt.Add(O(","))
                rebuilt.AddRange(outItems(j))
            Next
            t.RemoveRange(startItems, e - startItems)
            t.InsertRange(startItems, rebuilt)
            first = False
        End While
    End Sub

    ' A select item that SQL Server would name: a column, *, or an item with an alias.
    Private Shared Function HasName(it As List(Of Token)) As Boolean
        Dim n As Integer = it.Count
        If n = 0 Then Return True
        If n = 1 Then Return (it(0).T = TokType.Word AndAlso Not IsKeyword(it(0))) OrElse it(0).T = TokType.Quoted OrElse it(0).IsOp("*")
        If n = 3 AndAlso it(1).IsOp(".") Then Return True
        If n >= 2 AndAlso it(n - 2).IsWord("AS") Then Return True
        Dim last As Token = it(n - 1)
        If (last.T = TokType.Word AndAlso Not IsKeyword(last)) OrElse last.T = TokType.Quoted Then
            Dim before As Token = it(n - 2)
            If before.IsOp(".") Then Return n = 3
            Return EndsValue(before)
        End If
        If n >= 2 AndAlso it(1).IsOp("=") AndAlso (it(0).T = TokType.Word OrElse it(0).T = TokType.Quoted) Then Return True
        Return False
    End Function

    ' TOP n -> LIMIT n (a TOP inside a UNION becomes a subquery of its own).
    Private Sub Top(t As List(Of Token))
        Dim k As Integer = 0
        While k < t.Count
            If Not t(k).IsWord("SELECT") Then k += 1 : Continue While
            Dim p As Integer = k + 1
            If p < t.Count AndAlso t(p).IsWord("DISTINCT", "ALL") Then p += 1
            If p >= t.Count OrElse Not t(p).IsWord("TOP") Then k += 1 : Continue While
            Dim limit As New List(Of Token)
            Dim e As Integer
            If t(p + 1).IsOp("(") Then
                e = MatchClose(t, p + 1)
                limit.AddRange(t.GetRange(p + 1, e - p))
            Else
                e = p + 1
                limit.Add(t(e))
            End If
            ' PERCENT is dropped, so TOP 10 PERCENT becomes LIMIT 10 rows, where SQL Server
            ' returns that share of the rows.
            If e + 1 < t.Count AndAlso t(e + 1).IsWord("PERCENT") Then e += 1
            t.RemoveRange(p, e - p + 1)
            ' where this SELECT ends
            Dim depth As Integer = 0
            Dim endAt As Integer = t.Count
            Dim orderAt As Integer = -1
            Dim compound As Boolean = False
            For j As Integer = k + 1 To t.Count - 1
                If t(j).IsOp("(") Then depth += 1
                If t(j).IsOp(")") Then
                    If depth = 0 Then endAt = j : Exit For
                    depth -= 1
                End If
                If depth = 0 AndAlso t(j).IsWord("UNION", "EXCEPT", "INTERSECT") Then endAt = j : compound = True : Exit For
                If depth = 0 AndAlso t(j).IsOp(";") Then endAt = j : Exit For
                If depth = 0 AndAlso t(j).IsWord("ORDER") AndAlso orderAt < 0 Then orderAt = j
            Next
            ' a UNION before this SELECT, at the same depth?
            depth = 0
            For j As Integer = k - 1 To 0 Step -1
                If t(j).IsOp(")") Then depth += 1
                If t(j).IsOp("(") Then
                    If depth = 0 Then Exit For
                    depth -= 1
                End If
                If depth = 0 AndAlso t(j).IsWord("UNION", "EXCEPT", "INTERSECT") Then compound = True : Exit For
            Next
            If compound Then
                Dim armEnd As Integer = If(orderAt >= 0, orderAt, endAt)
                Dim ins As New List(Of Token) From {W("LIMIT")}
                ins.AddRange(limit)
                ins.Add(O(")"))
                t.InsertRange(armEnd, ins)
                t.InsertRange(k, New List(Of Token) From {W("SELECT"), O("*"), W("FROM"), O("(")})
                k += 5
            Else
                Dim ins As New List(Of Token) From {W("LIMIT")}
                ins.AddRange(limit)
                t.InsertRange(endAt, ins)
                k += 1
            End If
        End While
    End Sub

    ' Statement forms: INSERT without INTO, DELETE without FROM.
    Private Sub Statement(t As List(Of Token))
        If t.Count < 2 Then Return
        If t(0).IsWord("INSERT") AndAlso Not t(1).IsWord("INTO") Then t.Insert(1, W("INTO"))
        If t(0).IsWord("DELETE") AndAlso Not t(1).IsWord("FROM") Then t.Insert(1, W("FROM"))
    End Sub
End Class
