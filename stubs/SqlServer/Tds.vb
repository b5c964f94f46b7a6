' Stand-in for Microsoft SQL Server: the TDS 7.4 conversation of one client connection
' (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql, attention, transaction manager requests), as
' System.Data.SqlClient speaks it.
Public Class TdsSession
    Private ReadOnly net As Stream
    Private packetSize As Integer = 4096
    Private engine As Engine
    Private userName As String = ""

    Public Sub New(s As Stream)
        net = s
    End Sub

    Public Sub Run()
        Do
            Dim type As Byte
            Dim msg = ReadMessage(type)
            If msg Is Nothing Then Return
            Select Case type
                Case &H12 : SendPrelogin()
                Case &H10 : If Not Login(msg) Then Return
                Case &H11 ' SSPI continuation: the token is accepted as handed
                Case &H1 : RunBatch(msg)
                Case &H3 : RunRpc(msg)
                Case &H6 : Send(Function(w) WriteDone(w, &HFD, &H20, 0, 0))
                Case &HE : RunTransaction(msg)
            End Select
        Loop
    End Sub

    ' ---------- packets ----------
    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = net.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream()
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (h(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub WriteMessage(type As Byte, data As Byte())
        Dim max = packetSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = type
            p(1) = If(last, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5 of each header, the session id, stay 0 here, whereas SQL Server puts
            ' the connection's SPID there.
            p(6) = id
            Array.Copy(data, pos, p, 8, n)
            net.Write(p, 0, p.Length)
            pos += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
        net.Flush()
    End Sub

    Private Sub Send(body As Action(Of BinaryWriter))
        Dim ms As New MemoryStream()
        Dim w As New BinaryWriter(ms, Encoding.Unicode)
        body(w)
        w.Flush()
        WriteMessage(4, ms.ToArray())
    End Sub

    ' ---------- PRELOGIN ----------
    Private Sub SendPrelogin()
        ' VERSION, ENCRYPTION (2 = not supported, so no TLS), INSTOPT (0 = instance matches), MARS off.
        Dim opts() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens() As Byte = {0, 1, 2, 4}
        Dim ms As New MemoryStream()
        Dim off = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            ms.WriteByte(tokens(i))
            ms.WriteByte(CByte(off >> 8)) : ms.WriteByte(CByte(off And &HFF))
            ms.WriteByte(0) : ms.WriteByte(CByte(opts(i).Length))
            off += opts(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each o In opts
            ms.Write(o, 0, o.Length)
        Next
        WriteMessage(4, ms.ToArray())
    End Sub

    ' ---------- LOGIN7 ----------
    Private Shared Function LoginString(m As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(m, at)
        Dim cch = BitConverter.ToUInt16(m, at + 2)
        If cch = 0 Then Return ""
        Return Encoding.Unicode.GetString(m, off, cch * 2)
    End Function

    Private Function Login(m As Byte()) As Boolean
        Dim requested = BitConverter.ToInt32(m, 8)
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        Dim integrated = (m(25) And &H80) <> 0
        Dim database = LoginString(m, 68)
        If integrated Then
            ' The SSPI (SPNEGO/Kerberos) token is accepted as handed; the sign-in itself is the KDC's work.
            userName = Environment.UserName
        Else
            userName = LoginString(m, 40)
            Dim off = BitConverter.ToUInt16(m, 44)
            Dim cch = BitConverter.ToUInt16(m, 46)
            Dim pw(cch * 2 - 1) As Byte
            For i = 0 To pw.Length - 1
                Dim b = m(off + i) Xor &HA5
                pw(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
            Next
            Dim password = Encoding.Unicode.GetString(pw)
            Dim known As String = Nothing
            If Not Logins.TryGetValue(userName, known) OrElse known <> password Then
                SendLoginFailure(Nothing)
                Return False
            End If
        End If
        ' With no database named in LOGIN7 this stub falls back to master, while SQL Server uses
        ' the login's default database.
        If database = "" Then database = "master"
        engine = New Engine()
        Try
            engine.Use(database)
        Catch ex As SqlError
            SendLoginFailure(database)
            Return False
        End Try
        Send(Sub(w)
                 WriteEnvChange(w, 1, engine.Database, "master")
                 WriteMessageToken(w, &HAB, 5701, 0, 2, "Changed database context to '" & engine.Database & "'.")
                 WriteEnvChange(w, 2, "us_english", "")
                 ' SQL collation: Latin1_General_CI_AS with code page 1252.
                 w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5))
                 w.Write(Collation) : w.Write(CByte(0))
                 Dim prog = "Microsoft SQL Server"
                 w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
                 w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
                 WriteBVarchar(w, prog) : w.Write(New Byte() {15, 0, 7, &HD0})
                 WriteEnvChange(w, 4, packetSize.ToString(), "4096")
                 WriteDone(w, &HFD, 0, 0, 0)
             End Sub)
        Return True
    End Function

    Private Sub SendLoginFailure(database As String)
        Send(Sub(w)
                 If database IsNot Nothing Then
                     WriteMessageToken(w, &HAA, 4060, 11, 1, "Cannot open database """ & database & """ requested by the login. The login failed.")
                 End If
                 WriteMessageToken(w, &HAA, 18456, 14, 1, "Login failed for user '" & userName & "'.")
                 WriteDone(w, &HFD, 2, 0, 0)
             End Sub)
    End Sub

    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    ' ---------- requests ----------
    Private Shared Function SkipHeaders(m As Byte()) As Integer
        If m.Length >= 4 Then
            Dim total = BitConverter.ToInt32(m, 0)
            If total >= 4 AndAlso total <= m.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub RunBatch(m As Byte())
        Dim start = SkipHeaders(m)
        Dim sql = Encoding.Unicode.GetString(m, start, m.Length - start)
        Execute(sql, New Dictionary(Of String, SqlParam)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    Private Sub RunRpc(m As Byte())
        Dim r As New TdsReader(m, SkipHeaders(m))
        Dim nameLen = r.U16()
        Dim procId = 0
        Dim procName = ""
        If nameLen = &HFFFF Then procId = r.U16() Else procName = r.Chars(nameLen)
        r.U16() ' option flags
        Dim values As New List(Of SqlParam)
        While r.Pos < m.Length
            values.Add(r.Param())
        End While
        ' Only sp_executesql, called by name or as procedure id 10, is run. Any other procedure,
        ' including stored procedures called by name and the other special ids such as sp_prepare,
        ' gets error 2812 here, where SQL Server would run it.
        If procId <> 10 AndAlso Not procName.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Send(Sub(w)
                     WriteMessageToken(w, &HAA, 2812, 16, 62, "Could not find stored procedure '" & procName & "'.")
                     WriteDone(w, &HFE, 2, 0, 0)
                 End Sub)
            Return
        End If
        Dim params As New Dictionary(Of String, SqlParam)(StringComparer.OrdinalIgnoreCase)
        For i = 2 To values.Count - 1
            params(values(i).Name) = values(i)
        Next
        Dim declared = If(values.Count > 1, CStr(values(1).Value), "")
        Dim missing = Engine.MissingParameter(declared, params)
        If missing IsNot Nothing Then
            Send(Sub(w)
                     WriteMessageToken(w, &HAA, 8178, 16, 1, "The parameterized query '(" & declared & ")" & CStr(values(0).Value) & "' expects the parameter '" & missing & "', which was not supplied.")
                     WriteDone(w, &HFE, 2, 0, 0)
                 End Sub)
            Return
        End If
        Execute(CStr(values(0).Value), params, True)
    End Sub

    Private Sub Execute(sql As String, params As Dictionary(Of String, SqlParam), rpc As Boolean)
        Dim results As New List(Of SqlResult)
        Dim failure As SqlError = Nothing
        Dim dbBefore = engine.Database
        Try
            engine.Execute(sql, params, results)
        Catch ex As SqlError
            failure = ex
        Catch ex As Exception
            failure = New SqlError(50000, 16, ex.Message)
            Console.Error.WriteLine("batch failed: " & ex.ToString())
        End Try
        Dim doneInner As Byte = If(rpc, CByte(&HFF), CByte(&HFD))
        Send(Sub(w)
                 If engine.Database <> dbBefore Then WriteEnvChange(w, 1, engine.Database, dbBefore)
                 For Each res In results
                     If res.Columns IsNot Nothing Then
                         WriteColumns(w, res.Columns)
                         For Each row In res.Rows
                             WriteRow(w, res.Columns, row)
                         Next
                         WriteDone(w, doneInner, &H11, &HC1, res.Rows.Count)
                     ElseIf res.Count >= 0 Then
                         WriteDone(w, doneInner, &H11, &HC3, res.Count)
                     End If
                 Next
                 If failure IsNot Nothing Then
                     WriteMessageToken(w, &HAA, failure.Number, failure.Severity, failure.State, failure.Message)
                 End If
                 Dim status As UShort = If(failure IsNot Nothing, CUShort(2), CUShort(0))
                 If rpc Then
                     w.Write(CByte(&H79)) : w.Write(If(failure IsNot Nothing, 1, 0))
                     WriteDone(w, &HFE, status, &HE0, 0)
                 Else
                     WriteDone(w, &HFD, status, 0, 0)
                 End If
             End Sub)
    End Sub

    ' ---------- transactions ----------
    ' A transaction manager request (SqlConnection.BeginTransaction, SqlTransaction.Commit and
    ' Rollback): begin (5), commit (7) or rollback (8) runs as the same on the session's SQLite
    ' connection and is told back as ENVCHANGE 8, 9 or 10 with the transaction's descriptor.
    Private Sub RunTransaction(m As Byte())
        Dim r As New TdsReader(m, SkipHeaders(m))
        Dim request = r.U16()
        ' Only begin, commit and rollback are acted on. A savepoint name that a rollback carries
        ' is never read, and request 9 (save transaction) gets a successful DONE with no savepoint
        ' set, unlike SQL Server.
        Dim verb = If(request = 5, "BEGIN", If(request = 7, "COMMIT", If(request = 8, "ROLLBACK", "")))
        Dim failure As SqlError = Nothing
        Try
            If verb <> "" Then engine.Transaction(verb)
        Catch ex As SqlError
            failure = ex
        Catch ex As Exception
            failure = New SqlError(50000, 16, ex.Message)
        End Try
        Send(Sub(w)
                 If verb <> "" AndAlso failure Is Nothing Then
                     ' The transaction descriptor is always the fixed value 1 in this stub,
                     ' whereas SQL Server hands out a distinct descriptor for each transaction.
                     w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(If(request = 5, 8, If(request = 7, 9, 10))))
                     If request = 5 Then w.Write(CByte(8)) : w.Write(1L)
                     w.Write(CByte(0))
                     If request <> 5 Then w.Write(CByte(8)) : w.Write(1L)
                 End If
                 If failure IsNot Nothing Then WriteMessageToken(w, &HAA, failure.Number, failure.Severity, failure.State, failure.Message)
                 WriteDone(w, &HFD, If(failure IsNot Nothing, CUShort(2), CUShort(0)), 0, 0)
             End Sub)
    End Sub

    ' ---------- tokens ----------
    Private Shared Sub WriteBVarchar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, nv As String, ov As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (nv.Length + ov.Length)))
        w.Write(type) : WriteBVarchar(w, nv) : WriteBVarchar(w, ov)
    End Sub

    Private Shared Function WriteDone(w As BinaryWriter, token As Byte, status As UShort, curCmd As UShort, count As Long) As Object
        w.Write(token) : w.Write(status) : w.Write(curCmd) : w.Write(count)
        Return Nothing
    End Function

    Private Shared Sub WriteMessageToken(w As BinaryWriter, token As Byte, number As Integer, severity As Byte, state As Byte, text As String)
        Dim server = "SQLEXPRESS"
        w.Write(token)
        ' The server name is fixed to SQLEXPRESS and the line number to 1, with an empty procedure
        ' name, where SQL Server reports its own server name and the procedure and line that
        ' failed.
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number) : w.Write(state) : w.Write(severity)
        w.Write(CUShort(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarchar(w, server) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    Private Shared Sub WriteColumns(w As BinaryWriter, cols As List(Of ColumnInfo))
        w.Write(CByte(&H81)) : w.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column is marked nullable and updatable whatever its definition, unlike SQL
            ' Server, which reports each column's real nullability.
            w.Write(0) : w.Write(CUShort(&H9)) ' user type; flags: nullable, updatable
            Select Case c.Kind
                Case "nvarchar"
                    w.Write(CByte(&HE7))
                    w.Write(If(c.Length < 0 OrElse c.Length > 4000, CUShort(&HFFFF), CUShort(c.Length * 2)))
                    w.Write(Collation)
                Case "varbinary"
                    w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
                Case "bit" : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case "tinyint" : w.Write(CByte(&H26)) : w.Write(CByte(1))
                Case "smallint" : w.Write(CByte(&H26)) : w.Write(CByte(2))
                Case "int" : w.Write(CByte(&H26)) : w.Write(CByte(4))
                Case "bigint" : w.Write(CByte(&H26)) : w.Write(CByte(8))
                Case "float" : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                Case "decimal"
                    w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(c.Precision)) : w.Write(CByte(c.Scale))
                Case "smalldatetime" : w.Write(CByte(&H6F)) : w.Write(CByte(4))
                Case "datetime" : w.Write(CByte(&H6F)) : w.Write(CByte(8))
            End Select
            WriteBVarchar(w, c.Name)
        Next
    End Sub

    Private Shared Sub WriteRow(w As BinaryWriter, cols As List(Of ColumnInfo), row As Object())
        w.Write(CByte(&HD1))
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Dim v = row(i)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case c.Kind
                Case "nvarchar", "varbinary"
                    Dim plp = c.Kind = "varbinary" OrElse c.Length < 0 OrElse c.Length > 4000
                    If isNull Then
                        If plp Then w.Write(ULong.MaxValue) Else w.Write(UShort.MaxValue)
                    Else
                        Dim b = If(c.Kind = "varbinary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                        If plp Then
                            w.Write(CULng(b.Length))
                            If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                            w.Write(0)
                        Else
                            w.Write(CUShort(b.Length)) : w.Write(b)
                        End If
                    End If
                Case Else
                    If isNull Then w.Write(CByte(0)) : Continue For
                    Select Case c.Kind
                        Case "bit" : w.Write(CByte(1)) : w.Write(If(CBool(v), CByte(1), CByte(0)))
                        Case "tinyint" : w.Write(CByte(1)) : w.Write(CByte(v))
                        Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(v))
                        Case "int" : w.Write(CByte(4)) : w.Write(CInt(v))
                        Case "bigint" : w.Write(CByte(8)) : w.Write(CLng(v))
                        Case "float" : w.Write(CByte(8)) : w.Write(CDbl(v))
                        Case "decimal"
                            Dim d = Math.Round(CDec(v), c.Scale, MidpointRounding.AwayFromZero)
                            Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))
                            Dim bits = Decimal.GetBits(scaled)
                            w.Write(CByte(17)) : w.Write(If(d < 0, CByte(0), CByte(1)))
                            w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                        Case "smalldatetime"
                            Dim t = CDate(v)
                            w.Write(CByte(4))
                            ' Seconds are dropped rather than rounded, so 10:29:45 goes out as
                            ' 10:29, while SQL Server's smalldatetime rounds to the nearest minute
                            ' (10:30).
                            w.Write(CUShort((t.Date - New Date(1900, 1, 1)).TotalDays))
                            w.Write(CUShort(t.Hour * 60 + t.Minute))
                        Case "datetime"
                            Dim t = CDate(v)
                            w.Write(CByte(8))
                            w.Write(CInt((t.Date - New Date(1900, 1, 1)).TotalDays))
                            w.Write(CInt(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3)))
                    End Select
            End Select
        Next
    End Sub
End Class

' Reads the parameters of an RPC request.
Public Class TdsReader
    Private ReadOnly m As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), start As Integer)
        m = data : Pos = start
    End Sub

    Public Function Byte1() As Byte
        Pos += 1 : Return m(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(m, Pos - 2)
    End Function
    Public Function Int4() As Integer
        Pos += 4 : Return BitConverter.ToInt32(m, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(m, Pos, b, 0, n) : Pos += n
        Return b
    End Function
    Public Function Chars(n As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(m, Pos) : Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = Int4()
            If n = 0 Then Exit Do
            ms.Write(m, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Public Function Param() As SqlParam
        Dim p As New SqlParam()
        p.Name = Chars(Byte1())
        Byte1() ' status flags
        Dim type = Byte1()
        Select Case type
            Case &HE7, &HA7, &HEF, &HAF ' nvarchar, varchar, nchar, char
                Dim max = U16()
                Bytes(5)
                Dim unicode = type = &HE7 OrElse type = &HEF
                p.Type = If(unicode, "nvarchar", "varchar")
                Dim raw As Byte()
                If max = &HFFFF Then
                    raw = Plp()
                Else
                    Dim n = U16()
                    raw = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                ' char and varchar values are always decoded as code page 1252, whatever collation
                ' the client sent in the five skipped bytes, whereas SQL Server uses that
                ' collation's code page.
                If raw IsNot Nothing Then p.Value = If(unicode, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(1252).GetString(raw))
            Case &HA5, &HAD ' varbinary, binary
                Dim max = U16()
                p.Type = "varbinary"
                If max = &HFFFF Then
                    p.Value = Plp()
                Else
                    Dim n = U16()
                    If n <> &HFFFF Then p.Value = Bytes(n)
                End If
            Case &H22, &H23, &H63 ' image, text, ntext
                Int4()
                If type <> &H22 Then Bytes(5)
                Dim n = Int4()
                p.Type = If(type = &H22, "varbinary", "nvarchar")
                If n >= 0 Then
                    Dim raw = Bytes(n)
                    p.Value = If(type = &H22, CObj(raw), If(type = &H63, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(1252).GetString(raw)))
                End If
            Case &H26, &H68, &H6D, &H6F ' intN, bitN, floatN, datetimeN
                Byte1()
                Dim n = Byte1()
                If n > 0 Then
                    Dim b = Bytes(n)
                    Select Case type
                        Case &H26
                            p.Type = {"", "tinyint", "smallint", "", "int", "", "", "", "bigint"}(n)
                            p.Value = If(n = 1, CLng(b(0)), If(n = 2, CLng(BitConverter.ToInt16(b, 0)), If(n = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                        Case &H68 : p.Type = "bit" : p.Value = CLng(b(0))
                        Case &H6D : p.Type = "float" : p.Value = If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                        Case &H6F
                            If n = 4 Then
                                p.Type = "smalldatetime"
                                p.Value = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                            Else
                                p.Type = "datetime"
                                p.Value = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToInt32(b, 4) / 0.3))
                            End If
                    End Select
                Else
                    p.Type = If(type = &H68, "bit", If(type = &H6D, "float", If(type = &H6F, "datetime", "int")))
                End If
            Case &H6A, &H6C ' decimal, numeric
                Byte1()
                Dim prec = Byte1()
                Dim scale = Byte1()
                p.Type = "decimal"
                p.Scale = scale
                Dim n = Byte1()
                If n > 0 Then
                    Dim sign = Byte1()
                    Dim mag = Bytes(n - 1)
                    Dim ints(3) As Integer
                    For i = 0 To Math.Min(11, mag.Length - 1)
                        ints(i \ 4) = ints(i \ 4) Or (CInt(mag(i)) << (8 * (i Mod 4)))
                    Next
                    p.Value = New Decimal(ints(0), ints(1), ints(2), sign = 0, CByte(scale))
                End If
            Case Else
                ' Parameter types not handled above, such as uniqueidentifier, money, date or
                ' datetime2, are rejected with error 8016 here, though SQL Server accepts them as
                ' RPC parameters.
                Throw New SqlError(8016, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter 1 (""" & p.Name & """): Data type 0x" & type.ToString("X2") & " is unknown.")
        End Select
        Return p
    End Function
End Class

Public Class SqlParam
    Public Name As String
    Public Type As String
    Public Scale As Integer
    Public Value As Object
End Class

Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Severity As Byte
    Public State As Byte = 1

    Public Sub New(number As Integer, severity As Byte, message As String)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class
