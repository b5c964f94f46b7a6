' Stand-in for Microsoft SQL Server: runs one session's batches on SQLite. Statements are
' rewritten from T-SQL to SQLite (Translator), databases are files (Databases), and values get
' SQL Server's types on write (conversion triggers) and on read (declared column types).
Public Class ColumnInfo
    Public Name As String
    Public Kind As String
    Public Length As Integer
    Public Precision As Byte = 19
    Public Scale As Byte

    ' Parses a declared T-SQL type such as nvarchar(50), DECIMAL(19,2), Tinyint, image.
    Public Shared Function FromDecl(name As String, decl As String) As ColumnInfo
        Dim c As New ColumnInfo With {.Name = name}
        Dim d = If(decl, "").ToLowerInvariant().Replace(" ", "")
        Dim baseName = d
        Dim args As String() = {}
        If d.Contains("(") Then
            baseName = d.Substring(0, d.IndexOf("("c))
            args = d.Substring(d.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c)
        End If
        Select Case baseName
            Case "nvarchar", "varchar", "nchar", "char", "text", "ntext", "sysname", "xml"
                c.Kind = "nvarchar"
                ' A character type with no length gets 30 here wherever it is declared. In SQL
                ' Server, 30 applies only inside CAST and CONVERT, and a column or variable
                ' declared without a length gets 1.
                c.Length = If(args.Length > 0, CInt(args(0)), If(baseName.EndsWith("text"), -1, 30))
            Case "bit", "tinyint", "smallint", "int", "bigint", "smalldatetime", "datetime"
                c.Kind = baseName
            ' T-SQL integer is a synonym of int, but here it becomes bigint, so a column declared
            ' integer is reported with the 8-byte type.
            Case "integer" : c.Kind = "bigint"
            ' Both types are reported as datetime. In SQL Server, date has no time part and
            ' datetime2 is a type of its own with its own precision.
            Case "date", "datetime2" : c.Kind = "datetime"
            Case "decimal", "numeric", "money", "smallmoney"
                c.Kind = "decimal"
                ' A bare decimal or numeric keeps the field's precision of 19, and smallmoney also
                ' gets 19. SQL Server uses 18 for a bare decimal and 10 for smallmoney.
                If args.Length > 0 Then c.Precision = CByte(args(0))
                c.Scale = If(args.Length > 1, CByte(args(1)), If(baseName.Contains("money"), CByte(4), CByte(0)))
            ' real becomes float. In SQL Server, real is float(24), a 4-byte type.
            Case "float", "real" : c.Kind = "float"
            Case "image", "varbinary", "binary", "blob" : c.Kind = "varbinary"
            Case Else : Return Nothing
        End Select
        Return c
    End Function
End Class

Public Class SqlResult
    Public Columns As List(Of ColumnInfo)
    Public Rows As List(Of Object())
    Public Count As Long = -1
End Class

