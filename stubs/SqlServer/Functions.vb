' Stand-in for Microsoft SQL Server: its value rules registered into SQLite (case-insensitive
' collation and LIKE, conversion to a declared type, CONVERT, COL_LENGTH, OBJECT_ID), the typing
' of result values, and SQL Server's error numbers and wording for what SQLite reports.
Imports System.Text.RegularExpressions

Public Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private Function Fail(number As Integer, message As String) As SqlError
        Return New SqlError(number, 16, message)
    End Function

    Private Function SourceType(v As Object) As String
        If TypeOf v Is Long OrElse TypeOf v Is Integer Then Return "int"
        If TypeOf v Is Double Then Return "float"
        If TypeOf v Is Byte() Then Return "varbinary"
        Return "nvarchar"
    End Function

    Public Function ParseDate(s As String, style As Integer) As Date?
        s = s.Trim()
        Dim formats As String()
        If style = 103 Then
            formats = {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy HH:mm", "dd/MM/yyyy HH:mm:ss.fff"}
        Else
            formats = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "MM/dd/yyyy", "M/d/yyyy", "MM/dd/yyyy HH:mm:ss", "M/d/yyyy H:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFFzzz"}
        End If
        Dim d As Date
        If Date.TryParseExact(s, formats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Return Nothing
    End Function

    ' Converts a stored or computed value to a declared T-SQL type, as SQL Server does on write.
    ' Dates become 'yyyy-MM-dd HH:mm:ss[.fff]' text, decimals a rounded double, bit 0/1, image bytes.
    Public Function ToDeclared(v As Object, decl As String, column As String, Optional style As Integer = 0) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim c = ColumnInfo.FromDecl(column, decl)
        If c Is Nothing Then Return v
        Dim s = If(TypeOf v Is Byte(), Nothing, Convert.ToString(v, Inv))
        Dim typeName = decl.ToLowerInvariant()
        Select Case c.Kind
            Case "nvarchar"
                ' Bytes become text through code page 1252, one character per byte. SQL Server
                ' reads varbinary converted to nvarchar as UTF-16, two bytes per character.
                If TypeOf v Is Byte() Then s = Encoding.GetEncoding(1252).GetString(CType(v, Byte()))
                ' Floats print with up to 17 decimal places. SQL Server's default float-to-string
                ' conversion keeps only six significant digits and may switch to exponent form, so
                ' 1234567.0 gives '1.23457e+006' there.
                If TypeOf v Is Double Then s = CDbl(v).ToString("0.#################", Inv)
                If c.Length > 0 AndAlso s.Length > c.Length AndAlso column <> "" Then Throw Fail(8152, "String or binary data would be truncated.")
                If c.Length > 0 AndAlso s.Length > c.Length Then s = s.Substring(0, c.Length)
                Return s
            Case "bit"
                If TypeOf v Is Long OrElse TypeOf v Is Double Then Return If(CDbl(v) <> 0, 1L, 0L)
                Dim t = s.Trim()
                If t.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                If t.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse t = "" Then Return 0L
                Dim dv As Double
                If Double.TryParse(t, NumberStyles.Float, Inv, dv) Then Return If(dv <> 0, 1L, 0L)
                Throw Fail(245, "Conversion failed when converting the " & SourceType(v) & " value '" & s & "' to data type bit.")
            Case "tinyint", "smallint", "int", "bigint"
                Dim n As Long
                If TypeOf v Is Long Then
                    n = CLng(v)
                ElseIf TypeOf v Is Double Then
                    n = CLng(Math.Truncate(CDbl(v)))
                Else
                    Dim t = s.Trim()
                    If t = "" Then
                        n = 0
                    ElseIf Not Long.TryParse(t, NumberStyles.AllowLeadingSign, Inv, n) Then
                        Throw Fail(245, "Conversion failed when converting the " & SourceType(v) & " value '" & s & "' to data type " & c.Kind & ".")
                    End If
                End If
                Dim lo, hi As Long
                Select Case c.Kind
                    Case "tinyint" : lo = 0 : hi = 255
                    Case "smallint" : lo = Short.MinValue : hi = Short.MaxValue
                    Case "int" : lo = Integer.MinValue : hi = Integer.MaxValue
                    Case Else : lo = Long.MinValue : hi = Long.MaxValue
                End Select
                If n < lo OrElse n > hi Then
                    If c.Kind = "tinyint" OrElse c.Kind = "smallint" Then Throw Fail(220, "Arithmetic overflow error for data type " & c.Kind & ", value = " & n & ".")
                    Throw Fail(8115, "Arithmetic overflow error converting expression to data type " & c.Kind & ".")
                End If
                Return n
            Case "decimal", "float"
                Dim d As Decimal
                Dim dbl As Double
                If TypeOf v Is Long OrElse TypeOf v Is Double Then
                    dbl = CDbl(v)
                ElseIf Not Double.TryParse(s.Trim(), NumberStyles.Float, Inv, dbl) Then
                    If c.Kind = "float" Then Throw Fail(8114, "Error converting data type " & SourceType(v) & " to float.")
                    Throw Fail(8114, "Error converting data type " & SourceType(v) & " to numeric.")
                End If
                If c.Kind = "float" Then Return dbl
                ' Decimals are rounded from a double and returned as a double, so any digits
                ' beyond what a double holds are lost. SQL Server keeps decimal values exact to
                ' their declared precision.
                d = Math.Round(CDec(dbl), c.Scale, MidpointRounding.AwayFromZero)
                If Math.Abs(d) >= CDec(Math.Pow(10, c.Precision - c.Scale)) Then Throw Fail(8115, "Arithmetic overflow error converting " & SourceType(v) & " to data type numeric.")
                Return CDbl(d)
            Case "smalldatetime", "datetime"
                Dim d As Date
                If TypeOf v Is Long OrElse TypeOf v Is Double Then
                    d = New Date(1900, 1, 1).AddDays(CDbl(v))
                Else
                    Dim p = ParseDate(s, style)
                    If p Is Nothing Then Throw Fail(If(c.Kind = "smalldatetime", 295, 241), "Conversion failed when converting " & If(c.Kind = "smalldatetime", "character string to smalldatetime data type.", "date and/or time from character string."))
                    d = p.Value
                End If
                If c.Kind = "smalldatetime" Then
                    d = New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0).AddMinutes(If(d.Second + d.Millisecond / 1000.0 >= 29.999, 1, 0))
                    If d < New Date(1900, 1, 1) OrElse d > New Date(2079, 6, 6, 23, 59, 0) Then Throw Fail(242, "The conversion of a " & SourceType(v) & " data type to a smalldatetime data type resulted in an out-of-range value.")
                    Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                End If
                If d.Year < 1753 Then Throw Fail(242, "The conversion of a " & SourceType(v) & " data type to a datetime data type resulted in an out-of-range value.")
                ' Milliseconds pass through unchanged. SQL Server's datetime rounds them to steps
                ' of 1/300 second (.000, .003, .007).
                Return DateText(d)
            Case "varbinary"
                If TypeOf v Is Byte() Then Return v
                ' Text is encoded with code page 1252, one byte per character. SQL Server converts
                ' nvarchar to varbinary as UTF-16, so N'A' gives 0x4100 there.
                Return Encoding.GetEncoding(1252).GetBytes(s)
        End Select
        Return v
    End Function

    ' Dates are kept as sortable text; milliseconds only when there are some.
    Public Function DateText(d As Date) As String
        Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), Inv)
    End Function

    ' Gives a value read from SQLite the CLR type its TDS column type travels as.
    Public Function ToColumn(v As Object, c As ColumnInfo) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case c.Kind
            Case "nvarchar"
                If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
                If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Inv)
                If TypeOf v Is Double Then Return CDbl(v).ToString("0.#################", Inv)
                If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
                Return Convert.ToString(v, Inv)
            Case "bit"
                If TypeOf v Is Boolean Then Return v
                Return CLng(ToDeclared(v, "bit", "")) <> 0
            Case "tinyint", "smallint", "int", "bigint"
                If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                If TypeOf v Is String Then Return CLng(ToDeclared(v, c.Kind, ""))
                Return Convert.ToInt64(v, Inv)
            Case "decimal"
                If TypeOf v Is String Then v = ToDeclared(v, "float", "")
                Return Math.Round(Convert.ToDecimal(v, Inv), c.Scale, MidpointRounding.AwayFromZero)
            Case "float"
                If TypeOf v Is String Then Return CDbl(ToDeclared(v, "float", ""))
                Return Convert.ToDouble(v, Inv)
            Case "smalldatetime", "datetime"
                If TypeOf v Is Date Then Return v
                Return ParseDate(Convert.ToString(v, Inv), 0).GetValueOrDefault()
            Case "varbinary"
                If TypeOf v Is Byte() Then Return v
                Return Encoding.GetEncoding(1252).GetBytes(Convert.ToString(v, Inv))
        End Select
        Return v
    End Function

    Public Function CollationCompare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
    End Function

    Private ReadOnly LikeCache As New Dictionary(Of String, Regex)

    ' T-SQL LIKE: % and _ wildcards, [abc], [a-z] and [^abc] classes, case-insensitive.
    Public Function LikeMatch(value As String, pattern As String, escape As String) As Boolean
        Dim key = pattern & ChrW(0) & escape
        Dim re As Regex = Nothing
        SyncLock LikeCache
            If Not LikeCache.TryGetValue(key, re) Then
                Dim sb As New StringBuilder("^")
                Dim i = 0
                While i < pattern.Length
                    Dim ch = pattern(i)
                    If escape <> "" AndAlso ch = escape(0) AndAlso i + 1 < pattern.Length Then
                        sb.Append(Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                    End If
                    Select Case ch
                        Case "%"c : sb.Append(".*")
                        Case "_"c : sb.Append(".")
                        Case "["c
                            Dim e = pattern.IndexOf("]"c, i + 1)
                            If e < 0 Then
                                sb.Append("\[")
                            Else
                                Dim body = pattern.Substring(i + 1, e - i - 1)
                                Dim neg = body.StartsWith("^")
                                If neg Then body = body.Substring(1)
                                sb.Append("[" & If(neg, "^", "") & body.Replace("\", "\\").Replace("[", "\[") & "]")
                                i = e
                            End If
                        Case Else : sb.Append(Regex.Escape(ch.ToString()))
                    End Select
                    i += 1
                End While
                sb.Append("$")
                re = New Regex(sb.ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                If LikeCache.Count > 2000 Then LikeCache.Clear()
                LikeCache(key) = re
            End If
        End SyncLock
        Return re.IsMatch(value.TrimEnd(" "c)) OrElse re.IsMatch(value)
    End Function
End Module

Public Module Errors
    Public Function FromSqlite(ex As Exception, database As String) As SqlError
        Dim m = ex.Message
        Dim g As Match
        g = Regex.Match(m, "#(\d+)#(.*)", RegexOptions.Singleline)
        If g.Success Then Return New SqlError(CInt(g.Groups(1).Value), 16, g.Groups(2).Value.Trim())
        g = Regex.Match(m, "no such table: (?:main\.|temp\.)?(\S+)")
        If g.Success Then Return New SqlError(208, 16, "Invalid object name '" & g.Groups(1).Value & "'.")
        g = Regex.Match(m, "no such column: (\S+)")
        If g.Success Then
            Dim name = g.Groups(1).Value
            If name.Contains(".") Then Return New SqlError(4104, 16, "The multi-part identifier """ & name & """ could not be bound.")
            Return New SqlError(207, 16, "Invalid column name '" & name & "'.")
        End If
        g = Regex.Match(m, "UNIQUE constraint failed: (\w+)\.")
        If g.Success Then
            Dim t = g.Groups(1).Value
            ' Every UNIQUE failure is reported as a primary key named PK_ plus the table. SQL
            ' Server names the constraint that was actually violated and reports a unique
            ' constraint as "Violation of UNIQUE KEY constraint".
            Return New SqlError(2627, 14, "Violation of PRIMARY KEY constraint 'PK_" & t & "'. Cannot insert duplicate key in object 'dbo." & t & "'.")
        End If
        g = Regex.Match(m, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If g.Success Then Return New SqlError(515, 16, "Cannot insert the value NULL into column '" & g.Groups(2).Value & "', table '" & database & ".dbo." & g.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
        If Regex.IsMatch(m, "table \S+ has \d+ columns but \d+ values were supplied") Then Return New SqlError(213, 16, "Column name or number of supplied values does not match table definition.")
        g = Regex.Match(m, "(\d+) values for (\d+) columns")
        If g.Success Then
            If CInt(g.Groups(1).Value) < CInt(g.Groups(2).Value) Then Return New SqlError(109, 15, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
            Return New SqlError(110, 15, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
        End If
        g = Regex.Match(m, "ambiguous column name: (\S+)")
        If g.Success Then Return New SqlError(209, 16, "Ambiguous column name '" & g.Groups(1).Value & "'.")
        g = Regex.Match(m, "near ""([^""]*)"": syntax error")
        If g.Success Then Return New SqlError(102, 15, "Incorrect syntax near '" & g.Groups(1).Value & "'.")
        If m.Contains("database is locked") Then Return New SqlError(1222, 16, "Lock request time out period exceeded.")
        Console.Error.WriteLine("unmapped SQLite error: " & m)
        ' Any SQLite message not matched above becomes error 102, whatever its cause. SQL Server
        ' would report its own error number for that case.
        Return New SqlError(102, 15, "Incorrect syntax: " & m.Replace(vbCr, " ").Replace(vbLf, " "))
    End Function

    ' A SqliteFunction reports an error by returning an Exception; its text carries the number.
    Public Function ForSqlite(e As SqlError) As Exception
        Return New Exception("#" & e.Number & "#" & e.Message)
    End Function
End Module

<SqliteFunction(Name:="CI", FuncType:=FunctionType.Collation)>
Public Class CiCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return CollationCompare(a, b)
    End Function
End Class

<SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class LikeFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If TypeOf args(0) Is DBNull OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Return If(LikeMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture), Convert.ToString(args(0), CultureInfo.InvariantCulture), ""), 1L, 0L)
    End Function
End Class

<SqliteFunction(Name:="like", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class LikeEscapeFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If TypeOf args(0) Is DBNull OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Return If(LikeMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture), Convert.ToString(args(0), CultureInfo.InvariantCulture), Convert.ToString(args(2))), 1L, 0L)
    End Function
End Class

' __CONV(value, 'declared type', 'column'): the write-time conversion the triggers apply.
<SqliteFunction(Name:="__CONV", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class ConvFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Try
            Return ToDeclared(args(0), CStr(args(1)), CStr(args(2)))
        Catch ex As SqlError
            Return ForSqlite(ex)
        End Try
    End Function
End Class

' CONVERT(type, value) and CONVERT(type, value, style).
<SqliteFunction(Name:="__CONVERT", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class ConvertFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Try
            Return ToDeclared(args(1), CStr(args(0)), "")
        Catch ex As SqlError
            Return ForSqlite(ex)
        End Try
    End Function
End Class

<SqliteFunction(Name:="__CONVERT", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class ConvertStyleFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Try
            Return ToDeclared(args(1), CStr(args(0)), "", CInt(args(2)))
        Catch ex As SqlError
            Return ForSqlite(ex)
        End Try
    End Function
End Class

' __OBJNAME('[dbo].[X]') = 'x': the name OBJECT_ID compares, without schema, brackets or case.
<SqliteFunction(Name:="__OBJNAME", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class ObjNameFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If TypeOf args(0) Is DBNull Then Return DBNull.Value
        Dim s = CStr(args(0)).Replace("[", "").Replace("]", "")
        If s.Contains(".") Then s = s.Substring(s.LastIndexOf("."c) + 1)
        Return s.ToLowerInvariant()
    End Function
End Class

' __COLLEN(declared type): COL_LENGTH's answer, in bytes.
<SqliteFunction(Name:="__COLLEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class ColLenFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim decl = Convert.ToString(args(0))
        Dim c = ColumnInfo.FromDecl("", decl)
        If c Is Nothing Then Return DBNull.Value
        Select Case c.Kind
            Case "nvarchar"
                If c.Length < 0 Then Return -1L
                Return If(decl.ToLowerInvariant().StartsWith("n"), 2L, 1L) * c.Length
            Case "bit", "tinyint" : Return 1L
            Case "smallint" : Return 2L
            Case "int", "smalldatetime" : Return 4L
            Case "bigint", "datetime", "float" : Return 8L
            Case "decimal" : Return If(c.Precision <= 9, 5L, If(c.Precision <= 19, 9L, If(c.Precision <= 28, 13L, 17L)))
            ' Returns 16 whatever length was declared. SQL Server's COL_LENGTH gives the declared
            ' byte length for varbinary(n) and -1 for varbinary(max).
            Case "varbinary" : Return 16L
        End Select
        Return DBNull.Value
    End Function
End Class

' __TONUM(text column, 'int'|'numeric'|type): a text value compared with a number is converted to it.
<SqliteFunction(Name:="__TONUM", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class ToNumFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim v = args(0)
        If TypeOf v Is DBNull OrElse TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture)
        Dim n As Long
        If Long.TryParse(s.Trim(), NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, n) Then Return n
        If s.Trim() = "" Then Return 0L
        Dim target = CStr(args(1))
        Dim d As Double
        If target <> "numeric" AndAlso target <> "decimal" AndAlso target <> "float" Then
            Return ForSqlite(New SqlError(245, 16, "Conversion failed when converting the nvarchar value '" & s & "' to data type " & target & "."))
        End If
        If Double.TryParse(s.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Return ForSqlite(New SqlError(8114, 16, "Error converting data type nvarchar to numeric."))
    End Function
End Class

<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        ' Returns the local time as text with unrounded milliseconds. SQL Server's GETDATE returns
        ' a datetime value rounded to 1/300 second.
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function
End Class

<SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class LenFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If TypeOf args(0) Is DBNull Then Return DBNull.Value
        Return CLng(Convert.ToString(args(0), CultureInfo.InvariantCulture).TrimEnd(" "c).Length)
    End Function
End Class

' DATALENGTH(value): its size in bytes; text is nvarchar here, two bytes a character.
<SqliteFunction(Name:="DATALENGTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class DataLengthFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If TypeOf args(0) Is DBNull Then Return DBNull.Value
        If TypeOf args(0) Is Byte() Then Return CLng(CType(args(0), Byte()).Length)
        ' Every non-binary value counts two bytes per character of its text, so the number 1
        ' counts 2. SQL Server gives the size of the type instead, such as 4 for an int, and one
        ' byte per character for varchar.
        Return 2L * Convert.ToString(args(0), CultureInfo.InvariantCulture).Length
    End Function
End Class
