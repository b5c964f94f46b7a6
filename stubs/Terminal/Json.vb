' Shop terminal stand-in (stands in for the scales/POS server CYRELIN talks to over HTTP):
' the small JSON reader and writer it needs for request bodies, its seed file and its data files.

''' <summary>An unquoted JSON value (number, true, false, null, or nothing at all), kept as text.</summary>
Public Class Literal
    Public Text As String
    Public Sub New(t As String)
        Text = t
    End Sub
End Class

Public Class Field
    Public Name As String
    ''' <summary>String (a quoted value), Literal, Record or List(Of Object).</summary>
    Public Value As Object
End Class

''' <summary>A JSON object, its fields in the order they came; names compare without regard to case.</summary>
Public Class Record
    Public Fields As New List(Of Field)

    Public Function Find(name As String) As Field
        For Each f In Fields
            If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    Public Sub Put(name As String, value As Object)
        Dim f = Find(name)
        If f Is Nothing Then
            Fields.Add(New Field With {.Name = name, .Value = value})
        Else
            f.Value = value
        End If
    End Sub

    ''' <summary>The text of a scalar field, or Nothing when the record has no such field.</summary>
    Public Function Text(name As String) As String
        Dim f = Find(name)
        If f Is Nothing Then Return Nothing
        Return Json.ScalarText(f.Value)
    End Function
End Class

Public Module Json

    Public Function ScalarText(v As Object) As String
        If TypeOf v Is Literal Then Return DirectCast(v, Literal).Text
        If TypeOf v Is String Then Return DirectCast(v, String)
        Return ""
    End Function

    ''' <summary>
    ''' Reads one JSON value. With literally = True (request bodies of the senders that do not escape
    ''' values) strings are taken as they stand: a backslash is kept, and a quote ends the
    ''' string only where JSON can go on after it (before ":", "}", "]", the end, or a "," that is
    ''' followed by the next key or object). Otherwise (escaped bodies, the seed and data files)
    ''' escapes are decoded.
    ''' </summary>
    Public Function Parse(text As String, literally As Boolean) As Object
        Dim r As New Reader With {.S = text, .Literally = literally}
        Dim v = r.ReadValue()
        r.SkipWs()
        If r.Pos < text.Length Then Throw New FormatException("text after the JSON value at " & r.Pos)
        Return v
    End Function

    Private Class Reader
        Public S As String
        Public Pos As Integer
        Public Literally As Boolean

        Public Sub SkipWs()
            While Pos < S.Length AndAlso Char.IsWhiteSpace(S(Pos))
                Pos += 1
            End While
        End Sub

        Private Function Peek() As Char
            SkipWs()
            If Pos >= S.Length Then Throw New FormatException("unexpected end of JSON")
            Return S(Pos)
        End Function

        Private Sub Expect(c As Char)
            If Peek() <> c Then Throw New FormatException("expected " & c & " at " & Pos)
            Pos += 1
        End Sub

        Public Function ReadValue() As Object
            Select Case Peek()
                Case "{"c : Return ReadRecord()
                Case "["c : Return ReadList()
                Case """"c : Return ReadString()
                Case Else : Return ReadLiteral()
            End Select
        End Function

        Private Function ReadRecord() As Record
            Dim r As New Record
            Expect("{"c)
            If Peek() = "}"c Then Pos += 1 : Return r
            Do
                Dim name = ReadString()
                Expect(":"c)
                r.Put(name, ReadValue())
                Dim c = Peek()
                Pos += 1
                If c = "}"c Then Return r
                If c <> ","c Then Throw New FormatException("expected , or } at " & (Pos - 1))
            Loop
        End Function

        Private Function ReadList() As List(Of Object)
            Dim l As New List(Of Object)
            Expect("["c)
            If Peek() = "]"c Then Pos += 1 : Return l
            Do
                l.Add(ReadValue())
                Dim c = Peek()
                Pos += 1
                If c = "]"c Then Return l
                If c <> ","c Then Throw New FormatException("expected , or ] at " & (Pos - 1))
            Loop
        End Function

        ' Everything up to the next , } or ], e.g. 12 or 23.00 or nothing ("zona_fiscal": ,).
        Private Function ReadLiteral() As Literal
            Dim start = Pos
            While Pos < S.Length AndAlso ",}]".IndexOf(S(Pos)) < 0
                Pos += 1
            End While
            Return New Literal(S.Substring(start, Pos - start).Trim())
        End Function

        Private Function ReadString() As String
            Expect(""""c)
            Dim sb As New StringBuilder
            While Pos < S.Length
                Dim c = S(Pos)
                Pos += 1
                If c = """"c Then
                    If Not Literally OrElse Closes() Then Return sb.ToString()
                    sb.Append(c)
                ElseIf c = "\"c AndAlso Not Literally AndAlso Pos < S.Length Then
                    Dim e = S(Pos)
                    Pos += 1
                    Select Case e
                        Case "n"c : sb.Append(vbLf)
                        Case "r"c : sb.Append(vbCr)
                        Case "t"c : sb.Append(vbTab)
                        Case "b"c : sb.Append(ChrW(8))
                        Case "f"c : sb.Append(ChrW(12))
                        Case "u"c
                            sb.Append(ChrW(Convert.ToInt32(S.Substring(Pos, 4), 16)))
                            Pos += 4
                        Case Else : sb.Append(e)
                    End Select
                Else
                    sb.Append(c)
                End If
            End While
            Throw New FormatException("unterminated string")
        End Function

        Private Function Closes() As Boolean
            Dim i = NextNonWs(Pos)
            If i >= S.Length Then Return True
            Select Case S(i)
                Case ":"c, "}"c, "]"c : Return True
                Case ","c
                    i = NextNonWs(i + 1)
                    Return i < S.Length AndAlso (S(i) = """"c OrElse S(i) = "{"c)
            End Select
            Return False
        End Function

        Private Function NextNonWs(i As Integer) As Integer
            While i < S.Length AndAlso Char.IsWhiteSpace(S(i))
                i += 1
            End While
            Return i
        End Function
    End Class

    ''' <summary>A JSON string literal with the escapes JSON requires.</summary>
    Public Function Quote(s As String) As String
        Dim sb As New StringBuilder("""")
        For Each c In s
            Select Case c
                Case """"c : sb.Append("\""")
                Case "\"c : sb.Append("\\")
                Case vbLf : sb.Append("\n")
                Case vbCr : sb.Append("\r")
                Case vbTab : sb.Append("\t")
                Case Else
                    If AscW(c) < 32 Then sb.Append("\u" & AscW(c).ToString("x4")) Else sb.Append(c)
            End Select
        Next
        Return sb.Append("""").ToString()
    End Function

    ''' <summary>A record as one line of valid JSON; an empty literal is written as null.</summary>
    Public Function Write(r As Record) As String
        Dim parts As New List(Of String)
        For Each f In r.Fields
            Dim v As String
            If TypeOf f.Value Is String Then
                v = Quote(f.Value)
            Else
                v = ScalarText(f.Value)
                If v = "" Then v = "null"
            End If
            parts.Add(Quote(f.Name) & ": " & v)
        Next
        Return "{" & String.Join(", ", parts) & "}"
    End Function

End Module
