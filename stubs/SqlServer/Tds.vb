' Stands in for SQL Server: one client connection speaking TDS 7.4 (packets, PRELOGIN, LOGIN7,
' SQL batch, RPC, attention) and the tokens SqlClient reads back.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

' What a column or parameter is, on the wire and for the engine.
Public Enum Kind
    Int
    Bit
    Float
    Dec
    DateTime
    NVarChar
    VarBinary
End Enum

Public Class ColInfo
    Public Name As String = ""
    Public Kind As Kind = Kind.NVarChar
    Public Size As Integer = 4          ' bytes of an int (1,2,4,8) or float (4,8)
    Public Precision As Integer = 38
    Public Scale As Integer = 0
    Public IsMax As Boolean = False
End Class

Public Class ResultSet
    Public Columns As New List(Of ColInfo)
    Public Rows As New List(Of Object())
End Class

' A parameter as received in an RPC request.
Public Class RpcParam
    Public Name As String = ""
    Public IsOutput As Boolean
    Public IsDefault As Boolean
    Public Type As ColInfo
    Public Value As Object             ' engine form: DBNull, Long, Double, String, Byte()
    Public Ordinal As Integer
End Class

' An error to report to the client as SQL Server would.
Public Class TSqlError
    Inherits Exception
    Public Number As Integer
    Public Severity As Byte = 16
    Public State As Byte = 1
    Public Proc As String = ""
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16, Optional state As Byte = 1)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
        Me.State = state
    End Sub
End Class

