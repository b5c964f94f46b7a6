Imports System.Data.SqlClient
Imports System.Net
Imports System.IO
Imports System.Text

''' <summary>
''' Pulls the remote article catalogue page by page and merges each page into the local Artigos
''' table for the current company.
''' </summary>
Public Class ClsReceberArtigos
    ''' <summary>
    ''' Holds the description of the last error caught by Recebe_pedido, so the caller can tell
    ''' whether the download ended with an error. Nothing here clears it, so a value from an earlier
    ''' run stays until another error overwrites it.
    ''' </summary>
    Public Shared Controlo As String = ""
    ''' <summary>
    ''' Tabela is appended straight after the port, so it must carry its own leading "/". The method
    ''' returns when a page has no object, when a page's highest code repeats the previous page's,
    ''' or after an error has been reported.
    ''' </summary>
    Public Shared Sub Recebe_pedido(ByVal IP As String, ByVal porta As Integer, Tabela As String)
        Dim oWC As New System.Net.WebClient
        Dim StrSQL As String
        Dim check_ As String

        Dim ultimo As String = ""
        Dim response As String = ""
        Dim inst As Long = 0
        'Retorno dos dados decifrados
        Dim MsgDescodificada As String = ""
        Dim linhas As Long = 0
        Dim tentativa As String = ""

        ' Stays empty, so the first request seeks from the empty code and gets the first 100
        ' items.
        Dim codigo As String = ""
        Dim codigo2 As String = ""
        Dim designacao As String = ""
        Dim designacao2 As String = ""
        Dim familia As String = ""
        Dim img As String = ""
        Dim desactivo As Boolean
        Dim num_unidades As Integer
        Dim unidades As String = ""
        Dim ultimo_custo As String = ""
        Dim custo_medio As String = ""
        Dim margem1 As String = ""
        Dim margem2 As String = ""
        Dim margem3 As String = ""
        Dim margem4 As String = ""
        Dim preco1 As String = ""
        Dim preco2 As String = ""
        Dim preco3 As String = ""
        Dim preco4 As String = ""
        Dim desconto As String = ""
        Dim n_iva As Integer
        Dim iva As String = ""
        Dim n_iva_compra As String = ""
        Dim iva_compra As String = ""
        Dim stock_minimo As String = ""
        Dim stock As String = ""
        Dim d_entrada As String = ""
        Dim d_saida As String = ""
        Dim d_alterado As String = ""
        Dim baixa_stock As Boolean
        Dim flg_rast As Boolean
        Dim flg_mov_val As Boolean
        Dim flg_obs_unic As Boolean
        Dim flg_preco As Boolean
        Dim flg_qtd As Boolean
        Dim sel_aux As Boolean
        Dim flg_alt As Integer
        Dim seccao As Integer
        Dim seccao2 As Integer
        Dim num_ing As String = ""
        Dim num_isencao As Integer
        Dim num_etq As Integer
        Dim qtd_etq As Integer
        Dim num_bal As Integer
        Dim num_emb As Integer
        Dim tara_fixa As String = ""
        Dim desc_peso As String = ""
        Dim peso_unit As String = ""
        Dim cod_lote As String = ""
        Dim prazo As Integer
        Dim prazo2 As Integer
        Dim quant_unidad As String = ""
        Dim quant_base As String = ""
        Dim unidade_base As String = ""
        Dim qtd_min As String = ""
        Dim qtd_max As String = ""
        Dim qtd_def As String = ""
        Dim btn_fnt As String = ""
        Dim btn_plt As String = ""
        Dim btn_rgb As String = ""
        Dim num_nutr As String = ""
        Dim flg_assoc_tot As Boolean
        Dim flg_menu_tot As Boolean
        Dim ContaReg As Long = 0
        Dim SqLConson As SqlClient.SqlConnection = Nothing
        Dim SqLConson2 As SqlClient.SqlConnection = Nothing



        ' Grows by the rows merged from each page and is the value the form shows.
        Dim Count As Long = 0
        Dim CountMax As Long = 0

        Dim Enc As String = ""
        Dim LastArtigo As Long = 0
        Dim pag As Integer

        Dim ultimoStart As String = ""

        ' Any runtime error below jumps to PROBLEMA. This includes a failed request, a timeout or
        ' a failing SQL statement. Pages merged before the error stay in the table.
        On Error GoTo PROBLEMA
        Dim Data_ultimo = DateTime.Now
        Dim newDate As DateTime
        Dim Continua As Boolean = False