Public Module Databases
    Public ReadOnly Gate As New Object()

    Public Sub Init()
        Directory.CreateDirectory(DataDir)
        SqliteFunction.RegisterFunction(GetType(CiCollation))
        SqliteFunction.RegisterFunction(GetType(LikeFunction))
        SqliteFunction.RegisterFunction(GetType(LikeEscapeFunction))
        SqliteFunction.RegisterFunction(GetType(ConvFunction))
        SqliteFunction.RegisterFunction(GetType(ConvertFunction))
        SqliteFunction.RegisterFunction(GetType(ConvertStyleFunction))
        SqliteFunction.RegisterFunction(GetType(ObjNameFunction))
        SqliteFunction.RegisterFunction(GetType(ColLenFunction))
        SqliteFunction.RegisterFunction(GetType(ToNumFunction))
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
        SqliteFunction.RegisterFunction(GetType(LenFunction))
        SqliteFunction.RegisterFunction(GetType(DataLengthFunction))
        If FileOf("master") Is Nothing Then Open(Path.Combine(DataDir, "master.db")).Dispose()
    End Sub

    Public Function FileOf(name As String) As String
        For Each f In Directory.GetFiles(DataDir, "*.db")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    Public Function Names() As List(Of String)
        Return Directory.GetFiles(DataDir, "*.db").Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(x) If(x.ToLower() = "master", "", x)).ToList()
    End Function

    Public Function Open(file As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & file & ";Version=3;Pooling=False")
        c.Open()
        Using cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 15000"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    ' A Windows path (C:\x\y.BAK or \y.BAK) lands in <datadir>/disk/..., a Unix path is used as is.
    Public Function MapPath(p As String) As String
        If p.StartsWith("/") Then Return p.Replace("\"c, "/"c)
        Dim rest = p
        If rest.Length >= 2 AndAlso rest(1) = ":"c Then rest = rest(0) & rest.Substring(2)
        Dim full = Path.Combine(DataDir, "disk", rest.Replace("\"c, "/"c).TrimStart("/"c))
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        Return full
    End Function
End Module

Public Class Engine
    Public Database As String = "master"
    Private conn As SqliteConnection
    Private rowCountLimit As Integer
    Private ReadOnly vars As New Dictionary(Of String, SqlParam)(StringComparer.OrdinalIgnoreCase)
    Private params As Dictionary(Of String, SqlParam)
    Private ReadOnly catalog As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub Use(name As String)
        Dim f = Databases.FileOf(name)
        If f Is Nothing Then Throw New SqlError(911, 16, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        If conn IsNot Nothing Then conn.Dispose()
        conn = Databases.Open(f)
        Database = Path.GetFileNameWithoutExtension(f)
        catalog.Clear()
    End Sub

    ' BEGIN, COMMIT or ROLLBACK of the session's transaction on its SQLite connection.
    Public Sub Transaction(verb As String)
        ' The verb goes to SQLite as it stands, so a BEGIN inside an open transaction fails there.
        ' SQL Server nests such transactions and counts them in @@TRANCOUNT.
        NonQuery(verb)
    End Sub

    Public Shared Function MissingParameter(declared As String, given As Dictionary(Of String, SqlParam)) As String
        For Each t In Lexer.Tokenize(If(declared, ""))
            If t.Kind = TK.Var AndAlso Not given.ContainsKey(t.Text) Then Return t.Text
        Next
        Return Nothing
    End Function

    Public Sub Execute(sql As String, p As Dictionary(Of String, SqlParam), results As List(Of SqlResult))
        params = p
        vars.Clear()
        Dim parser As New BatchParser(Lexer.Tokenize(sql))
        Dim stmts As New List(Of Stmt)
        While Not parser.AtEnd
            stmts.Add(parser.ParseStatement())
        End While
        ' Any error thrown by a statement ends the whole batch. In SQL Server, many errors, such
        ' as a constraint violation, end only that statement, and the batch goes on.
        For Each st In stmts
            Run(st, results)
        Next
    End Sub

    Private Sub Run(st As Stmt, results As List(Of SqlResult))
        Select Case st.Kind
            Case "IF"
                Dim sql = "SELECT CASE WHEN " & Translate(st.Cond) & " THEN 1 ELSE 0 END"
                If CLng(Scalar(sql)) = 1 Then
                    Run(st.Body, results)
                ElseIf st.ElseBody IsNot Nothing Then
                    Run(st.ElseBody, results)
                End If
            Case "BLOCK"
                For Each s In st.Items
                    Run(s, results)
                Next
            Case Else
                RunSimple(st.Toks, results)
        End Select
    End Sub

    Private Sub RunSimple(t As List(Of Tok), results As List(Of SqlResult))
        Dim word = t(0).Up
        Dim second = If(t.Count > 1, t(1).Up, "")
        Select Case word
            Case "USE"
                Use(t(1).Text)
            Case "CREATE"
                If second = "DATABASE" Then
                    CreateDatabase(t(2).Text)
                ElseIf second = "TABLE" Then
                    CreateTable(t)
                Else
                    NonQuery(Translate(t))
                End If
            Case "ALTER"
                If second = "DATABASE" Then
                    ' ALTER DATABASE only checks that the database exists; whatever options it
                    ' sets have no effect here.
                    If Databases.FileOf(t(2).Text) Is Nothing Then Throw New SqlError(5011, 14, "User does not have permission to alter database '" & t(2).Text & "', the database does not exist, or the database is not in a state that allows access checks.")
                ElseIf second = "TABLE" Then
                    AlterTable(t)
                Else
                    NonQuery(Translate(t))
                End If
            Case "DROP"
                If second = "DATABASE" Then
                    DropDatabase(t(2).Text)
                Else
                    NonQuery(Translate(t))
                    catalog.Clear()
                End If
            Case "BACKUP" : Backup(t)
            Case "RESTORE" : Restore(t)
            Case "DECLARE"
                For Each part In SplitTop(t.Skip(1).ToList())
                    Dim v As New SqlParam With {.Name = part(0).Text, .Type = String.Join("", part.Skip(1).TakeWhile(Function(x) Not x.IsSym("=")).Select(Function(x) x.Text)).ToLowerInvariant()}
                    vars(v.Name) = v
                    Dim eq = part.FindIndex(Function(x) x.IsSym("="))
                    If eq > 0 Then v.Value = Scalar("SELECT " & Translate(part.Skip(eq + 1).ToList()))
                Next
            Case "SET"
                If second = "ROWCOUNT" Then
                    ' The limit is applied only to SELECT results in Query. SQL Server's SET
                    ' ROWCOUNT also limits the rows that INSERT, UPDATE and DELETE affect.
                    rowCountLimit = CInt(Scalar("SELECT " & Translate(t.Skip(2).ToList())))
                ElseIf t.Count > 2 AndAlso t(1).Kind = TK.Var AndAlso t(2).IsSym("=") Then
                    Dim v As SqlParam = Nothing
                    If Not vars.TryGetValue(t(1).Text, v) Then Throw New SqlError(137, 15, "Must declare the scalar variable """ & t(1).Text & """.")
                    v.Value = Scalar("SELECT " & Translate(t.Skip(3).ToList()))
                End If
            Case "MERGE"
                results.Add(New SqlResult With {.Count = Merge(t)})
            Case "SELECT"
                results.Add(Query(t))
            Case "INSERT", "UPDATE", "DELETE"
                results.Add(New SqlResult With {.Count = NonQuery(Translate(t))})
            ' PRINT is accepted but sends no message, whereas SQL Server returns the text to the
            ' client as an informational message.
            Case "PRINT"
            Case "EXEC", "EXECUTE"
                ' No procedure ever runs, system procedures included, so every EXEC ends in error
                ' 2812.
                Throw New SqlError(2812, 16, "Could not find stored procedure '" & second & "'.")
            Case Else
                Throw New SqlError(102, 15, "Incorrect syntax near '" & t(0).Text & "'.")
        End Select
    End Sub

    ' ---------- databases ----------
    Private Sub CreateDatabase(name As String)
        SyncLock Databases.Gate
            If Databases.FileOf(name) IsNot Nothing Then Throw New SqlError(1801, 16, "Database '" & name & "' already exists. Choose a different database name.")
            Databases.Open(Path.Combine(DataDir, name & ".db")).Dispose()
        End SyncLock
    End Sub

    Private Sub DropDatabase(name As String)
        SyncLock Databases.Gate
            Dim f = Databases.FileOf(name)
            If f Is Nothing OrElse name.ToLower() = "master" Then Throw New SqlError(3701, 11, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
            ' Only this session's current database counts as in use. SQL Server refuses the drop
            ' while any connection uses the database.
            If String.Equals(name, Database, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(3702, 16, "Cannot drop database """ & name & """ because it is currently in use.")
            File.Delete(f)
        End SyncLock
    End Sub

    Private Function DiskPath(t As List(Of Tok)) As String
        Dim i = t.FindIndex(Function(x) x.IsWord("DISK"))
        If i < 0 OrElse i + 2 >= t.Count Then Throw New SqlError(102, 15, "Incorrect syntax near '" & t.Last().Text & "'.")
        Dim v = t(i + 2)
        If v.Kind = TK.Var Then Return CStr(Lookup(v.Text).Value)
        Return v.Text
    End Function

    Private Sub Backup(t As List(Of Tok))
        Dim name = t(2).Text
        Dim f = Databases.FileOf(name)
        If f Is Nothing Then Throw New SqlError(911, 16, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        Dim disk = DiskPath(t)
        Dim target = Databases.MapPath(disk)
        If Not Directory.Exists(Path.GetDirectoryName(target)) Then
            Throw New SqlError(3201, 16, "Cannot open backup device '" & disk & "'. Operating system error 3(The system cannot find the path specified.).")
        End If
        ' An existing file is replaced, and what gets written is a SQLite copy of the database.
        ' SQL Server by default appends a new backup set to an existing media file.
        If File.Exists(target) Then File.Delete(target)
        Using c = Databases.Open(f), cmd = c.CreateCommand()
            cmd.CommandText = "VACUUM INTO @F"
            cmd.Parameters.AddWithValue("@F", target)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Restore(t As List(Of Tok))
        Dim name = t(2).Text
        Dim disk = DiskPath(t)
        Dim source = Databases.MapPath(disk)
        If Not File.Exists(source) Then
            Throw New SqlError(3201, 16, "Cannot open backup device '" & disk & "'. Operating system error 2(The system cannot find the file specified.).")
        End If
        ' Only this session's current database is checked. SQL Server needs exclusive access, so
        ' it also refuses while other connections use the database.
        If String.Equals(name, Database, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(3102, 16, "RESTORE cannot process database '" & name & "' because it is in use by this session. It is recommended that the master database be used when performing this operation.")
        SyncLock Databases.Gate
            Dim target = If(Databases.FileOf(name), Path.Combine(DataDir, name & ".db"))
            Dim temp = target & ".restore"
            File.Copy(source, temp, True)
            If File.Exists(target) Then File.Delete(target)
            File.Move(temp, target)
        End SyncLock
    End Sub

    ' ---------- tables ----------
    Public Function Columns(table As String) As Dictionary(Of String, String)
        Dim r As Dictionary(Of String, String) = Nothing
        If catalog.TryGetValue(table, r) Then Return r
        r = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info(@T)"
            cmd.Parameters.AddWithValue("@T", table)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    r(rd.GetString(0)) = rd.GetString(1)
                End While
            End Using
        End Using
        If r.Count > 0 Then catalog(table) = r
        Return r
    End Function

    Private Function TableExists(name As String) As Boolean
        Return Columns(name).Count > 0
    End Function

    Private Shared Function IsCharType(decl As String) As Boolean
        Dim c = ColumnInfo.FromDecl("", decl)
        Return c IsNot Nothing AndAlso c.Kind = "nvarchar"
    End Function

    ' A column definition: name, declared type (nvarchar(max) kept as nvarchar(-1)), then the rest.
    Private Function ColumnDef(part As List(Of Tok)) As String
        Dim name = part(0).Text
        Dim j = 1
        Dim type = If(part.Count > 1, part(1).Text, "")
        j = 2
        If j < part.Count AndAlso part(j).IsSym("(") Then
            Dim close = part.FindIndex(j, Function(x) x.IsSym(")"))
            type &= "(" & String.Join(",", part.Skip(j + 1).Take(close - j - 1).Where(Function(x) Not x.IsSym(",")).Select(Function(x) If(x.IsWord("MAX"), "-1", x.Text))) & ")"
            j = close + 1
        End If
        Dim rest = part.Skip(j).Where(Function(x) Not x.IsWord("IDENTITY")).ToList()
        Dim s = Q(name) & " " & type & If(IsCharType(type), " COLLATE CI", "")
        If rest.Count > 0 Then s &= " " & Translate(rest)
        Return s
    End Function

    Private Sub CreateTable(t As List(Of Tok))
        Dim name = t(2).Text
        If TableExists(name) Then Throw New SqlError(2714, 16, "There is already an object named '" & name & "' in the database.")
        Dim open = t.FindIndex(Function(x) x.IsSym("("))
        Dim defs As New List(Of String)
        For Each part In SplitTop(t.Skip(open + 1).Take(t.Count - open - 2).ToList())
            If part.Count = 0 Then Continue For
            If part(0).IsWord("PRIMARY", "CONSTRAINT", "UNIQUE", "FOREIGN", "CHECK") Then
                defs.Add(Translate(part))
            Else
                defs.Add(ColumnDef(part))
            End If
        Next
        NonQuery("CREATE TABLE " & Q(name) & " (" & String.Join(", ", defs) & ")")
        catalog.Clear()
        MakeTriggers(name)
    End Sub

    Private Sub AlterTable(t As List(Of Tok))
        Dim name = t(2).Text
        If Not TableExists(name) Then Throw New SqlError(4902, 16, "Cannot find the object """ & name & """ because it does not exist or you do not have permissions.")
        If Not t(3).IsWord("ADD") Then
            NonQuery(Translate(t))
        Else
            For Each part In SplitTop(t.Skip(4).ToList())
                If part.Count = 0 Then Continue For
                If part(0).IsWord("COLUMN") Then part.RemoveAt(0)
                If Columns(name).ContainsKey(part(0).Text) Then Throw New SqlError(2705, 16, "Column names in each table must be unique. Column name '" & part(0).Text & "' in table '" & name & "' is specified more than once.")
                NonQuery("ALTER TABLE " & Q(name) & " ADD COLUMN " & ColumnDef(part))
                catalog.Clear()
            Next
        End If
        catalog.Clear()
        MakeTriggers(name)
    End Sub

    ' After every INSERT and UPDATE, each column is converted to its declared type as SQL Server
    ' converts on write (bit from 'true', decimal rounded to its scale, smalldatetime to the minute...).
    Private Sub MakeTriggers(table As String)
        Dim cols = Columns(table)
        Dim sets = String.Join(", ", cols.Select(Function(kv) Q(kv.Key) & " = __CONV(" & Q(kv.Key) & ", '" & kv.Value & "', '" & kv.Key & "')"))
        For Each ev In {"INSERT", "UPDATE"}
            Dim trg = Q("__conv_" & ev.ToLower() & "_" & table)
            NonQuery("DROP TRIGGER IF EXISTS " & trg)
            ' The conversion runs after the write, so CHECK, UNIQUE and foreign key checks on the
            ' INSERT or UPDATE itself see the value as written, not as converted.
            NonQuery("CREATE TRIGGER " & trg & " AFTER " & ev & " ON " & Q(table) & " BEGIN UPDATE " & Q(table) & " SET " & sets & " WHERE rowid = NEW.rowid; END")
        Next
    End Sub

    ' ---------- MERGE (target USING (source) s ON ... WHEN MATCHED THEN UPDATE ... WHEN NOT MATCHED THEN INSERT ...) ----------
    Private Function Merge(t As List(Of Tok)) As Long
        Dim i = 1
        If t(i).IsWord("INTO") Then i += 1
        Dim target = t(i).Text
        If i + 2 < t.Count AndAlso t(i + 1).IsSym(".") Then i += 2 : target = t(i).Text
        i += 1
        If t(i).IsWord("AS") Then i += 1
        Dim talias = target
        If Not t(i).IsWord("USING") Then talias = t(i).Text : i += 1
        i += 1 ' USING
        Dim sourceSql As String
        If t(i).IsSym("(") Then
            Dim close = MatchParen(t, i)
            sourceSql = Translate(t.GetRange(i + 1, close - i - 1))
            i = close + 1
        Else
            sourceSql = "SELECT * FROM " & Q(t(i).Text)
            i += 1
        End If
        If t(i).IsWord("AS") Then i += 1
        Dim salias = t(i).Text
        i += 2 ' alias, ON
        Dim sections As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For k = i To t.Count - 1
            If t(k).IsSym("(") Then depth += 1
            If t(k).IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t(k).IsWord("WHEN") AndAlso Not CaseOpen(cur) Then sections.Add(cur) : cur = New List(Of Tok)
            cur.Add(t(k))
        Next
        sections.Add(cur)
        Dim onCond = Translate(sections(0))
        NonQuery("DROP TABLE IF EXISTS temp.__merge_src")
        NonQuery("CREATE TEMP TABLE __merge_src AS " & sourceSql)
        Dim count As Long = 0
        Dim inserts As New List(Of String)
        For Each sec In sections.Skip(1)
            Dim thenAt = sec.FindIndex(Function(x) x.IsWord("THEN"))
            Dim notMatched = sec.Take(thenAt).Any(Function(x) x.IsWord("NOT"))
            Dim action = sec.Skip(thenAt + 1).ToList()
            If Not notMatched AndAlso CLng(Scalar("SELECT COUNT(*) FROM (SELECT " & Q(talias) & ".rowid FROM " & Q(target) & " AS " & Q(talias) & ", temp.__merge_src AS " & Q(salias) & " WHERE " & onCond & " GROUP BY " & Q(talias) & ".rowid HAVING COUNT(*) > 1)")) > 0 Then
                Throw New SqlError(8672, 16, "The MERGE statement attempted to UPDATE or DELETE the same row more than once. This happens when a target row matches more than one source row. A MERGE statement cannot UPDATE/DELETE the same row of the target table multiple times. Refine the ON clause to ensure a target row matches at most one source row, or use the GROUP BY clause to group the source rows.")
            End If
            If action(0).IsWord("UPDATE") Then
                Dim assigns = SplitTop(action.Skip(2).ToList()).Select(Function(a)
                                                                           Dim eq = a.FindIndex(Function(x) x.IsSym("="))
                                                                           Return Q(a(eq - 1).Text) & " = " & Translate(a.Skip(eq + 1).ToList())
                                                                       End Function)
                count += NonQuery("UPDATE " & Q(target) & " AS " & Q(talias) & " SET " & String.Join(", ", assigns) & " FROM temp.__merge_src AS " & Q(salias) & " WHERE " & onCond)
            ElseIf action(0).IsWord("DELETE") Then
                count += NonQuery("DELETE FROM " & Q(target) & " WHERE rowid IN (SELECT " & Q(talias) & ".rowid FROM " & Q(target) & " AS " & Q(talias) & ", temp.__merge_src AS " & Q(salias) & " WHERE " & onCond & ")")
            ElseIf action(0).IsWord("INSERT") Then
                Dim v = action.FindIndex(Function(x) x.IsWord("VALUES"))
                Dim colList = Translate(action.Skip(1).Take(v - 1).ToList())
                Dim valList = Translate(action.Skip(v + 2).Take(action.Count - v - 3).ToList())
                inserts.Add("INSERT INTO " & Q(target) & " " & colList & " SELECT " & valList & " FROM temp.__merge_src AS " & Q(salias) & " WHERE NOT EXISTS (SELECT 1 FROM " & Q(target) & " AS " & Q(talias) & " WHERE " & onCond & ")")
            End If
        Next
        ' The inserts run after the updates and deletes, so NOT EXISTS tests the target as those
        ' actions left it. SQL Server classifies every source row as matched or not matched once,
        ' before any action runs.
        For Each ins In inserts
            count += NonQuery(ins)
        Next
        NonQuery("DROP TABLE IF EXISTS temp.__merge_src")
        Return count
    End Function

    Private Shared Function CaseOpen(toks As List(Of Tok)) As Boolean
        Dim n = 0
        For Each x In toks
            If x.IsWord("CASE") Then n += 1
            If x.IsWord("END") Then n -= 1
        Next
        Return n > 0
    End Function

    ' ---------- running SQL on SQLite ----------

    Private Function Lookup(name As String) As SqlParam
        Dim v As SqlParam = Nothing
        If vars.TryGetValue(name, v) Then Return v
        If params IsNot Nothing AndAlso params.TryGetValue(name, v) Then Return v
        Throw New SqlError(137, 15, "Must declare the scalar variable """ & name & """.")
    End Function

    Private Function Command(sql As String) As SqliteCommand
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = sql
        Dim bound As New HashSet(Of String)
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(sql, "@[\w#$]+")
            If Not bound.Add(m.Value) Then Continue For
            Dim p = All().FirstOrDefault(Function(x) VarName(x.Name) = m.Value)
            If p Is Nothing Then Continue For
            Dim v = p.Value
            If v Is Nothing Then
                v = DBNull.Value
            ElseIf TypeOf v Is Date Then
                v = Values.DateText(CDate(v))
            ElseIf TypeOf v Is Decimal Then
                v = CDec(v).ToString(CultureInfo.InvariantCulture)
            End If
            cmd.Parameters.AddWithValue(m.Value, v)
        Next
        Return cmd
    End Function

    Private Iterator Function All() As IEnumerable(Of SqlParam)
        For Each v In vars.Values
            Yield v
        Next
        If params IsNot Nothing Then
            For Each v In params.Values
                Yield v
            Next
        End If
    End Function

    Private Function NonQuery(sql As String) As Long
        Using cmd = Command(sql)
            Try
                Return cmd.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw Errors.FromSqlite(ex, Database)
            End Try
        End Using
    End Function

    Private Function Scalar(sql As String) As Object
        Using cmd = Command(sql)
            Try
                Dim v = cmd.ExecuteScalar()
                Return If(TypeOf v Is DBNull, Nothing, v)
            Catch ex As SqliteException
                Throw Errors.FromSqlite(ex, Database)
            End Try
        End Using
    End Function

    Private Function Query(t As List(Of Tok)) As SqlResult
        Dim top = 0
        Dim sql = Translate(t, top)
        Dim limit = If(top > 0, top, 0)
        If rowCountLimit > 0 AndAlso (limit = 0 OrElse rowCountLimit < limit) Then limit = rowCountLimit
        If limit > 0 Then sql &= " LIMIT " & limit
        If sql.Contains("__sysdatabases") Then FillSysDatabases()
        Dim res As New SqlResult With {.Columns = New List(Of ColumnInfo), .Rows = New List(Of Object())}
        Using cmd = Command(sql)
            Try
                Using rd = cmd.ExecuteReader()
                    Dim decls As New List(Of String)
                    For i = 0 To rd.FieldCount - 1
                        decls.Add(rd.GetDataTypeName(i))
                    Next
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        For i = 0 To rd.FieldCount - 1
                            Try
                                row(i) = rd.GetValue(i)
                            Catch ex As Exception
                                row(i) = rd.GetString(i)
                            End Try
                        Next
                        res.Rows.Add(row)
                    End While
                    For i = 0 To rd.FieldCount - 1
                        Dim name = rd.GetName(i)
                        ' An alias containing a space, quote or one of these signs also loses its
                        ' name here. SQL Server keeps every alias; only unaliased expressions come
                        ' back without a name.
                        If name.IndexOfAny("('""*+ ".ToCharArray()) >= 0 Then name = ""
                        Dim c = ColumnInfo.FromDecl(name, decls(i))
                        If c Is Nothing Then c = Infer(name, res.Rows, i)
                        res.Columns.Add(c)
                        For Each row In res.Rows
                            row(i) = Values.ToColumn(row(i), c)
                        Next
                    Next
                End Using
            Catch ex As SqliteException
                Throw Errors.FromSqlite(ex, Database)
            End Try
        End Using
        Return res
    End Function

    Private Shared Function Infer(name As String, rows As List(Of Object()), i As Integer) As ColumnInfo
        Dim kinds = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).Select(Function(v) v.GetType()).Distinct().ToList()
        Dim c As New ColumnInfo With {.Name = name, .Kind = "nvarchar", .Length = 4000}
        If kinds.Count = 0 Then Return c
        If kinds.All(Function(k) k Is GetType(Long) OrElse k Is GetType(Integer)) Then
            c.Kind = If(rows.All(Function(r) TypeOf r(i) IsNot Long OrElse (CLng(r(i)) >= Integer.MinValue AndAlso CLng(r(i)) <= Integer.MaxValue)), "int", "bigint")
        ElseIf kinds.All(Function(k) k Is GetType(Long) OrElse k Is GetType(Double) OrElse k Is GetType(Integer)) Then
            c.Kind = "float"
        ElseIf kinds.All(Function(k) k Is GetType(Byte())) Then
            c.Kind = "varbinary"
        ElseIf rows.Any(Function(r) r(i) IsNot Nothing AndAlso r(i).ToString().Length > 4000) Then
            c.Length = -1
        End If
        Return c
    End Function

    Private Sub FillSysDatabases()
        NonQuery("CREATE TEMP TABLE IF NOT EXISTS __sysdatabases (name TEXT COLLATE CI, dbid INTEGER, filename TEXT)")
        NonQuery("DELETE FROM temp.__sysdatabases")
        ' Ids are given in the order of Databases.Names and rebuilt on every query, so a
        ' database's dbid shifts when others are created or dropped. SQL Server keeps fixed ids.
        Dim id = 1
        For Each n In Databases.Names()
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "INSERT INTO temp.__sysdatabases VALUES (@N, @I, @F)"
                cmd.Parameters.AddWithValue("@N", n)
                cmd.Parameters.AddWithValue("@I", id)
                cmd.Parameters.AddWithValue("@F", Databases.FileOf(n))
                cmd.ExecuteNonQuery()
            End Using
            id += 1
        Next
    End Sub

    ' ---------- T-SQL to SQLite ----------
    Private Function Translate(t As List(Of Tok)) As String
        Dim top = 0
        Return Translate(t, top)
    End Function

    Private Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function VarName(v As String) As String
        Return "@" & v.TrimStart("@"c).Replace("@", "_").ToUpperInvariant()
    End Function

    Private Shared Function MatchParen(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For k = open To t.Count - 1
            If t(k).IsSym("(") Then d += 1
            If t(k).IsSym(")") Then
                d -= 1
                If d = 0 Then Return k
            End If
        Next
        Throw New SqlError(102, 15, "Incorrect syntax near '" & t.Last().Text & "'.")
    End Function

    ' Splits a token list at commas that are not inside parentheses.
    Private Shared Function SplitTop(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim d = 0
        For Each x In t
            If x.IsSym("(") Then d += 1
            If x.IsSym(")") Then d -= 1
            If d = 0 AndAlso x.IsSym(",") Then r.Add(cur) : cur = New List(Of Tok) : Continue For
            cur.Add(x)
        Next
        If cur.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Private Function IsNumericVar(x As Tok) As Boolean
        If x.Kind <> TK.Var Then Return False
        Dim p = Lookup(x.Text)
        Return p.Type IsNot Nothing AndAlso {"tinyint", "smallint", "int", "bigint", "decimal", "float", "bit"}.Contains(p.Type)
    End Function

    Private Function IsStringOperand(x As Tok) As Boolean
        If x.Kind = TK.Str Then Return True
        If x.Kind = TK.Var Then
            Dim p = Lookup(x.Text)
            Return p.Type IsNot Nothing AndAlso (p.Type.Contains("char") OrElse p.Type.Contains("text"))
        End If
        Return False
    End Function

    Private Function Translate(t As List(Of Tok), ByRef top As Integer) As String
        Dim o As New List(Of String)
        Dim tables As New List(Of String)
        For k = 0 To t.Count - 2
            If t(k).IsWord("FROM", "JOIN", "UPDATE", "INTO") AndAlso t(k + 1).IsName Then
                Dim j = k + 1
                While j + 2 < t.Count AndAlso t(j + 1).IsSym(".") : j += 2 : End While
                tables.Add(t(j).Text)
            End If
        Next
        Dim collateAfter As New HashSet(Of Integer)
        Dim inSet = False
        Dim i = 0
        While i < t.Count
            Dim x = t(i)
            Dim nx = If(i + 1 < t.Count, t(i + 1), New Tok(TK.Sym, ""))
            ' table hints
            If x.IsWord("WITH") AndAlso nx.IsSym("(") AndAlso i + 2 < t.Count AndAlso t(i + 2).IsWord("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "READUNCOMMITTED", "TABLOCK") Then
                i = MatchParen(t, i + 1) + 1 : Continue While
            End If
            ' schema and database prefixes
            If x.IsName AndAlso nx.IsSym(".") AndAlso i + 2 < t.Count AndAlso t(i + 2).IsName Then
                If x.Text.ToLower() = "dbo" Then i += 2 : Continue While
                If i + 4 < t.Count AndAlso t(i + 2).Text.ToLower() = "dbo" AndAlso t(i + 3).IsSym(".") Then
                    i += 4 : Continue While
                End If
                If x.Text.ToLower() = "sys" AndAlso t(i + 2).IsWord("objects", "tables") Then
                    ' Only user tables are listed, each with type 'U'. SQL Server's sys.objects
                    ' also lists views, procedures, constraints and other objects.
                    o.Add("(SELECT __OBJNAME(name) AS object_id, name COLLATE CI AS name, 'U' AS type, 'USER_TABLE' AS type_desc FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite^_%' ESCAPE '^')")
                    i += 3 : Continue While
                End If
            End If
            If x.IsWord("sysobjects") Then
                o.Add("(SELECT name COLLATE CI AS name, __OBJNAME(name) AS id, 'U' AS xtype, 'U' AS type FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite^_%' ESCAPE '^')")
                i += 1 : Continue While
            End If
            If x.IsWord("sysdatabases") Then o.Add("temp.__sysdatabases") : i += 1 : Continue While
            If x.IsWord("TOP") AndAlso i > 0 AndAlso t(i - 1).IsWord("SELECT", "DISTINCT") Then
                If nx.IsSym("(") Then
                    top = CInt(t(i + 2).Text) : i += 4
                Else
                    top = CInt(nx.Text) : i += 2
                End If
                Continue While
            End If
            ' IFNULL keeps the replacement's own type, whereas SQL Server's ISNULL returns the
            ' type of its first argument and may truncate the replacement to fit.
            If x.IsWord("ISNULL") AndAlso nx.IsSym("(") Then o.Add("IFNULL") : i += 1 : Continue While
            If x.IsWord("OBJECT_ID") AndAlso nx.IsSym("(") Then
                Dim close = MatchParen(t, i + 1)
                ' Only tables are found here. SQL Server's OBJECT_ID also finds views, procedures
                ' and other schema objects.
                o.Add("(SELECT __OBJNAME(name) FROM sqlite_master WHERE type = 'table' AND __OBJNAME(name) = __OBJNAME(" & Translate(t.GetRange(i + 2, close - i - 2)) & "))")
                i = close + 1 : Continue While
            End If
            If x.IsWord("SET") Then inSet = True
            If x.IsWord("WHERE", "FROM") Then inSet = False
            If x.IsWord("COL_LENGTH") AndAlso nx.IsSym("(") Then
                Dim close = MatchParen(t, i + 1)
                Dim args = SplitTop(t.GetRange(i + 2, close - i - 2))
                o.Add("(SELECT __COLLEN(type) FROM pragma_table_info(" & Translate(args(0)) & ") WHERE name = " & Translate(args(1)) & " COLLATE NOCASE)")
                i = close + 1 : Continue While
            End If
            If x.IsWord("CONVERT") AndAlso nx.IsSym("(") Then
                Dim close = MatchParen(t, i + 1)
                Dim args = SplitTop(t.GetRange(i + 2, close - i - 2))
                Dim typeText = String.Join("", args(0).Select(Function(a) If(a.IsWord("MAX"), "-1", a.Text)))
                o.Add("__CONVERT('" & typeText & "', " & String.Join(", ", args.Skip(1).Select(Function(a) Translate(a))) & ")")
                i = close + 1 : Continue While
            End If
            If x.IsWord("CAST") AndAlso nx.IsSym("(") Then
                Dim close = MatchParen(t, i + 1)
                Dim asAt = t.FindLastIndex(close, close - i, Function(a) a.IsWord("AS"))
                If asAt > 0 AndAlso IsCharType(t(asAt + 1).Text) Then collateAfter.Add(close)
            End If
            If x.IsWord("OPENJSON") AndAlso nx.IsSym("(") Then
                Dim close = MatchParen(t, i + 1)
                Dim source = Translate(t.GetRange(i + 2, close - i - 2))
                Dim cols As New List(Of String)
                Dim nextAt = close + 1
                If nextAt < t.Count AndAlso t(nextAt).IsWord("WITH") Then
                    Dim wclose = MatchParen(t, nextAt + 1)
                    For Each def In SplitTop(t.GetRange(nextAt + 2, wclose - nextAt - 2))
                        Dim pathTok = def.FirstOrDefault(Function(a) a.Kind = TK.Str)
                        Dim jpath = If(pathTok IsNot Nothing, pathTok.Text, "$." & def(0).Text)
                        Dim typeText = String.Join("", def.Skip(1).Where(Function(a) a.Kind <> TK.Str).Select(Function(a) If(a.IsWord("MAX"), "-1", a.Text)))
                        cols.Add("__CONV(json_extract(value, '" & jpath.Replace("'", "''") & "'), '" & typeText & "', '') AS " & Q(def(0).Text))
                    Next
                    nextAt = wclose + 1
                Else
                    ' The type column holds SQLite's json_each type name, such as 'integer' or
                    ' 'object'. OPENJSON returns a number from 0 to 5 there.
                    cols.Add("key AS " & Q("key") & ", value AS " & Q("value") & ", type AS " & Q("type"))
                End If
                o.Add("(SELECT " & String.Join(", ", cols) & " FROM json_each(" & source & "))")
                i = nextAt : Continue While
            End If
            ' A comparison converts by type precedence: a text column compared with a number becomes
            ' that number; a text value compared with a bit, number or date column becomes its type.
            If x.IsName AndAlso Not inSet AndAlso Not nx.IsSym("(") AndAlso (i = 0 OrElse Not t(i - 1).IsSym(".")) Then
                Dim j = i
                While j + 2 < t.Count AndAlso t(j + 1).IsSym(".") AndAlso t(j + 2).IsName : j += 2 : End While
                If j + 2 < t.Count AndAlso t(j + 1).Kind = TK.Sym AndAlso {"=", "<>", "!=", "<", ">", "<=", ">="}.Contains(t(j + 1).Text) AndAlso (t(j + 2).Kind = TK.Num OrElse t(j + 2).Kind = TK.Str OrElse t(j + 2).Kind = TK.Var) AndAlso Not (j + 3 < t.Count AndAlso (t(j + 3).IsSym("+") OrElse t(j + 3).IsSym("."))) Then
                    Dim colName = t(j).Text
                    Dim decl = tables.Select(Function(tb) Columns(tb)).Where(Function(c) c.ContainsKey(colName)).Select(Function(c) c(colName)).FirstOrDefault()
                    Dim operand = t(j + 2)
                    Dim colRef = String.Join(".", t.GetRange(i, j - i + 1).Where(Function(a) a.IsName).Select(Function(a) Q(a.Text)))
                    If decl IsNot Nothing AndAlso IsCharType(decl) AndAlso (operand.Kind = TK.Num OrElse IsNumericVar(operand)) Then
                        Dim target = If(operand.Kind = TK.Num AndAlso Not operand.Text.Contains("."), "int", If(operand.Kind = TK.Num, "numeric", Lookup(operand.Text).Type))
                        o.Add("__TONUM(" & colRef & ", '" & target & "')")
                        i = j + 1 : Continue While
                    End If
                    If decl IsNot Nothing AndAlso Not IsCharType(decl) AndAlso ColumnInfo.FromDecl("", decl) IsNot Nothing AndAlso IsStringOperand(operand) Then
                        o.Add(colRef) : o.Add(t(j + 1).Text)
                        o.Add("__CONVERT('" & decl & "', " & If(operand.Kind = TK.Var, VarName(operand.Text), "'" & operand.Text.Replace("'", "''") & "'") & ")")
                        If operand.Kind = TK.Var Then Lookup(operand.Text)
                        i = j + 3 : Continue While
                    End If
                End If
            End If
            Select Case x.Kind
                Case TK.Str
                    o.Add("'" & x.Text.Replace("'", "''") & "'")
                Case TK.QIdent
                    o.Add(Q(x.Text))
                Case TK.Var
                    Lookup(x.Text)
                    o.Add(VarName(x.Text))
                Case TK.Sym
                    ' A + with no string literal or character variable beside it is passed on, so
                    ' SQLite adds two character columns as numbers, where SQL Server concatenates
                    ' them.
                    If x.Text = "+" AndAlso ((i > 0 AndAlso IsStringOperand(t(i - 1))) OrElse IsStringOperand(nx)) Then
                        o.Add("||")
                    ElseIf x.Text = "." Then
                        If o.Count > 0 Then o(o.Count - 1) &= "." Else o.Add(".")
                        i += 1
                        If i < t.Count Then
                            Dim n2 = t(i)
                            o(o.Count - 1) &= If(n2.Kind = TK.QIdent, Q(n2.Text), n2.Text)
                        End If
                    ElseIf x.Text = "!<" Then
                        o.Add(">=")
                    ElseIf x.Text = "!>" Then
                        o.Add("<=")
                    Else
                        o.Add(x.Text)
                    End If
                Case Else
                    If x.IsWord("MAX") AndAlso i > 0 AndAlso t(i - 1).IsSym("(") AndAlso nx.IsSym(")") Then
                        o.Add("-1")
                    Else
                        o.Add(x.Text)
                    End If
            End Select
            If collateAfter.Contains(i) Then o.Add("COLLATE CI")
            i += 1
        End While
        Return String.Join(" ", o)
    End Function
End Class