' Collects the tokens of one reply.
Public Class Reply
    Public Buf As New MemoryStream
    Public InProc As Boolean            ' DONEINPROC instead of DONE for each statement

    Public Sub B(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub U32(v As Long)
        B(CInt(v And &HFF)) : B(CInt((v >> 8) And &HFF)) : B(CInt((v >> 16) And &HFF)) : B(CInt((v >> 24) And &HFF))
    End Sub
    Public Sub U64(v As Long)
        U32(v And &HFFFFFFFFL) : U32((v >> 32) And &HFFFFFFFFL)
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarChar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub USVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Dim body As New Reply
        body.B(type) : body.BVarChar(newValue) : body.BVarChar(oldValue)
        B(&HE3) : U16(CInt(body.Buf.Length)) : Bytes(body.Buf.ToArray())
    End Sub

    Public Sub EnvChangeCollation()
        B(&HE3) : U16(8) : B(7) : B(5) : Bytes(Collation) : B(0)
    End Sub

    Public Sub LoginAck()
        Dim body As New Reply
        body.B(1) : body.B(&H74) : body.B(0) : body.B(0) : body.B(4)
        body.BVarChar("Microsoft SQL Server")
        body.B(15) : body.B(0) : body.B(7) : body.B(&HD0)
        B(&HAD) : U16(CInt(body.Buf.Length)) : Bytes(body.Buf.ToArray())
    End Sub

    Public Sub ErrorToken(e As TSqlError)
        Dim body As New Reply
        body.U32(e.Number) : body.B(e.State) : body.B(e.Severity)
        body.USVarChar(e.Message) : body.BVarChar(Environment.MachineName & "\SQLWP") : body.BVarChar(If(e.Proc, ""))
        ' The line number sent is always 1, whereas SQL Server reports the line of the batch or
        ' procedure where the error arose.
        body.U32(1)
        B(&HAA) : U16(CInt(body.Buf.Length)) : Bytes(body.Buf.ToArray())
    End Sub

    ' status: 1 more, 2 error, &H10 count valid, &H20 attention
    Public Sub Done(token As Integer, status As Integer, count As Long)
        B(token) : U16(status) : U16(0) : U64(count)
    End Sub

    ' A statement finished: DONE (batch) or DONEINPROC (procedure, sp_executesql). curCmd tells
    ' SqlClient which statement it was (&HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE).
    Public Sub StatementDone(hasCount As Boolean, count As Long, curCmd As Integer)
        B(If(InProc, &HFF, &HFD)) : U16(1 Or If(hasCount, &H10, 0)) : U16(curCmd) : U64(If(hasCount, count, 0))
    End Sub

    Public Sub TypeInfo(c As ColInfo)
        Select Case c.Kind
            Case Kind.Int : B(&H26) : B(c.Size)
            Case Kind.Bit : B(&H68) : B(1)
            Case Kind.Float : B(&H6D) : B(c.Size)
            ' Decimal is always declared with a 17-byte length here, whatever its precision; SQL
            ' Server declares 5, 9, 13 or 17 bytes depending on the precision.
            Case Kind.Dec : B(&H6A) : B(17) : B(c.Precision) : B(c.Scale)
            Case Kind.DateTime : B(&H6F) : B(8)
            ' Non-max nvarchar and varbinary always claim an 8000-byte maximum here; SQL Server
            ' sends the column's own declared length.
            Case Kind.NVarChar : B(&HE7) : U16(If(c.IsMax, &HFFFF, 8000)) : Bytes(Collation)
            Case Kind.VarBinary : B(&HA5) : U16(If(c.IsMax, &HFFFF, 8000))
        End Select
    End Sub

    Public Sub ColMetadata(cols As List(Of ColInfo))
        B(&H81) : U16(cols.Count)
        For Each c As ColInfo In cols
            U32(0) : U16(&H9)   ' nullable, updatable unknown
            TypeInfo(c)
            BVarChar(c.Name)
        Next
    End Sub

    Public Sub Row(cols As List(Of ColInfo), values As Object())
        B(&HD1)
        For i As Integer = 0 To cols.Count - 1
            Value(cols(i), values(i))
        Next
    End Sub

    ' Writes one value (engine form) as the column's type.
    Public Sub Value(c As ColInfo, v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case Kind.Int
                If isNull Then B(0) : Return
                Dim n As Long = Values.ToLong(v)
                B(c.Size)
                For k As Integer = 0 To c.Size - 1
                    B(CInt((n >> (8 * k)) And &HFF))
                Next
            Case Kind.Bit
                If isNull Then B(0) : Return
                B(1) : B(If(Values.ToLong(v) <> 0, 1, 0))
            Case Kind.Float
                If isNull Then B(0) : Return
                Dim d As Double = Values.ToDouble(v)
                If c.Size = 4 Then
                    B(4) : Bytes(BitConverter.GetBytes(CSng(d)))
                Else
                    B(8) : Bytes(BitConverter.GetBytes(d))
                End If
            Case Kind.Dec
                If isNull Then B(0) : Return
                Dim m As Decimal = Math.Round(Values.ToDecimal(v), c.Scale, MidpointRounding.AwayFromZero)
                Dim scaled As Numerics.BigInteger = New Numerics.BigInteger(Math.Abs(m) * CDec(Math.Pow(10, c.Scale)))
                Dim raw As Byte() = scaled.ToByteArray()
                B(17) : B(If(m < 0, 0, 1))
                For k As Integer = 0 To 15
                    B(If(k < raw.Length, raw(k), 0))
                Next
            Case Kind.DateTime
                If isNull Then B(0) : Return
                Dim t As Date = Values.ToDate(v)
                Dim days As Integer = CInt((t.Date - New Date(1900, 1, 1)).TotalDays)
                Dim ticks As Long = CLng(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3))
                B(8) : U32(days) : U32(ticks)
            Case Kind.NVarChar
                If isNull Then
                    If c.IsMax Then U64(-1) Else U16(&HFFFF)
                    Return
                End If
                Plp(c.IsMax, Encoding.Unicode.GetBytes(Values.ToText(v)))
            Case Kind.VarBinary
                If isNull Then
                    If c.IsMax Then U64(-1) Else U16(&HFFFF)
                    Return
                End If
                Plp(c.IsMax, If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(Values.ToText(v))))
        End Select
    End Sub

    Private Sub Plp(isMax As Boolean, data As Byte())
        If Not isMax Then
            U16(data.Length) : Bytes(data)
            Return
        End If
        U64(data.Length)
        If data.Length > 0 Then U32(data.Length) : Bytes(data)
        U32(0)
    End Sub

    Public Sub Result(rs As ResultSet)
        ColMetadata(rs.Columns)
        For Each r As Object() In rs.Rows
            Row(rs.Columns, r)
        Next
    End Sub

    Public Sub ReturnStatus(n As Integer)
        B(&H79) : U32(n)
    End Sub

    Public Sub ReturnValue(p As RpcParam, v As Object)
        B(&HAC) : U16(p.Ordinal) : BVarChar(p.Name) : B(1) : U32(0) : U16(0)
        TypeInfo(p.Type)
        Value(p.Type, v)
    End Sub
