' Shop terminal stand-in: stands in for the scales (Balança) and POS servers that CYRELIN sends its
' articles, families, VAT rates, units and operators to, and receives them, its fiscal zone, its
' cash desks and its payment modes from, over HTTP on port 7878. It keeps what it is sent and
' serves it back in the layouts CYRELIN's receive classes parse.
'
' Start: mono Terminal.exe [address:port] [data folder]
'        (defaults 127.0.0.1:7878 and the folder "data" beside Terminal.exe)
' It starts from seed.json beside Terminal.exe (the fiscal zone and the cash desks) and then from
' <data folder>/<table>.json, one file per table, rewritten after every POST.
'
' The contract (tables are named without regard to case; /year/ and /site/ name the same store):
'
' POST or PUT /year/<table> or /site/<table>
'   Body: objects joined by "," with or without the enclosing [ ], values as the senders write
'   them: JSON-escaped for familias and ivas, not escaped for the other tables. Each object is
'   stored under its "codigo", else "numero", else "cash_id", else "mpay_number"; its fields
'   replace those of the object already stored under that key (fields it does not carry are kept).
'   Reply 200 OK {"status":"OK","count":<objects stored>}; 400 when the body cannot be read.
'
' GET /year/<table>[?seek={"<key>":"<last key>"}&limit=<n>]
'   The stored objects in key order whose key is after the seek value (none given: from the first),
'   at most limit (100 when absent). Articles are ordered by code as text (ordinal), the other
'   tables by number where both keys are numbers, else as text. Nothing left: exactly  []
'   Reply 200 OK, Content-Type application/json; charset=utf-8, with Content-Length.
'
'   /year/artigos: a JSON array, one object per line, values as stored, e.g.
'     [{"codigo": "1001", "designacao": "Pão", "preco1": "1.20"},
'     {"codigo": "1002", ...}]
'
'   Every other table: the line layout ClsReceberFamilias/IVAS/Operadores read with InStr/Mid:
'   one field per line, the name quoted, ": ", the value quoted or not, a comma, LF (no CR);
'   each object ends with the unparsed field "_": 0 so the last parsed field also ends in ",LF".
'   Objects are joined by ","; the page is wrapped in [ ]. E.g. /year/empresas:
'     [{
'     "codigo": 1,
'     "nome": "Loja Central",
'     "zona_fiscal": 1,
'     "_": 0
'     }]
'   The fields each reader parses come first, in this order, quoted ("x") or not (x); one the
'   table does not hold goes out as "" or 0; the other stored fields follow as stored:
'     familias    "codigo" "descricao" "descricao2" "img" "tipo" "categoria" "dep" "blacklist"
'                 seccao seccao2 btn_fnt btn_plt btn_rgb grupo                  (paged by codigo)
'     ivas        zona_fiscal numero "descricao" taxa                           (paged by numero)
'     operadores  numero "nome" "password" "rem_artlist" admin alt_precos sem_preco
'                 fecha_contas no_parc_tran     (password as it was sent: base64; paged by numero)
'     empresas    codigo "nome" zona_fiscal
'                 ClsReceberZonaFiscal: GET /year/empresas, ZFiscal = zona_fiscal of the object
'     caixas      "posto" "cash_id" "cash_ip" "cash_desc" onoff                 (paged by cash_id)
'                 ClsReceberTerminais: GET /year/caixas (also answered as /year/BM5CAIXAIP and
'                 /year/terminais); one object per cash desk, for the BM5CAIXAIP columns Posto,
'                 CASH_ID, CASH_IP, CASH_DESC, OnOff (onoff 1 = on, 0 = off)
'     modospagamento  mpay_number "descricao" type                          (paged by mpay_number)
'                 ClsReceberModosPagamento: GET /year/modospagamento, for the MODOSPAGAMENTO
'                 columns Mpay_number, Descricao, Type (0 Entrada/Saída, 1 Entrada, 2 Oculto)
'     unidades and any other table: its stored fields only, quoted as they were sent.