' GoTo BEGIN lands here after each merged page, so every new request starts from this point.
BEGIN:
        ' Never ends on its own. Each pass fetches one page and leaves only through GoTo BEGIN,
        ' Exit Sub or the error handler.
        While True

            ' Pumps window messages so the form keeps repainting and the counter can update during
            ' the download.
            Application.DoEvents()

            If Trim(ultimoStart) = "" Then
                ' First pass only: with codigo empty this asks for the first 100 items. Later
                ' pages set ultimoStart at the end of the merge.
                ultimoStart = "?seek={""codigo"":""" & codigo & """}&limit=100"
            End If

            Dim httpRequest_Art As HttpWebRequest = WebRequest.Create("http://" & IP & ":" & porta & Tabela & Trim(ultimoStart))
            ' Timeout is in milliseconds, so the server has one second to answer each page. A
            ' slower answer raises an error and ends the run through PROBLEMA.
            httpRequest_Art.Timeout = 1000
            Dim response_Art As WebResponse = httpRequest_Art.GetResponse()

            Application.DoEvents()

            ' Get the stream containing all content returned by the requested server.
            Dim dataStream As Stream = response_Art.GetResponseStream()
            ' In VB this declares a one-element array, so every Read returns at most one byte.
            Dim buffer(0) As Byte
            ' Bytes are gathered first and decoded once at the end, so a multi-byte UTF-8
            ' character is never split between two reads.
            Dim resultado As New List(Of Byte)
            'String para guardar pedido por completo
            Dim Pacote_completo As String
            Dim ContBytes As Integer

            'Lê a resposta
            ContBytes = dataStream.Read(buffer, 0, buffer.Length)

            ' Read returns 0 only at the end of the stream, which ends the page.
            While ContBytes <> 0
                For index As Integer = 0 To ContBytes - 1
                    Application.DoEvents()
                    resultado.Add(buffer(index))
                Next

                ContBytes = dataStream.Read(buffer, 0, buffer.Length)
                Application.DoEvents()
            End While
            Application.DoEvents()

            response = System.Text.Encoding.UTF8.GetString(resultado.ToArray())

            ' Removes the array's closing "]" at the end of the text; any "]" inside a value is
            ' kept. The closing bracket is appended back when the text is passed
            ' to SQL, so the JSON array stays well formed.
            response = response.TrimEnd()
            If response.EndsWith("]") Then response = response.Substring(0, response.Length - 1)

            ' Any "}" means the page holds at least one object. An empty array, now just "[", has
            ' none.
            inst = InStr(1, response, "}")

            While response <> ""

                inst = InStr(1, response, "}")

                ' No "}" means an empty page, which is how the end of the catalogue is detected.
                If inst > 0 Then

                    ' MAX over nvarchar compares text, not numbers: for codes "9" and "10" the
                    ' result is "9". That value becomes the seek key for the next page.
                    StrSQL = "Declare @json NVARCHAR(MAX) " &
                                         "Set @json =  @dados SELECT MAX(codigo) AS MAXVALUE 
                                            FROM OPENJSON(@json)
                                            WITH
                                            (
                                            Codigo nvarchar(30) '$.codigo'
                                            );"

                    SqLConson = New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                    Dim sqlcmd As New SqlClient.SqlCommand(StrSQL, SqLConson)
                    ' Single quotes in any value are replaced by spaces and stored that way. The
                    ' page text goes in as a parameter and is not spliced into the SQL.
                    sqlcmd.Parameters.AddWithValue("@dados", Replace(response, "'", " ") & "]")
                    SqLConson.Open()
                    sqlcmd.ExecuteNonQuery()
                    ' ExecuteScalar returns the first column of the first row, which is the page's
                    ' highest code.
                    ultimo = sqlcmd.ExecuteScalar()
                    SqLConson.Close()
                    SqLConson.Dispose()

                    ' Stops when the highest code has not moved since the previous page, which
                    ' ends the loop if the server keeps returning the same last page. check_
                    ' starts as Nothing, which VB compares equal to "". So a first page whose
                    ' highest code is empty also ends the run before anything is merged.
                    If ultimo = check_ Then Exit Sub

                    check_ = ultimo

                    ' One MERGE per page, keyed on Codigo plus CodEmpresa, so equal codes under
                    ' other companies are left alone. Being a single statement, a page is applied
                    ' whole or not at all. Existing rows get every field overwritten, and a date
                    ' of "0000-00-00" becomes 1990-01-01. New rows take their three dates the same
                    ' way. If a page repeats a code that already
                    ' exists for this company, MERGE raises an error, because a target row may be
                    ' changed only once per statement.
                    StrSQL = "Declare @json NVARCHAR(MAX) " &
                                         "Set @json =  @dados MERGE INTO [dbo].[Artigos] t
                                        USING
                                        (
	                                        SELECT codigo,
		                                        codigo2,
		                                        designacao,
		                                        designacao2,
		                                        familia,
		                                        img,
		                                        desactivo,
		                                        num_unidades,
		                                        unidades,
		                                        ultimo_custo,
		                                        custo_medio,
		                                        margem1,
		                                        margem2,
		                                        margem3,
		                                        margem4,
		                                        preco1,
		                                        preco2,
		                                        preco3,
		                                        preco4,
		                                        desconto,
		                                        n_iva,
		                                        iva,
		                                        n_iva_compra,
		                                        iva_compra,
		                                        stock_minimo,
		                                        stock,
		                                        d_entrada,
		                                        d_saida,
		                                        d_alterado,
		                                        baixa_stock,
		                                        flg_rast,
		                                        flg_mov_val,
		                                        flg_obs_unic,
		                                        flg_preco,
		                                        flg_qtd,
		                                        sel_aux,
		                                        flg_alt,
		                                        seccao,
		                                        seccao2,
		                                        num_ing,
		                                        num_isencao,
		                                        num_etq,
		                                        qtd_etq,
		                                        num_bal,
		                                        num_emb,
		                                        tara_fixa,
		                                        desc_peso,
		                                        peso_unit,
		                                        cod_lote,
		                                        prazo,
		                                        prazo2,
		                                        quant_unidad,
		                                        quant_base,
		                                        unidade_base,
		                                        qtd_min,
		                                        qtd_max,
		                                        qtd_def,
		                                        btn_fnt,
		                                        btn_plt,
		                                        btn_rgb,
		                                        num_nutr,
		                                        flg_assoc_tot,
		                                        flg_menu_tot
		                                         FROM OPENJSON(@json)
	                                        WITH
                                            (
	                                        Codigo nvarchar(30) '$.codigo', 
	                                        Codigo2 nvarchar(30)'$.codigo2',
	                                        Designacao nvarchar(100) '$.designacao',
	                                        Designacao2 nvarchar(100)'$.designacao2',
	                                        Familia nvarchar(50)'$.familia',
	                                        img nvarchar(200)'$.img',
	                                        Desactivo bit '$.desactivo',
	                                        Num_unidades tinyint '$.num_unidades',
	                                        Unidades nvarchar(50) '$.unidades',
	                                        Ultimo_custo nvarchar(50) '$.ultimo_custo',
	                                        Custo_medio nvarchar(50) '$.custo_medio',
	                                        Margem1 nvarchar(50) '$.margem1',
	                                        Margem2 nvarchar(50) '$.margem2',
	                                        Margem3 nvarchar(50) '$.margem3',
	                                        Margem4 nvarchar(50) '$.margem4',
	                                        Preco1 nvarchar(50) '$.preco1',
	                                        Preco2 nvarchar(50) '$.preco2',
	                                        Preco3 nvarchar(50) '$.preco3',
	                                        Preco4 nvarchar(50) '$.preco4',
	                                        Desconto nvarchar(50) '$.desconto',
	                                        N_iva tinyint '$.n_iva',
	                                        Iva nvarchar(50) '$.iva',
	                                        N_iva_compra nvarchar(50) '$.n_iva_compra',
	                                        Iva_compra nvarchar(50) '$.iva_compra',
	                                        Stock_minimo nvarchar(50) '$.stock_minimo',
	                                        Stock nvarchar(50) '$.stock',
	                                        D_entrada nvarchar(10) '$.d_entrada',
	                                        D_saida nvarchar(10) '$.d_saida',
	                                        D_alterado nvarchar(10) '$.d_alterado',
	                                        baixa_stock bit '$.baixa_stock',
	                                        flg_rast bit '$.flg_rast',
	                                        flg_mov_val bit '$.flg_mov_val',
	                                        flg_obs_unic bit '$.flg_obs_unic',
	                                        flg_preco bit '$.flg_preco',
	                                        flg_qtd bit '$.flg_qtd',
	                                        sel_aux bit '$.sel_aux',
	                                        flg_alt tinyint '$.flg_alt',
	                                        seccao tinyint '$.seccao',
	                                        seccao2 tinyint '$.seccao2',
	                                        num_ing nvarchar(50) '$.num_ing',
	                                        num_isencao tinyint '$.num_isencao',
	                                        num_etq tinyint '$.num_etq',
	                                        qtd_etq smallint '$.qtd_etq',
	                                        num_bal tinyint '$.num_bal',
	                                        num_emb tinyint '$.num_emb',
	                                        tara_fixa nvarchar(50) '$.tara_fixa',
	                                        desc_peso nvarchar(50) '$.desc_peso',
	                                        peso_unit nvarchar(50) '$.peso_unit',
	                                        cod_lote nvarchar(20) '$.cod_lote',
	                                        prazo tinyint '$.prazo',
	                                        prazo2 tinyint '$.prazo2',
	                                        quant_unidad nvarchar(50) '$.quant_unidad',
	                                        quant_base nvarchar(50) '$.quant_base',
	                                        unidade_base nvarchar(30) '$.unidade_base',
	                                        qtd_min nvarchar(50) '$.qtd_min',
	                                        qtd_max nvarchar(50) '$.qtd_max',
	                                        qtd_def nvarchar(50) '$.qtd_def',
	                                        btn_fnt nvarchar(50) '$.btn_fnt',
	                                        btn_plt nvarchar(50) '$.btn_plt',
	                                        btn_rgb nvarchar(50) '$.btn_rgb',
	                                        num_nutr nvarchar(50) '$.num_nutr',
	                                        flg_assoc_tot bit '$.flg_assoc_tot',
	                                        flg_menu_tot bit '$.flg_menu_tot'
	                                        )
                                        ) s
                                        ON t.Codigo = s.codigo AND t.CodEmpresa = @CodEmpresa 
                                        WHEN MATCHED
	                                        THEN
                                            UPDATE SET
	                                        t.CodEmpresa = @CodEmpresa,
	                                        t.Codigo = s.Codigo,
	                                        t.Codigo2 = s.Codigo2,
	                                        t.Designacao = s.Designacao,
	                                        t.Designacao2 = s.Designacao2,
	                                        t.Familia = s.Familia,
	                                        t.img = s.img,
	                                        t.Desactivo = s.Desactivo,
	                                        t.Num_unidades = s.Num_unidades,
	                                        t.Unidades = s.Unidades,
	                                        t.Ultimo_custo = s.Ultimo_custo,
	                                        t.Custo_medio = s.Custo_medio,
	                                        t.Margem1 = s.Margem1,
	                                        t.Margem2 = s.Margem2,
	                                        t.Margem3 = s.Margem3,
	                                        t.Margem4 = s.Margem4,
	                                        t.Preco1 = s.Preco1,
	                                        t.Preco2 = s.Preco2,
	                                        t.Preco3 = s.Preco3,
	                                        t.Preco4 = s.Preco4,
	                                        t.Desconto = s.Desconto,
	                                        t.N_iva = s.N_iva,
											t.iva = s.iva,
	                                        t.N_iva_compra = s.N_iva_compra,
	                                        t.Iva_compra = s.Iva_compra,
	                                        t.Stock_minimo = s.Stock_minimo,
	                                        t.Stock = s.Stock,
	                                        t.D_entrada = 
		                                        case when s.d_entrada ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
		                                        else CONVERT(smalldatetime,s.d_entrada) end,
	                                        t.D_saida = 
		                                        case when s.d_saida ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
		                                        else CONVERT(smalldatetime,s.d_saida) end,
	                                        t.D_alterado = 
		                                        case when s.d_alterado ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
		                                        else CONVERT(smalldatetime,s.d_alterado) end,
	                                        t.baixa_stock = s.baixa_stock,
	                                        t.flg_rast = s.flg_rast,
	                                        t.flg_mov_val = s.flg_mov_val,
	                                        t.flg_obs_unic = s.flg_obs_unic,
	                                        t.flg_preco = s.flg_preco,
	                                        t.flg_qtd = s.flg_qtd,
	                                        t.sel_aux = s.sel_aux,
	                                        t.flg_alt = s.flg_alt,
	                                        t.seccao = s.seccao,
	                                        t.seccao2 = s.seccao2,
	                                        t.num_ing = s.num_ing,
	                                        t.num_isencao = s.num_isencao,
	                                        t.num_etq = s.num_etq,
	                                        t.qtd_etq = s.qtd_etq,
	                                        t.num_bal = s.num_bal,
	                                        t.num_emb = s.num_emb,
	                                        t.tara_fixa = s.tara_fixa,
	                                        t.desc_peso = s.desc_peso,
	                                        t.peso_unit = s.peso_unit,
	                                        t.cod_lote = s.cod_lote,
	                                        t.prazo = s.prazo,
	                                        t.prazo2 = s.prazo2,
	                                        t.quant_unidad = s.quant_unidad,
	                                        t.quant_base = s.quant_base,
	                                        t.unidade_base = s.unidade_base,
	                                        t.qtd_min = s.qtd_min,
	                                        t.qtd_max = s.qtd_max,
	                                        t.qtd_def = s.qtd_def,
	                                        t.btn_fnt = s.btn_fnt,
	                                        t.btn_plt = s.btn_plt,
	                                        t.btn_rgb = s.btn_rgb,
	                                        t.num_nutr = s.num_nutr,
	                                        t.flg_assoc_tot = s.flg_assoc_tot,
	                                        t.flg_menu_tot = s.flg_menu_tot
                                        WHEN NOT MATCHED THEN
	                                        INSERT(codempresa,
		                                        codigo,
		                                        codigo2,
		                                        designacao,
		                                        designacao2,
		                                        familia,
		                                        img,
		                                        desactivo,
		                                        num_unidades,
		                                        unidades,
		                                        ultimo_custo,
		                                        custo_medio,
		                                        margem1,
		                                        margem2,
		                                        margem3,
		                                        margem4,
		                                        preco1,
		                                        preco2,
		                                        preco3,
		                                        preco4,
		                                        desconto,
		                                        n_iva,
		                                        iva,
		                                        n_iva_compra,
		                                        iva_compra,
		                                        stock_minimo,
		                                        stock,
		                                        d_entrada,
		                                        d_saida,
		                                        d_alterado,
		                                        baixa_stock,
		                                        flg_rast,
		                                        flg_mov_val,
		                                        flg_obs_unic,
		                                        flg_preco,
		                                        flg_qtd,
		                                        sel_aux,
		                                        flg_alt,
		                                        seccao,
		                                        seccao2,
		                                        num_ing,
		                                        num_isencao,
		                                        num_etq,
		                                        qtd_etq,
		                                        num_bal,
		                                        num_emb,
		                                        tara_fixa,
		                                        desc_peso,
		                                        peso_unit,
		                                        cod_lote,
		                                        prazo,
		                                        prazo2,
		                                        quant_unidad,
		                                        quant_base,
		                                        unidade_base,
		                                        qtd_min,
		                                        qtd_max,
		                                        qtd_def,
		                                        btn_fnt,
		                                        btn_plt,
		                                        btn_rgb,
		                                        num_nutr,
		                                        flg_assoc_tot,
		                                        flg_menu_tot)
                                          VALUES
                                          (
                                          @CodEmpresa,
                                          s.codigo,
	                                        s.codigo2,
	                                        s.designacao,
	                                        s.designacao2,
	                                        s.familia,
	                                        s.img,
	                                        s.desactivo,
	                                        s.num_unidades,
	                                        s.unidades,
	                                        s.ultimo_custo,
	                                        s.custo_medio,
	                                        s.margem1,
	                                        s.margem2,
	                                        s.margem3,
	                                        s.margem4,
	                                        s.preco1,
	                                        s.preco2,
	                                        s.preco3,
	                                        s.preco4,
	                                        s.desconto,
	                                        s.n_iva,
	                                        s.iva,
	                                        s.n_iva_compra,
	                                        s.iva_compra,
	                                        s.stock_minimo,
	                                        s.stock,
                                            case when s.d_entrada ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
	                                        else CONVERT(smalldatetime,s.d_entrada) end,
	                                        case when s.d_saida ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
	                                        else CONVERT(smalldatetime,s.d_saida) end,
	                                        case when s.d_alterado ='0000-00-00' then CONVERT(smalldatetime,'1990-01-01')
	                                        else CONVERT(smalldatetime,s.d_alterado) end,
	                                        s.baixa_stock,
	                                        s.flg_rast,
	                                        s.flg_mov_val,
	                                        s.flg_obs_unic,
	                                        s.flg_preco,
	                                        s.flg_qtd,
	                                        s.sel_aux,
	                                        s.flg_alt,
	                                        s.seccao,
	                                        s.seccao2,
	                                        s.num_ing,
	                                        s.num_isencao,
	                                        s.num_etq,
	                                        s.qtd_etq,
	                                        s.num_bal,
	                                        s.num_emb,
	                                        s.tara_fixa,
	                                        s.desc_peso,
	                                        s.peso_unit,
	                                        s.cod_lote,
	                                        s.prazo,
	                                        s.prazo2,
	                                        s.quant_unidad,
	                                        s.quant_base,
	                                        s.unidade_base,
	                                        s.qtd_min,
	                                        s.qtd_max,
	                                        s.qtd_def,
	                                        s.btn_fnt,
	                                        s.btn_plt,
	                                        s.btn_rgb,
	                                        s.num_nutr,
	                                        s.flg_assoc_tot,
	                                        s.flg_menu_tot
                                          )
                                        ;"

                    ' Each statement uses its own connection. Both are closed before the next
                    ' request.
                    SqLConson2 = New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                    Dim sqlcmd2 As New SqlClient.SqlCommand(StrSQL, SqLConson2)
                    ' Uses the same text the MAX query got, so the seek key and the merged rows
                    ' come from one identical page.
                    sqlcmd2.Parameters.AddWithValue("@dados", Replace(response, "'", " ") & "]")
                    ' NEmpresa() is evaluated for each page, and the MERGE writes it into every
                    ' inserted and updated row.
                    sqlcmd2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    SqLConson2.Open()
                    ContaReg = sqlcmd2.ExecuteNonQuery()
                    SqLConson2.Close()
                    SqLConson2.Dispose()

                    ' Adds the number of rows the MERGE inserted or updated for this page.
                    Count = (Count + ContaReg)
                    ' Writes straight to the open form instance. The DoEvents calls in the loops
                    ' let the new value repaint before the next page finishes.
                    FrmReceberArtigos2.MyInstance.TxtLoja1OK.Text = Count

                    ' The next page seeks from this page's highest code. The server decides
                    ' whether the item at that code is sent again; if it is, the MERGE updates it
                    ' once more.
                    ultimoStart = "?seek={""codigo"":""" & ultimo & """}&limit=100"
                    ' Leaves both loops and starts the next request at BEGIN. The rest of this
                    ' response text is not read again.
                    GoTo BEGIN
                Else
                    ' Clearing the text ends this loop. Control then reaches Exit Sub and the
                    ' download finishes normally.
                    response = ""
                    MsgDescodificada = ""
                    codigo = ""
                    LastArtigo = LastArtigo
                End If
            End While
            '-------------------------------------------Fim Art------------------------------------------------
            Exit Sub
        End While

' Reached from any runtime error. No Resume runs, so the method ends after the message and the
' download stops at the page that failed.
PROBLEMA:
        If SqLConson IsNot Nothing Then SqLConson.Dispose()
        If SqLConson2 IsNot Nothing Then SqLConson2.Dispose()

        ' Number 5 gets the translated connection message, and any other number shows the raw
        ' error description. Both branches store the description in Controlo.
        If Err.Number = 5 Then
            MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation, "INFORMAÇÃO")
            Controlo = Err.Description
        Else
            ' The message box blocks until the user closes it.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
            Controlo = Err.Description
            Exit Sub
            If Err.Number = 5 Then
RETRY1:
                Resume Next
            End If
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
            Controlo = Err.Description
        End If
    End Sub
End Class
