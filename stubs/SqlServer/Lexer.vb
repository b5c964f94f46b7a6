' Stand-in for Microsoft SQL Server: the T-SQL tokenizer and the batch parser that splits a batch
' into statements (no ';' needed) and IF [NOT] ... BEGIN ... END ELSE blocks.
Public Enum TK
    Word
    QIdent
    Str
    Num
    Var
    Sym
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public NPrefix As Boolean

    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub

    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TK.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TK.Sym AndAlso Text = s
    End Function

    Public ReadOnly Property Up As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property

    ' Identifier text (a word or a [quoted] name).
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Word OrElse Kind = TK.QIdent
        End Get
    End Property
End Class

Public Module Lexer
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                Dim t As New Tok(TK.Str, "")
                If c <> "'"c Then t.NPrefix = True : i += 1
                i += 1
                Dim sb As New StringBuilder()
                Do
                    If i >= n Then Throw New SqlError(105, 15, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue Do
                        i += 1 : Exit Do
                    End If
                    sb.Append(sql(i)) : i += 1
                Loop
                t.Text = sb.ToString()
                r.Add(t)
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                i += 1
                Dim sb As New StringBuilder()
                Do
                    If i >= n Then Throw New SqlError(105, 15, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue Do
                        i += 1 : Exit Do
                    End If
                    sb.Append(sql(i)) : i += 1
                Loop
                r.Add(New Tok(TK.QIdent, sb.ToString()))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                ' Exponent forms such as 1.5E3 are not one number here: the scan stops at E, which
                ' starts a separate word, while SQL Server reads the whole text as a float
                ' literal.
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                r.Add(New Tok(TK.Num, sql.Substring(s, i - s)))
            ElseIf c = "@"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                r.Add(New Tok(TK.Var, sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s = i
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                r.Add(New Tok(TK.Word, sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" Then
                    r.Add(New Tok(TK.Sym, two)) : i += 2
                Else
                    r.Add(New Tok(TK.Sym, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function
End Module

Public Class Stmt
    Public Kind As String ' IF, BLOCK, SIMPLE
    Public Cond As List(Of Tok)
    Public Body As Stmt
    Public ElseBody As Stmt
    Public Items As New List(Of Stmt)
    Public Toks As List(Of Tok)
End Class

Public Class BatchParser
    Private ReadOnly t As List(Of Tok)
    Private p As Integer

    Private Shared ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "IF", "BEGIN", "END", "ELSE", "CREATE", "ALTER", "DROP",
        "USE", "SET", "DECLARE", "MERGE", "BACKUP", "RESTORE", "PRINT", "EXEC", "EXECUTE", "WHILE", "TRUNCATE"}

    Public Sub New(tokens As List(Of Tok))
        t = tokens
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            SkipSemis()
            Return p >= t.Count
        End Get
    End Property

    Private Sub SkipSemis()
        While p < t.Count AndAlso t(p).IsSym(";") : p += 1 : End While
    End Sub

    Private Function Peek() As Tok
        Return If(p < t.Count, t(p), New Tok(TK.Sym, ""))
    End Function

    Public Function ParseStatement() As Stmt
        SkipSemis()
        Dim k = Peek()
        If k.IsWord("IF") Then
            p += 1
            Dim st As New Stmt With {.Kind = "IF", .Cond = ReadUntilStart(Nothing)}
            If p >= t.Count Then Throw New SqlError(102, 15, "Incorrect syntax near '" & If(st.Cond.Count > 0, st.Cond.Last().Text, "IF") & "'.")
            st.Body = ParseStatement()
            SkipSemis()
            If Peek().IsWord("ELSE") Then
                p += 1
                st.ElseBody = ParseStatement()
            End If
            Return st
        ElseIf k.IsWord("BEGIN") AndAlso Not (p + 1 < t.Count AndAlso t(p + 1).IsWord("TRAN", "TRANSACTION")) Then
            p += 1
            Dim st As New Stmt With {.Kind = "BLOCK"}
            Do
                SkipSemis()
                If p >= t.Count Then Throw New SqlError(102, 15, "Incorrect syntax near 'BEGIN'.")
                If Peek().IsWord("END") Then p += 1 : Exit Do
                st.Items.Add(ParseStatement())
            Loop
            Return st
        ElseIf k.IsWord("END", "ELSE") Then
            Throw New SqlError(156, 15, "Incorrect syntax near the keyword '" & k.Up & "'.")
        End If
        ' WHILE reaches here as an ordinary statement holding just its condition, and the
        ' statement after it is parsed on its own, so no loop forms as it would in SQL Server;
        ' BEGIN TRY and BEGIN CATCH likewise open a plain block above.
        Dim first = k
        p += 1
        Dim toks = New List(Of Tok) From {first}
        toks.AddRange(ReadUntilStart(first))
        Return New Stmt With {.Kind = "SIMPLE", .Toks = toks}
    End Function

    ' Reads tokens until a statement keyword at nesting level 0 (or ';') ends the current statement.
    Private Function ReadUntilStart(first As Tok) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim depth = 0
        Dim cases = 0
        Dim kind = If(first Is Nothing, "", first.Up)
        While p < t.Count
            Dim k = t(p)
            If k.IsSym("(") Then
                depth += 1
            ElseIf k.IsSym(")") Then
                depth -= 1
            ElseIf k.IsWord("CASE") Then
                cases += 1
            ElseIf k.IsWord("END") AndAlso cases > 0 Then
                cases -= 1
                r.Add(k) : p += 1 : Continue While
            ElseIf depth <= 0 AndAlso cases = 0 Then
                If k.IsSym(";") AndAlso kind <> "" Then p += 1 : Exit While
                If k.Kind = TK.Word AndAlso Starters.Contains(k.Text) AndAlso Not ContinuesStatement(kind, k, r) Then Exit While
            End If
            r.Add(k) : p += 1
        End While
        Return r
    End Function

    Private Shared Function ContinuesStatement(kind As String, k As Tok, sofar As List(Of Tok)) As Boolean
        If kind = "MERGE" Then Return True
        If k.IsWord("SET") AndAlso (kind = "UPDATE" OrElse kind = "ALTER") Then Return True
        If k.IsWord("SELECT") Then
            If kind = "INSERT" Then Return Not sofar.Any(Function(x) x.IsWord("VALUES"))
            If sofar.Count > 0 AndAlso sofar.Last().IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return True
        End If
        If kind = "CREATE" OrElse kind = "DROP" OrElse kind = "ALTER" Then
            ' CREATE/DROP/ALTER DATABASE/TABLE name: the word after the object kind is a name.
            If sofar.Count <= 1 Then Return True
        End If
        Return False
    End Function
End Class