Module Program

    ReadOnly Tables As New Dictionary(Of String, Dictionary(Of String, Record))
    Dim DataDir As String

    ' The fields each receive class reads, in its order; "#" marks a value it reads unquoted.
    ReadOnly Layouts As New Dictionary(Of String, String()) From {
        {"familias", {"codigo", "descricao", "descricao2", "img", "tipo", "categoria", "dep", "blacklist",
                      "#seccao", "#seccao2", "#btn_fnt", "#btn_plt", "#btn_rgb", "#grupo"}},
        {"ivas", {"#zona_fiscal", "#numero", "descricao", "#taxa"}},
        {"operadores", {"#numero", "nome", "password", "rem_artlist", "#admin", "#alt_precos", "#sem_preco",
                        "#fecha_contas", "#no_parc_tran"}},
        {"empresas", {"#codigo", "nome", "#zona_fiscal"}},
        {"caixas", {"posto", "cash_id", "cash_ip", "cash_desc", "#onoff"}},
        {"modospagamento", {"#mpay_number", "descricao", "#type"}}}

    ReadOnly KeyFields As String() = {"codigo", "numero", "cash_id", "mpay_number"}
    ' The tables whose senders (ClsEnviarFamilias, ClsEnviarIvas) escape " and \ in their values.
    ReadOnly Escaped As String() = {"familias", "ivas"}
    ReadOnly Utf8 As New UTF8Encoding(False)

    Sub Main(args As String())
        Dim address = If(args.Length > 0, args(0), "127.0.0.1:7878")
        Dim exeDir = AppDomain.CurrentDomain.BaseDirectory
        DataDir = If(args.Length > 1, args(1), Path.Combine(exeDir, "data"))
        Directory.CreateDirectory(DataDir)
        LoadData(Path.Combine(exeDir, "seed.json"))

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://" & address & "/")
        listener.Start()
        Console.WriteLine("Terminal stand-in on http://" & address & "/, data in " & DataDir)
        Do
            Dim ctx = listener.GetContext()
            Dim status = 200
            Dim body As String
            Try
                body = Answer(ctx.Request, status)
            Catch ex As Exception
                status = 500
                body = "{""status"":" & Json.Quote(ex.Message) & "}"
            End Try
            Console.WriteLine(ctx.Request.HttpMethod & " " & ctx.Request.RawUrl & " -> " & status)
            Try
                Reply(ctx.Response, status, body)
            Catch ex As Exception
                Console.WriteLine("  reply failed: " & ex.Message)
            End Try
        Loop
    End Sub

    Sub Reply(res As HttpListenerResponse, status As Integer, body As String)
        Dim bytes = Utf8.GetBytes(body)
        res.StatusCode = status
        res.StatusDescription = If(status = 200, "OK", If(status = 400, "Bad Request",
                                If(status = 404, "Not Found", If(status = 405, "Method Not Allowed", "Internal Server Error"))))
        res.ContentType = "application/json; charset=utf-8"
        res.ContentLength64 = bytes.Length
        res.KeepAlive = False
        res.OutputStream.Write(bytes, 0, bytes.Length)
        res.Close()
    End Sub

    Function Answer(req As HttpListenerRequest, ByRef status As Integer) As String
        Dim parts = req.Url.AbsolutePath.Trim("/"c).Split("/"c)
        If parts.Length <> 2 OrElse Not (parts(0).ToLowerInvariant() = "year" OrElse parts(0).ToLowerInvariant() = "site") Then
            status = 404
            Return "{""status"":""no such path""}"
        End If
        Dim table = TableName(parts(1))
        Select Case req.HttpMethod.ToUpperInvariant()
            Case "GET"
                Return Page(table, req.QueryString("seek"), req.QueryString("limit"))
            Case "POST", "PUT"
                Dim text As String
                Using rd As New StreamReader(req.InputStream, Utf8)
                    text = rd.ReadToEnd()
                End Using
                Return Store(table, text, status)
            Case Else
                status = 405
                Return "{""status"":""GET, POST or PUT""}"
        End Select
    End Function

    Function TableName(name As String) As String
        name = name.ToLowerInvariant()
        If name = "bm5caixaip" OrElse name = "terminais" Then Return "caixas"
        Return name
    End Function

    Function Rows(table As String) As Dictionary(Of String, Record)
        If Not Tables.ContainsKey(table) Then Tables(table) = New Dictionary(Of String, Record)
        Return Tables(table)
    End Function

    Function KeyOf(r As Record) As String
        For Each k In KeyFields
            Dim v = r.Text(k)
            If v IsNot Nothing AndAlso v.Trim() <> "" Then Return v.Trim()
        Next
        Return Nothing
    End Function

    ' Adds each object to the table, field by field over the one stored under the same key.
    Function Store(table As String, text As String, ByRef status As Integer) As String
        Dim items As List(Of Object)
        Try
            text = text.Trim()
            If Not text.StartsWith("[") Then text = "[" & text & "]"
            items = DirectCast(Json.Parse(text, Not Escaped.Contains(table)), List(Of Object))
        Catch ex As Exception
            status = 400
            Return "{""status"":" & Json.Quote("unreadable body: " & ex.Message) & "}"
        End Try
        Dim table_ = Rows(table)
        Dim count = 0
        For Each item In items
            Dim r = TryCast(item, Record)
            If r Is Nothing Then Continue For
            Dim key = KeyOf(r)
            If key Is Nothing Then Continue For
            If table_.ContainsKey(key) Then
                For Each f In r.Fields
                    table_(key).Put(f.Name, f.Value)
                Next
            Else
                table_(key) = r
            End If
            count += 1
        Next
        SaveTable(table)
        Return "{""status"":""OK"",""count"":" & count & "}"
    End Function

    Function CompareKeys(table As String, a As String, b As String) As Integer
        Dim x, y As Decimal
        If table <> "artigos" AndAlso Decimal.TryParse(a, NumberStyles.Number, CultureInfo.InvariantCulture, x) AndAlso
           Decimal.TryParse(b, NumberStyles.Number, CultureInfo.InvariantCulture, y) Then Return x.CompareTo(y)
        Return String.CompareOrdinal(a, b)
    End Function

    Function Page(table As String, seek As String, limitText As String) As String
        Dim after As String = Nothing
        If Not String.IsNullOrEmpty(seek) Then
            Dim r = TryCast(Json.Parse(seek, False), Record)
            If r IsNot Nothing AndAlso r.Fields.Count > 0 Then after = Json.ScalarText(r.Fields(0).Value)
        End If
        Dim limit As Integer
        If Not Integer.TryParse(limitText, limit) OrElse limit <= 0 Then limit = 100

        Dim table_ = Rows(table)
        Dim keys = table_.Keys.ToList()
        keys.Sort(Function(a, b) CompareKeys(table, a, b))
        Dim picked = keys.Where(Function(k) after Is Nothing OrElse CompareKeys(table, k, after) > 0).
                          Take(limit).Select(Function(k) table_(k)).ToList()
        If picked.Count = 0 Then Return "[]"
        If table = "artigos" Then Return "[" & String.Join("," & vbLf, picked.Select(Function(r) Json.Write(r))) & "]"
        Return "[" & String.Join(",", picked.Select(Function(r) Lines(table, r))) & "]"
    End Function

    ' One object in the line layout the InStr/Mid readers need (see the top of this file).
    Function Lines(table As String, r As Record) As String
        Dim sb As New StringBuilder("{" & vbLf)
        Dim written As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim layout As String() = Nothing
        If Layouts.TryGetValue(table, layout) Then
            For Each spec In layout
                Dim quoted = Not spec.StartsWith("#")
                Dim name = spec.TrimStart("#"c)
                Dim value = r.Text(name)
                If value Is Nothing Then value = If(quoted, "", "0")
                AddLine(sb, name, value, quoted)
                written.Add(name)
            Next
        End If
        For Each f In r.Fields
            If Not written.Contains(f.Name) Then AddLine(sb, f.Name, Json.ScalarText(f.Value), TypeOf f.Value Is String)
        Next
        Return sb.Append("""_"": 0" & vbLf & "}").ToString()
    End Function

    Sub AddLine(sb As StringBuilder, name As String, value As String, quoted As Boolean)
        value = value.Replace(vbCr, " ").Replace(vbLf, " ")
        If quoted Then
            value = """" & value & """"
        ElseIf value = "null" Then
            value = ""
        Else
            value = value.Trim()
        End If
        sb.Append("""" & name & """: " & value & "," & vbLf)
    End Sub

    ' The seed first (an object of table name: array of objects), then each table's data file.
    Sub LoadData(seedFile As String)
        If File.Exists(seedFile) Then
            Dim seed = DirectCast(Json.Parse(File.ReadAllText(seedFile, Utf8), False), Record)
            For Each f In seed.Fields
                Fill(TableName(f.Name), DirectCast(f.Value, List(Of Object)))
            Next
        End If
        For Each file_ In Directory.GetFiles(DataDir, "*.json")
            Dim table = TableName(Path.GetFileNameWithoutExtension(file_))
            Tables.Remove(table)
            Fill(table, DirectCast(Json.Parse(File.ReadAllText(file_, Utf8), False), List(Of Object)))
        Next
    End Sub

    Sub Fill(table As String, items As List(Of Object))
        Dim table_ = Rows(table)
        For Each item In items
            Dim r = DirectCast(item, Record)
            table_(KeyOf(r)) = r
        Next
    End Sub

    Sub SaveTable(table As String)
        Dim lines = Rows(table).Values.Select(Function(r) Json.Write(r))
        File.WriteAllText(Path.Combine(DataDir, table & ".json"), "[" & String.Join("," & vbLf, lines) & "]" & vbLf, Utf8)
    End Sub

End Module