End Class

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private stream As NetworkStream
    Private catalog As Catalog
    Private Shared nextSpid As Integer = 51
    Private ReadOnly spid As Integer

    Public Sub New(c As TcpClient)
        client = c
        spid = Threading.Interlocked.Increment(nextSpid)
    End Sub

    Public Sub Run()
        Try
            stream = client.GetStream()
            While True
                Dim type As Integer
                Dim msg As Byte() = ReadMessage(type)
                If msg Is Nothing Then Exit While
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(msg) Then Exit While
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    ' Messages are read and handled one at a time, so an attention only gets its
                    ' DONE after the earlier request has been answered in full; SQL Server can
                    ' stop a batch that is still running.
                    Case &H6
                        Dim r As New Reply
                        r.Done(&HFD, &H20, 0)
                        Send(r)
                    ' SQL Server answers a begin-transaction request with an ENVCHANGE that
                    ' carries a transaction descriptor, and it really begins, commits or rolls
                    ' back; here only a plain DONE comes back.
                    Case &HE   ' transaction manager request: accepted, nothing done
                        Dim r As New Reply
                        r.Done(&HFD, 0, 0)
                        Send(r)
                End Select
            End While
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            client.Close()
        End Try
    End Sub

    Private Function ReadExact(buf As Byte(), offset As Integer, count As Integer) As Boolean
        While count > 0
            Dim n As Integer = stream.Read(buf, offset, count)
            If n <= 0 Then Return False
            offset += n : count -= n
        End While
        Return True
    End Function

    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim all As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExact(header, 0, 8) Then Return Nothing
            type = header(0)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            If length > 8 AndAlso Not ReadExact(body, 0, length - 8) Then Return Nothing
            all.Write(body, 0, length - 8)
            ' Only the end-of-message bit of the status byte is looked at; SQL Server also resets
            ' session state when the reset-connection bit is set, which pooled SqlClient
            ' connections use, but that bit is ignored here.
            If (header(1) And 1) = 1 Then Exit Do
        Loop
        Return all.ToArray()
    End Function

    Private Sub Send(r As Reply)
        Dim data As Byte() = r.Buf.ToArray()
        ' Replies are always cut into 4096-byte packets, and no packet-size ENVCHANGE is ever
        ' sent; SQL Server uses the packet size negotiated at login.
        Const size As Integer = 4096
        Dim pos As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim n As Integer = Math.Min(size - 8, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            packet(4) = CByte(spid >> 8) : packet(5) = CByte(spid And &HFF)
            packet(6) = CByte(packetId And &HFF) : packet(7) = 0
            Array.Copy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n : packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        Dim data As Byte() = {15, 0, 7, &HD0, 0, 0, 2, 0, 0}
        Dim r As New Reply
        Dim off As Integer = 5 * 5 + 1
        Dim opts As Integer()() = {New Integer() {0, 6}, New Integer() {1, 1}, New Integer() {2, 1}, New Integer() {3, 0}, New Integer() {4, 1}}
        Dim at As Integer = off
        For Each o As Integer() In opts
            r.B(o(0)) : r.B(at >> 8) : r.B(at And &HFF) : r.B(o(1) >> 8) : r.B(o(1) And &HFF)
            at += o(1)
        Next
        r.B(&HFF)
        r.Bytes(data)
        Send(r)
    End Sub

    Private Shared Function U16At(b As Byte(), p As Integer) As Integer
        Return b(p) Or (CInt(b(p + 1)) << 8)
    End Function

    Private Shared Function LoginString(b As Byte(), at As Integer) As String
        Dim offset As Integer = U16At(b, at)
        Dim count As Integer = U16At(b, at + 2)
        If count = 0 Then Return ""
        Return Encoding.Unicode.GetString(b, offset, count * 2)
    End Function

    Private Function Login(b As Byte()) As Boolean
        Dim user As String = LoginString(b, 40)
        Dim pwOffset As Integer = U16At(b, 44)
        Dim pwCount As Integer = U16At(b, 46)
        Dim pw(pwCount * 2 - 1) As Byte
        For k As Integer = 0 To pwCount * 2 - 1
            Dim x As Integer = b(pwOffset + k) Xor &HA5
            pw(k) = CByte(((x And &HF) << 4) Or (x >> 4))
        Next
        Dim password As String = Encoding.Unicode.GetString(pw)
        Dim database As String = LoginString(b, 68)
        Dim r As New Reply
        ' Only a single configured user and password are accepted, with the user name compared
        ' ignoring case and the password compared exactly; integrated logins, whose user field is
        ' empty, always fail here, unlike on SQL Server.
        If Not user.Equals(Program.LoginUser, StringComparison.OrdinalIgnoreCase) OrElse password <> Program.LoginPassword Then
            r.ErrorToken(New TSqlError(18456, "Login failed for user '" & user & "'.", 14, 1))
            r.Done(&HFD, 2, 0)
            Send(r)
            Return False
        End If
        ' With no database given, the first configured catalog is opened instead of the login's
        ' default database, as SQL Server would use.
        If database = "" Then database = Program.Catalogs(0)
        catalog = Engine.FindCatalog(database)
        If catalog Is Nothing Then
            r.ErrorToken(New TSqlError(4060, "Cannot open database """ & database & """ requested by the login. The login failed.", 11, 1))
            r.ErrorToken(New TSqlError(18456, "Login failed for user '" & user & "'.", 14, 1))
            r.Done(&HFD, 2, 0)
            Send(r)
            Return False
        End If
        r.EnvChange(1, catalog.Name, "master")
        r.EnvChangeCollation()
        r.EnvChange(2, "us_english", "")
        r.LoginAck()
        r.Done(&HFD, 0, 0)
        Send(r)
        Return True
    End Function

    Private Shared Function SkipHeaders(b As Byte()) As Integer
        If b.Length < 4 Then Return 0
        Dim total As Integer = CInt(BitConverter.ToUInt32(b, 0))
        If total >= 4 AndAlso total <= b.Length Then Return total
        Return 0
    End Function

    Private Sub Batch(b As Byte())
        Dim start As Integer = SkipHeaders(b)
        Dim sql As String = Encoding.Unicode.GetString(b, start, b.Length - start)
        Dim r As New Reply
        Try
            catalog.RunBatch(sql, r)
            r.Done(&HFD, 0, 0)
        Catch e As TSqlError
            r.ErrorToken(e)
            r.Done(&HFD, 2, 0)
        Catch e As Exception
            Console.Error.WriteLine(e.ToString())
            r.ErrorToken(New TSqlError(50000, e.Message))
            r.Done(&HFD, 2, 0)
        End Try
        Send(r)
    End Sub

    Private Sub Rpc(b As Byte())
        Dim rd As New WireReader(b, SkipHeaders(b))
        Dim r As New Reply With {.InProc = True}
        While rd.Pos < b.Length
            Dim nameLen As Integer = rd.U16()
            Dim procName As String
            If nameLen = &HFFFF Then
                Dim id As Integer = rd.U16()
                ' Procedure ids other than 10 are not mapped to the system procedures SQL Server
                ' knows; they just become a made-up "sp_" name that the catalog must recognise.
                procName = If(id = 10, "sp_executesql", "sp_" & id)
            Else
                procName = rd.Unicode(nameLen)
            End If
            rd.U16()  ' option flags
            Dim ps As New List(Of RpcParam)
            While rd.Pos < b.Length AndAlso b(rd.Pos) <> &H80 AndAlso b(rd.Pos) <> &HFF
                Dim p As New RpcParam With {.Ordinal = ps.Count}
                p.Name = rd.Unicode(rd.U8())
                Dim status As Integer = rd.U8()
                p.IsOutput = (status And 1) <> 0
                p.IsDefault = (status And 2) <> 0
                Dim t As WireType = rd.TypeInfo()
                p.Type = t.Col
                p.Value = rd.Value(t)
                ps.Add(p)
            End While
            Try
                Dim outputs As Dictionary(Of String, Object) = Nothing
                Dim status As Integer = catalog.RunRpc(procName, ps, r, outputs)
                r.ReturnStatus(status)
                For Each p As RpcParam In ps
                    If p.IsOutput Then
                        Dim v As Object = DBNull.Value
                        If outputs IsNot Nothing AndAlso outputs.ContainsKey(p.Name.ToLowerInvariant()) Then v = outputs(p.Name.ToLowerInvariant())
                        r.ReturnValue(p, Values.ConvertTo(v, p.Type))
                    End If
                Next
                r.Done(&HFE, 0, 0)
            Catch e As TSqlError
                If e.Proc = "" AndAlso procName <> "sp_executesql" Then e.Proc = procName
                r.ErrorToken(e)
                r.Done(&HFE, 2, 0)
            Catch e As Exception
                Console.Error.WriteLine(e.ToString())
                r.ErrorToken(New TSqlError(50000, e.Message))
                r.Done(&HFE, 2, 0)
            End Try
            If rd.Pos < b.Length Then rd.U8()
        End While
        Send(r)
    End Sub
End Class

Public Class WireType
    Public Code As Integer
    Public Len As Integer
    Public Col As New ColInfo
    Public Plp As Boolean
End Class

' Reads what an RPC request carries: names, TYPE_INFO and values.
Public Class WireReader
    Private ReadOnly b As Byte()
    Public Pos As Integer
    Public Sub New(bytes As Byte(), start As Integer)
        b = bytes : Pos = start
    End Sub
    Public Function U8() As Integer
        Pos += 1 : Return b(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return b(Pos - 2) Or (CInt(b(Pos - 1)) << 8)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(b, Pos - 4)
    End Function
    Public Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function Unicode(chars As Integer) As String
        Dim s As String = Encoding.Unicode.GetString(b, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    Public Function TypeInfo() As WireType
        Dim t As New WireType
        t.Code = U8()
        Dim c As ColInfo = t.Col
        Select Case t.Code
            Case &H30 : c.Kind = Kind.Int : c.Size = 1 : t.Len = 1
            Case &H34 : c.Kind = Kind.Int : c.Size = 2 : t.Len = 2
            Case &H38 : c.Kind = Kind.Int : c.Size = 4 : t.Len = 4
            Case &H7F : c.Kind = Kind.Int : c.Size = 8 : t.Len = 8
            Case &H32 : c.Kind = Kind.Bit : t.Len = 1
            Case &H3B : c.Kind = Kind.Float : c.Size = 4 : t.Len = 4
            Case &H3E : c.Kind = Kind.Float : c.Size = 8 : t.Len = 8
            Case &H3C : c.Kind = Kind.Dec : c.Precision = 19 : c.Scale = 4 : t.Len = 8
            Case &H7A : c.Kind = Kind.Dec : c.Precision = 10 : c.Scale = 4 : t.Len = 4
            Case &H3D : c.Kind = Kind.DateTime : t.Len = 8
            Case &H3A : c.Kind = Kind.DateTime : t.Len = 4
            Case &H1F : c.Kind = Kind.NVarChar : t.Len = 0
            Case &H26 : c.Kind = Kind.Int : c.Size = U8() : t.Len = -1
            Case &H68 : c.Kind = Kind.Bit : U8() : t.Len = -1
            Case &H6D : c.Kind = Kind.Float : c.Size = U8() : t.Len = -1
            Case &H6E : c.Kind = Kind.Dec : c.Precision = 19 : c.Scale = 4 : U8() : t.Len = -1
            Case &H6A, &H6C : c.Kind = Kind.Dec : U8() : c.Precision = U8() : c.Scale = U8() : t.Len = -1
            Case &H6F : c.Kind = Kind.DateTime : U8() : t.Len = -1
            Case &H24 : c.Kind = Kind.NVarChar : U8() : t.Len = -1
            Case &H28 : c.Kind = Kind.DateTime : t.Len = -1
            Case &H29, &H2A, &H2B : c.Kind = Kind.DateTime : c.Scale = U8() : t.Len = -1
            Case &HA7, &HAF, &HE7, &HEF
                c.Kind = Kind.NVarChar
                Dim m As Integer = U16()
                t.Plp = (m = &HFFFF) : c.IsMax = t.Plp
                Take(5)
                t.Len = -2
            Case &HA5, &HAD
                c.Kind = Kind.VarBinary
                Dim m As Integer = U16()
                t.Plp = (m = &HFFFF) : c.IsMax = t.Plp
                t.Len = -2
            Case &H22, &H23, &H63
                c.Kind = If(t.Code = &H22, Kind.VarBinary, Kind.NVarChar)
                c.IsMax = True
                I32()
                If t.Code <> &H22 Then Take(5)
                t.Len = -4
            Case Else
                Throw New TSqlError(8016, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Type " & t.Code & " is not supported.")
        End Select
        Return t
    End Function

    ' The value in engine form.
    Public Function Value(t As WireType) As Object
        Dim data As Byte()
        If t.Len >= 0 Then
            If t.Code = &H1F Then Return DBNull.Value
            data = Take(t.Len)
        ElseIf t.Len = -1 Then
            Dim n As Integer = U8()
            If n = 0 Then Return DBNull.Value
            data = Take(n)
        ElseIf t.Len = -4 Then
            Dim n As Integer = I32()
            If n = -1 Then Return DBNull.Value
            data = Take(n)
        ElseIf t.Plp Then
            Dim total As Long = BitConverter.ToInt64(b, Pos) : Pos += 8
            If total = -1 Then Return DBNull.Value
            Dim ms As New MemoryStream
            Do
                Dim n As Integer = I32()
                If n = 0 Then Exit Do
                ms.Write(Take(n), 0, n)
            Loop
            data = ms.ToArray()
        Else
            Dim n As Integer = U16()
            If n = &HFFFF Then Return DBNull.Value
            data = Take(n)
        End If
        Return Decode(t, data)
    End Function

    Private Shared Function Decode(t As WireType, d As Byte()) As Object
        Select Case t.Col.Kind
            Case Kind.Int, Kind.Bit
                Dim n As Long = 0
                For k As Integer = d.Length - 1 To 0 Step -1
                    n = (n << 8) Or d(k)
                Next
                If d.Length < 8 AndAlso t.Col.Kind = Kind.Int AndAlso d.Length > 1 AndAlso (d(d.Length - 1) And &H80) <> 0 Then n -= (1L << (8 * d.Length))
                Return n
            Case Kind.Float
                If d.Length = 4 Then Return CDbl(BitConverter.ToSingle(d, 0))
                Return BitConverter.ToDouble(d, 0)
            Case Kind.Dec
                If t.Code = &H3C OrElse t.Code = &H6E OrElse t.Code = &H7A Then
                    Dim m As Long
                    If d.Length = 4 Then
                        m = BitConverter.ToInt32(d, 0)
                    Else
                        m = (CLng(BitConverter.ToInt32(d, 0)) << 32) Or BitConverter.ToUInt32(d, 4)
                    End If
                    Return CDbl(m / 10000D)
                End If
                Dim mag(d.Length - 1) As Byte
                Array.Copy(d, 1, mag, 0, d.Length - 1)
                Dim big As New Numerics.BigInteger(mag)
                Dim v As Double = CDbl(big) / Math.Pow(10, t.Col.Scale)
                Return If(d(0) = 0, -v, v)
            Case Kind.DateTime
                Dim dt As Date
                Select Case t.Code
                    Case &H3A
                        dt = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2))
                    Case &H28
                        dt = New Date(1, 1, 1).AddDays(d(0) Or (CInt(d(1)) << 8) Or (CInt(d(2)) << 16))
                    Case &H29, &H2A, &H2B
                        Dim tl As Integer = If(t.Col.Scale <= 2, 3, If(t.Col.Scale <= 4, 4, 5))
                        Dim units As Long = 0
                        For k As Integer = tl - 1 To 0 Step -1
                            units = (units << 8) Or d(k)
                        Next
                        Dim time As TimeSpan = TimeSpan.FromTicks(CLng(units * Math.Pow(10, 7 - t.Col.Scale)))
                        If t.Code = &H29 Then
                            dt = New Date(1900, 1, 1).Add(time)
                        Else
                            dt = New Date(1, 1, 1).AddDays(d(tl) Or (CInt(d(tl + 1)) << 8) Or (CInt(d(tl + 2)) << 16)).Add(time)
                        End If
                    Case Else
                        Dim days As Integer = BitConverter.ToInt32(d, 0)
                        Dim ticks As UInteger = BitConverter.ToUInt32(d, 4)
                        dt = New Date(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3))
                End Select
                Return Values.DateText(dt)
            Case Kind.NVarChar
                If t.Code = &H24 Then Return New Guid(d).ToString().ToUpperInvariant()
                If t.Code = &HA7 OrElse t.Code = &HAF OrElse t.Code = &H23 Then Return Encoding.Latin1.GetString(d)
                Return Encoding.Unicode.GetString(d)
            Case Else
                Return d
        End Select
    End Function
End Class
